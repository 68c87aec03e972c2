Imports System.Data.OleDb

Namespace PsychologicalStateTrackerDataSetTableAdapters

    '''<summary>
    '''Loads the rows of tblNotes in the Access database into PsychologicalStateTrackerDataSet.tblNotes.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class tblNotesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        '''<summary>Fills the table with the rows of tblNotes and returns how many were loaded.</summary>
        Public Overridable Function Fill(ByVal dataTable As PsychologicalStateTrackerDataSet.tblNotesDataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb")
            conn.Open()
            Dim cmd As New OleDbCommand("SELECT fldDate, fldTime, fldThoughts, fldEmotions, fldPhysicalConsequences, fldScore FROM tblNotes", conn)
            Dim rowsBefore As Integer = dataTable.Rows.Count
            dataTable.Load(cmd.ExecuteReader())
            conn.Close()
            Return dataTable.Rows.Count - rowsBefore
        End Function
    End Class
End Namespace
