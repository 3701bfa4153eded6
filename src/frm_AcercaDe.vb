''' <summary>
''' On load, puts the product name and version in the title. It then shows either the registered
''' owner's name or an evaluation notice, chosen from the globals that clsProteccion.ComprobarEstado
''' sets, so the form reflects the last check run. The two link labels hand a mail address and a web
''' page to the shell, and the close button dismisses the form.
''' </summary>
Public Class frm_AcercaDe

    Private Sub lblSoporte_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSoporte.LinkClicked
        Process.Start("mailto:support@vendor.example")
    End Sub

    Private Sub lblPaginaWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPaginaWeb.LinkClicked
        Process.Start("http://vendor.example/software")
    End Sub

    Private Sub frm_AcercaDe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = " " & Application.ProductName & "  -  v " & Application.ProductVersion

        If AplicacionRegistrada Then
            GroupBox1.Text = My.Resources.StringResources.frm_AcercaDe_TEXTO_ESTE_PRODUCTO_ESTÁ_REGISTRADO_A

            lblRegistradoPor.Text = AplicacionRegistradaNombre
        Else
            GroupBox1.Text = ""
            lblRegistradoPor.Text = My.Resources.StringResources.frm_AcercaDe_TEXTO_VERSIÓN_DE_EVALUACIÓN
        End If

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
