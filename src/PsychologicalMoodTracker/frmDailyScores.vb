' Records one day's five timed mood scores in an Access database through OLE DB. The add handler
' validates the entries, shows their sum and average in two read-only boxes, inserts the date,
' average and raw scores as one row, then clears the form. The cancel handler clears the same
' boxes without saving. The sum is shown but never stored.
Imports System.Data.OleDb

Public Class frmDailyScores

    Private Sub frmDailyScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Disable both the average and addition text box
        txtAverage.Enabled = False
        txtAddition.Enabled = False

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'validation
        If txtDate.Text = "" Or txtMorning8am.Text = "" Or txtMorning11am.Text = "" Or txtLunch2pm.Text = "" Or txtAfternoon6pm.Text = "" Or txtNight1159pm.Text = "" Then
            MsgBox("A required field has not been filled in")
            Exit Sub
        End If

        ' The checks run in order (empty, numeric, maximum, minimum), and the first failure shows
        ' its message and leaves before anything is computed or saved.
        If IsNumeric(txtMorning8am.Text) = False Or IsNumeric(txtMorning11am.Text) = False Or IsNumeric(txtLunch2pm.Text) = False Or IsNumeric(txtAfternoon6pm.Text) = False Or IsNumeric(txtNight1159pm.Text) = False Then
            MsgBox("The score can only be a number")
            Exit Sub
        End If
        'range check
        If Val(txtMorning8am.Text) > 12 Or Val(txtMorning11am.Text) > 12 Or Val(txtLunch2pm.Text) > 12 Or Val(txtAfternoon6pm.Text) > 12 Or Val(txtNight1159pm.Text) > 12 Then
            MsgBox("The score can be a maximum 12")
            Exit Sub
        End If

        If Val(txtMorning8am.Text) < -5 Or Val(txtMorning11am.Text) < -5 Or Val(txtLunch2pm.Text) < -5 Or Val(txtAfternoon6pm.Text) < -5 Or Val(txtNight1159pm.Text) < -5 Then
            MsgBox("The score can be a minimum of -5")
            Exit Sub
        End If
        'Declare Variables and display information in change between textboxes
        Dim m8, m11, l2, a6, n12 As Double
        Dim total As Double
        Dim strSQL As String
        Dim strConnection As String


        m8 = Val(txtMorning8am.Text)
        m11 = Val(txtMorning11am.Text)
        l2 = Val(txtLunch2pm.Text)
        a6 = Val(txtAfternoon6pm.Text)
        n12 = Val(txtNight1159pm.Text)
        ' Example: scores 3, 4, 5, 6 and 7 give a total of 25 and an average of 5.
        total = m8 + m11 + l2 + a6 + n12 'sums total

        txtAddition.Text = total 'Addition is displayed in text box
        ' The text of this box is what is later stored as fldAverage, so the average is computed
        ' before the insert.
        txtAverage.Text = total / 5 'Average is displayed in text box

        'Declare a Database connection
        strConnection = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=|DataDirectory|\" + "PsychologicalStateTracker.mdb"
        Dim Con As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConnection)

        Con.Open()


        'Insert the variable into the Database
        strSQL = "INSERT INTO tblComparison (fldDate,fldAverage,fldMorning8am,fldMorning11am,fldLunch2pm,fldAfternoon6pm,fldNight1159pm) values (?,?,?,?,?,?,?)"
        Dim addDay As OleDb.OleDbCommand
        Try
            addDay = New OleDb.OleDbCommand(strSQL, Con)
            ' Each value is passed as the raw textbox string, not as the parsed Double.
            addDay.Parameters.AddWithValue("@fldDate", txtDate.Text)
            addDay.Parameters.AddWithValue("@fldAverage", txtAverage.Text)
            addDay.Parameters.AddWithValue("@fldMorning8am", txtMorning8am.Text)
            addDay.Parameters.AddWithValue("@fldMorning11am", txtMorning11am.Text)
            addDay.Parameters.AddWithValue("@fldLunch2pm", txtLunch2pm.Text)
            addDay.Parameters.AddWithValue("@fldAfternoon6pm", txtAfternoon6pm.Text)
            addDay.Parameters.AddWithValue("@fldNight1159pm", txtNight1159pm.Text)
            addDay.ExecuteNonQuery()
            MsgBox("Day Added to Database")
            ' The form is cleared only after a successful insert. On an error the Catch closes the
            ' connection and leaves the entries in place for another attempt.
            Con.Close()

            ' clear text boxes
            txtDate.Text = ""
            txtMorning8am.Text = ""
            txtMorning11am.Text = ""
            txtLunch2pm.Text = ""
            txtAfternoon6pm.Text = ""
            txtNight1159pm.Text = ""
            txtAverage.Text = ""
            txtAddition.Text = ""
            ' reset cursor to first text box
            txtDate.Focus()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
            Con.Close()
        End Try


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Resets the form the same way a successful save does, but writes nothing to the database.
        txtDate.Text = ""
        txtMorning8am.Text = ""
        txtMorning11am.Text = ""
        txtLunch2pm.Text = ""
        txtAfternoon6pm.Text = ""
        txtNight1159pm.Text = ""
        txtAverage.Text = ""
        txtAddition.Text = ""
        ' reset cursor to first text box
        txtDate.Focus()
    End Sub
End Class
