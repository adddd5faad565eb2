''' <summary>
''' Tutorial 1: the drums of the kit. The lesson is the read-only text of lblLesson.
''' </summary>
Public Class frmTutorial1

End Class
