Namespace My

    'The program opens Form1 and, by the default ShutdownStyle, ends when Form1 closes.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Calculator37.Form1
        End Sub
    End Class
End Namespace
