Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Dim Args = My.Application.CommandLineArgs
            Me.MainForm = New Global.AlarmClock.MsgShow(If(Args.Count > 0, Args(0), ""), If(Args.Count > 1, Args(1), ""))
        End Sub
    End Class
End Namespace
