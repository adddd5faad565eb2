''' <summary>
''' Five multiple-choice questions, one on each tutorial. Submit marks the answers as they stand,
''' and may be pressed again after a change; a question left unanswered counts as wrong.
''' btnSubmit is first in the tab order, so that no answer is checked by taking the focus when
''' the window opens.
''' </summary>
Public Class frmAssessment

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Dim intScore As Integer = 0
        For Each radRightAnswer As RadioButton In New RadioButton() {radAnswer1B, radAnswer2C, radAnswer3A, radAnswer4B, radAnswer5A}
            If radRightAnswer.Checked Then intScore += 1
        Next
        lblScore.Text = "You scored " & intScore & " out of 5"
    End Sub
End Class
