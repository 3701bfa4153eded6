Imports System.Xml.Serialization

''' <summary>
''' Popup of a note whose alarm went off: shows the note's saved text and acts on its saved alarm
''' settings (sound, repeated or not, and a program to start). Closing it stops the sound.
''' </summary>
Public Class frm_Alarma_Nota
    Public NumNota As Integer 'El número de la nota, que también nombra sus archivos
    Public Alto As Integer 'Alto de la nota sin la fila de attachments
    Public Ancho As Integer

    Private Sonido As New Audio

    Private Sub frm_Alarma_Nota_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.eToDo
        Me.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ALARMA
        Me.Size = New Size(Ancho, Alto)

        Try
            RichTextBox1.LoadFile(RutaDatos & NumNota & ".ont")
        Catch ex As Exception
        End Try

        'Las propiedades de la alarma, tal como se guardaron con la nota
        Dim PropiedadesNota As PropiedadesNota
        Try
            Dim objStreamReader As New System.Xml.XmlTextReader(RutaDatos & NumNota & ".xml")
            objStreamReader.XmlResolver = Nothing
            Dim x As New XmlSerializer(GetType(PropiedadesNota))
            PropiedadesNota = CType(x.Deserialize(objStreamReader), PropiedadesNota)
            objStreamReader.Close()
        Catch ex As Exception
            Exit Sub
        End Try
        RichTextBox1.BackColor = Color.FromArgb(PropiedadesNota.ColorFondoNota)

        If PropiedadesNota.Alarma_Sonido Then
            Try
                If PropiedadesNota.Alarma_Sonido_Repetir Then
                    Sonido.Play(PropiedadesNota.Alarma_Arch_Sonido, AudioPlayMode.BackgroundLoop)
                Else
                    Sonido.Play(PropiedadesNota.Alarma_Arch_Sonido, AudioPlayMode.Background)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ErrSonido, MsgBoxStyle.Exclamation)
            End Try
        End If

        If PropiedadesNota.Alarma_Ejecutar Then
            Try
                Process.Start(PropiedadesNota.Alarma_Arch_Ejecutar)
            Catch ex As Exception
                MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_ElArchivo & " " & PropiedadesNota.Alarma_Arch_Ejecutar & " " & My.Resources.StringResources.frm_Nota_TEXTO_NoExiste, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    Private Sub frm_Alarma_Nota_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Sonido.Stop()
    End Sub

End Class
