''' <summary>
''' Clicks the main form's buttons and menu items and checks what each brings up. The phone-call,
''' quiz, toolbox and graphs panels each take over frmMain.pnlMain, and the graphs panel's buttons
''' open six forms. About shows the about box, and Exit, run inside the real program, disposes the
''' main form.
''' </summary>
Public Class ScreenTests
    Inherits ProgramTest

    <Fact>
    Public Sub PhoneCallsQuizzesAndToolboxButtonsShowTheirPanels()
        Dim main = Forms.frmMain
        main.Show()
        main.btnPhoneCalls.PerformClick()
        ' Single() requires the new panel to replace what the main panel held rather than join it.
        Assert.Same(Forms.frmPhoneCalls.plMain, main.pnlMain.Controls.Cast(Of Control)().Single())
        main.btnQuizzes.PerformClick()
        Dim quizzes = Forms.frmQuizzes
        Assert.Same(quizzes.plMain, main.pnlMain.Controls.Cast(Of Control)().Single())
        ' One answer per question: answering another question keeps it, answering the same one replaces it.
        Dim firstAnswers = {quizzes.RadioButton1, quizzes.RadioButton5, quizzes.RadioButton56, quizzes.RadioButton60}
        Array.ForEach(firstAnswers, Sub(answer) answer.PerformClick())
        Assert.All(firstAnswers, Sub(answer) Assert.True(answer.Checked, answer.Name))
        quizzes.RadioButton2.PerformClick()
        quizzes.RadioButton57.PerformClick()
        Assert.Equal({False, True, False, True}, firstAnswers.Select(Function(answer) answer.Checked))
        main.btnToolbox.PerformClick()
        Assert.Same(Forms.frmToolbox.plMain, main.pnlMain.Controls.Cast(Of Control)().Single())
    End Sub

    <Fact>
    Public Sub GraphsButtonShowsTheComparisonScreenWhoseButtonsOpenTheirForms()
        Dim main = Forms.frmMain
        main.Show()
        main.btnGraphs.PerformClick()
        Dim graphs = Forms.frmGraphs
        Assert.Same(graphs.plMain, main.pnlMain.Controls.Cast(Of Control)().Single())

        graphs.btnDailyScores.PerformClick()
        graphs.btnMorning8am.PerformClick()
        graphs.btnMorning11am.PerformClick()
        graphs.btnLunch2pm.PerformClick()
        graphs.btnAfternoon6pm.PerformClick()
        graphs.btnNight1159pm.PerformClick()

        ' All six forms must be visible at once after the clicks.
        Assert.All(New Form() {Forms.frmDailyScores, Forms.frmMorning8am, Forms.frmMorning11am, Forms.frmLunch2pm, Forms.frmAfternoon6pm, Forms.frmNight1159pm}, Sub(f) Assert.True(f.Visible, f.Name))
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBox()
        Forms.frmMain.Show()
        Forms.frmMain.mnuAbout.PerformClick()
        Assert.True(Forms.frmAbout.Visible)
        Assert.Equal("PsychologicalMoodTracker", Forms.frmAbout.lblTitle.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim main As PsychologicalMoodTracker.frmMain = Forms.frmMain
        Dim closedByExit As Boolean
        RunProgram(Sub()
                       main.mnuExit.PerformClick()
                       ' IsDisposed is read inside the action, before RunProgram closes what
                       ' remains, so a true value can only come from Exit.
                       closedByExit = main.IsDisposed
                   End Sub)
        Assert.True(closedByExit)
    End Sub
End Class
