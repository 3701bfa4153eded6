' Plays one sound at a time, routing media files to a shared Windows Media Player instance and
' system sounds, byte arrays and streams to the base class audio methods. A shared flag records
' which path is active. Each Play overload stops the current sound before starting another, and
' Stop and Pause use the flag to reach the right player.
Imports System.IO
Imports WMPLib
Public Class Audio
    Inherits Microsoft.VisualBasic.Devices.Audio

#Region "Variables"
    Private Enum SoundTypes
        NoSoundLoaded
        WmpSound
        WavAudioSound
    End Enum
    ''' <summary>
    ''' Shared, so all instances track one current sound; it is set after each Play starts and reset
    ''' by Stop.
    ''' </summary>
    Private Shared SoundType As SoundTypes = SoundTypes.NoSoundLoaded
    Private Shared WMP As New WindowsMediaPlayer
#End Region

#Region "My.Computer.Audio Functions That This Class Overloads"
    ''' <summary>
    ''' Resumes only a paused WMP sound; Pause leaves the flag at WmpSound, which is what lets this
    ''' check pass.
    ''' </summary>
    Public Overloads Sub Play()
        If SoundType = SoundTypes.WmpSound Then
            If WMP.playState = WMPPlayState.wmppsPaused Then
                WMP.controls.play()
            End If
        End If
    End Sub

    Public Overloads Sub Play(ByVal fileLocation As String)
        Me.Play(fileLocation, AudioPlayMode.Background)
    End Sub

    Public Overloads Sub Play(ByVal fileLocation As String, ByVal playmode As AudioPlayMode)
        ' Runs before the extension check, so an unsupported file still stops what was playing.
        If SoundType <> SoundTypes.NoSoundLoaded Then Me.Stop()
        Dim finfo As FileInfo = New FileInfo(fileLocation)
        ' Case-insensitive, e.g. "Song.MP3" gives ".mp3"; a name without one of these extensions
        ' falls to the exception.
        Select Case finfo.Extension.ToLower
            Case ".wma", ".mp3", ".mid", ".wav"
                'Plays WMP Sounds
                WMP.URL = fileLocation
                ' Only BackgroundLoop turns looping on; every other mode takes the same
                ' non-looping path.
                Select Case playmode
                    Case AudioPlayMode.BackgroundLoop
                        WMP.settings.setMode("loop", True)
                        WMP.controls.play()
                    Case Else
                        WMP.settings.setMode("loop", False)
                        WMP.controls.play()
                End Select
                SoundType = SoundTypes.WmpSound
            Case Else
                Throw New Exception("Invalid File Type")
        End Select
    End Sub

    Public Overloads Sub Play(ByVal systemSound As System.Media.SystemSound)
        If SoundType <> SoundTypes.NoSoundLoaded Then Me.Stop()
        MyBase.PlaySystemSound(systemSound)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub PlaySystemSound(ByVal systemSound As System.Media.SystemSound)
        If SoundType <> SoundTypes.NoSoundLoaded Then Me.Stop()
        MyBase.PlaySystemSound(systemSound)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub Play(ByVal mediaData() As Byte, ByVal playMode As AudioPlayMode)
        If SoundType <> SoundTypes.NoSoundLoaded Then Me.Stop()
        MyBase.Play(mediaData, playMode)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub Play(ByVal mediaStream As System.IO.Stream, ByVal playMode As AudioPlayMode)
        If SoundType <> SoundTypes.NoSoundLoaded Then Me.Stop()
        MyBase.Play(mediaStream, playMode)
        SoundType = SoundTypes.WavAudioSound
    End Sub

#End Region

#Region "Additional Functions"
    ''' <summary>
    ''' Halts whichever player the flag names, then always resets it, so a second call does nothing.
    ''' </summary>
    Public Overloads Sub [Stop]()
        Select Case SoundType
            Case SoundTypes.WmpSound
                WMP.controls.stop()
            Case SoundTypes.WavAudioSound
                MyBase.Stop()
        End Select
        SoundType = SoundTypes.NoSoundLoaded
    End Sub

    Public Overloads Sub Pause()
        Select Case SoundType
            Case SoundTypes.WmpSound
                WMP.controls.pause()
        End Select
    End Sub
#End Region
End Class
