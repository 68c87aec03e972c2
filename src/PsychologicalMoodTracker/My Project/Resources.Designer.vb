Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the images of Resources.resx.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PsychologicalMoodTracker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property toolbox_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolbox_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property graph_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("graph_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property medication_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("medication_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eating_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eating_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property time_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("time_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property notes_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("notes_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property note_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("note_add"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_notes() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_notes"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hidden() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hidden"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_notes() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_notes"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
