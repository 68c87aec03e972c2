<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphs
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
        Me.btnDailyScores = New System.Windows.Forms.Button()
        Me.btnMorning8am = New System.Windows.Forms.Button()
        Me.btnMorning11am = New System.Windows.Forms.Button()
        Me.btnLunch2pm = New System.Windows.Forms.Button()
        Me.btnAfternoon6pm = New System.Windows.Forms.Button()
        Me.btnNight1159pm = New System.Windows.Forms.Button()
        Me.plMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'plMain
        '
        Me.plMain.AutoScroll = True
        Me.plMain.BackColor = System.Drawing.Color.White
        Me.plMain.Controls.Add(Me.btnDailyScores)
        Me.plMain.Controls.Add(Me.btnMorning8am)
        Me.plMain.Controls.Add(Me.btnMorning11am)
        Me.plMain.Controls.Add(Me.btnLunch2pm)
        Me.plMain.Controls.Add(Me.btnAfternoon6pm)
        Me.plMain.Controls.Add(Me.btnNight1159pm)
        Me.plMain.Location = New System.Drawing.Point(0, 0)
        Me.plMain.Name = "plMain"
        Me.plMain.Size = New System.Drawing.Size(904, 774)
        Me.plMain.TabIndex = 0
        '
        'btnDailyScores
        '
        Me.btnDailyScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDailyScores.Location = New System.Drawing.Point(24, 24)
        Me.btnDailyScores.Name = "btnDailyScores"
        Me.btnDailyScores.Size = New System.Drawing.Size(200, 40)
        Me.btnDailyScores.TabIndex = 0
        Me.btnDailyScores.Text = "Daily Scores"
        Me.btnDailyScores.UseVisualStyleBackColor = True
        '
        'btnMorning8am
        '
        Me.btnMorning8am.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMorning8am.Location = New System.Drawing.Point(24, 84)
        Me.btnMorning8am.Name = "btnMorning8am"
        Me.btnMorning8am.Size = New System.Drawing.Size(200, 40)
        Me.btnMorning8am.TabIndex = 1
        Me.btnMorning8am.Text = "Morning (8am)"
        Me.btnMorning8am.UseVisualStyleBackColor = True
        '
        'btnMorning11am
        '
        Me.btnMorning11am.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMorning11am.Location = New System.Drawing.Point(24, 144)
        Me.btnMorning11am.Name = "btnMorning11am"
        Me.btnMorning11am.Size = New System.Drawing.Size(200, 40)
        Me.btnMorning11am.TabIndex = 2
        Me.btnMorning11am.Text = "Morning (11am)"
        Me.btnMorning11am.UseVisualStyleBackColor = True
        '
        'btnLunch2pm
        '
        Me.btnLunch2pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLunch2pm.Location = New System.Drawing.Point(24, 204)
        Me.btnLunch2pm.Name = "btnLunch2pm"
        Me.btnLunch2pm.Size = New System.Drawing.Size(200, 40)
        Me.btnLunch2pm.TabIndex = 3
        Me.btnLunch2pm.Text = "Lunch (2pm)"
        Me.btnLunch2pm.UseVisualStyleBackColor = True
        '
        'btnAfternoon6pm
        '
        Me.btnAfternoon6pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfternoon6pm.Location = New System.Drawing.Point(24, 264)
        Me.btnAfternoon6pm.Name = "btnAfternoon6pm"
        Me.btnAfternoon6pm.Size = New System.Drawing.Size(200, 40)
        Me.btnAfternoon6pm.TabIndex = 4
        Me.btnAfternoon6pm.Text = "Afternoon (6pm)"
        Me.btnAfternoon6pm.UseVisualStyleBackColor = True
        '
        'btnNight1159pm
        '
        Me.btnNight1159pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNight1159pm.Location = New System.Drawing.Point(24, 324)
        Me.btnNight1159pm.Name = "btnNight1159pm"
        Me.btnNight1159pm.Size = New System.Drawing.Size(200, 40)
        Me.btnNight1159pm.TabIndex = 5
        Me.btnNight1159pm.Text = "Night (11:59pm)"
        Me.btnNight1159pm.UseVisualStyleBackColor = True
        '
        'frmGraphs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 774)
        Me.Controls.Add(Me.plMain)
        Me.Name = "frmGraphs"
        Me.Text = "Comparison"
        Me.plMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents plMain As System.Windows.Forms.Panel
    Friend WithEvents btnDailyScores As System.Windows.Forms.Button
    Friend WithEvents btnMorning8am As System.Windows.Forms.Button
    Friend WithEvents btnMorning11am As System.Windows.Forms.Button
    Friend WithEvents btnLunch2pm As System.Windows.Forms.Button
    Friend WithEvents btnAfternoon6pm As System.Windows.Forms.Button
    Friend WithEvents btnNight1159pm As System.Windows.Forms.Button
End Class
