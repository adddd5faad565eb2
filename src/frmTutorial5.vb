''' <summary>
''' Tutorial 5: time signatures, with 4/4, 3/4 and 6/8. The lesson is the read-only text of
''' lblLesson.
''' </summary>
Public Class frmTutorial5

End Class
