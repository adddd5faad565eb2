Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window that the program starts with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Drum_Set_Tutorial.frmTutorial
        End Sub
    End Class
End Namespace
