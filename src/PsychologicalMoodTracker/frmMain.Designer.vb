<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mnuStripMainMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnToolbox = New System.Windows.Forms.Button()
        Me.btnGraphs = New System.Windows.Forms.Button()
        Me.btnMedication = New System.Windows.Forms.Button()
        Me.btnEating = New System.Windows.Forms.Button()
        Me.btnTimes = New System.Windows.Forms.Button()
        Me.btnQuizzes = New System.Windows.Forms.Button()
        Me.btnPhoneCalls = New System.Windows.Forms.Button()
        Me.btnNote = New System.Windows.Forms.Button()
        Me.tlNotes = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlPhoneCalls = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlQuizzes = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlTimes = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlEating = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlMedication = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlGraphs = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlToolbox = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlTools = New System.Windows.Forms.Panel()
        Me.ssMain = New System.Windows.Forms.StatusStrip()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.mnuStripMainMenu.SuspendLayout()
        Me.pnlTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuStripMainMenu
        '
        Me.mnuStripMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile})
        Me.mnuStripMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuStripMainMenu.Name = "mnuStripMainMenu"
        Me.mnuStripMainMenu.Size = New System.Drawing.Size(1048, 24)
        Me.mnuStripMainMenu.TabIndex = 14
        Me.mnuStripMainMenu.Text = "Main Menu"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(107, 22)
        Me.mnuAbout.Text = "About"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(107, 22)
        Me.mnuExit.Text = "Exit"
        '
        'btnToolbox
        '
        Me.btnToolbox.Image = My.Resources.Resources.toolbox_icon
        Me.btnToolbox.Location = New System.Drawing.Point(668, 5)
        Me.btnToolbox.Name = "btnToolbox"
        Me.btnToolbox.Size = New System.Drawing.Size(80, 80)
        Me.btnToolbox.TabIndex = 22
        Me.tlToolbox.SetToolTip(Me.btnToolbox, "Toolbox")
        Me.btnToolbox.UseVisualStyleBackColor = True
        '
        'btnGraphs
        '
        Me.btnGraphs.Image = My.Resources.Resources.graph_icon
        Me.btnGraphs.Location = New System.Drawing.Point(573, 5)
        Me.btnGraphs.Name = "btnGraphs"
        Me.btnGraphs.Size = New System.Drawing.Size(80, 80)
        Me.btnGraphs.TabIndex = 21
        Me.tlGraphs.SetToolTip(Me.btnGraphs, "Comparison.")
        Me.btnGraphs.UseVisualStyleBackColor = True
        '
        'btnMedication
        '
        Me.btnMedication.Image = My.Resources.Resources.medication_icon
        Me.btnMedication.Location = New System.Drawing.Point(478, 5)
        Me.btnMedication.Name = "btnMedication"
        Me.btnMedication.Size = New System.Drawing.Size(80, 80)
        Me.btnMedication.TabIndex = 20
        Me.tlMedication.SetToolTip(Me.btnMedication, "Medication.")
        Me.btnMedication.UseVisualStyleBackColor = True
        '
        'btnEating
        '
        Me.btnEating.Image = My.Resources.Resources.eating_icon
        Me.btnEating.Location = New System.Drawing.Point(383, 5)
        Me.btnEating.Name = "btnEating"
        Me.btnEating.Size = New System.Drawing.Size(80, 80)
        Me.btnEating.TabIndex = 19
        Me.tlEating.SetToolTip(Me.btnEating, "What did you eat?")
        Me.btnEating.UseVisualStyleBackColor = True
        '
        'btnTimes
        '
        Me.btnTimes.Image = My.Resources.Resources.time_icon
        Me.btnTimes.Location = New System.Drawing.Point(288, 5)
        Me.btnTimes.Name = "btnTimes"
        Me.btnTimes.Size = New System.Drawing.Size(80, 80)
        Me.btnTimes.TabIndex = 18
        Me.tlTimes.SetToolTip(Me.btnTimes, "Manage Sleeping/Wake Up Times.")
        Me.btnTimes.UseVisualStyleBackColor = True
        '
        'btnQuizzes
        '
        Me.btnQuizzes.Image = CType(resources.GetObject("btnQuizzes.Image"), System.Drawing.Image)
        Me.btnQuizzes.Location = New System.Drawing.Point(193, 5)
        Me.btnQuizzes.Name = "btnQuizzes"
        Me.btnQuizzes.Size = New System.Drawing.Size(80, 80)
        Me.btnQuizzes.TabIndex = 17
        Me.tlQuizzes.SetToolTip(Me.btnQuizzes, "Take a Quiz.")
        Me.btnQuizzes.UseVisualStyleBackColor = True
        '
        'btnPhoneCalls
        '
        Me.btnPhoneCalls.Image = My.Resources.Resources.phone_icon
        Me.btnPhoneCalls.Location = New System.Drawing.Point(98, 5)
        Me.btnPhoneCalls.Name = "btnPhoneCalls"
        Me.btnPhoneCalls.Size = New System.Drawing.Size(80, 80)
        Me.btnPhoneCalls.TabIndex = 16
        Me.tlPhoneCalls.SetToolTip(Me.btnPhoneCalls, "Manage Phone Calls.")
        Me.btnPhoneCalls.UseVisualStyleBackColor = True
        '
        'btnNote
        '
        Me.btnNote.Image = My.Resources.Resources.notes_icon
        Me.btnNote.Location = New System.Drawing.Point(3, 5)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(80, 80)
        Me.btnNote.TabIndex = 15
        Me.tlNotes.SetToolTip(Me.btnNote, "Manage your Notes.")
        Me.btnNote.UseVisualStyleBackColor = True
        '
        'tlNotes
        '
        Me.tlNotes.IsBalloon = True
        Me.tlNotes.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlNotes.ToolTipTitle = "Info"
        '
        'tlPhoneCalls
        '
        Me.tlPhoneCalls.IsBalloon = True
        Me.tlPhoneCalls.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlPhoneCalls.ToolTipTitle = "Info"
        '
        'tlQuizzes
        '
        Me.tlQuizzes.IsBalloon = True
        Me.tlQuizzes.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlQuizzes.ToolTipTitle = "Info"
        '
        'tlTimes
        '
        Me.tlTimes.IsBalloon = True
        Me.tlTimes.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlTimes.ToolTipTitle = "Info"
        '
        'tlEating
        '
        Me.tlEating.IsBalloon = True
        Me.tlEating.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlEating.ToolTipTitle = "Info"
        '
        'tlMedication
        '
        Me.tlMedication.IsBalloon = True
        Me.tlMedication.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlMedication.ToolTipTitle = "Info"
        '
        'tlGraphs
        '
        Me.tlGraphs.IsBalloon = True
        Me.tlGraphs.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlGraphs.ToolTipTitle = "Info"
        '
        'tlToolbox
        '
        Me.tlToolbox.IsBalloon = True
        Me.tlToolbox.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlToolbox.ToolTipTitle = "Info"
        '
        'pnlTools
        '
        Me.pnlTools.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTools.Controls.Add(Me.btnNote)
        Me.pnlTools.Controls.Add(Me.btnToolbox)
        Me.pnlTools.Controls.Add(Me.btnPhoneCalls)
        Me.pnlTools.Controls.Add(Me.btnGraphs)
        Me.pnlTools.Controls.Add(Me.btnQuizzes)
        Me.pnlTools.Controls.Add(Me.btnMedication)
        Me.pnlTools.Controls.Add(Me.btnTimes)
        Me.pnlTools.Controls.Add(Me.btnEating)
        Me.pnlTools.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTools.Location = New System.Drawing.Point(0, 24)
        Me.pnlTools.Name = "pnlTools"
        Me.pnlTools.Size = New System.Drawing.Size(1048, 92)
        Me.pnlTools.TabIndex = 23
        '
        'ssMain
        '
        Me.ssMain.Location = New System.Drawing.Point(0, 464)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.Size = New System.Drawing.Size(1048, 22)
        Me.ssMain.TabIndex = 24
        Me.ssMain.Text = "StatusStripMain"
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 116)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1048, 348)
        Me.pnlMain.TabIndex = 25
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1048, 486)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.pnlTools)
        Me.Controls.Add(Me.mnuStripMainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuStripMainMenu
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Psychological Mood Tracker"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuStripMainMenu.ResumeLayout(False)
        Me.mnuStripMainMenu.PerformLayout()
        Me.pnlTools.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuStripMainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNote As System.Windows.Forms.Button
    Friend WithEvents btnPhoneCalls As System.Windows.Forms.Button
    Friend WithEvents btnQuizzes As System.Windows.Forms.Button
    Friend WithEvents btnTimes As System.Windows.Forms.Button
    Friend WithEvents btnEating As System.Windows.Forms.Button
    Friend WithEvents btnMedication As System.Windows.Forms.Button
    Friend WithEvents btnGraphs As System.Windows.Forms.Button
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnToolbox As System.Windows.Forms.Button
    Friend WithEvents tlNotes As System.Windows.Forms.ToolTip
    Friend WithEvents tlPhoneCalls As System.Windows.Forms.ToolTip
    Friend WithEvents tlQuizzes As System.Windows.Forms.ToolTip
    Friend WithEvents tlTimes As System.Windows.Forms.ToolTip
    Friend WithEvents tlEating As System.Windows.Forms.ToolTip
    Friend WithEvents tlMedication As System.Windows.Forms.ToolTip
    Friend WithEvents tlGraphs As System.Windows.Forms.ToolTip
    Friend WithEvents tlToolbox As System.Windows.Forms.ToolTip
    Friend WithEvents pnlTools As System.Windows.Forms.Panel
    Friend WithEvents ssMain As System.Windows.Forms.StatusStrip
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
End Class
