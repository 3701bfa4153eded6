' Stand-in for the shell execution of System.Diagnostics.Process.Start(String). Mono 6.8, as
' Debian ships it, finds xdg-open but never runs it, so Start of an http: or mailto: address or
' of a document fails with "Cannot find the specified file". This class sits in the program's
' root namespace, where the program's unqualified Process.Start calls find it first: a program
' runs as before, and what is not a program goes to the desktop's handler, xdg-open (Debian's
' xdg-utils), as Mono means to do.
Imports System.ComponentModel
Imports System.IO

Namespace eToDo_Notes

    Public NotInheritable Class Process

        Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
            Try
                Return System.Diagnostics.Process.Start(fileName)
            Catch ex As Win32Exception
                ' The shell opens a name that starts with "www." in the browser.
                If fileName.StartsWith("www.", StringComparison.OrdinalIgnoreCase) Then
                    fileName = "http://" & fileName
                ' A path (an address has a scheme) that names nothing stays an error.
                ElseIf Not fileName.Contains(":") AndAlso Not File.Exists(fileName) AndAlso Not Directory.Exists(fileName) Then
                    Throw
                End If
            End Try
            Dim info As New ProcessStartInfo("xdg-open", """" & fileName.Replace("""", "\""") & """")
            info.UseShellExecute = False
            Return System.Diagnostics.Process.Start(info)
        End Function

    End Class

End Namespace
