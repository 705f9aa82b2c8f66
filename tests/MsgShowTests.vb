''' <summary>
''' Checks the reminder form from three sides: its layout and looping sound after showing, its close
''' button, and the program's entry point. Controls are looked up by name in the form's Controls
''' collection, so renaming them breaks these tests. The last test drives a real message loop and
''' dismisses the reminder from an Application.Idle handler.
''' </summary>
Public Class MsgShowTests

    <Fact>
    Public Sub ShowsTheReminderInTheBottomRightCornerAndPlaysItsSoundInALoop()
        Using Form As New MsgShow("alarm.wav", "Time to go")
            Form.Show()
            Dim Label1 = Form.Controls("Label1")
            Dim Player = CType(Form.Controls("AxWindowsMediaPlayer1"), AxWindowsMediaPlayer)
            Assert.Equal("Time to go", Label1.Text)
            Assert.Equal(Drawing.Color.Red, Label1.ForeColor)
            ' Matching the working area's right and bottom edges means the form sits flush in the
            ' corner above the taskbar.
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
        ' The player is fetched before the click so its disposal can still be checked afterwards.
        Dim Player = Form.Controls("AxWindowsMediaPlayer1")
        CType(Form.Controls("Button1"), Button).PerformClick()
        Assert.True(Form.IsDisposed)
        Assert.True(Player.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithTheReminderFromItsCommandLineAndEndsWhenItCloses()
        Dim Shown As String = Nothing
        ' Closes only the first open form, once the message loop goes idle.
        Dim Dismiss As EventHandler = Sub()
                                          For Each Form As Form In Application.OpenForms
                                              Shown = Form.Controls("Label1").Text
                                              CType(Form.Controls("Button1"), Button).PerformClick()
                                              Exit For
                                          Next
                                      End Sub
        AddHandler Application.Idle, Dismiss
        Try
            ' The argument array is wrapped once more because Invoke takes one object per
            ' parameter.
            GetType(MsgShow).Assembly.EntryPoint.Invoke(Nothing, {New String() {"alarm.wav", "Time to go"}})
        Finally
            ' Unhooked in Finally so the handler cannot fire in later tests, even if Invoke
            ' throws.
            RemoveHandler Application.Idle, Dismiss
        End Try
        Assert.Equal("Time to go", Shown)
    End Sub
End Class
