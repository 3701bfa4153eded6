Public Class frmInfoErrorRegistro

    'LOS ALAMBICADOS DEL FUTURO
    Private Resultado As Boolean 'TRUE=ACEPTAR,FALSE=CANCELAR
    Private IdCPU As String

    Private Sub frmInfoErrorRegistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Claves
        Dim strAux As String
        Dim strAux2() As String

        Dim prot As New clsProteccion

        ' 1º.- Capturo los datos de la clave introducida

        'ESTO SOLO VALE PARA UN NOMBRE CON EL MONTÓN DE "//" PARA VERIFICAR QUE NO HAN PODIDO SER MANIPULADAS LAS CLAVES
        strAux = prot.RecuperarNombreUsuario(frm_Activar.txtClaveRegistro.Text)
        ' Indexes 2, 3 and 4 are read below, so the decoded text must split into at least five
        ' parts on "//". Parts 0 and 1 are not used here.
        strAux2 = Split(strAux, "//")

        ' Parámetros chungos que capturo
        Try 'Capturar las propiedades de los parámetros

            ' Nombre E introducido
            txtNombreIntroducido.Text = frm_Activar.txtNombre.Text

            ' Dirección Correo E introducido
            txtMailIntroducido.Text = frm_Activar.txtMail.Text

            ' ID Procesador introducido
            txtCPUIntroducido.Text = "PRZ" & clsHard.IdCPU()

            ' Clave de Nombre E
            txtNombreClave.Text = strAux2(2)

            ' Clave de Dirección Correo E
            txtMailClave.Text = strAux2(3)

            ' Clave de ID de Procesador
            txtCPUClave.Text = "PRZ" & strAux2(4)

        Catch ex As Exception
            ' A short key throws on indexing. The typed fields are filled first, so they keep
            ' their text beside the key's empty ones, and the comparisons below still run.
            MsgBox(My.Resources.StringResources.clsProtección_TEXTO_Clave_de_registro_incorrecta, MsgBoxStyle.Critical)
        End Try

        ' Compruebo si coinciden

        If txtCPUClave.Text = txtCPUIntroducido.Text Then
            ' Both sides carry the same "PRZ" prefix, so only the processor IDs decide green.
            txtCPUIntroducido.BackColor = Color.LightGreen
        Else
            txtCPUIntroducido.BackColor = Color.LightCoral
        End If

        ' No trimming is done, so a stray space in either field shows red.
        If txtNombreClave.Text = txtNombreIntroducido.Text Then
            txtNombreIntroducido.BackColor = Color.LightGreen
        Else
            txtNombreIntroducido.BackColor = Color.LightCoral
        End If

        If txtMailClave.Text = txtMailIntroducido.Text Then
            txtMailIntroducido.BackColor = Color.LightGreen
        Else
            txtMailIntroducido.BackColor = Color.LightCoral
        End If
    End Sub
End Class
