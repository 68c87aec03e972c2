''' <summary>
''' Checks that running the program shows frmMain first, asks for it maximised, and starts with an
''' empty pnlMain and two File menu items. After the toolbox button is clicked and the form is
''' resized, pnlTools should span the client width and the toolbox's plMain should match pnlMain.
''' Values are captured inside RunProgram and asserted afterwards.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartOpensFrmMainMaximisedAndPanelsFollowResize()
        ' Xvfb has no window manager to maximise a window, so the state is read before it opens.
        Dim main As PsychologicalMoodTracker.frmMain = Forms.frmMain
        Dim requestedState As FormWindowState = main.WindowState
        Dim shown As Form = Nothing, startedEmpty, toolsFit As Boolean, hostedSize As Drawing.Size
        RunProgram(Sub()
                       shown = Application.OpenForms(0)
                       startedEmpty = main.pnlMain.Controls.Count = 0 AndAlso main.mnuFile.DropDownItems.Count = 2
                       main.btnToolbox.PerformClick()
                       main.Size = New Drawing.Size(900, 700)
                       ' ClientSize excludes the borders and caption, so a 900-pixel outer width
                       ' leaves less than 900 inside.
                       toolsFit = main.pnlTools.Width = main.ClientSize.Width AndAlso main.ClientSize.Width < 900
                       hostedSize = Forms.frmToolbox.plMain.Size
                   End Sub)

        Assert.Same(main, shown)
        Assert.Equal(FormWindowState.Maximized, requestedState)
        Assert.True(startedEmpty)
        Assert.True(toolsFit)
        Assert.Equal(main.pnlMain.Size, hostedSize)
        ' The 900 by 700 resize stays above this minimum, so it is not clamped.
        Assert.Equal(New Drawing.Size(800, 600), main.MinimumSize)
    End Sub
End Class
