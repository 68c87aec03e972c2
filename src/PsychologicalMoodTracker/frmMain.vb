''' <summary>
''' Works as a shell: each of the five section buttons clears pnlMain and adds the plMain panel of
''' another form, so only one section shows at a time. Load and Resize both call resizeControls,
''' which stretches the tool bar, menu and status strip to the window width and makes each control
''' in pnlMain fill the panel. The notes button also refills that form's list view from Access and
''' sets its date to today.
''' </summary>
Public Class frmMain
    Private Sub btnNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNote.Click
        '//remove any dynamically added controls from the plMain Panel
        pnlMain.Controls.Clear()
        '////add the given form controls to the plMain Panel to view it
        pnlMain.Controls.Add(frmNotes.plMain)
        '////also the date should be the current date and the Listview should display the next 5 important records
        frmNotes.ListViewSearch.Items.Clear()
        Try
            ' A failure while filling the list is shown as the full exception text, and the date
            ' below is still set.
            PopulateListViewFromAccess(frmNotes.ListViewSearch)
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
        frmNotes.DatePicker.Value = Date.Now
    End Sub

    Private Sub btnPhoneCalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoneCalls.Click
        pnlMain.Controls.Clear()
        pnlMain.Controls.Add(frmPhoneCalls.plMain)
    End Sub

    '//resize controls check
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        resizeControls()
        ' Set after the first layout pass, this stops the window from shrinking below 800 by 600.
        Me.MinimumSize = New System.Drawing.Size(800, 600)
    End Sub

    Private Sub frmMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        resizeControls()
    End Sub

    Private Sub resizeControls()
        pnlTools.Width = Me.Width
        mnuStripMainMenu.Width = Me.Width
        ssMain.Width = Me.Width
        '// resize status strip
        ssMain.Dock = DockStyle.None
        ' Switching Dock to None and back to Bottom makes the strip lay itself out again after its
        ' Width was set above.
        ssMain.Dock = DockStyle.Bottom
        '// resize plMain

        For Each comp As Control In pnlMain.Controls
            ' Each control in pnlMain takes the panel's full size from its top-left corner, so a
            ' section panel fills the area.
            comp.Size = pnlMain.Size
            comp.Location = New System.Drawing.Point(0, 0)
        Next

    End Sub

    Private Sub btnQuizzes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuizzes.Click
        pnlMain.Controls.Clear()
        pnlMain.Controls.Add(frmQuizzes.plMain)
    End Sub

    Private Sub btnToolbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToolbox.Click
        pnlMain.Controls.Clear()
        pnlMain.Controls.Add(frmToolbox.plMain)
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub btnGraphs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraphs.Click
        pnlMain.Controls.Clear()
        pnlMain.Controls.Add(frmGraphs.plMain)
    End Sub
End Class
