' Reads two hardware identifiers through WMI queries, the processor ID and the base board serial
' number. Each is returned as a string by a shared function, so no instance is needed.
Imports System.Management

Public Class clsHard

    Public Shared Function IdCPU() As String

        Dim res As String = String.Empty
        Dim Query As SelectQuery = New SelectQuery("Win32_processor")
        Dim Buscador As ManagementObjectSearcher = New ManagementObjectSearcher(Query)
        Dim Info As ManagementObject

        ' Each pass overwrites res, so with several processors the last one's ID is returned; if
        ' the query finds none, the empty string comes back.
        For Each Info In Buscador.Get

            res = Info("processorId").ToString

        Next

        Return res

    End Function

    Public Shared Function IdPlacaMadre() As String

        Dim res As String = String.Empty
        Dim Query As SelectQuery = New SelectQuery("Win32_BaseBoard")
        Dim Buscador As ManagementObjectSearcher = New ManagementObjectSearcher(Query)
        Dim Info As ManagementObject

        ' As in IdCPU, the last board found wins and no match leaves the result empty.
        For Each Info In Buscador.Get

            res = Info("SerialNumber").ToString

        Next

        Return res

    End Function

End Class
