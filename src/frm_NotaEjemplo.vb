''' <summary>
''' Shows a sample note: on load, applies the saved note font and fills the box with sample text.
''' </summary>
Public Class frm_NotaEjemplo

    Private Sub frm_NotaEjemplo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RichTextBox1.Font = My.Settings.FuenteNota
        Me.Tag = 0 'no rederizar la nota fantasma
        RichTextBox1.Text = My.Resources.StringResources.frm_Config_lblTextoEjemplo_Text

    End Sub

End Class
