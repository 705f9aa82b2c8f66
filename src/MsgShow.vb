''' <summary>
''' Shows a red message at the screen's bottom-right corner and loops a sound from the Sound folder
''' beside the application until the button closes it.
''' </summary>
Public Class MsgShow
    Public AppPath As String = My.Application.Info.DirectoryPath & "/"
    Dim SoundFile As String = ""
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Dispose()
        Me.Close()
    End Sub
    Public Sub New(Optional ByVal Sound As String = "", Optional ByVal MsgText As String = "")
        ' 此调用是设计器所必需的。
        InitializeComponent()
        Me.Label1.Text = MsgText
        SoundFile = Sound
        Me.Label1.ForeColor = Color.Red
    End Sub


    Private Sub MsgShow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Subtracting the form's size from the working area's width and height places the window
        ' flush against the bottom-right corner.
        Me.DesktopLocation = New Point(My.Computer.Screen.WorkingArea.Width - Me.Width, My.Computer.Screen.WorkingArea.Height - Me.Height)
        ' With no Sound argument, the URL is only the Sound folder path.
        AxWindowsMediaPlayer1.URL = AppPath & "Sound\" & SoundFile
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        AxWindowsMediaPlayer1.settings.setMode("loop", True)
    End Sub
End Class
