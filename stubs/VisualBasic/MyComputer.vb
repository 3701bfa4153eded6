' Stand-in for My.Computer.Audio.Play(location, playMode) of Mono's VB runtime. .NET reads the
' sound file before Play returns, so an empty location, a missing file or one that is not a WAVE
' file is an exception the caller catches; Mono reads it on a worker thread, where a missing file
' ends the program and the others play nothing. This checks them first, as .NET does, then hands
' the file to the runtime's Play. It is compiled into the program (My.Computer is the program's own
' partial class).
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
            Dim header(11) As Byte
            Using sound As New System.IO.FileStream(location, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                If sound.Read(header, 0, 12) < 12 OrElse System.Text.Encoding.ASCII.GetString(header, 0, 4) <> "RIFF" OrElse
                   System.Text.Encoding.ASCII.GetString(header, 8, 4) <> "WAVE" Then
                    Throw New InvalidOperationException("The wave header is corrupt.")
                End If
            End Using
            MyBase.Play(location, playMode)
        End Sub
    End Class

End Namespace
