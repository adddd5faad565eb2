''' <summary>
''' Drives frmAssessment through ScoreFor: a fresh form for each call, the chosen radio buttons
''' checked, Submit pressed and the score label read back. One test answers all five questions
''' rightly, and the other mixes right, wrong and blank answers.
''' </summary>
Public Class frmAssessmentTests

    ''' <summary>
    ''' Checks the given answers, presses Submit and returns the score line that it shows.
    ''' </summary>
    Private Function ScoreFor(ByVal ParamArray radChosen() As Func(Of frmAssessment, RadioButton)) As String
        Dim frmQuiz As New frmAssessment
        frmQuiz.Show()
        ' The selectors are Funcs because the form only exists inside this function.
        For Each radAnswer As Func(Of frmAssessment, RadioButton) In radChosen
            radAnswer(frmQuiz).Checked = True
        Next
        frmQuiz.btnSubmit.PerformClick()
        ScoreFor = frmQuiz.lblScore.Text
        frmQuiz.Close()
    End Function

    <Fact()>
    Public Sub AllFiveRightScoresFive()
        Assert.Equal("You scored 5 out of 5", ScoreFor(Function(f) f.radAnswer1B, Function(f) f.radAnswer2C,
            Function(f) f.radAnswer3A, Function(f) f.radAnswer4B, Function(f) f.radAnswer5A))
    End Sub

    <Fact()>
    Public Sub WrongAndUnansweredQuestionsCountAsWrong()
        ' Questions 1 and 3 are right, 2 and 4 are wrong, and 5 is blank, which gives 2 out of 5.
        Assert.Equal("You scored 2 out of 5", ScoreFor(Function(f) f.radAnswer1B, Function(f) f.radAnswer2A,
            Function(f) f.radAnswer3A, Function(f) f.radAnswer4C))
    End Sub
End Class
