''' <summary>
''' The Comparison screen, shown in frmMain's pnlMain: a day's scores are entered and each time of
''' day is charted from here.
''' </summary>
Public Class frmGraphs

    Private Sub btnDailyScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDailyScores.Click
        frmDailyScores.Show()
    End Sub

    Private Sub btnMorning8am_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMorning8am.Click
        frmMorning8am.Show()
    End Sub

    Private Sub btnMorning11am_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMorning11am.Click
        frmMorning11am.Show()
    End Sub

    Private Sub btnLunch2pm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLunch2pm.Click
        frmLunch2pm.Show()
    End Sub

    Private Sub btnAfternoon6pm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfternoon6pm.Click
        frmAfternoon6pm.Show()
    End Sub

    Private Sub btnNight1159pm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNight1159pm.Click
        frmNight1159pm.Show()
    End Sub

End Class
