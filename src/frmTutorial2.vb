''' <summary>
''' Tutorial 2: the cymbals of the kit. The lesson is the read-only text of lblLesson.
''' </summary>
Public Class frmTutorial2

End Class
