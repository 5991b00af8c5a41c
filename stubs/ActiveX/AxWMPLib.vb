' Stand-in for the Windows Media Player ActiveX control (AxWMPLib/WMPLib), which cannot run
' here. It plays nothing: it only keeps the stream address and the play state.

Namespace WMPLib
    Public Enum WMPPlayState
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control

        Private mURL As String
        Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)
        Public Property playState As WMPLib.WMPPlayState

        ' Setting the address starts playing it.
        Public Property URL As String
            Get
                Return mURL
            End Get
            Set(ByVal value As String)
                mURL = value
                playState = WMPLib.WMPPlayState.wmppsPlaying
            End Set
        End Property

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(ByVal player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub play()
                player.playState = WMPLib.WMPPlayState.wmppsPlaying
            End Sub

            Public Sub pause()
                player.playState = WMPLib.WMPPlayState.wmppsPaused
            End Sub
        End Class
    End Class
End Namespace
