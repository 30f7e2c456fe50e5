Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts on the main window, whose buttons open every other screen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ATLAS.Principal
        End Sub
    End Class
End Namespace
