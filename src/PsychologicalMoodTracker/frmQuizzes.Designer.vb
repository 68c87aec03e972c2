<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuizzes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuizzes))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPageDisplayCompletedQuizzes = New System.Windows.Forms.TabPage()
        Me.ToolStripQuizzes = New System.Windows.Forms.ToolStrip()
        Me.ToolStripHide = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripPrint = New System.Windows.Forms.ToolStripButton()
        Me.grpSearch = New System.Windows.Forms.GroupBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearchResults = New System.Windows.Forms.TextBox()
        Me.txtSearchNameQuiz = New System.Windows.Forms.TextBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.SearchTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SearchDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblNameQuiz = New System.Windows.Forms.Label()
        Me.ListViewSearch = New System.Windows.Forms.ListView()
        Me.clmDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmNameQuiz = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmResults = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPageQuickAnxiety = New System.Windows.Forms.TabPage()
        Me.grpSaveCancel = New System.Windows.Forms.GroupBox()
        Me.txtQuickAnxietyResults = New System.Windows.Forms.RichTextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.grpQuickAnxietyQuizQuestions = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpQuickAnxietyInstructions = New System.Windows.Forms.GroupBox()
        Me.lblQuickAnxietyInstructions = New System.Windows.Forms.Label()
        Me.grpWhen = New System.Windows.Forms.GroupBox()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabPageQuickDepression = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TabPageMoodTracker = New System.Windows.Forms.TabPage()
        Me.TabPageTherapy = New System.Windows.Forms.TabPage()
        Me.plMain = New System.Windows.Forms.Panel()
        Me.tlDate = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlTime = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl.SuspendLayout()
        Me.TabPageDisplayCompletedQuizzes.SuspendLayout()
        Me.ToolStripQuizzes.SuspendLayout()
        Me.grpSearch.SuspendLayout()
        Me.TabPageQuickAnxiety.SuspendLayout()
        Me.grpSaveCancel.SuspendLayout()
        Me.grpQuickAnxietyQuizQuestions.SuspendLayout()
        Me.grpQuickAnxietyInstructions.SuspendLayout()
        Me.grpWhen.SuspendLayout()
        Me.TabPageQuickDepression.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.plMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPageDisplayCompletedQuizzes)
        Me.TabControl.Controls.Add(Me.TabPageQuickAnxiety)
        Me.TabControl.Controls.Add(Me.TabPageQuickDepression)
        Me.TabControl.Controls.Add(Me.TabPageMoodTracker)
        Me.TabControl.Controls.Add(Me.TabPageTherapy)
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
        'TabPageDisplayCompletedQuizzes
        '
        Me.TabPageDisplayCompletedQuizzes.Controls.Add(Me.ToolStripQuizzes)
        Me.TabPageDisplayCompletedQuizzes.Controls.Add(Me.grpSearch)
        Me.TabPageDisplayCompletedQuizzes.Controls.Add(Me.ListViewSearch)
        Me.TabPageDisplayCompletedQuizzes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageDisplayCompletedQuizzes.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDisplayCompletedQuizzes.Name = "TabPageDisplayCompletedQuizzes"
        Me.TabPageDisplayCompletedQuizzes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDisplayCompletedQuizzes.Size = New System.Drawing.Size(896, 745)
        Me.TabPageDisplayCompletedQuizzes.TabIndex = 0
        Me.TabPageDisplayCompletedQuizzes.Text = "Display Completed Quizzes"
        Me.TabPageDisplayCompletedQuizzes.ToolTipText = "Add a new Note."
        Me.TabPageDisplayCompletedQuizzes.UseVisualStyleBackColor = True
        '
        'ToolStripQuizzes
        '
        Me.ToolStripQuizzes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripHide, Me.ToolStripDelete, Me.ToolStripSeparator2, Me.ToolStripPrint})
        Me.ToolStripQuizzes.Location = New System.Drawing.Point(3, 3)
        Me.ToolStripQuizzes.Name = "ToolStripQuizzes"
        Me.ToolStripQuizzes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripQuizzes.Size = New System.Drawing.Size(890, 25)
        Me.ToolStripQuizzes.TabIndex = 25
        Me.ToolStripQuizzes.Text = "ToolStrip1"
        '
        'ToolStripHide
        '
        Me.ToolStripHide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripHide.Image = My.Resources.Resources.hidden
        Me.ToolStripHide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripHide.Name = "ToolStripHide"
        Me.ToolStripHide.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripHide.Text = "Hide Quiz"
        '
        'ToolStripDelete
        '
        Me.ToolStripDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDelete.Image = My.Resources.Resources.delete
        Me.ToolStripDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDelete.Name = "ToolStripDelete"
        Me.ToolStripDelete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripDelete.Text = "ToolStripButton3"
        Me.ToolStripDelete.ToolTipText = "Delete Quiz"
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
        Me.ToolStripPrint.ToolTipText = "Print Quiz"
        '
        'grpSearch
        '
        Me.grpSearch.Controls.Add(Me.btnSearch)
        Me.grpSearch.Controls.Add(Me.txtSearchResults)
        Me.grpSearch.Controls.Add(Me.txtSearchNameQuiz)
        Me.grpSearch.Controls.Add(Me.btnClear)
        Me.grpSearch.Controls.Add(Me.SearchTimePicker)
        Me.grpSearch.Controls.Add(Me.SearchDatePicker)
        Me.grpSearch.Controls.Add(Me.lblDate)
        Me.grpSearch.Controls.Add(Me.lblTime)
        Me.grpSearch.Controls.Add(Me.lblResults)
        Me.grpSearch.Controls.Add(Me.lblNameQuiz)
        Me.grpSearch.Location = New System.Drawing.Point(654, 51)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpSearch.Size = New System.Drawing.Size(231, 339)
        Me.grpSearch.TabIndex = 24
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "Search"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(29, 304)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(98, 27)
        Me.btnSearch.TabIndex = 39
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSearchResults
        '
        Me.txtSearchResults.Location = New System.Drawing.Point(9, 182)
        Me.txtSearchResults.Name = "txtSearchResults"
        Me.txtSearchResults.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchResults.TabIndex = 40
        '
        'txtSearchNameQuiz
        '
        Me.txtSearchNameQuiz.Location = New System.Drawing.Point(9, 135)
        Me.txtSearchNameQuiz.Name = "txtSearchNameQuiz"
        Me.txtSearchNameQuiz.Size = New System.Drawing.Size(214, 23)
        Me.txtSearchNameQuiz.TabIndex = 39
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(133, 304)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(98, 27)
        Me.btnClear.TabIndex = 38
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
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
        Me.lblDate.Size = New System.Drawing.Size(82, 17)
        Me.lblDate.TabIndex = 24
        Me.lblDate.Text = "Date Taken"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(6, 64)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(83, 17)
        Me.lblTime.TabIndex = 26
        Me.lblTime.Text = "Time Taken"
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Location = New System.Drawing.Point(8, 161)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(55, 17)
        Me.lblResults.TabIndex = 30
        Me.lblResults.Text = "Results"
        '
        'lblNameQuiz
        '
        Me.lblNameQuiz.AutoSize = True
        Me.lblNameQuiz.Location = New System.Drawing.Point(7, 114)
        Me.lblNameQuiz.Name = "lblNameQuiz"
        Me.lblNameQuiz.Size = New System.Drawing.Size(94, 17)
        Me.lblNameQuiz.TabIndex = 28
        Me.lblNameQuiz.Text = "Name of Quiz"
        '
        'ListViewSearch
        '
        Me.ListViewSearch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewSearch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmDate, Me.clmTime, Me.clmNameQuiz, Me.clmResults})
        Me.ListViewSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewSearch.FullRowSelect = True
        Me.ListViewSearch.Location = New System.Drawing.Point(8, 51)
        Me.ListViewSearch.Name = "ListViewSearch"
        Me.ListViewSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListViewSearch.Size = New System.Drawing.Size(640, 391)
        Me.ListViewSearch.TabIndex = 18
        Me.ListViewSearch.UseCompatibleStateImageBehavior = False
        Me.ListViewSearch.View = System.Windows.Forms.View.Details
        '
        'clmDate
        '
        Me.clmDate.Text = "Date Taken"
        Me.clmDate.Width = 125
        '
        'clmTime
        '
        Me.clmTime.Text = "Time Taken"
        Me.clmTime.Width = 125
        '
        'clmNameQuiz
        '
        Me.clmNameQuiz.Text = "Name of Quiz"
        Me.clmNameQuiz.Width = 125
        '
        'clmResults
        '
        Me.clmResults.Text = "Results"
        Me.clmResults.Width = 125
        '
        'TabPageQuickAnxiety
        '
        Me.TabPageQuickAnxiety.AutoScroll = True
        Me.TabPageQuickAnxiety.Controls.Add(Me.grpSaveCancel)
        Me.TabPageQuickAnxiety.Controls.Add(Me.grpQuickAnxietyQuizQuestions)
        Me.TabPageQuickAnxiety.Controls.Add(Me.grpQuickAnxietyInstructions)
        Me.TabPageQuickAnxiety.Controls.Add(Me.grpWhen)
        Me.TabPageQuickAnxiety.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageQuickAnxiety.Location = New System.Drawing.Point(4, 25)
        Me.TabPageQuickAnxiety.Name = "TabPageQuickAnxiety"
        Me.TabPageQuickAnxiety.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageQuickAnxiety.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageQuickAnxiety.Size = New System.Drawing.Size(896, 745)
        Me.TabPageQuickAnxiety.TabIndex = 3
        Me.TabPageQuickAnxiety.Text = "Quick Anxiety Screening Test"
        Me.TabPageQuickAnxiety.ToolTipText = "Display all Notes."
        Me.TabPageQuickAnxiety.UseVisualStyleBackColor = True
        '
        'grpSaveCancel
        '
        Me.grpSaveCancel.Controls.Add(Me.txtQuickAnxietyResults)
        Me.grpSaveCancel.Controls.Add(Me.btnCancel)
        Me.grpSaveCancel.Controls.Add(Me.btnSave)
        Me.grpSaveCancel.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpSaveCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSaveCancel.Location = New System.Drawing.Point(3, 1341)
        Me.grpSaveCancel.Name = "grpSaveCancel"
        Me.grpSaveCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpSaveCancel.Size = New System.Drawing.Size(873, 500)
        Me.grpSaveCancel.TabIndex = 5
        Me.grpSaveCancel.TabStop = False
        Me.grpSaveCancel.Text = "Results"
        '
        'txtQuickAnxietyResults
        '
        Me.txtQuickAnxietyResults.Location = New System.Drawing.Point(54, 110)
        Me.txtQuickAnxietyResults.Name = "txtQuickAnxietyResults"
        Me.txtQuickAnxietyResults.ReadOnly = True
        Me.txtQuickAnxietyResults.Size = New System.Drawing.Size(800, 350)
        Me.txtQuickAnxietyResults.TabIndex = 2
        Me.txtQuickAnxietyResults.Text = ""
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(190, 47)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 45)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(54, 47)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 45)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'grpQuickAnxietyQuizQuestions
        '
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton25)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton26)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton27)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton28)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label7)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton21)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton22)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton23)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton24)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label6)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton17)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton18)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton19)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton20)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label5)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton13)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton14)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton15)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton16)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label4)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton9)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton10)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton11)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton12)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label3)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton5)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton6)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton7)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton8)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label1)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton4)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton3)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton2)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.RadioButton1)
        Me.grpQuickAnxietyQuizQuestions.Controls.Add(Me.Label2)
        Me.grpQuickAnxietyQuizQuestions.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpQuickAnxietyQuizQuestions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQuickAnxietyQuizQuestions.Location = New System.Drawing.Point(3, 241)
        Me.grpQuickAnxietyQuizQuestions.Name = "grpQuickAnxietyQuizQuestions"
        Me.grpQuickAnxietyQuizQuestions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpQuickAnxietyQuizQuestions.Size = New System.Drawing.Size(873, 1100)
        Me.grpQuickAnxietyQuizQuestions.TabIndex = 4
        Me.grpQuickAnxietyQuizQuestions.TabStop = False
        Me.grpQuickAnxietyQuizQuestions.Text = "Quiz Questions"
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(60, 1054)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton25.TabIndex = 34
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Nearly every day"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(60, 1027)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton26.TabIndex = 33
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "More than half the days"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(60, 1000)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton27.TabIndex = 32
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "Several days"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(60, 973)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton28.TabIndex = 31
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Not at all"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 943)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(336, 17)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "7) Feeling afraid as if something awful might happen"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(60, 908)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton21.TabIndex = 29
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Nearly every day"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(60, 881)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton22.TabIndex = 28
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "More than half the days"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(60, 854)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton23.TabIndex = 27
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "Several days"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(60, 827)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton24.TabIndex = 26
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Not at all"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 797)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(254, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "6) Becoming easily annoyed or irritable"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(60, 751)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton17.TabIndex = 24
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Nearly every day"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(60, 724)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton18.TabIndex = 23
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "More than half the days"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(60, 697)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton19.TabIndex = 22
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Several days"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(60, 670)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton20.TabIndex = 21
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Not at all"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 640)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(277, 17)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "5) Being so restless that it is hard to sit still"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(60, 603)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton13.TabIndex = 19
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Nearly every day"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(60, 576)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton14.TabIndex = 18
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "More than half the days"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(60, 549)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton15.TabIndex = 17
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Several days"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(60, 522)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton16.TabIndex = 16
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Not at all"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 492)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 17)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "4) Trouble relaxing"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(60, 446)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton9.TabIndex = 14
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Nearly every day"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(60, 419)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton10.TabIndex = 13
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "More than half the days"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(60, 392)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton11.TabIndex = 12
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Several days"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(60, 365)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton12.TabIndex = 11
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Not at all"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 335)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(282, 17)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "3) Worrying too much about different things"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(60, 291)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton5.TabIndex = 9
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Nearly every day"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(60, 264)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton6.TabIndex = 8
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "More than half the days"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(60, 237)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Several days"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(60, 210)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton8.TabIndex = 6
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Not at all"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(285, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "2) Not being able to stop or control worrying"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(60, 141)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(133, 21)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Nearly every day"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(60, 114)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "More than half the days"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(60, 87)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Several days"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(60, 60)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Not at all"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(255, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "1) Feeling nervous, anxious or on edge"
        '
        'grpQuickAnxietyInstructions
        '
        Me.grpQuickAnxietyInstructions.Controls.Add(Me.lblQuickAnxietyInstructions)
        Me.grpQuickAnxietyInstructions.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpQuickAnxietyInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQuickAnxietyInstructions.Location = New System.Drawing.Point(3, 121)
        Me.grpQuickAnxietyInstructions.Name = "grpQuickAnxietyInstructions"
        Me.grpQuickAnxietyInstructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpQuickAnxietyInstructions.Size = New System.Drawing.Size(873, 120)
        Me.grpQuickAnxietyInstructions.TabIndex = 1
        Me.grpQuickAnxietyInstructions.TabStop = False
        Me.grpQuickAnxietyInstructions.Text = "Instructions"
        '
        'lblQuickAnxietyInstructions
        '
        Me.lblQuickAnxietyInstructions.AutoSize = True
        Me.lblQuickAnxietyInstructions.Location = New System.Drawing.Point(20, 30)
        Me.lblQuickAnxietyInstructions.Name = "lblQuickAnxietyInstructions"
        Me.lblQuickAnxietyInstructions.Size = New System.Drawing.Size(819, 68)
        Me.lblQuickAnxietyInstructions.TabIndex = 0
        Me.lblQuickAnxietyInstructions.Text = resources.GetString("lblQuickAnxietyInstructions.Text")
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
        Me.grpWhen.Size = New System.Drawing.Size(873, 118)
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
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatePicker.Size = New System.Drawing.Size(500, 23)
        Me.DatePicker.TabIndex = 0
        Me.tlDate.SetToolTip(Me.DatePicker, "Select the date.")
        Me.DatePicker.Value = New Date(2011, 12, 21, 0, 0, 0, 0)
        '
        'TabPageQuickDepression
        '
        Me.TabPageQuickDepression.AutoScroll = True
        Me.TabPageQuickDepression.Controls.Add(Me.GroupBox1)
        Me.TabPageQuickDepression.Controls.Add(Me.GroupBox2)
        Me.TabPageQuickDepression.Controls.Add(Me.GroupBox3)
        Me.TabPageQuickDepression.Controls.Add(Me.GroupBox4)
        Me.TabPageQuickDepression.Location = New System.Drawing.Point(4, 25)
        Me.TabPageQuickDepression.Name = "TabPageQuickDepression"
        Me.TabPageQuickDepression.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageQuickDepression.Size = New System.Drawing.Size(896, 745)
        Me.TabPageQuickDepression.TabIndex = 4
        Me.TabPageQuickDepression.Text = "Quick Depression Screening Test"
        Me.TabPageQuickDepression.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 1518)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(879, 500)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(54, 110)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(800, 350)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 45)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(54, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 45)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton71)
        Me.GroupBox2.Controls.Add(Me.RadioButton72)
        Me.GroupBox2.Controls.Add(Me.RadioButton73)
        Me.GroupBox2.Controls.Add(Me.RadioButton74)
        Me.GroupBox2.Controls.Add(Me.RadioButton75)
        Me.GroupBox2.Controls.Add(Me.RadioButton76)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.RadioButton29)
        Me.GroupBox2.Controls.Add(Me.RadioButton30)
        Me.GroupBox2.Controls.Add(Me.RadioButton31)
        Me.GroupBox2.Controls.Add(Me.RadioButton32)
        Me.GroupBox2.Controls.Add(Me.RadioButton69)
        Me.GroupBox2.Controls.Add(Me.RadioButton70)
        Me.GroupBox2.Controls.Add(Me.RadioButton33)
        Me.GroupBox2.Controls.Add(Me.RadioButton34)
        Me.GroupBox2.Controls.Add(Me.RadioButton35)
        Me.GroupBox2.Controls.Add(Me.RadioButton36)
        Me.GroupBox2.Controls.Add(Me.RadioButton67)
        Me.GroupBox2.Controls.Add(Me.RadioButton68)
        Me.GroupBox2.Controls.Add(Me.RadioButton37)
        Me.GroupBox2.Controls.Add(Me.RadioButton38)
        Me.GroupBox2.Controls.Add(Me.RadioButton39)
        Me.GroupBox2.Controls.Add(Me.RadioButton40)
        Me.GroupBox2.Controls.Add(Me.RadioButton65)
        Me.GroupBox2.Controls.Add(Me.RadioButton66)
        Me.GroupBox2.Controls.Add(Me.RadioButton41)
        Me.GroupBox2.Controls.Add(Me.RadioButton42)
        Me.GroupBox2.Controls.Add(Me.RadioButton43)
        Me.GroupBox2.Controls.Add(Me.RadioButton44)
        Me.GroupBox2.Controls.Add(Me.RadioButton63)
        Me.GroupBox2.Controls.Add(Me.RadioButton64)
        Me.GroupBox2.Controls.Add(Me.RadioButton45)
        Me.GroupBox2.Controls.Add(Me.RadioButton46)
        Me.GroupBox2.Controls.Add(Me.RadioButton47)
        Me.GroupBox2.Controls.Add(Me.RadioButton48)
        Me.GroupBox2.Controls.Add(Me.RadioButton61)
        Me.GroupBox2.Controls.Add(Me.RadioButton62)
        Me.GroupBox2.Controls.Add(Me.RadioButton49)
        Me.GroupBox2.Controls.Add(Me.RadioButton50)
        Me.GroupBox2.Controls.Add(Me.RadioButton51)
        Me.GroupBox2.Controls.Add(Me.RadioButton52)
        Me.GroupBox2.Controls.Add(Me.RadioButton59)
        Me.GroupBox2.Controls.Add(Me.RadioButton60)
        Me.GroupBox2.Controls.Add(Me.RadioButton58)
        Me.GroupBox2.Controls.Add(Me.RadioButton57)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.RadioButton53)
        Me.GroupBox2.Controls.Add(Me.RadioButton54)
        Me.GroupBox2.Controls.Add(Me.RadioButton55)
        Me.GroupBox2.Controls.Add(Me.RadioButton56)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 268)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(879, 1250)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quiz Questions"
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(190, 1163)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton71.TabIndex = 79
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "All the time"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(190, 1127)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton72.TabIndex = 78
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = "Quite a lot"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(60, 1208)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton73.TabIndex = 77
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "Moderately"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(60, 1181)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton74.TabIndex = 76
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "Somewhat"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(60, 1154)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton75.TabIndex = 75
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "Just a little"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(60, 1127)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton76.TabIndex = 74
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.Text = "Not at all"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 1095)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(304, 17)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "8) I spend time thinking about death and dying."
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(190, 1011)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton29.TabIndex = 72
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "All the time"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(190, 975)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton30.TabIndex = 71
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Quite a lot"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(60, 1056)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton31.TabIndex = 70
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "Moderately"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(60, 1029)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton32.TabIndex = 69
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "Somewhat"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(60, 1002)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton69.TabIndex = 68
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "Just a little"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(60, 975)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton70.TabIndex = 67
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "Not at all"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(190, 863)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton33.TabIndex = 66
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "All the time"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(190, 827)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton34.TabIndex = 65
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "Quite a lot"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(60, 908)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton35.TabIndex = 64
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "Moderately"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(60, 881)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton36.TabIndex = 63
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "Somewhat"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(60, 854)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton67.TabIndex = 62
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "Just a little"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(60, 827)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton68.TabIndex = 61
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "Not at all"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(190, 711)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton37.TabIndex = 60
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "All the time"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(190, 675)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton38.TabIndex = 59
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Quite a lot"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(60, 756)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton39.TabIndex = 58
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "Moderately"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(60, 729)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton40.TabIndex = 57
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "Somewhat"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(60, 702)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton65.TabIndex = 56
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.Text = "Just a little"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(60, 675)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton66.TabIndex = 55
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "Not at all"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(190, 559)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton41.TabIndex = 54
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "All the time"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(190, 523)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton42.TabIndex = 53
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "Quite a lot"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(60, 604)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton43.TabIndex = 52
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "Moderately"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(60, 577)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton44.TabIndex = 51
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "Somewhat"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(60, 550)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton63.TabIndex = 50
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "Just a little"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(60, 523)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton64.TabIndex = 49
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "Not at all"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(190, 408)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton45.TabIndex = 48
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "All the time"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(190, 372)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton46.TabIndex = 47
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "Quite a lot"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(60, 453)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton47.TabIndex = 46
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "Moderately"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(60, 426)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton48.TabIndex = 45
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "Somewhat"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(60, 399)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton61.TabIndex = 44
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "Just a little"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(60, 372)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton62.TabIndex = 43
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "Not at all"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(190, 248)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton49.TabIndex = 42
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "All the time"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(190, 212)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton50.TabIndex = 41
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "Quite a lot"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(60, 293)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton51.TabIndex = 40
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "Moderately"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(60, 266)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton52.TabIndex = 39
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "Somewhat"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(60, 239)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton59.TabIndex = 38
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "Just a little"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(60, 212)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton60.TabIndex = 37
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "Not at all"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(190, 96)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(95, 21)
        Me.RadioButton58.TabIndex = 36
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "All the time"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(190, 60)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton57.TabIndex = 35
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "Quite a lot"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 943)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(196, 17)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "7) I feel more dead than alive."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 797)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(272, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "6) I feel like a failure, or that I'm worthless."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 640)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(197, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "5) I feel sad, blue or unhappy."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 492)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(402, 17)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "4) I have lost interest in things that used to be important to me."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 335)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(299, 17)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "3) The pleasure or joy has gone out of my life."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(284, 17)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "2) It is hard for me to concentrate on things."
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(60, 141)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton53.TabIndex = 4
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "Moderately"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(60, 114)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(91, 21)
        Me.RadioButton54.TabIndex = 3
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "Somewhat"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(60, 87)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(93, 21)
        Me.RadioButton55.TabIndex = 2
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "Just a little"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(60, 60)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(82, 21)
        Me.RadioButton56.TabIndex = 1
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "Not at all"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(194, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "1) My future seems hopeless."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 118)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(879, 150)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Instructions"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(875, 102)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(879, 118)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "When?"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(20, 75)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(500, 23)
        Me.DateTimePicker1.TabIndex = 1
        Me.tlTime.SetToolTip(Me.DateTimePicker1, "Select the time.")
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(20, 30)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker2.Size = New System.Drawing.Size(500, 23)
        Me.DateTimePicker2.TabIndex = 0
        Me.tlDate.SetToolTip(Me.DateTimePicker2, "Select the date.")
        Me.DateTimePicker2.Value = New Date(2011, 12, 21, 0, 0, 0, 0)
        '
        'TabPageMoodTracker
        '
        Me.TabPageMoodTracker.AutoScroll = True
        Me.TabPageMoodTracker.Location = New System.Drawing.Point(4, 25)
        Me.TabPageMoodTracker.Name = "TabPageMoodTracker"
        Me.TabPageMoodTracker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageMoodTracker.Size = New System.Drawing.Size(896, 745)
        Me.TabPageMoodTracker.TabIndex = 5
        Me.TabPageMoodTracker.Text = "Mood Tracker"
        Me.TabPageMoodTracker.UseVisualStyleBackColor = True
        '
        'TabPageTherapy
        '
        Me.TabPageTherapy.AutoScroll = True
        Me.TabPageTherapy.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTherapy.Name = "TabPageTherapy"
        Me.TabPageTherapy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPageTherapy.Size = New System.Drawing.Size(896, 745)
        Me.TabPageTherapy.TabIndex = 6
        Me.TabPageTherapy.Text = "Do I Need Therapy? Quiz"
        Me.TabPageTherapy.UseVisualStyleBackColor = True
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
        'tlDate
        '
        Me.tlDate.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlDate.ToolTipTitle = "Info"
        '
        'tlTime
        '
        Me.tlTime.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tlTime.ToolTipTitle = "Info"
        '
        'frmQuizzes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(904, 774)
        Me.Controls.Add(Me.plMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuizzes"
        Me.Text = "Quizzes"
        Me.TabControl.ResumeLayout(False)
        Me.TabPageDisplayCompletedQuizzes.ResumeLayout(False)
        Me.TabPageDisplayCompletedQuizzes.PerformLayout()
        Me.ToolStripQuizzes.ResumeLayout(False)
        Me.ToolStripQuizzes.PerformLayout()
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        Me.TabPageQuickAnxiety.ResumeLayout(False)
        Me.grpSaveCancel.ResumeLayout(False)
        Me.grpQuickAnxietyQuizQuestions.ResumeLayout(False)
        Me.grpQuickAnxietyQuizQuestions.PerformLayout()
        Me.grpQuickAnxietyInstructions.ResumeLayout(False)
        Me.grpQuickAnxietyInstructions.PerformLayout()
        Me.grpWhen.ResumeLayout(False)
        Me.TabPageQuickDepression.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.plMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPageDisplayCompletedQuizzes As System.Windows.Forms.TabPage
    Friend WithEvents plMain As System.Windows.Forms.Panel
    Friend WithEvents TabPageQuickAnxiety As System.Windows.Forms.TabPage
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents grpWhen As System.Windows.Forms.GroupBox
    Friend WithEvents grpQuickAnxietyInstructions As System.Windows.Forms.GroupBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpQuickAnxietyQuizQuestions As System.Windows.Forms.GroupBox
    Friend WithEvents grpSaveCancel As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tlDate As System.Windows.Forms.ToolTip
    Friend WithEvents tlTime As System.Windows.Forms.ToolTip
    Friend WithEvents ListViewSearch As System.Windows.Forms.ListView
    Friend WithEvents clmDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmResults As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblNameQuiz As System.Windows.Forms.Label
    Friend WithEvents SearchTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SearchDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents txtSearchNameQuiz As System.Windows.Forms.TextBox
    Friend WithEvents txtSearchResults As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents ToolStripQuizzes As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents clmNameQuiz As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripHide As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPageQuickDepression As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMoodTracker As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTherapy As System.Windows.Forms.TabPage
    Friend WithEvents lblQuickAnxietyInstructions As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtQuickAnxietyResults As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
