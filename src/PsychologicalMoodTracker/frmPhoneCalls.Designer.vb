<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPhoneCalls
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.plMain = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'plMain
        '
        Me.plMain.AutoScroll = True
        Me.plMain.BackColor = System.Drawing.Color.White
        Me.plMain.Location = New System.Drawing.Point(0, 0)
        Me.plMain.Name = "plMain"
        Me.plMain.Size = New System.Drawing.Size(904, 774)
        Me.plMain.TabIndex = 0
        '
        'frmPhoneCalls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 774)
        Me.Controls.Add(Me.plMain)
        Me.Name = "frmPhoneCalls"
        Me.Text = "Phone Calls"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents plMain As System.Windows.Forms.Panel
End Class
