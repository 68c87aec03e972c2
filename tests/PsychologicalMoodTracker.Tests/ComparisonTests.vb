Imports System.Text.RegularExpressions

''' <summary>
''' Drives the daily-scores form and the five time-of-day chart forms against the test database.
''' Scores typed into the form's six boxes are checked as a row of tblComparison. Each refused input
''' is checked by the last message shown. Rows inserted straight into the table are checked by the
''' points each chart's image map lists.
''' </summary>
Public Class ComparisonTests
    Inherits ProgramTest

    Private Function OpenDailyScores(ByVal ParamArray fields As String()) As PsychologicalMoodTracker.frmDailyScores
        Dim scores = Forms.frmDailyScores
        scores.Show()
        ' Boxes are filled in form order, date first and then the five times, so fields needs at
        ' least six entries.
        Dim boxes = {scores.txtDate, scores.txtMorning8am, scores.txtMorning11am, scores.txtLunch2pm, scores.txtAfternoon6pm, scores.txtNight1159pm}
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = fields(i)
        Next
        Return scores
    End Function

    Private Shared Function AllBoxes(ByVal scores As PsychologicalMoodTracker.frmDailyScores) As String()
        Return {scores.txtDate.Text, scores.txtMorning8am.Text, scores.txtMorning11am.Text, scores.txtLunch2pm.Text, scores.txtAfternoon6pm.Text, scores.txtNight1159pm.Text, scores.txtAverage.Text, scores.txtAddition.Text}
    End Function

    <Fact>
    Public Sub AddInsertsTheDayWithItsAverageAndCancelClears()
        Dim scores = OpenDailyScores("15/12/2026", "3", "-4", "5", "12", "9")

        scores.btnAdd.PerformClick()

        ' The second column is the average the form works out: (3 - 4 + 5 + 12 + 9) / 5 = 25 / 5 =
        ' 5, stored ahead of the five scores.
        Assert.Equal(New Object() {"15/12/2026", "5", "3", "-4", "5", "12", "9"}, Query("SELECT * FROM tblComparison").Single())
        Assert.Equal({"Day Added to Database"}, Messages)
        Assert.All(AllBoxes(scores), Sub(text) Assert.Equal("", text))

        ' Forms.frmDailyScores hands back the same default instance, so the cancelled form is
        ' still scores and its boxes are checked again.
        OpenDailyScores("16/12/2026", "1", "2", "3", "4", "5").btnCancel.PerformClick()
        Assert.All(AllBoxes(scores), Sub(text) Assert.Equal("", text))
    End Sub

    <Fact>
    Public Sub AddRefusesAnEmptyFieldATextScoreAndScoresOutOfRange()
        Dim cases = {({"", "1", "2", "3", "4", "5"}, "A required field has not been filled in"),
                     ({"15/12/2026", "1", "2", "", "4", "5"}, "A required field has not been filled in"),
                     ({"15/12/2026", "1", "2", "3", "four", "5"}, "The score can only be a number"),
                     ({"15/12/2026", "1", "13", "3", "4", "5"}, "The score can be a maximum 12"),
                     ({"15/12/2026", "1", "2", "3", "4", "-6"}, "The score can be a minimum of -5")}
        For Each c In cases
            OpenDailyScores(c.Item1).btnAdd.PerformClick()
            ' Each case holds a single bad input, so the message shown last is the one that input
            ' gives, and none may leave a row behind.
            Assert.Equal(c.Item2, Messages.Last())
        Next
        Assert.Empty(Query("SELECT * FROM tblComparison"))
    End Sub

    <Fact>
    Public Sub EachChartFormChartsItsOwnColumnOnePointPerRow()
        For Each day In {({"1", "2", "3", "4", "5"}), ({"6", "7", "8", "9", "10"}), ({"-1", "-2", "-3", "-4", "-5"})}
            Query("INSERT INTO tblComparison VALUES ('20261215', '0', ?, ?, ?, ?, ?)", day)
        Next
        Dim charts As Form() = {Forms.frmMorning8am, Forms.frmMorning11am, Forms.frmLunch2pm, Forms.frmAfternoon6pm, Forms.frmNight1159pm}
        For column As Integer = 0 To charts.Length - 1
            charts(column).Show()
            Dim viewer = charts(column).Controls.OfType(Of ChartDirector.WinChartViewer)().Single()
            ' Each area's alt text is read as one plotted value. Column i must give 1 + i, 6 + i
            ' and -1 - i, one per inserted row; the 11am chart (i = 1), for example, gives 2, 7
            ' and -2.
            Dim plotted = Regex.Matches(viewer.ImageMap, "<area [^>]*alt=""([^""]*)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
            Assert.Equal({CStr(1 + column), CStr(6 + column), CStr(-1 - column)}, plotted)
            Assert.NotNull(viewer.Image)
        Next
    End Sub
End Class
