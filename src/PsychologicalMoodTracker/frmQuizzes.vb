''' <summary>
''' All controls and layout are built in this class's designer partial; the constructor only puts
''' each question's answers in a panel of their own.
''' </summary>
Public Class frmQuizzes

    Public Sub New()
        InitializeComponent()
        GroupAnswersByQuestion(grpQuickAnxietyQuizQuestions)
        GroupAnswersByQuestion(GroupBox2)
    End Sub

    ''' <summary>
    ''' Radio buttons that share a container are one exclusive group, so the answers under each
    ''' question label move into a panel that spans from that label to the next one.
    ''' </summary>
    Private Sub GroupAnswersByQuestion(ByVal questions As GroupBox)
        Dim area As Rectangle = questions.DisplayRectangle
        Dim labels As List(Of Label) = questions.Controls.OfType(Of Label)().OrderBy(Function(l) l.Top).ToList()
        For i As Integer = 0 To labels.Count - 1
            Dim top As Integer = labels(i).Bottom
            Dim bottom As Integer = If(i + 1 < labels.Count, labels(i + 1).Top, area.Bottom)
            Dim answers As New Panel With {.Bounds = New Rectangle(area.Left, top, area.Width, bottom - top)}
            For Each answer As RadioButton In questions.Controls.OfType(Of RadioButton)().Where(Function(r) r.Top >= top And r.Top < bottom).ToList()
                answer.Location = New Point(answer.Left - area.Left, answer.Top - top)
                answers.Controls.Add(answer)
            Next
            questions.Controls.Add(answers)
        Next
    End Sub

End Class
