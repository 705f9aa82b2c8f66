' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which needs COM and Windows.
' A media player is a device: this one plays no sound. It keeps what it was asked to do, so that it can be read back.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public OcxState As System.Windows.Forms.AxHost.State
        Public URL As String = ""
        Public ReadOnly Ctlcontrols As New PlayerControls
        Public ReadOnly settings As New PlayerSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class PlayerControls
            Public Playing As Boolean

            Public Sub play()
                Playing = True
            End Sub
        End Class

        Public Class PlayerSettings
            Public ReadOnly Modes As New Dictionary(Of String, Boolean)

            Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
                Modes(mode) = value
            End Sub
        End Class
    End Class
End Namespace
