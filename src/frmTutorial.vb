''' <summary>
''' Acts as a launcher for the tutorial set: each button or menu item first calls lblPrompt.Focus()
''' and then opens a new, non-modal instance of a tutorial, visual tutorial, assessment or about
''' form. Every button has a menu item that opens the same form type, so the two paths behave the
''' same. No state is shared between handlers. Because each click creates a fresh instance and no
''' reference is kept, repeated clicks stack several independent windows.
''' </summary>
Public Class frmTutorial

#Region "Tutorials via Buttons"
    ''' <summary>
    ''' Show is non-modal, so this form stays usable while the visual tutorial is open, and each
    ''' click adds another independent window.
    ''' </summary>
    Private Sub btnVisualTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisualTutorial.Click
        lblPrompt.Focus()
        Dim VisTut As New frmVisualTutorial
        VisTut.Show()
    End Sub

    ''' <summary>
    ''' Each button handler follows the same order: focus the prompt label, construct a new form,
    ''' then show it without waiting for it to close.
    ''' </summary>
    Private Sub btnTutorial1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial1.Click
        lblPrompt.Focus()
        Dim Tut1 As New frmTutorial1
        Tut1.Show()
    End Sub

    Private Sub btnTutorial2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial2.Click
        lblPrompt.Focus()
        Dim Tut2 As New frmTutorial2
        Tut2.Show()
    End Sub

    Private Sub btnTutorial3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial3.Click
        lblPrompt.Focus()
        Dim Tut3 As New frmTutorial3
        Tut3.Show()
    End Sub

    Private Sub btnTutorial4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial4.Click
        lblPrompt.Focus()
        Dim Tut4 As New frmTutorial4
        Tut4.Show()
    End Sub

    Private Sub btnTutorial5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial5.Click
        lblPrompt.Focus()
        Dim Tut5 As New frmTutorial5
        Tut5.Show()
    End Sub

    Private Sub btnAssessment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssessment.Click
        lblPrompt.Focus()
        Dim Assess As New frmAssessment
        Assess.Show()
    End Sub
#End Region
    
    ''' <summary>
    ''' The menu items repeat the buttons above one for one, so any change to how a form is opened
    ''' must be made in both the button handler and its menu handler.
    ''' </summary>
    Private Sub Tutorial1ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutorial1ToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim Tut1 As New frmTutorial1
        Tut1.Show()
    End Sub

    Private Sub Tutorial2ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutorial2ToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim Tut2 As New frmTutorial2
        Tut2.Show()
    End Sub

    Private Sub Tutorial3ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutorial3ToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim Tut3 As New frmTutorial3
        Tut3.Show()
    End Sub

    Private Sub Tutorial4ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutorial4ToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim Tut4 As New frmTutorial4
        Tut4.Show()
    End Sub

    Private Sub Tutorial5ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutorial5ToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim Tut5 As New frmTutorial5
        Tut5.Show()
    End Sub

    Private Sub AssessmentToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssessmentToolStripMenuItem3.Click
        lblPrompt.Focus()
        Dim Assess As New frmAssessment
        Assess.Show()
    End Sub

    Private Sub VisualTutorialToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualTutorialToolStripMenuItem2.Click
        lblPrompt.Focus()
        Dim VisTut As New frmVisualTutorial
        VisTut.Show()
    End Sub

    ''' <summary>
    ''' Application.Exit ends the whole program, closing every window opened from this launcher as
    ''' well as this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem4.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' About is opened non-modally like the tutorials, so several About windows can be open at
    ''' once.
    ''' </summary>
    Private Sub AboutToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem4.Click
        lblPrompt.Focus()
        Dim About As New frmAbout
        About.Show()
    End Sub
End Class
