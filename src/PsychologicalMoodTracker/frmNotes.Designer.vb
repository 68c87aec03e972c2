<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotes))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPageDisplayNotes = New System.Windows.Forms.TabPage()
        Me.ListViewSearch = New System.Windows.Forms.ListView()
        Me.clmDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmThoughts = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmEmotions = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmPhysicalConsequences = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmScore = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpSearch = New System.Windows.Forms.GroupBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearchScore = New System.Windows.Forms.TextBox()
        Me.txtSearchPhysicalConsequences = New System.Windows.Forms.TextBox()
        Me.txtSearchEmotions = New System.Windows.Forms.TextBox()
        Me.txtSearchThoughts = New System.Windows.Forms.TextBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.SearchTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SearchDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblPhysicalConsequences = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblEmotions = New System.Windows.Forms.Label()
        Me.lblThoughts = New System.Windows.Forms.Label()
        Me.ToolStripNotes = New System.Windows.Forms.ToolStrip()
        Me.ToolStripAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripHide = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripPrint = New System.Windows.Forms.ToolStripButton()
        Me.TabPageAddNote = New System.Windows.Forms.TabPage()
        Me.grpSaveCancel = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.grpScore = New System.Windows.Forms.GroupBox()
        Me.cmbScore = New System.Windows.Forms.ComboBox()
        Me.grpPhysicalConsequences = New System.Windows.Forms.GroupBox()
        Me.txtPhysicalConsequences = New System.Windows.Forms.RichTextBox()
        Me.grpEmotions = New System.Windows.Forms.GroupBox()
        Me.txtEmotions = New System.Windows.Forms.RichTextBox()
        Me.grpThoughts = New System.Windows.Forms.GroupBox()
        Me.txtThoughts = New System.Windows.Forms.RichTextBox()
        Me.grpWhen = New System.Windows.Forms.GroupBox()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.plMain = New System.Windows.Forms.Panel()
        Me.tlThoughts = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlDate = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlTime = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlEmotions = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlPhysicalConsequences = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlScore = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlSave = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlCancel = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblNotesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PsychologicalStateTrackerDataSet = New PsychologicalMoodTracker.PsychologicalStateTrackerDataSet()
        Me.TblNotesTableAdapter = New PsychologicalMoodTracker.PsychologicalStateTrackerDataSetTableAdapters.tblNotesTableAdapter()
        Me.TabControl.SuspendLayout()
        Me.TabPageDisplayNotes.SuspendLayout()
        Me.grpSearch.SuspendLayout()
        Me.ToolStripNotes.SuspendLayout()
        Me.TabPageAddNote.SuspendLayout()
        Me.grpSaveCancel.SuspendLayout()
        Me.grpScore.SuspendLayout()
        Me.grpPhysicalConsequences.SuspendLayout()
        Me.grpEmotions.SuspendLayout()
        Me.grpThoughts.SuspendLayout()
        Me.grpWhen.SuspendLayout()
        Me.plMain.SuspendLayout()
        CType(Me.TblNotesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PsychologicalStateTrackerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPageDisplayNotes)
        Me.TabControl.Controls.Add(Me.TabPageAddNote)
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
        'TabPageDisplayNotes
        '
        Me.TabPageDisplayNotes.Controls.Add(Me.ListViewSearch)
        Me.TabPageDisplayNotes.Controls.Add(Me.grpSearch)
        Me.TabPageDisplayNotes.Controls.Add(Me.ToolStripNotes)
        Me.TabPageDisplayNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageDisplayNotes.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDisplayNotes.Name = "TabPageDisplayNotes"
        Me.TabPageDisplayNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDisplayNotes.Size = New System.Drawing.Size(896, 745)
        Me.TabPageDisplayNotes.TabIndex = 0
        Me.TabPageDisplayNotes.Text = "Display Notes"
        Me.TabPageDisplayNotes.ToolTipText = "Display Notes."
        Me.TabPageDisplayNotes.UseVisualStyleBackColor = True
        '
        'ListViewSearch
        '
        Me.ListViewSearch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmDate, Me.clmTime, Me.clmThoughts, Me.clmEmotions, Me.clmPhysicalConsequences, Me.clmScore})
        Me.ListViewSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewSearch.FullRowSelect = True
        Me.ListViewSearch.Location = New System.Drawing.Point(3, 28)
        Me.ListViewSearch.Name = "ListViewSearch"
        Me.ListViewSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListViewSearch.Size = New System.Drawing.Size(659, 714)
        Me.ListViewSearch.TabIndex = 27
        Me.ListViewSearch.UseCompatibleStateImageBehavior = False
        Me.ListViewSearch.View = System.Windows.Forms.View.Details
        '
        'clmDate
        '
        Me.clmDate.Text = "Date"
        Me.clmDate.Width = 88
        '
        'clmTime
        '
        Me.clmTime.Text = "Time"
        Me.clmTime.Width = 92
        '
        'clmThoughts
        '
        Me.clmThoughts.Text = "Thoughts"
        Me.clmThoughts.Width = 125
        '
        'clmEmotions
        '
        Me.clmEmotions.Text = "Emotions"
        Me.clmEmotions.Width = 83
        '
        'clmPhysicalConsequences
        '
        Me.clmPhysicalConsequences.Text = "Physical Consequences"
        Me.clmPhysicalConsequences.Width = 141
        '
        'clmScore
        '
        Me.clmScore.Text = "Score"
        Me.clmScore.Width = 126
        '
        'grpSearch
        '
        Me.grpSearch.Controls.Add(Me.btnSearch)
        Me.grpSearch.Controls.Add(Me.txtSearchScore)
        Me.grpSearch.Controls.Add(Me.txtSearchPhysicalConsequences)
        Me.grpSearch.Controls.Add(Me.txtSearchEmotions)
        Me.grpSearch.Controls.Add(Me.txtSearchThoughts)
        Me.grpSearch.Controls.Add(Me.btnClear)
        Me.grpSearch.Controls.Add(Me.lblScore)
        Me.grpSearch.Controls.Add(Me.SearchTimePicker)
        Me.grpSearch.Controls.Add(Me.SearchDatePicker)
        Me.grpSearch.Controls.Add(Me.lblDate)
        Me.grpSearch.Controls.Add(Me.lblPhysicalConsequences)
        Me.grpSearch.Controls.Add(Me.lblTime)
        Me.grpSearch.Controls.Add(Me.lblEmotions)
        Me.grpSearch.Controls.Add(Me.lblThoughts)
        Me.grpSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpSearch.Location = New System.Drawing.Point(662, 28)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpSearch.Size = New System.Drawing.Size(231, 714)
        Me.grpSearch.TabIndex = 26
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "Search"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(11, 304)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(98, 27)
        Me.btnSearch.TabIndex = 39
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSearchScore
        '
        Me.txtSearchScore.Location = New System.Drawing.Point(9, 275)
        Me.txtSearchScore.Name = "txtSearchScore"
        Me.txtSearchScore.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchScore.TabIndex = 42
        '
        'txtSearchPhysicalConsequences
        '
        Me.txtSearchPhysicalConsequences.Location = New System.Drawing.Point(9, 229)
        Me.txtSearchPhysicalConsequences.Name = "txtSearchPhysicalConsequences"
        Me.txtSearchPhysicalConsequences.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchPhysicalConsequences.TabIndex = 41
        '
        'txtSearchEmotions
        '
        Me.txtSearchEmotions.Location = New System.Drawing.Point(9, 182)
        Me.txtSearchEmotions.Name = "txtSearchEmotions"
        Me.txtSearchEmotions.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchEmotions.TabIndex = 40
        '
        'txtSearchThoughts
        '
        Me.txtSearchThoughts.Location = New System.Drawing.Point(9, 135)
        Me.txtSearchThoughts.Name = "txtSearchThoughts"
        Me.txtSearchThoughts.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchThoughts.TabIndex = 39
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(125, 304)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(98, 27)
        Me.btnClear.TabIndex = 38
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Location = New System.Drawing.Point(8, 255)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(45, 17)
        Me.lblScore.TabIndex = 37
        Me.lblScore.Text = "Score"
        '
        'SearchTimePicker
        '
        Me.SearchTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.SearchTimePicker.Location = New System.Drawing.Point(9, 84)
        Me.SearchTimePicker.Name = "SearchTimePicker"
        Me.SearchTimePicker.Size = New System.Drawing.Size(214, 23)
        Me.SearchTimePicker.TabIndex = 36
        '
        'SearchDatePicker
        '
        Me.SearchDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SearchDatePicker.Location = New System.Drawing.Point(11, 38)
        Me.SearchDatePicker.Name = "SearchDatePicker"
        Me.SearchDatePicker.Size = New System.Drawing.Size(214, 23)
        Me.SearchDatePicker.TabIndex = 35
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(6, 19)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(38, 17)
        Me.lblDate.TabIndex = 24
        Me.lblDate.Text = "Date"
        '
        'lblPhysicalConsequences
        '
        Me.lblPhysicalConsequences.AutoSize = True
        Me.lblPhysicalConsequences.Location = New System.Drawing.Point(8, 208)
        Me.lblPhysicalConsequences.Name = "lblPhysicalConsequences"
        Me.lblPhysicalConsequences.Size = New System.Drawing.Size(158, 17)
        Me.lblPhysicalConsequences.TabIndex = 32
        Me.lblPhysicalConsequences.Text = "Physical Consequences"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(6, 64)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(39, 17)
        Me.lblTime.TabIndex = 26
        Me.lblTime.Text = "Time"
        '
        'lblEmotions
        '
        Me.lblEmotions.AutoSize = True
        Me.lblEmotions.Location = New System.Drawing.Point(8, 161)
        Me.lblEmotions.Name = "lblEmotions"
        Me.lblEmotions.Size = New System.Drawing.Size(66, 17)
        Me.lblEmotions.TabIndex = 30
        Me.lblEmotions.Text = "Emotions"
        '
        'lblThoughts
        '
        Me.lblThoughts.AutoSize = True
        Me.lblThoughts.Location = New System.Drawing.Point(7, 114)
        Me.lblThoughts.Name = "lblThoughts"
        Me.lblThoughts.Size = New System.Drawing.Size(68, 17)
        Me.lblThoughts.TabIndex = 28
        Me.lblThoughts.Text = "Thoughts"
        '
        'ToolStripNotes
        '
        Me.ToolStripNotes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripAdd, Me.ToolStripSeparator1, Me.ToolStripEdit, Me.ToolStripHide, Me.ToolStripDelete, Me.ToolStripSeparator2, Me.ToolStripPrint})
        Me.ToolStripNotes.Location = New System.Drawing.Point(3, 3)
        Me.ToolStripNotes.Name = "ToolStripNotes"
        Me.ToolStripNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripNotes.Size = New System.Drawing.Size(890, 25)
        Me.ToolStripNotes.TabIndex = 25
        Me.ToolStripNotes.Text = "ToolStripNotes"
        '
        'ToolStripAdd
        '
        Me.ToolStripAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripAdd.Image = My.Resources.Resources.note_add
        Me.ToolStripAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAdd.Name = "ToolStripAdd"
        Me.ToolStripAdd.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripAdd.Text = "ToolStripButton1"
        Me.ToolStripAdd.ToolTipText = "Add New Note"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripEdit
        '
        Me.ToolStripEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripEdit.Image = My.Resources.Resources.edit_notes
        Me.ToolStripEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripEdit.Name = "ToolStripEdit"
        Me.ToolStripEdit.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripEdit.Text = "ToolStripButton2"
        Me.ToolStripEdit.ToolTipText = "Edit Note"
        '
        'ToolStripHide
        '
        Me.ToolStripHide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripHide.Image = My.Resources.Resources.hidden
        Me.ToolStripHide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripHide.Name = "ToolStripHide"
        Me.ToolStripHide.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripHide.Text = "ToolStripButton1"
        Me.ToolStripHide.ToolTipText = "Hide Note"
        '
        'ToolStripDelete
        '
        Me.ToolStripDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDelete.Image = My.Resources.Resources.delete_notes
        Me.ToolStripDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDelete.Name = "ToolStripDelete"
        Me.ToolStripDelete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripDelete.Text = "ToolStripButton3"
        Me.ToolStripDelete.ToolTipText = "Delete Note"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripPrint
        '
        Me.ToolStripPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripPrint.Image = My.Resources.Resources.print
        Me.ToolStripPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripPrint.Name = "ToolStripPrint"
        Me.ToolStripPrint.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripPrint.Text = "ToolStripButton4"
        Me.ToolStripPrint.ToolTipText = "Print Notes"
        '
        'TabPageAddNote
        '
        Me.TabPageAddNote.AutoScroll = True
        Me.TabPageAddNote.Controls.Add(Me.grpSaveCancel)
        Me.TabPageAddNote.Controls.Add(Me.grpScore)
        Me.TabPageAddNote.Controls.Add(Me.grpPhysicalConsequences)
        Me.TabPageAddNote.Controls.Add(Me.grpEmotions)
        Me.TabPageAddNote.Controls.Add(Me.grpThoughts)
        Me.TabPageAddNote.Controls.Add(Me.grpWhen)
        Me.TabPageAddNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageAddNote.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAddNote.Name = "TabPageAddNote"
        Me.TabPageAddNote.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAddNote.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageAddNote.Size = New System.Drawing.Size(896, 745)
        Me.TabPageAddNote.TabIndex = 3
        Me.TabPageAddNote.Text = "Add New Note"
        Me.TabPageAddNote.ToolTipText = "Add new Note."
        Me.TabPageAddNote.UseVisualStyleBackColor = True
        '
        'grpSaveCancel
        '
        Me.grpSaveCancel.Controls.Add(Me.btnCancel)
        Me.grpSaveCancel.Controls.Add(Me.btnSave)
        Me.grpSaveCancel.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpSaveCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSaveCancel.Location = New System.Drawing.Point(3, 725)
        Me.grpSaveCancel.Name = "grpSaveCancel"
        Me.grpSaveCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpSaveCancel.Size = New System.Drawing.Size(873, 100)
        Me.grpSaveCancel.TabIndex = 5
        Me.grpSaveCancel.TabStop = False
        Me.grpSaveCancel.Text = "Save / Cancel"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(190, 47)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 45)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.tlCancel.SetToolTip(Me.btnCancel, "Clear the form.")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(54, 47)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 45)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.tlSave.SetToolTip(Me.btnSave, "Save this note to the database.")
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'grpScore
        '
        Me.grpScore.Controls.Add(Me.cmbScore)
        Me.grpScore.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpScore.Location = New System.Drawing.Point(3, 655)
        Me.grpScore.Name = "grpScore"
        Me.grpScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpScore.Size = New System.Drawing.Size(873, 70)
        Me.grpScore.TabIndex = 4
        Me.grpScore.TabStop = False
        Me.grpScore.Text = "Score (out of 12)"
        '
        'cmbScore
        '
        Me.cmbScore.FormattingEnabled = True
        Me.cmbScore.Items.AddRange(New Object() {"12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1", "0", "-1", "-2", "-3", "-4", "-5"})
        Me.cmbScore.Location = New System.Drawing.Point(20, 30)
        Me.cmbScore.Name = "cmbScore"
        Me.cmbScore.Size = New System.Drawing.Size(500, 24)
        Me.cmbScore.TabIndex = 0
        Me.tlScore.SetToolTip(Me.cmbScore, "Score your mood by selecting a score between -5 to 12.")
        '
        'grpPhysicalConsequences
        '
        Me.grpPhysicalConsequences.Controls.Add(Me.txtPhysicalConsequences)
        Me.grpPhysicalConsequences.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpPhysicalConsequences.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPhysicalConsequences.Location = New System.Drawing.Point(3, 515)
        Me.grpPhysicalConsequences.Name = "grpPhysicalConsequences"
        Me.grpPhysicalConsequences.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpPhysicalConsequences.Size = New System.Drawing.Size(873, 140)
        Me.grpPhysicalConsequences.TabIndex = 3
        Me.grpPhysicalConsequences.TabStop = False
        Me.grpPhysicalConsequences.Text = "What physical consequences did you have?"
        '
        'txtPhysicalConsequences
        '
        Me.txtPhysicalConsequences.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhysicalConsequences.Location = New System.Drawing.Point(20, 30)
        Me.txtPhysicalConsequences.Name = "txtPhysicalConsequences"
        Me.txtPhysicalConsequences.Size = New System.Drawing.Size(853, 80)
        Me.txtPhysicalConsequences.TabIndex = 3
        Me.txtPhysicalConsequences.Text = ""
        Me.tlPhysicalConsequences.SetToolTip(Me.txtPhysicalConsequences, "Enter your physical consequences in this text box.")
        '
        'grpEmotions
        '
        Me.grpEmotions.Controls.Add(Me.txtEmotions)
        Me.grpEmotions.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpEmotions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEmotions.Location = New System.Drawing.Point(3, 375)
        Me.grpEmotions.Name = "grpEmotions"
        Me.grpEmotions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpEmotions.Size = New System.Drawing.Size(873, 140)
        Me.grpEmotions.TabIndex = 2
        Me.grpEmotions.TabStop = False
        Me.grpEmotions.Text = "What did you feel?"
        '
        'txtEmotions
        '
        Me.txtEmotions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmotions.Location = New System.Drawing.Point(20, 30)
        Me.txtEmotions.Name = "txtEmotions"
        Me.txtEmotions.Size = New System.Drawing.Size(853, 80)
        Me.txtEmotions.TabIndex = 3
        Me.txtEmotions.Text = ""
        Me.tlEmotions.SetToolTip(Me.txtEmotions, "Enter your feelings in this text box.")
        '
        'grpThoughts
        '
        Me.grpThoughts.Controls.Add(Me.txtThoughts)
        Me.grpThoughts.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpThoughts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpThoughts.Location = New System.Drawing.Point(3, 115)
        Me.grpThoughts.Name = "grpThoughts"
        Me.grpThoughts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpThoughts.Size = New System.Drawing.Size(873, 260)
        Me.grpThoughts.TabIndex = 1
        Me.grpThoughts.TabStop = False
        Me.grpThoughts.Text = "What did you think?"
        '
        'txtThoughts
        '
        Me.txtThoughts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThoughts.Location = New System.Drawing.Point(20, 30)
        Me.txtThoughts.Name = "txtThoughts"
        Me.txtThoughts.Size = New System.Drawing.Size(853, 200)
        Me.txtThoughts.TabIndex = 3
        Me.txtThoughts.Text = ""
        Me.tlThoughts.SetToolTip(Me.txtThoughts, "Enter your thoughts in this text box.")
        '
        'grpWhen
        '
        Me.grpWhen.Controls.Add(Me.TimePicker)
        Me.grpWhen.Controls.Add(Me.DatePicker)
        Me.grpWhen.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpWhen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpWhen.Location = New System.Drawing.Point(3, 3)
        Me.grpWhen.Name = "grpWhen"
        Me.grpWhen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpWhen.Size = New System.Drawing.Size(873, 112)
        Me.grpWhen.TabIndex = 0
        Me.grpWhen.TabStop = False
        Me.grpWhen.Text = "When?"
        '
        'TimePicker
        '
        Me.TimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(20, 75)
        Me.TimePicker.Name = "TimePicker"
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(500, 23)
        Me.TimePicker.TabIndex = 1
        Me.tlTime.SetToolTip(Me.TimePicker, "Select the time.")
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Location = New System.Drawing.Point(20, 30)
        Me.DatePicker.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatePicker.Size = New System.Drawing.Size(500, 23)
        Me.DatePicker.TabIndex = 0
        Me.tlDate.SetToolTip(Me.DatePicker, "Select the date.")
        Me.DatePicker.Value = New Date(2011, 12, 21, 0, 0, 0, 0)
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
        'tlThoughts
        '
        Me.tlThoughts.IsBalloon = True
        Me.tlThoughts.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlThoughts.ToolTipTitle = "Info"
        '
        'tlDate
        '
        Me.tlDate.IsBalloon = True
        Me.tlDate.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlDate.ToolTipTitle = "Info"
        '
        'tlTime
        '
        Me.tlTime.IsBalloon = True
        Me.tlTime.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlTime.ToolTipTitle = "Info"
        '
        'tlEmotions
        '
        Me.tlEmotions.IsBalloon = True
        Me.tlEmotions.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlEmotions.ToolTipTitle = "Info"
        '
        'tlPhysicalConsequences
        '
        Me.tlPhysicalConsequences.IsBalloon = True
        Me.tlPhysicalConsequences.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlPhysicalConsequences.ToolTipTitle = "Info"
        '
        'tlScore
        '
        Me.tlScore.IsBalloon = True
        Me.tlScore.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlScore.ToolTipTitle = "Info"
        '
        'tlSave
        '
        Me.tlSave.IsBalloon = True
        Me.tlSave.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlSave.ToolTipTitle = "Info"
        '
        'tlCancel
        '
        Me.tlCancel.IsBalloon = True
        Me.tlCancel.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlCancel.ToolTipTitle = "Info"
        '
        'TblNotesBindingSource2
        '
        Me.TblNotesBindingSource2.DataMember = "tblNotes"
        Me.TblNotesBindingSource2.DataSource = Me.PsychologicalStateTrackerDataSet
        '
        'PsychologicalStateTrackerDataSet
        '
        Me.PsychologicalStateTrackerDataSet.DataSetName = "PsychologicalStateTrackerDataSet"
        Me.PsychologicalStateTrackerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblNotesTableAdapter
        '
        Me.TblNotesTableAdapter.ClearBeforeFill = True
        '
        'frmNotes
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
        Me.Name = "frmNotes"
        Me.Text = "Notes"
        Me.TabControl.ResumeLayout(False)
        Me.TabPageDisplayNotes.ResumeLayout(False)
        Me.TabPageDisplayNotes.PerformLayout()
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        Me.ToolStripNotes.ResumeLayout(False)
        Me.ToolStripNotes.PerformLayout()
        Me.TabPageAddNote.ResumeLayout(False)
        Me.grpSaveCancel.ResumeLayout(False)
        Me.grpScore.ResumeLayout(False)
        Me.grpPhysicalConsequences.ResumeLayout(False)
        Me.grpEmotions.ResumeLayout(False)
        Me.grpThoughts.ResumeLayout(False)
        Me.grpWhen.ResumeLayout(False)
        Me.plMain.ResumeLayout(False)
        CType(Me.TblNotesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PsychologicalStateTrackerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPageDisplayNotes As System.Windows.Forms.TabPage
    Friend WithEvents plMain As System.Windows.Forms.Panel
    Friend WithEvents TabPageAddNote As System.Windows.Forms.TabPage
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents grpWhen As System.Windows.Forms.GroupBox
    Friend WithEvents grpThoughts As System.Windows.Forms.GroupBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtThoughts As System.Windows.Forms.RichTextBox
    Friend WithEvents grpEmotions As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmotions As System.Windows.Forms.RichTextBox
    Friend WithEvents grpPhysicalConsequences As System.Windows.Forms.GroupBox
    Friend WithEvents txtPhysicalConsequences As System.Windows.Forms.RichTextBox
    Friend WithEvents grpScore As System.Windows.Forms.GroupBox
    Friend WithEvents cmbScore As System.Windows.Forms.ComboBox
    Friend WithEvents grpSaveCancel As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tlThoughts As System.Windows.Forms.ToolTip
    Friend WithEvents tlDate As System.Windows.Forms.ToolTip
    Friend WithEvents tlTime As System.Windows.Forms.ToolTip
    Friend WithEvents tlEmotions As System.Windows.Forms.ToolTip
    Friend WithEvents tlPhysicalConsequences As System.Windows.Forms.ToolTip
    Friend WithEvents tlScore As System.Windows.Forms.ToolTip
    Friend WithEvents tlSave As System.Windows.Forms.ToolTip
    Friend WithEvents tlCancel As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripNotes As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripHide As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListViewSearch As System.Windows.Forms.ListView
    Friend WithEvents clmDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmThoughts As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmEmotions As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmPhysicalConsequences As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmScore As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtSearchScore As System.Windows.Forms.TextBox
    Friend WithEvents txtSearchPhysicalConsequences As System.Windows.Forms.TextBox
    Friend WithEvents txtSearchEmotions As System.Windows.Forms.TextBox
    Friend WithEvents txtSearchThoughts As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents SearchTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SearchDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblPhysicalConsequences As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblEmotions As System.Windows.Forms.Label
    Friend WithEvents lblThoughts As System.Windows.Forms.Label
    Friend WithEvents PsychologicalStateTrackerDataSet As PsychologicalMoodTracker.PsychologicalStateTrackerDataSet
    Friend WithEvents TblNotesTableAdapter As PsychologicalMoodTracker.PsychologicalStateTrackerDataSetTableAdapters.tblNotesTableAdapter
    Friend WithEvents TblNotesBindingSource2 As System.Windows.Forms.BindingSource
End Class
