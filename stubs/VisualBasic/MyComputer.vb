' Stand-in for My.Computer.Audio.Play(location, playMode) of Mono's VB runtime. .NET reads the
' sound file before Play returns, so a missing file is an exception the caller catches; Mono reads
' it on a worker thread, where a missing file ends the program. This reads it first, as .NET does,
' then hands it to the runtime's Play. It is compiled into the program (My.Computer is the
' program's own partial class).
Namespace My

    Partial Friend Class MyComputer
        Private ReadOnly CheckedAudio As New CheckedAudio

        Public Shadows ReadOnly Property Audio() As CheckedAudio
            Get
                Return CheckedAudio
            End Get
        End Property
    End Class

    Friend Class CheckedAudio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Public Shadows Sub Play(ByVal location As String, ByVal playMode As AudioPlayMode)
            Using sound As New System.Media.SoundPlayer(location)
                sound.Load()
            End Using
            MyBase.Play(location, playMode)
        End Sub
    End Class

End Namespace
