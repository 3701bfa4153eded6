''' <summary>
''' Opens the default mail program with a new message to the sales address when the link is clicked.
''' </summary>
Public Class frm_EjemploContacto

    Private Sub LinkLabelContactoVentas_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelContactoVentas.LinkClicked

        Process.Start("mailto:ventas@brisasoftware.example")

    End Sub
End Class
