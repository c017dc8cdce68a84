Namespace My

    'Makes Form1 the main form of My.Application; the compiler's WindowsForms template supplies Sub Main.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MyLucky7.Form1
        End Sub
    End Class
End Namespace
