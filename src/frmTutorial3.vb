''' <summary>
''' Tutorial 3: matched and traditional grip, the fulcrum and the rebound. The lesson is the
''' read-only text of lblLesson.
''' </summary>
Public Class frmTutorial3

End Class
