Namespace My

    ''' <summary>Starts the program with Form1 as its main window.</summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Lode_Runner.Form1
        End Sub
    End Class
End Namespace
