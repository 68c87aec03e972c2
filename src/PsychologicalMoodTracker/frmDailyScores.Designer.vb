<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDailyScores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDailyScores))
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblMorning8am = New System.Windows.Forms.Label()
        Me.txtMorning8am = New System.Windows.Forms.TextBox()
        Me.lblMorning11am = New System.Windows.Forms.Label()
        Me.lblLunch2pm = New System.Windows.Forms.Label()
        Me.lblAfternoon6pm = New System.Windows.Forms.Label()
        Me.lblNight1159pm = New System.Windows.Forms.Label()
        Me.txtMorning11am = New System.Windows.Forms.TextBox()
        Me.txtLunch2pm = New System.Windows.Forms.TextBox()
        Me.txtAfternoon6pm = New System.Windows.Forms.TextBox()
        Me.txtNight1159pm = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtAddition = New System.Windows.Forms.TextBox()
        Me.lblAddition = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtAverage = New System.Windows.Forms.TextBox()
        Me.lblAverage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(215, 680)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 40)
        Me.btnAdd.TabIndex = 12
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblMorning8am
        '
        Me.lblMorning8am.AutoSize = True
        Me.lblMorning8am.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMorning8am.Location = New System.Drawing.Point(24, 380)
        Me.lblMorning8am.Name = "lblMorning8am"
        Me.lblMorning8am.Size = New System.Drawing.Size(111, 20)
        Me.lblMorning8am.TabIndex = 14
        Me.lblMorning8am.Text = "Morning (8am)"
        '
        'txtMorning8am
        '
        Me.txtMorning8am.Location = New System.Drawing.Point(215, 380)
        Me.txtMorning8am.Name = "txtMorning8am"
        Me.txtMorning8am.Size = New System.Drawing.Size(165, 20)
        Me.txtMorning8am.TabIndex = 15
        '
        'lblMorning11am
        '
        Me.lblMorning11am.AutoSize = True
        Me.lblMorning11am.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMorning11am.Location = New System.Drawing.Point(24, 420)
        Me.lblMorning11am.Name = "lblMorning11am"
        Me.lblMorning11am.Size = New System.Drawing.Size(120, 20)
        Me.lblMorning11am.TabIndex = 16
        Me.lblMorning11am.Text = "Morning (11am)"
        '
        'lblLunch2pm
        '
        Me.lblLunch2pm.AutoSize = True
        Me.lblLunch2pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLunch2pm.Location = New System.Drawing.Point(24, 460)
        Me.lblLunch2pm.Name = "lblLunch2pm"
        Me.lblLunch2pm.Size = New System.Drawing.Size(98, 20)
        Me.lblLunch2pm.TabIndex = 17
        Me.lblLunch2pm.Text = "Lunch (2pm)"
        '
        'lblAfternoon6pm
        '
        Me.lblAfternoon6pm.AutoSize = True
        Me.lblAfternoon6pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAfternoon6pm.Location = New System.Drawing.Point(24, 500)
        Me.lblAfternoon6pm.Name = "lblAfternoon6pm"
        Me.lblAfternoon6pm.Size = New System.Drawing.Size(125, 20)
        Me.lblAfternoon6pm.TabIndex = 18
        Me.lblAfternoon6pm.Text = "Afternoon (6pm)"
        '
        'lblNight1159pm
        '
        Me.lblNight1159pm.AutoSize = True
        Me.lblNight1159pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNight1159pm.Location = New System.Drawing.Point(24, 540)
        Me.lblNight1159pm.Name = "lblNight1159pm"
        Me.lblNight1159pm.Size = New System.Drawing.Size(122, 20)
        Me.lblNight1159pm.TabIndex = 19
        Me.lblNight1159pm.Text = "Night (11:59pm)"
        '
        'txtMorning11am
        '
        Me.txtMorning11am.Location = New System.Drawing.Point(215, 420)
        Me.txtMorning11am.Name = "txtMorning11am"
        Me.txtMorning11am.Size = New System.Drawing.Size(165, 20)
        Me.txtMorning11am.TabIndex = 20
        '
        'txtLunch2pm
        '
        Me.txtLunch2pm.Location = New System.Drawing.Point(215, 462)
        Me.txtLunch2pm.Name = "txtLunch2pm"
        Me.txtLunch2pm.Size = New System.Drawing.Size(165, 20)
        Me.txtLunch2pm.TabIndex = 21
        '
        'txtAfternoon6pm
        '
        Me.txtAfternoon6pm.Location = New System.Drawing.Point(215, 502)
        Me.txtAfternoon6pm.Name = "txtAfternoon6pm"
        Me.txtAfternoon6pm.Size = New System.Drawing.Size(165, 20)
        Me.txtAfternoon6pm.TabIndex = 22
        '
        'txtNight1159pm
        '
        Me.txtNight1159pm.Location = New System.Drawing.Point(215, 540)
        Me.txtNight1159pm.Name = "txtNight1159pm"
        Me.txtNight1159pm.Size = New System.Drawing.Size(165, 20)
        Me.txtNight1159pm.TabIndex = 23
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(24, 340)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(44, 20)
        Me.lblDate.TabIndex = 24
        Me.lblDate.Text = "Date"
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(215, 342)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(165, 20)
        Me.txtDate.TabIndex = 25
        '
        'txtAddition
        '
        Me.txtAddition.Location = New System.Drawing.Point(215, 580)
        Me.txtAddition.Name = "txtAddition"
        Me.txtAddition.Size = New System.Drawing.Size(165, 20)
        Me.txtAddition.TabIndex = 26
        '
        'lblAddition
        '
        Me.lblAddition.AutoSize = True
        Me.lblAddition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddition.Location = New System.Drawing.Point(24, 580)
        Me.lblAddition.Name = "lblAddition"
        Me.lblAddition.Size = New System.Drawing.Size(67, 20)
        Me.lblAddition.TabIndex = 27
        Me.lblAddition.Text = "Addition"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(300, 680)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtAverage
        '
        Me.txtAverage.Location = New System.Drawing.Point(215, 620)
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.Size = New System.Drawing.Size(165, 20)
        Me.txtAverage.TabIndex = 29
        '
        'lblAverage
        '
        Me.lblAverage.AutoSize = True
        Me.lblAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAverage.Location = New System.Drawing.Point(24, 620)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.Size = New System.Drawing.Size(68, 20)
        Me.lblAverage.TabIndex = 30
        Me.lblAverage.Text = "Average"
        '
        'frmDailyScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 764)
        Me.Controls.Add(Me.lblAverage)
        Me.Controls.Add(Me.txtAverage)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblAddition)
        Me.Controls.Add(Me.txtAddition)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.txtNight1159pm)
        Me.Controls.Add(Me.txtAfternoon6pm)
        Me.Controls.Add(Me.txtLunch2pm)
        Me.Controls.Add(Me.txtMorning11am)
        Me.Controls.Add(Me.lblNight1159pm)
        Me.Controls.Add(Me.lblAfternoon6pm)
        Me.Controls.Add(Me.lblLunch2pm)
        Me.Controls.Add(Me.lblMorning11am)
        Me.Controls.Add(Me.txtMorning8am)
        Me.Controls.Add(Me.lblMorning8am)
        Me.Controls.Add(Me.btnAdd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDailyScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily Scores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblMorning8am As System.Windows.Forms.Label
    Friend WithEvents txtMorning8am As System.Windows.Forms.TextBox
    Friend WithEvents lblMorning11am As System.Windows.Forms.Label
    Friend WithEvents lblLunch2pm As System.Windows.Forms.Label
    Friend WithEvents lblAfternoon6pm As System.Windows.Forms.Label
    Friend WithEvents lblNight1159pm As System.Windows.Forms.Label
    Friend WithEvents txtMorning11am As System.Windows.Forms.TextBox
    Friend WithEvents txtLunch2pm As System.Windows.Forms.TextBox
    Friend WithEvents txtAfternoon6pm As System.Windows.Forms.TextBox
    Friend WithEvents txtNight1159pm As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtAddition As System.Windows.Forms.TextBox
    Friend WithEvents lblAddition As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtAverage As System.Windows.Forms.TextBox
    Friend WithEvents lblAverage As System.Windows.Forms.Label
End Class
