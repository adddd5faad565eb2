''' <summary>
''' The main window's jobs, on a real frmTutorial shown as the program shows it.
''' </summary>
Public Class frmTutorialTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so each test runs on its own freshly
    ''' shown main window.
    ''' </summary>
    Private ReadOnly frmMain As New frmTutorial

    Public Sub New()
        frmMain.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form removes it from the
        ' collection being walked.
        For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToList
            frmOpen.Close()
        Next
    End Sub

    ''' <summary>
    ''' Clicks a button or menu item and returns the one window that the click opened.
    ''' </summary>
    Private Function WindowOpenedBy(ByVal clickItem As Action) As Form
        Dim frmsBefore As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList
        clickItem()
        ' Except leaves only the forms that the click added, and Single fails the test if there
        ' are none or more than one.
        Return Application.OpenForms.Cast(Of Form).Except(frmsBefore).Single
    End Function

    <Fact()>
    Public Sub EachHotspotAndMenuItemOpensItsWindow()
        ' The hotspots, menu items and captions are parallel: the button and the menu item at
        ' index i must both open a window titled strCaptions(i).
        Dim btnHotspots() As Button = {frmMain.btnTutorial1, frmMain.btnTutorial2, frmMain.btnTutorial3, frmMain.btnTutorial4,
            frmMain.btnTutorial5, frmMain.btnVisualTutorial, frmMain.btnAssessment}
        Dim mnuItems() As ToolStripMenuItem = {frmMain.Tutorial1ToolStripMenuItem4, frmMain.Tutorial2ToolStripMenuItem4,
            frmMain.Tutorial3ToolStripMenuItem4, frmMain.Tutorial4ToolStripMenuItem4, frmMain.Tutorial5ToolStripMenuItem4,
            frmMain.VisualTutorialToolStripMenuItem2, frmMain.AssessmentToolStripMenuItem3}
        Dim strCaptions() As String = {"Tutorial 1: Drums", "Tutorial 2: Cymbals", "Tutorial 3: Holding Drum-Sticks",
            "Tutorial 4: Beats and Tabs", "Tutorial 5: Time Signatures", "Visual Tutorial", "Assessment"}
        For intJob As Integer = 0 To strCaptions.Length - 1
            ' Each window opened here stays open, and Dispose closes it after the test.
            Assert.Equal(strCaptions(intJob), WindowOpenedBy(AddressOf btnHotspots(intJob).PerformClick).Text)
            Assert.Equal(strCaptions(intJob), WindowOpenedBy(AddressOf mnuItems(intJob).PerformClick).Text)
        Next
    End Sub

    <Fact()>
    Public Sub AboutShowsTheVersionAndOkClosesIt()
        Dim frmAboutBox As frmAbout = WindowOpenedBy(AddressOf frmMain.AboutToolStripMenuItem4.PerformClick)
        Assert.Equal("Drum-Set Tutorial", frmAboutBox.lblTitle.Text)
        ' The expected version comes from the assembly that holds frmAbout, so no version number
        ' is written into the test.
        Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName.Version.ToString, frmAboutBox.lblVersion.Text)
        frmAboutBox.btnOK.PerformClick()
        ' Application.OpenForms holds only the forms still open, so the box must have left it once
        ' OK is clicked.
        Assert.DoesNotContain(frmAboutBox, Application.OpenForms.Cast(Of Form))
    End Sub

    <Fact()>
    Public Sub ExitClosesTheOpenWindows()
        ' A tutorial is opened first, so Exit must close that window as well as the main one to
        ' leave OpenForms empty.
        frmMain.btnTutorial1.PerformClick()
        frmMain.ExitToolStripMenuItem4.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
