<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolbox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolbox))
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPageAboutMe = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageProfile = New System.Windows.Forms.TabPage
        Me.TabPageMyPositives = New System.Windows.Forms.TabPage
        Me.TabPageMyAchievements = New System.Windows.Forms.TabPage
        Me.TabPageFavoriteSongs = New System.Windows.Forms.TabPage
        Me.TabPageFavoriteClipsMovies = New System.Windows.Forms.TabPage
        Me.TabPageGoalsDreamsAims = New System.Windows.Forms.TabPage
        Me.TabPageMeditation = New System.Windows.Forms.TabPage
        Me.plMain = New System.Windows.Forms.Panel
        Me.grpPersonalDetails = New System.Windows.Forms.GroupBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblDateOfBirth = New System.Windows.Forms.Label
        Me.lblHomeAddress = New System.Windows.Forms.Label
        Me.TabControl.SuspendLayout()
        Me.TabPageAboutMe.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageProfile.SuspendLayout()
        Me.plMain.SuspendLayout()
        Me.grpPersonalDetails.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPageAboutMe)
        Me.TabControl.Controls.Add(Me.TabPageMeditation)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Multiline = True
        Me.TabControl.Name = "TabControl"
        Me.TabControl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.ShowToolTips = True
        Me.TabControl.Size = New System.Drawing.Size(904, 774)
        Me.TabControl.TabIndex = 15
        '
        'TabPageAboutMe
        '
        Me.TabPageAboutMe.Controls.Add(Me.TabControl1)
        Me.TabPageAboutMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageAboutMe.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAboutMe.Name = "TabPageAboutMe"
        Me.TabPageAboutMe.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAboutMe.Size = New System.Drawing.Size(896, 745)
        Me.TabPageAboutMe.TabIndex = 0
        Me.TabPageAboutMe.Text = "About Me"
        Me.TabPageAboutMe.ToolTipText = "Add a new Note."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageProfile)
        Me.TabControl1.Controls.Add(Me.TabPageMyPositives)
        Me.TabControl1.Controls.Add(Me.TabPageMyAchievements)
        Me.TabControl1.Controls.Add(Me.TabPageFavoriteSongs)
        Me.TabControl1.Controls.Add(Me.TabPageFavoriteClipsMovies)
        Me.TabControl1.Controls.Add(Me.TabPageGoalsDreamsAims)
        Me.TabControl1.Location = New System.Drawing.Point(5, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(888, 728)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageProfile
        '
        Me.TabPageProfile.AutoScroll = True
        Me.TabPageProfile.Controls.Add(Me.grpPersonalDetails)
        Me.TabPageProfile.Location = New System.Drawing.Point(4, 25)
        Me.TabPageProfile.Name = "TabPageProfile"
        Me.TabPageProfile.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageProfile.Size = New System.Drawing.Size(880, 699)
        Me.TabPageProfile.TabIndex = 0
        Me.TabPageProfile.Text = "Profile"
        Me.TabPageProfile.UseVisualStyleBackColor = True
        '
        'TabPageMyPositives
        '
        Me.TabPageMyPositives.Location = New System.Drawing.Point(4, 25)
        Me.TabPageMyPositives.Name = "TabPageMyPositives"
        Me.TabPageMyPositives.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMyPositives.Size = New System.Drawing.Size(880, 699)
        Me.TabPageMyPositives.TabIndex = 1
        Me.TabPageMyPositives.Text = "My Positives"
        Me.TabPageMyPositives.UseVisualStyleBackColor = True
        '
        'TabPageMyAchievements
        '
        Me.TabPageMyAchievements.Location = New System.Drawing.Point(4, 25)
        Me.TabPageMyAchievements.Name = "TabPageMyAchievements"
        Me.TabPageMyAchievements.Size = New System.Drawing.Size(880, 699)
        Me.TabPageMyAchievements.TabIndex = 2
        Me.TabPageMyAchievements.Text = "My Achievements"
        Me.TabPageMyAchievements.UseVisualStyleBackColor = True
        '
        'TabPageFavoriteSongs
        '
        Me.TabPageFavoriteSongs.Location = New System.Drawing.Point(4, 25)
        Me.TabPageFavoriteSongs.Name = "TabPageFavoriteSongs"
        Me.TabPageFavoriteSongs.Size = New System.Drawing.Size(880, 699)
        Me.TabPageFavoriteSongs.TabIndex = 3
        Me.TabPageFavoriteSongs.Text = "Favorite Songs"
        Me.TabPageFavoriteSongs.UseVisualStyleBackColor = True
        '
        'TabPageFavoriteClipsMovies
        '
        Me.TabPageFavoriteClipsMovies.Location = New System.Drawing.Point(4, 25)
        Me.TabPageFavoriteClipsMovies.Name = "TabPageFavoriteClipsMovies"
        Me.TabPageFavoriteClipsMovies.Size = New System.Drawing.Size(880, 699)
        Me.TabPageFavoriteClipsMovies.TabIndex = 4
        Me.TabPageFavoriteClipsMovies.Text = "Favorite Movies / Clips"
        Me.TabPageFavoriteClipsMovies.UseVisualStyleBackColor = True
        '
        'TabPageGoalsDreamsAims
        '
        Me.TabPageGoalsDreamsAims.Location = New System.Drawing.Point(4, 25)
        Me.TabPageGoalsDreamsAims.Name = "TabPageGoalsDreamsAims"
        Me.TabPageGoalsDreamsAims.Size = New System.Drawing.Size(880, 699)
        Me.TabPageGoalsDreamsAims.TabIndex = 5
        Me.TabPageGoalsDreamsAims.Text = "Goals / Dreams /  Aims"
        Me.TabPageGoalsDreamsAims.UseVisualStyleBackColor = True
        '
        'TabPageMeditation
        '
        Me.TabPageMeditation.AutoScroll = True
        Me.TabPageMeditation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageMeditation.Location = New System.Drawing.Point(4, 25)
        Me.TabPageMeditation.Name = "TabPageMeditation"
        Me.TabPageMeditation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMeditation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageMeditation.Size = New System.Drawing.Size(896, 745)
        Me.TabPageMeditation.TabIndex = 3
        Me.TabPageMeditation.Text = "Meditation"
        Me.TabPageMeditation.ToolTipText = "Display all Notes."
        Me.TabPageMeditation.UseVisualStyleBackColor = True
        '
        'plMain
        '
        Me.plMain.AutoScroll = True
        Me.plMain.BackColor = System.Drawing.Color.White
        Me.plMain.Controls.Add(Me.TabControl)
        Me.plMain.Location = New System.Drawing.Point(0, 0)
        Me.plMain.Name = "plMain"
        Me.plMain.Size = New System.Drawing.Size(904, 774)
        Me.plMain.TabIndex = 14
        '
        'grpPersonalDetails
        '
        Me.grpPersonalDetails.Controls.Add(Me.lblHomeAddress)
        Me.grpPersonalDetails.Controls.Add(Me.lblDateOfBirth)
        Me.grpPersonalDetails.Controls.Add(Me.lblLastName)
        Me.grpPersonalDetails.Controls.Add(Me.lblFirstName)
        Me.grpPersonalDetails.Location = New System.Drawing.Point(3, 3)
        Me.grpPersonalDetails.Name = "grpPersonalDetails"
        Me.grpPersonalDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpPersonalDetails.Size = New System.Drawing.Size(873, 275)
        Me.grpPersonalDetails.TabIndex = 0
        Me.grpPersonalDetails.TabStop = False
        Me.grpPersonalDetails.Text = "Personal Details"
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(20, 30)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(76, 17)
        Me.lblFirstName.TabIndex = 0
        Me.lblFirstName.Text = "First Name"
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Location = New System.Drawing.Point(20, 75)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(76, 17)
        Me.lblLastName.TabIndex = 1
        Me.lblLastName.Text = "Last Name"
        '
        'lblDateOfBirth
        '
        Me.lblDateOfBirth.AutoSize = True
        Me.lblDateOfBirth.Location = New System.Drawing.Point(20, 120)
        Me.lblDateOfBirth.Name = "lblDateOfBirth"
        Me.lblDateOfBirth.Size = New System.Drawing.Size(87, 17)
        Me.lblDateOfBirth.TabIndex = 2
        Me.lblDateOfBirth.Text = "Date of Birth"
        '
        'lblHomeAddress
        '
        Me.lblHomeAddress.AutoSize = True
        Me.lblHomeAddress.Location = New System.Drawing.Point(20, 165)
        Me.lblHomeAddress.Name = "lblHomeAddress"
        Me.lblHomeAddress.Size = New System.Drawing.Size(101, 17)
        Me.lblHomeAddress.TabIndex = 3
        Me.lblHomeAddress.Text = "Home Address"
        '
        'frmToolbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(904, 774)
        Me.Controls.Add(Me.plMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolbox"
        Me.Text = "Toolbox"
        Me.TabControl.ResumeLayout(False)
        Me.TabPageAboutMe.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageProfile.ResumeLayout(False)
        Me.plMain.ResumeLayout(False)
        Me.grpPersonalDetails.ResumeLayout(False)
        Me.grpPersonalDetails.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPageAboutMe As System.Windows.Forms.TabPage
    Friend WithEvents plMain As System.Windows.Forms.Panel
    Friend WithEvents TabPageMeditation As System.Windows.Forms.TabPage
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageProfile As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMyPositives As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMyAchievements As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFavoriteSongs As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFavoriteClipsMovies As System.Windows.Forms.TabPage
    Friend WithEvents TabPageGoalsDreamsAims As System.Windows.Forms.TabPage
    Friend WithEvents grpPersonalDetails As System.Windows.Forms.GroupBox
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblDateOfBirth As System.Windows.Forms.Label
    Friend WithEvents lblHomeAddress As System.Windows.Forms.Label
End Class
