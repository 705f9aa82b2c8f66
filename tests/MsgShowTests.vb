Public Class MsgShowTests

    <Fact>
    Public Sub ShowsTheReminderInTheBottomRightCornerAndPlaysItsSoundInALoop()
        Using Form As New MsgShow("alarm.wav", "Time to go")
            Form.Show()
            Dim Label1 = Form.Controls("Label1")
            Dim Player = CType(Form.Controls("AxWindowsMediaPlayer1"), AxWindowsMediaPlayer)
            Assert.Equal("Time to go", Label1.Text)
            Assert.Equal(Drawing.Color.Red, Label1.ForeColor)
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Right, Form.Right)
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Bottom, Form.Bottom)
            Assert.Equal(Form.AppPath & "Sound\alarm.wav", Player.URL)
            Assert.True(Player.Ctlcontrols.Playing)
            Assert.True(Player.settings.Modes("loop"))
        End Using
    End Sub

    <Fact>
    Public Sub TheButtonClosesTheReminderAndItsPlayer()
        Dim Form As New MsgShow("alarm.wav", "Time to go")
        Form.Show()
        Dim Player = Form.Controls("AxWindowsMediaPlayer1")
        CType(Form.Controls("Button1"), Button).PerformClick()
        Assert.True(Form.IsDisposed)
        Assert.True(Player.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithTheReminderAsItsWindow()
        Dim Program = Diagnostics.Process.Start("mono", """" & GetType(MsgShow).Assembly.Location & """ alarm.wav ""Time to go""")
        Try
            Assert.False(Program.WaitForExit(5000))
        Finally
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub
End Class
