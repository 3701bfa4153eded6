''' <summary>
''' Registration wizard: 1 name and mail, 2 the identification the vendor needs to issue a key,
''' 3 the key, 4 the result. One panel a step; only the current one is visible.
''' </summary>
Public Class frm_Activar

    Private Sub MostrarPaso(ByVal paso As Panel)
        For Each p As Panel In New Panel() {Panel1, Panel2, Panel3, Panel4}
            p.Visible = p Is paso
        Next
    End Sub

    Private Sub frm_Activar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.eToDo
        MostrarPaso(Panel1)
    End Sub

    Private Sub btnSiguiente1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente1.Click
        If txtNombre.Text.Trim = "" Then
            MsgBox(My.Resources.StringResources.frm_Activar_TEXTO_Por_favor_escriba_el_nombre, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtMail.Text.Trim = "" Then
            MsgBox(My.Resources.StringResources.frm_Activar_TEXTO_Por_favor_escriba_el_correo, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' What the vendor needs to issue the key: the same name, mail and processor id that
        ' RegistrarPrograma checks the key against.
        txtClaveIdentificacion.Text = txtNombre.Text & "//" & txtMail.Text & "//" & clsHard.IdCPU()
        MostrarPaso(Panel2)
    End Sub

    Private Sub btnClaveAlPortapapeles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClaveAlPortapapeles.Click
        Clipboard.SetText(txtClaveIdentificacion.Text)
    End Sub

    Private Sub btnComprarAhora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprarAhora.Click
        Process.Start("http://software-vendor.example/software/etodo-notes")
    End Sub

    Private Sub btnSiguiente2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente2.Click
        MostrarPaso(Panel3)
    End Sub

    Private Sub btnSiguiente3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente3.Click
        Dim Proteccion As New clsProteccion
        MostrarPaso(Panel4)
        If Proteccion.RegistrarPrograma("eToDo Notes", txtNombre.Text, txtMail.Text, clsHard.IdCPU(), txtClaveRegistro.Text) Then
            lblResultado.ForeColor = Color.DarkGreen
            lblResultado.Text = My.Resources.StringResources.frm_Activar_TEXTO_Gracias_por_su_compra & vbNewLine & vbNewLine & _
                                My.Resources.StringResources.frm_Activar_TEXTO_Ha_registrado & vbNewLine & _
                                My.Resources.StringResources.frm_Activar_TEXTO_Registrado_a & " " & txtNombre.Text
        Else
            lblResultado.ForeColor = Color.Red
            lblResultado.Text = My.Resources.StringResources.frm_Activar_TEXTO_La_clave_introducida_incorrecta & vbNewLine & vbNewLine & _
                                My.Resources.StringResources.frm_Activar_TEXTO_Pongase_en_contacto
            ' The comparison of the key's fields with what was typed, and how to write to sales.
            ' A comparison still open from an earlier key goes, so that this key's one loads; a
            ' contact example made anew gets the program's language.
            frmInfoErrorRegistro.Dispose()
            clsFunciones.CambiarIdioma(My.Settings.UltimoIdioma)
            frmInfoErrorRegistro.Show()
            frm_EjemploContacto.Show()
        End If
    End Sub

    Private Sub btnAnterior2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior2.Click
        MostrarPaso(Panel1)
    End Sub

    Private Sub btnAnterior3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior3.Click
        MostrarPaso(Panel2)
    End Sub

    Private Sub btnAnterior4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior4.Click
        MostrarPaso(Panel3)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar1.Click, btnCancelar2.Click, btnCancelar3.Click, btnCancelar4.Click
        Me.Close()
    End Sub

End Class
