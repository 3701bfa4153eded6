' Stand-in for the WMI classes of System.Management, whose Mono version throws
' NotImplementedException. It answers the two WMI classes that clsHard queries from this
' machine's own identifiers:
'   Win32_Processor.processorId: the CPUID signature (family, model, stepping) read from
'     /proc/cpuinfo, one instance for each physical processor;
'   Win32_BaseBoard.SerialNumber: /sys/class/dmi/id/board_serial.
' A class the machine cannot answer, or any other class, has no instances.
Imports System.IO

Namespace System.Management

    Public Class SelectQuery
        Public ReadOnly ClassName As String

        Public Sub New(ByVal className As String)
            Me.ClassName = className
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly Properties As Dictionary(Of String, Object)

        Friend Sub New(ByVal properties As Dictionary(Of String, Object))
            Me.Properties = properties
        End Sub

        ' WMI property names are not case sensitive.
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Query As SelectQuery

        Public Sub New(ByVal query As SelectQuery)
            Me.Query = query
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Select Case Query.ClassName.ToLowerInvariant()
                Case "win32_processor" : Return Processors()
                Case "win32_baseboard" : Return Instance("SerialNumber", ReadLine("/sys/class/dmi/id/board_serial"))
            End Select
            Return New List(Of ManagementObject)
        End Function

        Private Shared Function Processors() As List(Of ManagementObject)
            Dim res As New List(Of ManagementObject)
            If Not File.Exists("/proc/cpuinfo") Then Return res
            Dim seen As New HashSet(Of String)
            Dim fields As New Dictionary(Of String, String)
            ' A blank line ends the block of one logical processor.
            For Each line As String In File.ReadAllLines("/proc/cpuinfo").Concat({""})
                Dim sep As Integer = line.IndexOf(":"c)
                If sep > 0 Then
                    fields(line.Substring(0, sep).Trim()) = line.Substring(sep + 1).Trim()
                ElseIf fields.Count > 0 Then
                    Dim physical As String = If(fields.ContainsKey("physical id"), fields("physical id"), "0")
                    If seen.Add(physical) Then res.AddRange(Instance("processorId", Signature(fields)))
                    fields.Clear()
                End If
            Next
            Return res
        End Function

        ' The CPUID leaf 1 signature: stepping in bits 0-3, model in 4-7 and 16-19, family in 8-11
        ' and, above 15, the rest of it in 20-27.
        Private Shared Function Signature(ByVal fields As Dictionary(Of String, String)) As String
            Dim family, model, stepping As Integer
            Integer.TryParse(If(fields.ContainsKey("cpu family"), fields("cpu family"), ""), family)
            Integer.TryParse(If(fields.ContainsKey("model"), fields("model"), ""), model)
            Integer.TryParse(If(fields.ContainsKey("stepping"), fields("stepping"), ""), stepping)
            Dim eax As Integer = (stepping And &HF) Or ((model And &HF) << 4) Or ((model >> 4) << 16)
            If family > 15 Then
                eax = eax Or (15 << 8) Or ((family - 15) << 20)
            Else
                eax = eax Or (family << 8)
            End If
            Return eax.ToString("X8")
        End Function

        Private Shared Function ReadLine(ByVal path As String) As String
            Try
                Return File.ReadAllText(path).Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Shared Function Instance(ByVal name As String, ByVal value As String) As List(Of ManagementObject)
            Dim res As New List(Of ManagementObject)
            If value <> "" Then
                Dim props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                props(name) = value
                res.Add(New ManagementObject(props))
            End If
            Return res
        End Function
    End Class

End Namespace
