' Loads the user preferences from My.Settings into this dialog's controls on Load, then writes
' most changes back to My.Settings and saves them as they happen. Many changes are also applied at
' once to frm_eToDo and to the sample note frm_NotaEjemplo, so their effect shows before the
' dialog closes. Setting Checked, Value, Text or SelectedIndex from code raises the same events as
' a user change, so several handlers run during Load and call one another. The note size and
' background image depend on that chaining. The Iniciando flag stops the note-size logic from
' acting during that pass, and closing offers a restart when the language has changed.
Imports Microsoft.Win32
Public Class frm_config

    ''' <summary>
    ''' True only while frm_config_Load fills the controls. MostrarGuardarTamañoNota checks it, so
    ''' the Checked and Value assignments made while loading neither open the sample note nor
    ''' rewrite TamañoNota.
    ''' </summary>
    Private Iniciando As Boolean
    ''' <summary>
    ''' Language code captured at the end of Load, after any fallback to en. frm_config_FormClosed
    ''' compares it with UltimoIdioma to decide whether to offer a restart.
    ''' </summary>
    Private IdiomaAlEntrar As String


    Private Sub frm_config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must be set before any control is touched, because the note-size radio buttons and
        ' numeric controls below raise events that reach MostrarGuardarTamañoNota.
        Iniciando = True
        'Aplica la fuente y los colores actuales a la nota de ejemplo
        lblTextoEjemplo.Font = My.Settings.FuenteNota
        lblTextoEjemplo.ForeColor = My.Settings.ColorLetraNota
        lblTextoEjemplo.BackColor = My.Settings.ColorFondoNota
        ' The note's margin colour is shown on three controls, and btnColorMargenNota_Click and
        ' the reset button recolour the same three.
        ToolStripTiposLetras.BackColor = My.Settings.ColorMargenNota
        ToolStripAceptar.BackColor = My.Settings.ColorMargenNota
        Panel1.BackColor = My.Settings.ColorMargenNota

        'Carga la configuracion actual de el tamaño maximo del las imagenes insertadas en notas
        Select Case My.Settings.TamañoMaxImagenNota
            ' Only the four preset values map to a radio button; any other value, e.g. 300,
            ' selects the custom button and appears in the numeric control. Checking a preset also
            ' runs its CheckedChanged handler, which writes the same value back and saves.
            Case 50 : rdTamañoImagenPequeño.Checked = True
            Case 100 : rdTamañoImagenMediano.Checked = True
            Case 200 : rdTamañoImagenGrande.Checked = True
            Case 500 : rdTamañoImagenMuyGrande.Checked = True
            Case Else : rdTamañoImagenPersonalizado.Checked = True
        End Select

        'Ver u ocultar valor num
        If rdTamañoImagenPersonalizado.Checked = True Then
            NumericUpDownTamañoImagen.Visible = True
        Else
            NumericUpDownTamañoImagen.Visible = False
        End If

        'Establece  el tamaño que muestra el control numerico
        NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota

        'Carga la configuracion actual de si se debe mostrar o no un cuadro de dialogo
        'preguntando por el tamaño de la imagen antes de insertarla
        chkTamañoImagenPreguntar.Checked = My.Settings.VerDialogoTamañoImagen

        '*******************************************************************************
        'Carga la configuracion actual del tamaño por defecto de la nota
        Select Case My.Settings.TamañoNota
            ' Size compares by value, so a saved 350 x 200 selects the medium button, and any
            ' other size selects the custom button. The handlers raised here reach
            ' MostrarGuardarTamañoNota, which returns at once because Iniciando is True.
            Case New Size(200, 100) : rdTamañoNotaPequeña.Checked = True
            Case New Size(350, 200) : rdTamañoNotaMediana.Checked = True
            Case New Size(400, 250) : rdTamañoNotaGrande.Checked = True
            Case New Size(400, 300) : rdTamañoNotaMuyGrande.Checked = True
            Case Else : rdTamañoNotaPersonalizado.Checked = True
        End Select

        'Ver u ocultar valor num
        If rdTamañoNotaPersonalizado.Checked = True Then
            NumericUpDownAnchoNota.Visible = True
            NumericUpDownAltoNota.Visible = True
            lblSimboloPor.Visible = True
        Else
            NumericUpDownAnchoNota.Visible = False
            NumericUpDownAltoNota.Visible = False
            lblSimboloPor.Visible = False
        End If
        'Establece  el tamaño que muestra el control numerico
        NumericUpDownAnchoNota.Value = My.Settings.TamañoNota.Width
        ' Both assignments raise ValueChanged, which also stops at the Iniciando check, so loading
        ' never rewrites TamañoNota.
        NumericUpDownAltoNota.Value = My.Settings.TamañoNota.Height
        '/*******************************************************************************
        'Carga la configuracion actual del color del fondo del panel de notas
        PictureBoxFondoPanelNotasSimulado.BackColor = My.Settings.ColorFondoPanelNotas

        'Carga la configuracion actual de la imagen de fondo del panel de notas
        Try
            ' A failure to load the saved path, such as an empty or missing file, is ignored and
            ' the preview keeps only its colour. The SelectedIndex assignment at the end of Load
            ' applies the background image again by index.
            PictureBoxFondoPanelNotasSimulado.BackgroundImage = New Bitmap(My.Settings.ImagenFondoPanelNotas)
            PictureBoxFondoPanelNotasSimulado.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
        Catch ex As Exception

        End Try

        'Carga la configuracion actual del color del fondo del panel principal
        ToolStrip1.BackColor = My.Settings.ColorFondoToolbarPral
        ' ToolStrip1 and Panel3 preview the toolbar colour that btnColorMargenPanelPrincipal_Click
        ' also copies to frm_eToDo.ToolStrip1 and frm_eToDo.Panel1.
        Panel3.BackColor = My.Settings.ColorFondoToolbarPral

        'Carga la configuracion actual de si el programa inicia al principio o no
        chkIniciarConWindows.Checked = My.Settings.IniciarConWin

        'Carga la configuracion actual de si el programa debe mostrarse al pasar el cursor por encima del icono de windows
        chkMostrarConRaton.Checked = My.Settings.MostarAlPasarRaton

        'Carga la configuracion actual de si el programa debe cerrase o minimizarse
        chkMinimizarNoCerrar.Checked = My.Settings.MinimizarAlCerrar

        'Carga la configuracion actual de si etoDo notes debe mostrar o no globos de informacion en el área del sistema
        chkMostrarGlobo.Checked = My.Settings.MostrarGloboAreaSistema

        'Carga la configuracion actual de si eToDo notes debe mostrar o no
        'ciertos textos de ayuda que pueden resultar molestos para los expertos
        chkMostrarTextosAyuda.Checked = My.Settings.MostrarTextosAyuda

        'Carga la configuracion actual de si el programa debe mostrarse o no por encima de todos los demas 
        chkPorEncima.Checked = My.Settings.Topmost

        'Carga la configuracion actual de las idiomas disponibles en el programa
        Select Case My.Settings.UltimoIdioma
            ' Checking a language button runs its handler, which calls clsFunciones.CambiarIdioma
            ' and saves the same code again, so the current culture is reapplied while loading.
            Case "en" : rdIdiomaIngles.Checked = True
            Case "fr" : rdIdiomaFrances.Checked = True
            Case "es" : rdIdiomaEspañol.Checked = True
            ' A stored value other than en, fr or es, including an empty one, falls back to
            ' English and is saved. This makes IdiomaAlEntrar always one of the three codes the
            ' restart prompt in frm_config_FormClosed has texts for.
            Case Else
                rdIdiomaIngles.Checked = True
                My.Settings.UltimoIdioma = "en"
                My.Settings.Save()
        End Select
        'guardar el idioma al abrir el dialogo de configuracion
        IdiomaAlEntrar = My.Settings.UltimoIdioma

        'establecer tipos de ajusre en el comboBox apropiado
        cmbAjusteImagenFondoPanelNotas.Items.Clear()
        ' The list shows localised labels, so layouts are matched by text, not position. The same
        ' resource strings must be used here, in the Select below and in
        ' cmbAjusteImagenFondoPanelNotas_SelectedIndexChanged.
        Dim items() As String = New String() {My.Resources.StringResources.frm_Config_TEXTO_Ninguno, My.Resources.StringResources.frm_Config_TEXTO_Centrar, My.Resources.StringResources.frm_Config_TEXTO_Extender, _
            My.Resources.StringResources.frm_Config_TEXTO_Mosaico, My.Resources.StringResources.frm_Config_TEXTO_Zoom}
        cmbAjusteImagenFondoPanelNotas.Items.AddRange(items)
        ' Setting Text to one of the labels selects that entry, which raises
        ' cmbAjusteImagenFondoPanelNotas_SelectedIndexChanged and saves the same layout again.
        Select Case My.Settings.ImagenFondoPanelNotasLayout
            Case ImageLayout.Center : cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Centrar
            Case ImageLayout.None : cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Ninguno
            Case ImageLayout.Stretch : cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Extender
            Case ImageLayout.Tile : cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Mosaico
            Case ImageLayout.Zoom : cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Zoom
        End Select

        'establecer imagenes integradas en el comboBox
        cmbImagenFondoPanelNotas.Items.Clear()
        ' Order matters: cmbImagenFondoPanelNotas_SelectedIndexChanged maps positions 0 to 16 to
        ' images, with 0 meaning no image and 16, the last label, meaning the user's own file.
        ' IndiceImagenFondoPral stores the position, not the label.
        Dim items2() As String = New String() {My.Resources.StringResources.frm_Config_TEXTO_Ninguna, My.Resources.StringResources.frm_Config_TEXTO_estuco, My.Resources.StringResources.frm_Config_TEXTO_PapelVerde, My.Resources.StringResources.frm_Config_TEXTO_PapelGris, My.Resources.StringResources.frm_Config_TEXTO_PapelAzul, _
            My.Resources.StringResources.frm_Config_TEXTO_ParedVino, My.Resources.StringResources.frm_Config_TEXTO_DegRosa, My.Resources.StringResources.frm_Config_TEXTO_DegNaranja, My.Resources.StringResources.frm_Config_TEXTO_DegAmarillo, My.Resources.StringResources.frm_Config_TEXTO_Arcoiris, _
            My.Resources.StringResources.frm_Config_TEXTO_DegVerde, My.Resources.StringResources.frm_Config_TEXTO_DegSol, My.Resources.StringResources.frm_Config_TEXTO_DegCielo, My.Resources.StringResources.frm_Config_TEXTO_DegPurpura, My.Resources.StringResources.frm_Config_TEXTO_PapelArrgugado, My.Resources.StringResources.frm_Config_TEXTO_Cuaderno, _
            My.Resources.StringResources.frm_Config_TEXTO_PERSONALIZADA}
        cmbImagenFondoPanelNotas.Items.AddRange(items2)

        'Seleccionar el indice de la imagen de fondo del panel, por ultimo, para que coincida con lo que se espera
        cmbImagenFondoPanelNotas.SelectedIndex = My.Settings.IndiceImagenFondoPral

        'carga la configuracion de opacidad de la ventana
        TrackBar1.Value = My.Settings.Opacidad

        'Aplica el valor escogido como opacidad al tooltip
        ToolTip1.SetToolTip(TrackBar1, TrackBar1.Value & " %")

        ' From here on, note-size changes show the sample note and are saved.
        Iniciando = False
    End Sub

    Private Sub frm_config_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A value typed into the custom numeric control is stored only here, and only if the
        ' custom button is still selected. Choosing a preset has already stored 50, 100, 200 or
        ' 500.
        If rdTamañoImagenPersonalizado.Checked = True Then
            My.Settings.TamañoMaxImagenNota = NumericUpDownTamañoImagen.Value
        End If
        My.Settings.Save()
        'cerramos la nota de ejemplo
        frm_NotaEjemplo.Dispose()
        Me.Hide()

        ' Compares with the language captured in Load, so switching away and back to the starting
        ' language asks nothing. For example, opening with es and closing with fr selected shows
        ' the French texts.
        If IdiomaAlEntrar <> My.Settings.UltimoIdioma Then
            Dim mensaje As String = ""
            Dim mensaje2 As String = ""
            Select Case My.Settings.UltimoIdioma
                Case "es"
                    mensaje = "Ha cambiado el idioma. Algunos textos no se mostrarán en la lengua seleccionada hasta que eToDo Notes se reinicie."
                    mensaje2 = "¿Desea que eToDo Notes se reinicie ahora?"
                Case "en"
                    mensaje = "You've changed the language.  Some texts will not displayed in the selected language until restarting eToDo Notes."
                    mensaje2 = "Do you wish to restart eToDo Notes now?"
                Case "fr"
                    mensaje = "Vous avez changé la langue. Certains textes ne sont pas affichés dans la langue sélectionnée jusqu'à ce que eToDo Notes est relancé."
                    mensaje2 = "Voulez-vous redémarrer eToDo Notes maintenant?"
            End Select
            IdiomaAlEntrar = My.Settings.UltimoIdioma
            ' MsgBoxStyle values are flags, so adding them combines Yes/No buttons with the
            ' information icon. Settings were already saved above, before Application.Restart
            ' relaunches the program.
            If MsgBox(mensaje & vbCrLf & vbCrLf & mensaje2, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Application.Restart()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the font dialog from the sample's current font and stores the choice only on OK.
    ''' ShowApply adds an Apply button to the dialog.
    ''' </summary>
    Private Sub btnFuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuente.Click
        FontDialog1.Font = lblTextoEjemplo.Font
        FontDialog1.ShowApply = True
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblTextoEjemplo.Font = FontDialog1.Font
            My.Settings.FuenteNota = FontDialog1.Font
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The colour buttons share ColorDialog1. Each one seeds it with the colour currently shown, so
    ''' Cancel leaves both the preview and the setting as they were.
    ''' </summary>
    Private Sub btnColorLetra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorLetra.Click
        ColorDialog1.Color = lblTextoEjemplo.ForeColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblTextoEjemplo.ForeColor = ColorDialog1.Color
            My.Settings.ColorLetraNota = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnColorFondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorFondo.Click
        ColorDialog1.Color = lblTextoEjemplo.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblTextoEjemplo.BackColor = ColorDialog1.Color
            My.Settings.ColorFondoNota = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' The margin colour is read back from Panel1 and written to all three controls that Load
    ''' paints with ColorMargenNota.
    ''' </summary>
    Private Sub btnColorMargenNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorMargenNota.Click
        ColorDialog1.Color = Panel1.BackColor
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            ToolStripTiposLetras.BackColor = ColorDialog1.Color
            ToolStripAceptar.BackColor = ColorDialog1.Color
            Panel1.BackColor = ColorDialog1.Color
            My.Settings.ColorMargenNota = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Restores the note font and colours to fixed defaults after a confirmation whose default
    ''' button is No (Button2). ColorFondoToolbarPral is reset in the settings as well, but only the
    ''' sample note is repainted here.
    ''' </summary>
    Private Sub btnFuenteColoresOriginales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuenteColoresOriginales.Click
        Dim pulso As DialogResult = _
        MessageBox.Show(My.Resources.StringResources.frm_Config_TEXTO_Desea_restaurar_el_tipo_de_letra & vbCrLf & My.Resources.StringResources.frm_Config_TEXTO_Perderá_las_personalizaciones, My.Resources.StringResources.frm_Config_TEXTO_Valores_por_defecto, _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If pulso = Windows.Forms.DialogResult.Yes Then
            ' 15.75! is a Single literal giving the font's point size.
            My.Settings.FuenteNota = New Font("Comic Sans MS", 15.75!)
            My.Settings.ColorLetraNota = Color.Black
            My.Settings.ColorFondoNota = Color.LemonChiffon
            My.Settings.ColorMargenNota = Color.Khaki
            My.Settings.ColorFondoToolbarPral = Color.Khaki
            My.Settings.Save()
            'Aplica la fuente y los colores por defecto a la nota de ejemplo
            lblTextoEjemplo.Font = My.Settings.FuenteNota
            lblTextoEjemplo.ForeColor = My.Settings.ColorLetraNota
            lblTextoEjemplo.BackColor = My.Settings.ColorFondoNota
            ToolStripTiposLetras.BackColor = My.Settings.ColorMargenNota
            ToolStripAceptar.BackColor = My.Settings.ColorMargenNota
            Panel1.BackColor = My.Settings.ColorMargenNota
        End If
    End Sub

    ''' <summary>
    ''' Each preset button stores its fixed maximum and mirrors it in the hidden numeric control.
    ''' Switching to the custom button afterwards therefore starts from the last preset, e.g. 200
    ''' after Grande.
    ''' </summary>
    Private Sub rdTamañoImagenPequeño_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenPequeño.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 50
        My.Settings.Save()
        NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota
    End Sub

    Private Sub rdTamañoImagenMediano_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenMediano.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 100
        My.Settings.Save()
        NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota
    End Sub

    Private Sub rdTamañoImagenGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenGrande.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 200
        My.Settings.Save()
        NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota
    End Sub

    Private Sub rdTamañoImagenMuyGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenMuyGrande.CheckedChanged
        My.Settings.TamañoMaxImagenNota = 500
        My.Settings.Save()
        NumericUpDownTamañoImagen.Value = My.Settings.TamañoMaxImagenNota
    End Sub

    Private Sub chkTamañoImagenPreguntar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTamañoImagenPreguntar.CheckedChanged
        My.Settings.VerDialogoTamañoImagen = chkTamañoImagenPreguntar.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Only toggles the numeric control's visibility. The custom value itself is stored by
    ''' frm_config_FormClosed.
    ''' </summary>
    Private Sub rdTamañoImagenPersonalizado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoImagenPersonalizado.CheckedChanged
        If rdTamañoImagenPersonalizado.Checked = True Then
            NumericUpDownTamañoImagen.Visible = True
        Else
            NumericUpDownTamañoImagen.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' These preset sizes must match the four Size values tested in frm_config_Load, or a saved
    ''' preset reloads as custom.
    ''' </summary>
    Private Sub rdTamañoNotaPequeña_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoNotaPequeña.CheckedChanged
        MostrarGuardarTamañoNota(New Size(200, 100), True)
    End Sub

    Private Sub rdTamañoNotaMediana_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoNotaMediana.CheckedChanged
        MostrarGuardarTamañoNota(New Size(350, 200), True)
    End Sub

    Private Sub rdTamañoNotaGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoNotaGrande.CheckedChanged
        MostrarGuardarTamañoNota(New Size(400, 250), True)
    End Sub

    Private Sub rdTamañoNotaMuyGrande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoNotaMuyGrande.CheckedChanged
        MostrarGuardarTamañoNota(New Size(400, 300), True)
    End Sub

    ''' <summary>
    ''' Shows the width, height and separator label only for the custom size. The numeric values
    ''' have been kept in step by MostrarGuardarTamañoNota whenever a preset was chosen.
    ''' </summary>
    Private Sub rdTamañoNotaPersonalizado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTamañoNotaPersonalizado.CheckedChanged
        If rdTamañoNotaPersonalizado.Checked = True Then
            NumericUpDownAnchoNota.Visible = True
            NumericUpDownAltoNota.Visible = True
            lblSimboloPor.Visible = True
        Else
            NumericUpDownAnchoNota.Visible = False
            NumericUpDownAltoNota.Visible = False
            lblSimboloPor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Both numeric controls rebuild the full size from the two current values, so changing one
    ''' dimension keeps the other. CInt converts the Decimal Value, rounding any fraction.
    ''' </summary>
    Private Sub NumericUpDownAltoNota_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownAltoNota.ValueChanged
        MostrarGuardarTamañoNota(New Size(CInt(NumericUpDownAnchoNota.Value), CInt(NumericUpDownAltoNota.Value)), True)
    End Sub
    Private Sub NumericUpDownAnchoNota_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownAnchoNota.ValueChanged
        MostrarGuardarTamañoNota(New Size(CInt(NumericUpDownAnchoNota.Value), CInt(NumericUpDownAltoNota.Value)), True)
    End Sub

    ''' <summary>
    ''' Previews the size on frm_NotaEjemplo inside frm_eToDo, saves it as TamañoNota and copies it
    ''' back to the numeric controls. Writing those controls re-enters this method through
    ''' ValueChanged, and the recursion ends because Value raises the event only when it changes.
    ''' Example with the controls at 350 x 200 and Grande chosen: setting the width to 400 re-enters
    ''' with 400 x 200, which is saved and changes neither control. Setting the height to 250 then
    ''' re-enters with 400 x 250, so the last save is the requested size.
    ''' </summary>
    Private Sub MostrarGuardarTamañoNota(ByVal Tamaño As Size, ByVal ActualizarNumUpDn As Boolean)
        ' Returns without showing or saving while Load runs or while clsFunciones.CambiandoCultura
        ' is True, so control updates made by code in those phases are not taken as a chosen size.
        If Iniciando = True Or clsFunciones.CambiandoCultura = True Then Exit Sub
        'Mostramos una nota en la ventana de ejemplo con el tamaño elegido
        frm_NotaEjemplo.MdiParent = frm_eToDo
        ' The default instance means repeated calls reuse one sample note. After the Dispose calls
        ' in FormClosed or the tab handler, the next access creates a new instance, which needs
        ' MdiParent set again, as done just above.
        frm_NotaEjemplo.Show()
        frm_NotaEjemplo.Size = Tamaño
        frm_NotaEjemplo.Location = New Point(0, 0)
        'Guardamos el tamaño seleccinado
        My.Settings.TamañoNota = Tamaño
        My.Settings.Save()
        'Actualizamoos el numericUpDown
        NumericUpDownAnchoNota.Value = Tamaño.Width
        NumericUpDownAltoNota.Value = Tamaño.Height
    End Sub

    ''' <summary>
    ''' Disposes the default instance of frm_NotaEjemplo. The next time it is used, a new one is
    ''' created.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        'cerramos la nota de ejemplo
        frm_NotaEjemplo.Dispose()
    End Sub

    ''' <summary>
    ''' Start-with-Windows uses the current user's Run key: a value named after
    ''' Application.ProductName that holds the executable path makes Windows start the program at
    ''' logon. The handler also runs when Load's assignment changes the box, rewriting the value
    ''' with the current path.
    ''' </summary>
    Private Sub chkIniciarConWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIniciarConWindows.CheckedChanged
        Dim Clave_Registro As RegistryKey
        ' Opened writable, with True as the second argument, because both branches change the key.
        Clave_Registro = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
        If chkIniciarConWindows.Checked = True Then
            Clave_Registro.SetValue(Application.ProductName, Application.ExecutablePath)
            Clave_Registro.Close()
            'Registramos en la configuraion la adicion al registro
            My.Settings.IniciarConWin = True
        Else
            'Registramos en la configuraion la elimivacion al registro
            Clave_Registro.DeleteValue(Application.ProductName, False)
            ' The False passed to DeleteValue above means a missing entry is ignored rather than
            ' raising an error.
            Clave_Registro.Close()
            My.Settings.IniciarConWin = False
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies the culture at once through clsFunciones.CambiarIdioma and saves the code that
    ''' frm_config_FormClosed compares with IdiomaAlEntrar.
    ''' </summary>
    Private Sub rdIdiomaIngles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIdiomaIngles.CheckedChanged
        clsFunciones.CambiarIdioma("en")
        My.Settings.UltimoIdioma = "en"
        My.Settings.Save()
    End Sub

    Private Sub rdIdiomaFrances_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIdiomaFrances.CheckedChanged
        clsFunciones.CambiarIdioma("fr")
        My.Settings.UltimoIdioma = "fr"
        My.Settings.Save()
    End Sub

    Private Sub rdIdiomaEspañol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIdiomaEspañol.CheckedChanged
        clsFunciones.CambiarIdioma("es")
        My.Settings.UltimoIdioma = "es"
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies the colour to the preview and directly to frm_eToDo.ctlMDI, then saves it.
    ''' </summary>
    Private Sub btnColorFondoPanelNotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorFondoPanelNotas.Click
        ColorDialog1.Color = PictureBoxFondoPanelNotasSimulado.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PictureBoxFondoPanelNotasSimulado.BackColor = ColorDialog1.Color
            frm_eToDo.ctlMDI.BackColor = ColorDialog1.Color
            My.Settings.ColorFondoPanelNotas = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file and tests it by loading it twice, once for the preview and
    ''' once for frm_eToDo. Only after both loads succeed are its path stored and the custom entry
    ''' selected.
    ''' </summary>
    Private Sub btnImagenFondoPanelNotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImagenFondoPanelNotas.Click
        Dim dialogoBuscarImagen As OpenFileDialog = New OpenFileDialog()

        With dialogoBuscarImagen
            .InitialDirectory = My.Settings.UltimoDirectorioImagenFondo
            .FileName = My.Settings.ImagenFondoPanelNotas
            ' Two filters separated by |: image types, then all files. Each filter is a label
            ' followed by | and its semicolon-separated patterns.
            .Filter = My.Resources.StringResources.frm_Config_TEXTO_Imagenes & " (JPEG,GIF,BMP,PNG,ICO)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;*ico|" & My.Resources.StringResources.frm_Config_TEXTO_Todos_los_archivos & "|*.*"
            ' FilterIndex counts from 1, so this selects the image filter.
            .FilterIndex = 1 'sets the default file type shown
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .RestoreDirectory = True
            .Title = My.Resources.StringResources.frm_Config_TEXTO_Indique_la_imagen_de_fondo_de_la_aplicación
        End With

        ' Cancelling leaves every setting as it was.
        If dialogoBuscarImagen.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        Dim camino As String = dialogoBuscarImagen.FileName

        Try
            ' New Bitmap(path) throws for a file GDI+ cannot decode, which sends control to the
            ' Catch before the path is saved.
            PictureBoxFondoPanelNotasSimulado.BackgroundImage = New Bitmap(camino)
            PictureBoxFondoPanelNotasSimulado.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
            frm_eToDo.BackgroundImage = New Bitmap(camino)
            frm_eToDo.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
            ' MdiParent is this dialog's own MDI parent. It is refreshed only when the dialog is
            ' shown as an MDI child.
            If IsNothing(MdiParent) = False Then
                MdiParent.Refresh()
            End If
            ' Only the folder is stored here, to open the next dialog there. The full path is
            ' saved after the Try, once the image is known to load.
            My.Settings.UltimoDirectorioImagenFondo = System.IO.Path.GetDirectoryName(camino)
            My.Settings.Save()
        Catch ex As Exception
            ' On failure the saved path and image index stay unchanged.
            MsgBox(My.Resources.StringResources.frm_Config_TEXTO_No_se_puede_utilizar_el_archivo, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Stored before the index changes, because cmbImagenFondoPanelNotas_SelectedIndexChanged
        ' reloads entry 16 from ImagenFondoPanelNotas.
        My.Settings.ImagenFondoPanelNotas = camino
        My.Settings.Save()
        ' The custom entry shows it, so the main window keeps it when it repaints its background.
        cmbImagenFondoPanelNotas.SelectedIndex = 16
        'Enfocando al formPral para que los cursores sigan teniendo la forma esta panhueca
        frm_eToDo.Focus()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Maps the localised label back to an ImageLayout by comparing it with the resource strings
    ''' used to fill the list. It saves the result and applies it to the preview and to frm_eToDo.
    ''' It also runs when Load or cmbImagenFondoPanelNotas_SelectedIndexChanged set Text, which is
    ''' how a built-in image's layout reaches My.Settings. A text matching no case keeps the
    ''' previous layout.
    ''' </summary>
    Private Sub cmbAjusteImagenFondoPanelNotas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAjusteImagenFondoPanelNotas.SelectedIndexChanged
        Select Case cmbAjusteImagenFondoPanelNotas.Text
            Case My.Resources.StringResources.frm_Config_TEXTO_Centrar : My.Settings.ImagenFondoPanelNotasLayout = ImageLayout.Center
            Case My.Resources.StringResources.frm_Config_TEXTO_Ninguno : My.Settings.ImagenFondoPanelNotasLayout = ImageLayout.None
            Case My.Resources.StringResources.frm_Config_TEXTO_Extender : My.Settings.ImagenFondoPanelNotasLayout = ImageLayout.Stretch
            Case My.Resources.StringResources.frm_Config_TEXTO_Mosaico : My.Settings.ImagenFondoPanelNotasLayout = ImageLayout.Tile
            Case My.Resources.StringResources.frm_Config_TEXTO_Zoom : My.Settings.ImagenFondoPanelNotasLayout = ImageLayout.Zoom
        End Select
        My.Settings.Save()
        PictureBoxFondoPanelNotasSimulado.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
        frm_eToDo.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout

        'Enfocando al formPral para que los cursores sigan teniendo la forma esta panhueca
        frm_eToDo.Focus()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Previews the toolbar colour on ToolStrip1 and Panel3 and applies it live to
    ''' frm_eToDo.ToolStrip1 and frm_eToDo.Panel1, the same pairs Load paints.
    ''' </summary>
    Private Sub btnColorMargenPanelPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorMargenPanelPrincipal.Click
        ColorDialog1.Color = ToolStrip1.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            ToolStrip1.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            frm_eToDo.ToolStrip1.BackColor = ColorDialog1.Color
            frm_eToDo.Panel1.BackColor = ColorDialog1.Color
            My.Settings.ColorFondoToolbarPral = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Restores the notes-area colour, the toolbar colour and the background image after a
    ''' confirmation that defaults to No. Assigning SelectedIndex 7 lets
    ''' cmbImagenFondoPanelNotas_SelectedIndexChanged load that image and set the layout to Stretch.
    ''' </summary>
    Private Sub btnColoresPralOriginales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColoresPralOriginales.Click
        Dim pulso As DialogResult = _
        MessageBox.Show(My.Resources.StringResources.frm_Config_TEXTO_Desea_restaurar_los_colores_predeterminados_del_panel, My.Resources.StringResources.frm_Config_TEXTO_Valores_por_defecto, _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If pulso = Windows.Forms.DialogResult.Yes Then
            My.Settings.ColorFondoPanelNotas = Color.FloralWhite
            My.Settings.ColorFondoToolbarPral = Color.Gold
            My.Settings.IndiceImagenFondoPral = 7
            My.Settings.Save()
            ToolStrip1.BackColor = My.Settings.ColorFondoToolbarPral
            Panel3.BackColor = My.Settings.ColorFondoToolbarPral
            frm_eToDo.ctlMDI.BackColor = My.Settings.ColorFondoPanelNotas
            frm_eToDo.ToolStrip1.BackColor = My.Settings.ColorFondoToolbarPral
            frm_eToDo.Panel1.BackColor = My.Settings.ColorFondoToolbarPral
            cmbImagenFondoPanelNotas.SelectedIndex = My.Settings.IndiceImagenFondoPral
        End If
    End Sub

    Private Sub chkMostrarGlobo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMostrarGlobo.CheckedChanged
        My.Settings.MostrarGloboAreaSistema = chkMostrarGlobo.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies background image number SelectedIndex: 0 clears it, 1 to 15 are built-in resources
    ''' with a fixed layout, and 16 reloads the user's file with the saved layout. The layout is
    ''' written into cmbAjusteImagenFondoPanelNotas, whose handler stores it in My.Settings. The
    ''' lines that set BackgroundImageLayout read that setting back, so they must follow the Text
    ''' assignment.
    ''' </summary>
    Private Sub cmbImagenFondoPanelNotas_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbImagenFondoPanelNotas.SelectedIndexChanged
        Dim imag As System.Drawing.Bitmap = Nothing
        Dim layout As ImageLayout
        Dim SinImagen As Boolean
        ' Starts as the no-layout label and is replaced by the layout's label when an image is
        ' used.
        Dim texto As String = My.Resources.StringResources.frm_Config_TEXTO_Ninguno
        Select Case cmbImagenFondoPanelNotas.SelectedIndex
            Case 0 'ninguna
                SinImagen = True
            ' Built-in textures use Tile and gradients use Stretch. For example, index 7 gives
            ' Stretch, so the layout box shows the Extender label and Stretch is saved.
            Case 1 'estuco
                imag = New Bitmap(My.Resources.interno_fondo1)
                layout = ImageLayout.Tile
            Case 2 'papel verde
                imag = New Bitmap(My.Resources.interno_fondo2)
                layout = ImageLayout.Tile
            Case 3 'papel gris
                imag = New Bitmap(My.Resources.interno_fondo3)
                layout = ImageLayout.Tile
            Case 4 'papel azul
                imag = New Bitmap(My.Resources.interno_fondo4)
                layout = ImageLayout.Tile
            Case 5 'pared vino
                imag = New Bitmap(My.Resources.interno_fondo5)
                layout = ImageLayout.Tile
            Case 6 'degradado rosa
                imag = New Bitmap(My.Resources.interno_fondo10)
                layout = ImageLayout.Stretch
            Case 7 'degradado naranja
                imag = New Bitmap(My.Resources.interno_fondo11)
                layout = ImageLayout.Stretch
            Case 8 'degradado amarillo
                imag = New Bitmap(My.Resources.interno_fondo12)
                layout = ImageLayout.Stretch
            Case 9 'arcoiris
                imag = New Bitmap(My.Resources.interno_fondo13)
                layout = ImageLayout.Stretch
            Case 10 'degradado verde
                imag = New Bitmap(My.Resources.interno_fondo14)
                layout = ImageLayout.Stretch
            Case 11 'degradado sol
                imag = New Bitmap(My.Resources.interno_fondo15)
                layout = ImageLayout.Stretch
            Case 12 'degradado cielo
                imag = New Bitmap(My.Resources.interno_fondo16)
                layout = ImageLayout.Stretch
            Case 13 'degradado purpura
                imag = New Bitmap(My.Resources.interno_fondo17)
                layout = ImageLayout.Stretch
            Case 14 'papel arrugado
                imag = New Bitmap(My.Resources.interno_fondo20)
                layout = ImageLayout.Tile
            Case 15 'cuaderno
                imag = New Bitmap(My.Resources.interno_fondo21)
                layout = ImageLayout.Tile
            Case 16 'personalizada
                Try
                    ' If the file is missing or unreadable, the user is told, the stored path is
                    ' cleared and imag stays Nothing.
                    imag = CType(System.Drawing.Image.FromFile(My.Settings.ImagenFondoPanelNotas), Bitmap)
                Catch ex As Exception
                    MsgBox(My.Resources.StringResources.frm_Config_TEXTO_La_imagen_de_fondo_ya_no_existe, MsgBoxStyle.Exclamation)
                    My.Settings.ImagenFondoPanelNotas = ""
                    My.Settings.Save()
                End Try
                ' A custom image keeps the layout last chosen in the layout box instead of a fixed
                ' one.
                layout = My.Settings.ImagenFondoPanelNotasLayout
        End Select
        ' Any exception while applying the image, including a Nothing imag after a failed custom
        ' load, ends up in the empty Catch. The index below is still saved.
        Try
            If SinImagen = False Then
                Select Case layout
                    Case ImageLayout.Center : texto = My.Resources.StringResources.frm_Config_TEXTO_Centrar
                    Case ImageLayout.None : texto = My.Resources.StringResources.frm_Config_TEXTO_Ninguno
                    Case ImageLayout.Stretch : texto = My.Resources.StringResources.frm_Config_TEXTO_Extender
                    Case ImageLayout.Tile : texto = My.Resources.StringResources.frm_Config_TEXTO_Mosaico
                    Case ImageLayout.Zoom : texto = My.Resources.StringResources.frm_Config_TEXTO_Zoom
                End Select
                ' Setting Text selects the matching layout entry and raises
                ' cmbAjusteImagenFondoPanelNotas_SelectedIndexChanged, which saves the layout that
                ' the next lines read from My.Settings.
                cmbAjusteImagenFondoPanelNotas.Text = texto
                ' Copying gives the preview and frm_eToDo separate bitmaps, and frees the file.
                PictureBoxFondoPanelNotasSimulado.BackgroundImage = New Bitmap(imag)
                PictureBoxFondoPanelNotasSimulado.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
                frm_eToDo.BackgroundImage = New Bitmap(imag)
                ' imag is disposed once both copies exist; neither control holds it.
                imag.Dispose()
                frm_eToDo.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
                If IsNothing(MdiParent) = False Then
                    MdiParent.Refresh()
                End If
            Else
                ' With no image, both backgrounds are cleared. The layout box shows the no-layout
                ' label, and its handler stores ImageLayout.None.
                cmbAjusteImagenFondoPanelNotas.Text = My.Resources.StringResources.frm_Config_TEXTO_Ninguno
                PictureBoxFondoPanelNotasSimulado.BackgroundImage = Nothing
                frm_eToDo.BackgroundImage = Nothing
                If IsNothing(MdiParent) = False Then
                    MdiParent.Refresh()
                End If
            End If
        Catch ex As Exception

        End Try
        ' Saved even when loading or applying the image failed, so the next Load selects the same
        ' entry again.
        My.Settings.IndiceImagenFondoPral = cmbImagenFondoPanelNotas.SelectedIndex
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' This checkbox and the two after it only store their state and save; nothing on this form
    ''' acts on the values.
    ''' </summary>
    Private Sub chkMostrarConRaton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMostrarConRaton.CheckedChanged
        My.Settings.MostarAlPasarRaton = chkMostrarConRaton.Checked
        My.Settings.Save()
    End Sub

    Private Sub chkMinimizarNoCerrar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMinimizarNoCerrar.CheckedChanged
        My.Settings.MinimizarAlCerrar = chkMinimizarNoCerrar.Checked
        My.Settings.Save()
    End Sub

    Private Sub chkMostrarTextosAyuda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMostrarTextosAyuda.CheckedChanged
        My.Settings.MostrarTextosAyuda = chkMostrarTextosAyuda.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Unlike the checkboxes above, this one also takes effect at once by setting
    ''' frm_eToDo.TopMost.
    ''' </summary>
    Private Sub chkPorEncima_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPorEncima.CheckedChanged
        My.Settings.Topmost = chkPorEncima.Checked
        My.Settings.Save()

        frm_eToDo.TopMost = chkPorEncima.Checked
    End Sub

    ''' <summary>
    ''' The trackbar holds a percentage and Form.Opacity takes 0 to 1, so a value of 80 gives 0.8.
    ''' Scroll is raised only when the user moves the thumb, not by the Value assignment in Load, so
    ''' opening the dialog does not change the opacity.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        frm_eToDo.Opacity = TrackBar1.Value / 100
        'Aplica el valor escogido como opacidad al tooltip
        ToolTip1.SetToolTip(TrackBar1, TrackBar1.Value & " %")
        My.Settings.Opacidad = TrackBar1.Value
        My.Settings.Save()
    End Sub
End Class
