''' <summary>
''' Fills the Notes list from the database.
''' </summary>
Module modNotes

    ''' <summary>
    ''' Adds one item per row of tblNotes, its sub-items in the list's column order: Date, Time,
    ''' Thoughts, Emotions, Physical Consequences, Score.
    ''' </summary>
    Public Sub PopulateListViewFromAccess(ByVal listView As ListView)
        Dim notes As New PsychologicalStateTrackerDataSet.tblNotesDataTable()
        Dim adapter As New PsychologicalStateTrackerDataSetTableAdapters.tblNotesTableAdapter()
        adapter.Fill(notes)
        For Each row As DataRow In notes.Rows
            listView.Items.Add(New ListViewItem(row.ItemArray.Select(Function(value) value.ToString()).ToArray()))
        Next
    End Sub

End Module
