' Lets the user record, browse, search and remove mood notes on a two-tab screen, where tab 0
' shows the saved notes and tab 1 holds the entry form. Saving validates the form, inserts one row
' into tblNotes in an Access database through OleDb, refreshes ListViewSearch, and then returns to
' tab 0 with the form cleared. Search and delete act only on the rows already loaded into
' ListViewSearch, whose sub-item columns 2 to 5 hold thoughts, emotions, physical consequences and
' score.
Imports System.Data.OleDb
Public Class frmNotes

    Private Sub frmNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads tblNotes into the typed dataset when the form opens.
        Me.TblNotesTableAdapter.Fill(Me.PsychologicalStateTrackerDataSet.tblNotes)

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Throws away the half-entered note and switches back to the notes tab without saving
        ' anything.
        DatePicker.Text = ""
        TimePicker.Text = ""
        txtThoughts.Text = ""
        txtEmotions.Text = ""
        txtPhysicalConsequences.Text = ""
        cmbScore.Text = ""
        TabPageDisplayNotes.Show()
        TabControl.SelectedIndex = 0
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The date and time are not checked. The text fields and the score must be non-empty, and
        ' each check stops the save at the first blank field.
        If txtThoughts.Text = "" Then
            MsgBox("You have not entered your Thoughts.")
            Exit Sub
        End If
        If txtEmotions.Text = "" Then
            MsgBox("You have not entered your Emotions.")
            txtEmotions.Focus()
            Exit Sub
        End If
        If txtPhysicalConsequences.Text = "" Then
            MsgBox("You have not entered your Physical Consequences.")
            txtPhysicalConsequences.Focus()
            Exit Sub
        End If
        If cmbScore.Text = "" Then
            MsgBox("You have not entered your Score.")
            cmbScore.Focus()
            Exit Sub
        End If

        Dim ConnectionString As String
        Dim Conn As OleDbConnection
        Dim SQL As String
        Dim cmd As OleDbCommand

        ' |DataDirectory| is expanded by ADO.NET to the application's data folder, so the .mdb
        ' file is found there.
        ConnectionString = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb"
        Conn = New OleDbConnection(ConnectionString)
        Conn.Open()

        SQL = "INSERT INTO tblNotes (fldDate,fldTime,fldThoughts,fldEmotions,fldPhysicalConsequences,fldScore) values (?,?,?,?,?,?)"

        Try
            cmd = New OleDbCommand(SQL, Conn)
            ' OleDb binds "?" placeholders by position and ignores the parameter names, so these
            ' six calls must stay in the same order as the columns in the INSERT. The date and
            ' time go in as the pickers' display text.
            cmd.Parameters.AddWithValue("fldDate", DatePicker.Text)
            cmd.Parameters.AddWithValue("fldTime", TimePicker.Text)
            cmd.Parameters.AddWithValue("fldThoughts", txtThoughts.Text)
            cmd.Parameters.AddWithValue("fldEmotions", txtEmotions.Text)
            cmd.Parameters.AddWithValue("fldPhysicalConsequences", txtPhysicalConsequences.Text)
            cmd.Parameters.AddWithValue("fldScore", cmbScore.Text)
            cmd.ExecuteNonQuery()
            ' The list is filled only when the Notes screen opens, so fill it again to show the new
            ' note.
            ListViewSearch.Items.Clear()
            PopulateListViewFromAccess(ListViewSearch)


            ' Setting SelectedIndex is what actually switches tabs; 0 is the notes list.
            TabPageDisplayNotes.Show()
            TabControl.SelectedIndex = 0

            MsgBox("Note Added to Database.")
            Conn.Close()

            DatePicker.Text = ""
            TimePicker.Text = ""
            txtThoughts.Text = ""
            txtEmotions.Text = ""
            txtPhysicalConsequences.Text = ""
            cmbScore.Text = ""
            DatePicker.Focus()

        Catch ex As Exception
            ' Any failure in the insert or the refresh shows here, and the entered values stay in
            ' the form so the user can retry.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
            Conn.Close()

        End Try

    End Sub

    Private Sub ToolStripAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAdd.Click
        TabPageAddNote.Show()
        ' Index 1 is the add-note tab.
        TabControl.SelectedIndex = 1

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Only the first non-empty search box is used, in the order thoughts, emotions, physical
        ' consequences, score. Matching is exact and case-sensitive against the whole cell, and
        ' matches are added to any rows already selected.
        If txtSearchThoughts.Text <> "" Then
            ListViewSearch.Focus()

            For x As Integer = 0 To ListViewSearch.Items.Count - 1
                If ListViewSearch.Items(x).SubItems(2).Text = txtSearchThoughts.Text Then
                    ListViewSearch.Items(x).Selected = True
                End If
            Next

        ElseIf txtSearchEmotions.Text <> "" Then
            ListViewSearch.Focus()

            For x As Integer = 0 To ListViewSearch.Items.Count - 1
                If ListViewSearch.Items(x).SubItems(3).Text = txtSearchEmotions.Text Then
                    ListViewSearch.Items(x).Selected = True
                End If
            Next

        ElseIf txtSearchPhysicalConsequences.Text <> "" Then
            ListViewSearch.Focus()

            For x As Integer = 0 To ListViewSearch.Items.Count - 1
                If ListViewSearch.Items(x).SubItems(4).Text = txtSearchPhysicalConsequences.Text Then
                    ListViewSearch.Items(x).Selected = True
                End If
            Next
        ElseIf txtSearchScore.Text <> "" Then
            ListViewSearch.Focus()

            For x As Integer = 0 To ListViewSearch.Items.Count - 1
                If ListViewSearch.Items(x).SubItems(5).Text = txtSearchScore.Text Then
                    ListViewSearch.Items(x).Selected = True
                End If
            Next
        ElseIf txtSearchThoughts.Text = "" Or txtSearchEmotions.Text = "" Or txtSearchPhysicalConsequences.Text = "" Or txtSearchScore.Text = "" Then
            MsgBox("Please enter some text to initiate a search.")

        End If

    End Sub

    Private Sub ToolStripDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDelete.Click
        ' Walking backwards keeps the indexes still to be visited valid after RemoveAt. With rows
        ' 1 and 2 of 3 selected, row 2 is removed first and row 1 stays at index 1. Only list view
        ' rows are removed; no database command runs here.
        For x As Integer = ListViewSearch.Items.Count - 1 To 0 Step -1
            If ListViewSearch.Items(x).Selected Then
                ListViewSearch.Items.RemoveAt(x)
            End If
        Next


    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clears the search criteria but leaves the current selection in place.
        txtSearchThoughts.Text = ""
        txtSearchEmotions.Text = ""
        txtSearchPhysicalConsequences.Text = ""
        txtSearchScore.Text = ""

    End Sub

End Class
