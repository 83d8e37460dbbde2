Namespace My

    Partial Friend Class MyApplication

        ' The main form is D4156's default instance, the same form the dialogs reach as D4156.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TellaLix.DemoBoards.DC1674AB.D4156
        End Sub
    End Class
End Namespace
