' Stand-in for Mono's LocalFileSettingsProvider, which My.Settings uses to keep the user's settings.
' Mono saves a setting that still has its default value (all colours, fonts and sizes that were only
' read) as an empty text, so at the next start they come back empty: grey toolbars, notes of no
' size. This provider keeps every setting, by its serialized text, in an XML file in the user's
' local application data (eToDoNotes/user.config). It is compiled into the program, as My.Settings
' is the program's own class.
Imports System.Configuration
Imports System.IO
Imports System.Xml

Namespace My

    <SettingsProvider(GetType(SettingsFileProvider))>
    Partial Friend NotInheritable Class MySettings
    End Class

    Friend Class SettingsFileProvider
        Inherits SettingsProvider

        Public Overrides Property ApplicationName As String = "eToDoNotes"

        Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
            MyBase.Initialize(If(name, "SettingsFileProvider"), config)
        End Sub

        Private ReadOnly Property FileName As String
            Get
                Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), ApplicationName, "user.config")
            End Get
        End Property

        ' A setting not in the file has its default.
        Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal properties As SettingsPropertyCollection) As SettingsPropertyValueCollection
            Dim saved As New Dictionary(Of String, String)
            If File.Exists(FileName) Then
                Dim doc As New XmlDocument
                doc.Load(FileName)
                For Each node As XmlElement In doc.DocumentElement.ChildNodes
                    saved(node.GetAttribute("name")) = node.InnerText
                Next
            End If
            Dim values As New SettingsPropertyValueCollection
            For Each p As SettingsProperty In properties
                Dim text As String = Nothing
                Dim value As New SettingsPropertyValue(p)
                value.SerializedValue = If(saved.TryGetValue(p.Name, text), text, p.DefaultValue)
                values.Add(value)
            Next
            Return values
        End Function

        Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal values As SettingsPropertyValueCollection)
            Dim doc As New XmlDocument
            doc.AppendChild(doc.CreateElement("settings"))
            For Each value As SettingsPropertyValue In values
                Dim node As XmlElement = doc.CreateElement("setting")
                node.SetAttribute("name", value.Name)
                ' An empty text stays an empty element, which indenting leaves alone.
                If CStr(value.SerializedValue) <> "" Then node.InnerText = CStr(value.SerializedValue)
                doc.DocumentElement.AppendChild(node)
            Next
            Directory.CreateDirectory(Path.GetDirectoryName(FileName))
            doc.Save(FileName)
        End Sub
    End Class

End Namespace
