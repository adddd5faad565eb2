''' <summary>
''' Shows a frmVisualTutorial, records the part name at load and after each of six Next clicks, and
''' checks all seven names in order. Six Back clicks then return it to the first part, and the
''' button at each end must be disabled.
''' </summary>
Public Class frmVisualTutorialTests

    <Fact()>
    Public Sub NextAndBackStepThroughEveryPart()
        Dim frmVisual As New frmVisualTutorial
        frmVisual.Show()
        Dim strNamesShown As New List(Of String) From {frmVisual.lblPartName.Text}
        Assert.False(frmVisual.btnBack.Enabled)
        For intClick As Integer = 1 To 6
            frmVisual.btnNext.PerformClick()
            strNamesShown.Add(frmVisual.lblPartName.Text)
        Next
        Assert.Equal({"Bass Drum", "Snare Drum", "Tom-Toms", "Floor Tom", "Hi-Hat", "Crash Cymbal", "Ride Cymbal"}, strNamesShown)
        Assert.False(frmVisual.btnNext.Enabled)
        For intClick As Integer = 1 To 6
            frmVisual.btnBack.PerformClick()
        Next
        Assert.Equal("Bass Drum", frmVisual.lblPartName.Text)
        Assert.False(frmVisual.btnBack.Enabled)
        frmVisual.Close()
    End Sub
End Class
