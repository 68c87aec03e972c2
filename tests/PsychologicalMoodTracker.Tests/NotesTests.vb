''' <summary>
''' Checks the notes screen reached from the main form's Notes button: its list of tblNotes rows,
''' saving and cancelling a new note on the add tab, and the order in which empty fields are
''' reported. It also covers searching by the first filled search box, deleting from the list and
''' the data set filled on load. Rows are put in or read out with Query, so each check compares what
''' the form shows or writes with the table itself.
''' </summary>
Public Class NotesTests
    Inherits ProgramTest

    ''' <summary>
    ''' Values go in table column order: date, time, thoughts, emotions, physical consequences,
    ''' score.
    ''' </summary>
    Private Const InsertNote As String = "INSERT INTO tblNotes VALUES (?, ?, ?, ?, ?, ?)"

    ''' <summary>
    ''' "calm" sits in the thoughts of rows 0 and 2 but in the emotions of row 1, and the other
    ''' columns differ row by row, so a search result shows which column was matched.
    ''' </summary>
    Private Sub AddThreeNotes()
        Query(InsertNote, "01/12/2026", "08:00", "calm", "content", "none", 7)
        Query(InsertNote, "02/12/2026", "09:00", "tired", "calm", "heavy", 1)
        Query(InsertNote, "03/12/2026", "10:00", "calm", "low", "none", 2)
    End Sub

    Private Function OpenNotes() As PsychologicalMoodTracker.frmNotes
        Forms.frmMain.Show()
        ' Opening through the button, not by Show, puts the notes form's panel into
        ' frmMain.pnlMain.
        Forms.frmMain.btnNote.PerformClick()
        Return Forms.frmNotes
    End Function

    Private Shared Function Row(ByVal item As ListViewItem) As String()
        Return item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    Private Shared Sub FillNote(ByVal notes As PsychologicalMoodTracker.frmNotes)
        notes.txtThoughts.Text = "worried"
        notes.txtEmotions.Text = "anxious"
        notes.txtPhysicalConsequences.Text = "tense"
        notes.cmbScore.Text = "-2"
    End Sub

    <Fact>
    Public Sub NotesButtonListsEveryNoteInColumnOrderAndSetsToday()
        AddThreeNotes()
        ' A date long past is set before opening, so the last assertion shows that opening moves
        ' the picker to today.
        Forms.frmNotes.DatePicker.Value = New Date(2020, 1, 1)
        Dim notes = OpenNotes()

        Assert.Same(notes.plMain, Forms.frmMain.pnlMain.Controls.Cast(Of Control)().Single())
        Assert.Equal(3, notes.ListViewSearch.Items.Count)
        Assert.Equal({"01/12/2026", "08:00", "calm", "content", "none", "7"}, Row(notes.ListViewSearch.Items(0)))
        Assert.Equal({"03/12/2026", "10:00", "calm", "low", "none", "2"}, Row(notes.ListViewSearch.Items(2)))
        Assert.Equal(Date.Today, notes.DatePicker.Value.Date)
    End Sub

    <Fact>
    Public Sub SaveInsertsTheNoteClearsTheFieldsAndReturnsToTheList()
        Dim notes = OpenNotes()
        notes.ToolStripAdd.PerformClick()
        Assert.Same(notes.TabPageAddNote, notes.TabControl.SelectedTab)
        FillNote(notes)
        ' The pickers' text is taken before saving, as that text is what should be stored and
        ' listed.
        Dim day As String = notes.DatePicker.Text, time As String = notes.TimePicker.Text

        notes.btnSave.PerformClick()

        ' Read through Query the score is the Long -2, while the list shows it as the text "-2".
        Assert.Equal(New Object() {day, time, "worried", "anxious", "tense", -2L}, Query("SELECT * FROM tblNotes").Single())
        Assert.Equal(0, notes.TabControl.SelectedIndex)
        Assert.Equal({day, time, "worried", "anxious", "tense", "-2"}, Row(notes.ListViewSearch.Items.Cast(Of ListViewItem)().Single()))
        Assert.All({notes.txtThoughts.Text, notes.txtEmotions.Text, notes.txtPhysicalConsequences.Text, notes.cmbScore.Text}, Sub(text) Assert.Equal("", text))
        Assert.Equal({"Note Added to Database."}, Messages)
    End Sub

    <Fact>
    Public Sub SaveStopsAtTheFirstEmptyField()
        Dim notes = OpenNotes()
        Dim fields As Control() = {notes.txtThoughts, notes.txtEmotions, notes.txtPhysicalConsequences, notes.cmbScore}
        Dim names As String() = {"Thoughts", "Emotions", "Physical Consequences", "Score"}
        For i As Integer = 0 To fields.Length - 1
            notes.ToolStripAdd.PerformClick()
            FillNote(notes)
            ' Only field i is blanked each round, so the message must name that field, in the
            ' order thoughts, emotions, physical consequences, score.
            fields(i).Text = ""
            notes.btnSave.PerformClick()
            Assert.Equal("You have not entered your " & names(i) & ".", Messages.Last())
        Next
        Assert.Empty(Query("SELECT * FROM tblNotes"))
    End Sub

    <Fact>
    Public Sub CancelClearsTheFieldsAndReturnsToTheList()
        Dim notes = OpenNotes()
        notes.ToolStripAdd.PerformClick()
        FillNote(notes)

        notes.btnCancel.PerformClick()

        Assert.Equal(0, notes.TabControl.SelectedIndex)
        Assert.All({notes.txtThoughts.Text, notes.txtEmotions.Text, notes.txtPhysicalConsequences.Text, notes.cmbScore.Text}, Sub(text) Assert.Equal("", text))
        Assert.Empty(Query("SELECT * FROM tblNotes"))
    End Sub

    <Fact>
    Public Sub SearchSelectsTheRowsWhoseThoughtsMatchAndClearEmptiesTheBoxes()
        AddThreeNotes()
        Dim notes = OpenNotes()
        notes.txtSearchThoughts.Text = "calm"

        notes.btnSearch.PerformClick()

        ' Row 1 holds "calm" too, but in emotions, so only rows whose thoughts match are selected.
        Assert.Equal({0, 2}, notes.ListViewSearch.SelectedIndices.Cast(Of Integer)())
        notes.txtSearchEmotions.Text = "low"
        notes.txtSearchPhysicalConsequences.Text = "none"
        notes.txtSearchScore.Text = "2"
        notes.btnClear.PerformClick()
        Assert.All({notes.txtSearchThoughts.Text, notes.txtSearchEmotions.Text, notes.txtSearchPhysicalConsequences.Text, notes.txtSearchScore.Text}, Sub(text) Assert.Equal("", text))
    End Sub

    <Fact>
    Public Sub SearchTakesTheFirstFilledBoxInOrderAndWithNoTextSaysSo()
        AddThreeNotes()
        Dim notes = OpenNotes()
        Dim search = Function()
                         ' Selection is cleared first so each result shows only what that one
                         ' search selected.
                         notes.ListViewSearch.SelectedIndices.Clear()
                         notes.btnSearch.PerformClick()
                         Return notes.ListViewSearch.SelectedIndices.Cast(Of Integer)().ToArray()
                     End Function

        Assert.Empty(search())
        Assert.Equal({"Please enter some text to initiate a search."}, Messages)
        ' With physical consequences and score both filled, row 1 (heavy) is selected rather than
        ' row 2 (score 2). The later steps show that emotions win over score and thoughts over
        ' emotions, and that score alone finds row 2.
        notes.txtSearchPhysicalConsequences.Text = "heavy"
        notes.txtSearchScore.Text = "2"
        Assert.Equal({1}, search())
        notes.txtSearchPhysicalConsequences.Text = ""
        notes.txtSearchEmotions.Text = "content"
        Assert.Equal({0}, search())
        notes.txtSearchThoughts.Text = "tired"
        Assert.Equal({1}, search())
        notes.txtSearchThoughts.Text = ""
        notes.txtSearchEmotions.Text = ""
        Assert.Equal({2}, search())
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRowsFromTheListOnly()
        AddThreeNotes()
        Dim notes = OpenNotes()
        notes.ListViewSearch.Items(0).Selected = True
        notes.ListViewSearch.Items(2).Selected = True

        notes.ToolStripDelete.PerformClick()

        ' Deleting takes rows 0 and 2 out of the ListView while tblNotes keeps all three.
        Assert.Equal({"02/12/2026", "09:00", "tired", "calm", "heavy", "1"}, Row(notes.ListViewSearch.Items.Cast(Of ListViewItem)().Single()))
        Assert.Equal(3, Query("SELECT * FROM tblNotes").Count)
    End Sub

    <Fact>
    Public Sub LoadFillsTheDataSetFromTblNotesThroughTheTableAdapter()
        AddThreeNotes()
        Dim notes = Forms.frmNotes
        ' A row added before Show is gone afterwards, so loading leaves the data set holding
        ' exactly the three table rows, in table order.
        notes.PsychologicalStateTrackerDataSet.tblNotes.AddtblNotesRow("old", "", "", "", "", 0)

        notes.Show()

        Dim rows = notes.PsychologicalStateTrackerDataSet.tblNotes
        Assert.Equal({"calm", "tired", "calm"}, rows.Select(Function(r) r.fldThoughts))
        Assert.Equal({7, 1, 2}, rows.Select(Function(r) r.fldScore))
    End Sub
End Class
