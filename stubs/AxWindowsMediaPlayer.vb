' Stand-in for the Windows Media Player control, a device that can't be had here: it keeps the
' volume, the file handed to it and whether it plays, and makes no sound.
Namespace Global.WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Class Settings
        Public Property volume As Integer = 50
    End Class

    Public Class Controls
        Private ReadOnly player As Global.AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(ByVal player As Global.AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub [stop]()
            player.playState = WMPPlayState.wmppsStopped
        End Sub
    End Class
End Namespace

Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control

        Private mURL As String = ""

        Public ReadOnly Property settings As New Global.WMPLib.Settings

        Public ReadOnly Property Ctlcontrols As Global.WMPLib.Controls

        Public Property playState As Global.WMPLib.WMPPlayState = Global.WMPLib.WMPPlayState.wmppsUndefined

        Public Sub New()
            Ctlcontrols = New Global.WMPLib.Controls(Me)
        End Sub

        ' Setting a file starts playing it, as the real control does.
        Public Property URL As String
            Get
                Return mURL
            End Get
            Set(ByVal value As String)
                mURL = value
                playState = Global.WMPLib.WMPPlayState.wmppsPlaying
            End Set
        End Property
    End Class
End Namespace
