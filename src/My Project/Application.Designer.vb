Namespace My

    Partial Friend Class MyApplication

        'The main window is Form1's default instance, the one that Dialog1 and About write to.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AldeLio.Form1
        End Sub
    End Class
End Namespace
