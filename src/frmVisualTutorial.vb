''' <summary>
''' Walks through the parts of the drum set one at a time: each part's picture, name and what it
''' does. Back is disabled on the first part and Next on the last.
''' </summary>
Public Class frmVisualTutorial

    ''' <summary>
    ''' The three arrays are parallel: index i in the names, descriptions and images is the same
    ''' part, so they must keep the same length and order, and ShowPart takes the Next limit from
    ''' strPartNames alone.
    ''' </summary>
    Private ReadOnly strPartNames() As String = {"Bass Drum", "Snare Drum", "Tom-Toms", "Floor Tom", "Hi-Hat", "Crash Cymbal", "Ride Cymbal"}
    Private ReadOnly strPartDescriptions() As String = {
        "The largest drum, played with a foot pedal; it gives the deep, low pulse of the beat.",
        "Wires under its bottom head give it a sharp crack; it usually plays the backbeat on 2 and 4.",
        "Smaller drums above the bass drum, each tuned to its own pitch, played mostly in fills.",
        "The largest tom, standing on its own legs; it gives the deepest tom sound.",
        "Two cymbals on a stand, opened and closed by a foot pedal, that keep the steady pulse.",
        "A thin cymbal struck on its edge for a loud burst that accents the start of a section.",
        "The largest cymbal, played with the tip of the stick to keep a steady, ringing pattern."}
    Private ReadOnly imgParts() As Image = {My.Resources.Resources.BassDrum, My.Resources.Resources.SnareDrum, My.Resources.Resources.TomToms,
        My.Resources.Resources.FloorTom, My.Resources.Resources.HiHat, My.Resources.Resources.CrashCymbal, My.Resources.Resources.RideCymbal}
    ''' <summary>
    ''' Index of the part on show; ShowPart is the only place that sets it.
    ''' </summary>
    Private intPart As Integer

    Private Sub frmVisualTutorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowPart(0)
    End Sub

    ''' <summary>
    ''' Back is disabled at index 0, so intPart - 1 is never below 0 when this runs.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ShowPart(intPart - 1)
    End Sub

    ''' <summary>
    ''' Next is disabled at the last index, so intPart + 1 never passes the end of the arrays.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ShowPart(intPart + 1)
    End Sub

    ''' <summary>
    ''' ShowPart does no range check of its own, so callers must pass an index from 0 to
    ''' strPartNames.Length - 1.
    ''' </summary>
    Private Sub ShowPart(ByVal intIndex As Integer)
        intPart = intIndex
        picPart.Image = imgParts(intPart)
        lblPartName.Text = strPartNames(intPart)
        lblPartDescription.Text = strPartDescriptions(intPart)
        ' With seven parts, Back is enabled for indexes 1 to 6, and Next for 0 to 5, because
        ' Length - 1 is 6.
        btnBack.Enabled = intPart > 0
        btnNext.Enabled = intPart < strPartNames.Length - 1
    End Sub
End Class
