''' <summary>
''' Lets the user pick the maximum image size for notes from four presets (50, 100, 200 or 500) or a
''' custom number, and choose whether this dialog is shown again. Load reads both settings and sets
''' the matching radio button and checkbox. The preset buttons and the checkbox write to My.Settings
''' and save at once. A custom size is only written when the form closes, and the Accept button just
''' closes the form.
''' </summary>
Public Class frm_DialogoTamañoImagen

    Private Sub frmDialogoTamañoImagen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Cargamos el tamaño
        Select Case My.Settings.TamañoMaxImagenNota
            Case 50
                Me.rdTamañoImagenPequeño.Checked = True
            Case 100
                Me.rdTamañoImagenMediano.Checked = True
            Case 200
                Me.rdTamañoImagenGrande.Checked = True
            Case 500
                Me.rdTamañoImagenMuyGrande.Checked = True
            ' Any stored value other than the four presets counts as custom, and the spinner is
            ' loaded with it.
            Case Else
                Me.rdTamañoImagenPersonalizado.Checked = True
                Me.NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota
        End Select

        ' This is needed because the custom button's CheckedChanged handler does not run when a
        ' preset is selected here, so it would not hide the spinner.
        If Me.rdTamañoImagenPersonalizado.Checked = True Then
            Me.NumericUpDownTamañoImagen.Visible = True
        Else
            Me.NumericUpDownTamañoImagen.Visible = False
        End If

        Me.chkTamañoImagenPreguntar.Checked = My.Settings.VerDialogoTamañoImagen

    End Sub

    Private Sub frmDialogoTamañoImagen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' The custom value is saved only here, so a number typed into the spinner is kept however
        ' the form is closed.
        If Me.rdTamañoImagenPersonalizado.Checked = True Then
            My.Settings.TamañoMaxImagenNota = Convert.ToInt32(Me.NumericUpDownTamañoImagen.Value)
        End If
        My.Settings.Save()

    End Sub

    Private Sub rdTamañoImagenPequeño_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenPequeño.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 50
        My.Settings.Save()
    End Sub

    Private Sub rdTamañoImagenMediano_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenMediano.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 100
        My.Settings.Save()
    End Sub

    Private Sub rdTamañoImagenGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenGrande.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 200
        My.Settings.Save()
    End Sub

    Private Sub rdTamañoImagenMuyGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenMuyGrande.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 500
        My.Settings.Save()
    End Sub

    Private Sub chkTamañoImagenPreguntar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTamañoImagenPreguntar.CheckedChanged
        ' This stores whether the dialog should be shown again.
        My.Settings.VerDialogoTamañoImagen = Me.chkTamañoImagenPreguntar.Checked
        My.Settings.Save()
    End Sub

    Private Sub rdTamañoImagenPersonalizado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenPersonalizado.CheckedChanged
        If Me.rdTamañoImagenPersonalizado.Checked = True Then
            Me.NumericUpDownTamañoImagen.Visible = True
        Else
            Me.NumericUpDownTamañoImagen.Visible = False
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Closing raises FormClosed, which saves the custom size.
        Me.Close()
    End Sub
End Class
