' Stand-in for Windows Media Player's COM library (WMPLib), which does not exist off Windows.
' It keeps only the player's state (the URL, the play state and the loop mode) that Audio.vb
' sets and reads; it drives no sound device.
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined
        wmppsStopped
        wmppsPaused
        wmppsPlaying
    End Enum

    Public Class WindowsMediaPlayer
        Public URL As String = ""
        Public ReadOnly controls As New Controls(Me)
        Public ReadOnly settings As New Settings
        Friend State As WMPPlayState = WMPPlayState.wmppsUndefined

        Public ReadOnly Property playState() As WMPPlayState
            Get
                Return State
            End Get
        End Property
    End Class

    Public Class Controls
        Private ReadOnly Player As WindowsMediaPlayer

        Friend Sub New(ByVal player As WindowsMediaPlayer)
            Me.Player = player
        End Sub

        ' Nothing plays without a URL, as with the real player.
        Public Sub play()
            If Player.URL <> "" Then Player.State = WMPPlayState.wmppsPlaying
        End Sub

        Public Sub pause()
            If Player.State = WMPPlayState.wmppsPlaying Then Player.State = WMPPlayState.wmppsPaused
        End Sub

        Public Sub [stop]()
            If Player.State <> WMPPlayState.wmppsUndefined Then Player.State = WMPPlayState.wmppsStopped
        End Sub
    End Class

    Public Class Settings
        Private ReadOnly Modes As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)

        Public Sub setMode(ByVal modeName As String, ByVal value As Boolean)
            Modes(modeName) = value
        End Sub
    End Class

End Namespace
