''' <summary>
''' Tutorial 4: reading a drum tab. The lesson is the read-only text of lblLesson, and lblTab
''' shows a basic rock beat in a fixed-width font so that its columns line up.
''' </summary>
Public Class frmTutorial4

End Class
