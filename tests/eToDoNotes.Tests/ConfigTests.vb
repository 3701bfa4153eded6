Imports System.IO
Imports Microsoft.Win32

''' <summary>The settings dialog saves each option and applies it; languages.</summary>
Public Class ConfigTests

    ''' <summary>Opens the settings from the main window's toolbar and works in it.</summary>
    Private Shared Function Configurar(ByVal principal As frm_eToDo, ByVal trabajo As Action(Of frm_config), Optional ByVal respuesta As DialogResult = DialogResult.Yes) As List(Of String)
        ' Only the settings dialog is handed to trabajo. Every other form shown meanwhile gets
        ' respuesta (Yes unless given). The list of what was shown is returned for the caller's
        ' assertions.
        Return Answering(respuesta, Sub() principal.ToolStripButtonConfiguracion.PerformClick(),
                         Sub(f) If TypeOf f Is frm_config Then trabajo(CType(f, frm_config)))
    End Function

    <Fact>
    Public Sub ColourResetsSaveTheDefaultsAndApplyThem()
        ' Values that are not the defaults, so that the resets visibly change them.
        Settings.ColorFondoNota = Color.Red
        Settings.ColorFondoPanelNotas = Color.Black
        Settings.ColorFondoToolbarPral = Color.Blue
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' The saved panel colour is applied when the main window opens.
            Assert.Equal(Color.Black, principal.ctlMDI.BackColor)
            Dim muestra As Color
            Dim shown = Configurar(principal, Sub(c)
                                                  ' Raise calls the reset handlers directly. The
                                                  ' sample label's colour is read between the two
                                                  ' resets.
                                                  Raise(c, "btnFuenteColoresOriginales_Click")
                                                  muestra = c.lblTextoEjemplo.BackColor
                                                  Raise(c, "btnColoresPralOriginales_Click")
                                              End Sub)
            ' Three entries are expected in what was shown while the dialog was open.
            Assert.Equal(3, shown.Count)
            Assert.Equal(Color.LemonChiffon, Settings.ColorFondoNota)
            Assert.Equal(Color.LemonChiffon, muestra)
            Assert.Equal(Color.Khaki, Settings.ColorMargenNota)
            Assert.Equal("Comic Sans MS", Settings.FuenteNota.OriginalFontName)
            Assert.Equal(Color.FloralWhite, principal.ctlMDI.BackColor)
            Assert.Equal(Color.Gold, principal.ToolStrip1.BackColor)
            Assert.Equal(Color.Gold, Settings.ColorFondoToolbarPral)
            Assert.Equal(7, Settings.IndiceImagenFondoPral)
            ' They are kept for the next start.
            Settings.Reload()
            Assert.Equal(Color.Gold, Settings.ColorFondoToolbarPral)
            Assert.Equal(Color.LemonChiffon, Settings.ColorFondoNota)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub ImageSizePresetsCustomSizeAndTheAskDialogAreSaved()
        ' Start from a custom size and the ask dialog on, so that each change below is a real
        ' change.
        Settings.TamañoMaxImagenNota = 200
        Settings.VerDialogoTamañoImagen = True
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim pequeño As Integer
            Configurar(principal, Sub(c)
                                      c.rdTamañoImagenPequeño.Checked = True
                                      ' Read straight after choosing the small preset: the setting
                                      ' changes with the radio button, not when the dialog closes,
                                      ' and small is 50.
                                      pequeño = Settings.TamañoMaxImagenNota
                                      c.rdTamañoImagenPersonalizado.Checked = True
                                      ' A custom size of 333 replaces the preset's 50 and is what
                                      ' stays.
                                      c.NumericUpDownTamañoImagen.Value = 333
                                      c.chkTamañoImagenPreguntar.Checked = False
                                  End Sub)
            Assert.Equal(50, pequeño)
            Assert.Equal(333, Settings.TamañoMaxImagenNota)
            Assert.False(Settings.VerDialogoTamañoImagen)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub NoteSizePresetsAndCustomSizeShowTheSampleNote()
        ' An empty data folder, so the saved note is number 1.
        EmptyDataFolder()
        Settings.TamañoNota = New Size(200, 100)
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim guardada As frm_Nota = NuevaNota(principal)
            ' Saving note 1 takes its number, which the final check counts on.
            Run(Sub() guardada.ToolStripButtonAceptar.PerformClick())
            Dim muestra As Size
            Dim padre As Form = Nothing
            Configurar(principal, Sub(c)
                                      c.rdTamañoNotaMediana.Checked = True
                                      ' The medium preset shows the sample note at once, at 350 ×
                                      ' 200, inside the main window.
                                      muestra = Forms.frm_NotaEjemplo.Size
                                      padre = Forms.frm_NotaEjemplo.MdiParent
                                      c.rdTamañoNotaPersonalizado.Checked = True
                                      ' Only the width changes, so the height stays at medium's
                                      ' 200, giving 500 × 200.
                                      c.NumericUpDownAnchoNota.Value = 500
                                  End Sub)
            Assert.Equal(New Size(350, 200), muestra)
            Assert.Same(principal, padre)
            Assert.Equal(New Size(500, 200), Settings.TamañoNota)
            ' The sample note goes with the dialog, and the next note takes the next free number.
            Assert.DoesNotContain(principal.MdiChildren, Function(f) TypeOf f Is frm_NotaEjemplo)
            ' The sample note took no number: after the saved note 1, the next note is 2.
            Assert.Equal(2, CInt(NuevaNota(principal).Tag))
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    Private Shared Function Controles(ByVal c As Control) As IEnumerable(Of Control)
        ' Flattens the control tree depth-first, with each control before its children, so
        ' controls nested in panels are found too.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(h) {h}.Concat(Controles(h)))
    End Function

    ''' <summary>In Mono's file dialog, types the next file's name and presses Open, as a user does.</summary>
    Private Shared Sub Elegir(ByVal dialogo As Form, ByVal archivos As Queue(Of String))
        ' The file-name box is the editable combo (DropDown style). A form with none is left alone
        ' and keeps its file in the queue.
        Dim nombre As ComboBox = Controles(dialogo).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        If nombre Is Nothing Then Exit Sub
        nombre.Text = archivos.Dequeue()
        ' Clicks the dialog's default button, as pressing Open would.
        Raise(dialogo.AcceptButton, "OnClick")
    End Sub

    <Fact>
    Public Sub PanelBackgroundBuiltInOrOwnImageAndItsLayout()
        ' A 40 × 30 image, so its size later shows which image the window is using.
        Dim propia As String = Path.Combine(Path.GetTempPath(), "fondo.png")
        Using bmp As New Bitmap(40, 30)
            bmp.Save(propia, Imaging.ImageFormat.Png)
        End Using
        Dim texto As String = Path.Combine(Path.GetTempPath(), "texto.png")
        ' A .png name over plain text, so only the content makes it unusable.
        File.WriteAllText(texto, "no es una imagen")
        ' Start from no background image and no remembered folder.
        Settings.IndiceImagenFondoPral = 0
        Settings.ImagenFondoPanelNotas = ""
        Settings.UltimoDirectorioImagenFondo = ""
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim s = eToDo_Notes.My.Resources.StringResources.ResourceManager
            ' A file that is no image changes nothing; then the user's own image from the button.
            Dim archivos As New Queue(Of String)({texto, propia})
            Dim shown = Answering(DialogResult.OK, Sub() principal.ToolStripButtonConfiguracion.PerformClick(),
                                  Sub(f)
                                      If Not TypeOf f Is frm_config Then
                                          Elegir(f, archivos)
                                          Exit Sub
                                      End If
                                      Dim c As frm_config = CType(f, frm_config)
                                      ' Built-in image 3 appears at once, tiled.
                                      c.cmbImagenFondoPanelNotas.SelectedIndex = 3
                                      Assert.Equal(ImageLayout.Tile, Settings.ImagenFondoPanelNotasLayout)
                                      Assert.NotNull(principal.BackgroundImage)
                                      ' Setting the combo's text to the localized "Centre" entry
                                      ' selects Center.
                                      c.cmbAjusteImagenFondoPanelNotas.Text = s.GetString("frm_Config_TEXTO_Centrar")
                                      Assert.Equal(ImageLayout.Center, principal.BackgroundImageLayout)
                                      ' The first click gets the text file: the settings are
                                      ' unchanged, with no own image and still index 3.
                                      Raise(c, "btnImagenFondoPanelNotas_Click")
                                      Assert.Equal("", Settings.ImagenFondoPanelNotas)
                                      Assert.Equal(3, Settings.IndiceImagenFondoPral)
                                      ' The second click gets the real image, which sets index 16,
                                      ' the own-image entry.
                                      Raise(c, "btnImagenFondoPanelNotas_Click")
                                  End Sub)
            Assert.Contains(s.GetString("frm_Config_TEXTO_No_se_puede_utilizar_el_archivo"), shown)
            Assert.Equal(propia, Settings.ImagenFondoPanelNotas)
            Assert.Equal(16, Settings.IndiceImagenFondoPral)
            ' It stays when the main window repaints its background, with the layout chosen.
            Run(Sub() Raise(principal, "frm_eToDo_Activated"))
            Assert.Equal(New Size(40, 30), principal.BackgroundImage.Size)
            Assert.Equal(ImageLayout.Center, principal.BackgroundImageLayout)
            ' An own image that is gone.
            Settings.ImagenFondoPanelNotas = propia & ".no"
            shown = Configurar(principal, Sub(c)
                                              ' Going through 15 makes choosing 16 a real change
                                              ' even if 16 was already selected.
                                              c.cmbImagenFondoPanelNotas.SelectedIndex = 15
                                              c.cmbImagenFondoPanelNotas.SelectedIndex = 16
                                          End Sub, DialogResult.OK)
            ' The second thing shown is the message that the image is gone, and the stored path is
            ' cleared.
            Assert.Equal(s.GetString("frm_Config_TEXTO_La_imagen_de_fondo_ya_no_existe"), shown(1))
            Assert.Equal("", Settings.ImagenFondoPanelNotas)
            ' Entry 0 means no background image at all.
            Configurar(principal, Sub(c) c.cmbImagenFondoPanelNotas.SelectedIndex = 0)
            Assert.Null(principal.BackgroundImage)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub BehaviourOptionsAreSaved()
        ' All four start on, so unchecking each one is a change that has to be saved.
        Settings.MostarAlPasarRaton = True
        Settings.MinimizarAlCerrar = True
        Settings.MostrarGloboAreaSistema = True
        Settings.MostrarTextosAyuda = True
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Configurar(principal, Sub(c)
                                      c.chkMostrarConRaton.Checked = False
                                      c.chkMinimizarNoCerrar.Checked = False
                                      c.chkMostrarGlobo.Checked = False
                                      c.chkMostrarTextosAyuda.Checked = False
                                  End Sub)
            Assert.False(Settings.MostarAlPasarRaton Or Settings.MinimizarAlCerrar Or Settings.MostrarGloboAreaSistema Or Settings.MostrarTextosAyuda)
            ' A new note shows no help tip.
            Dim nota As frm_Nota = NuevaNota(principal)
            ' With help texts off, a new note's text box gets no tooltip.
            Assert.Equal("", nota.ToolTip1.GetToolTip(nota.RichTextBox1))
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub AlwaysOnTopAndOpacityApplyToTheMainWindow()
        Settings.Topmost = False
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' Applied at the start.
            Assert.False(principal.TopMost)
            Configurar(principal, Sub(c)
                                      c.chkPorEncima.Checked = True
                                      ' Setting Value in code does not raise Scroll, which fires
                                      ' only on user moves, so the handler is called by hand. A
                                      ' value of 50 becomes an opacity of 0.5.
                                      c.TrackBar1.Value = 50
                                      Raise(c, "TrackBar1_Scroll")
                                  End Sub)
            Assert.True(Settings.Topmost)
            Assert.True(principal.TopMost)
            Assert.Equal(50, Settings.Opacidad)
            ' Compared to two decimal places.
            Assert.Equal(0.5, principal.Opacity, 2)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesAndRemovesTheRunValue()
        Settings.IniciarConWin = True
        ' Simulates a new start, then reads the Run value named after the product. GetValue gives
        ' Nothing when the value is absent.
        Dim valor = Function()
                        NuevoArranque()
                        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
                            Return k.GetValue(Application.ProductName)
                        End Using
                    End Function
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' Every start writes it while the option is on.
            Assert.Equal(Application.ExecutablePath, valor())
            Configurar(principal, Sub(c) c.chkIniciarConWindows.Checked = False)
            Assert.False(Settings.IniciarConWin)
            ' After unchecking, the value is gone and a new start does not write it back.
            Assert.Null(valor())
            Configurar(principal, Sub(c) c.chkIniciarConWindows.Checked = True)
            Assert.True(Settings.IniciarConWin)
            Assert.Equal(Application.ExecutablePath, valor())
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingALanguageChangesTheCaptionsAndOffersARestart()
        ' Start in English, so each choice below is a change.
        Settings.UltimoIdioma = "en"
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim titulo As String = Nothing
            Dim shown = Configurar(principal, Sub(c)
                                                  c.rdIdiomaFrances.Checked = True
                                                  titulo = c.Text
                                              End Sub, DialogResult.No)
            Assert.Equal("fr", Settings.UltimoIdioma)
            ' The dialog's own caption changes to French at once, before it closes.
            Assert.Equal("Configuration", titulo)
            Assert.Equal("Fermer eToDo", principal.CerrarEToDoToolStripMenuItem.Text)
            ' The second thing shown is the restart question, in the new language.
            Assert.Contains("Voulez-vous redémarrer eToDo Notes maintenant?", shown(1))
            shown = Configurar(principal, Sub(c) c.rdIdiomaEspañol.Checked = True, DialogResult.No)
            Assert.Equal("Cerrar eToDo", principal.CerrarEToDoToolStripMenuItem.Text)
            Assert.Contains("¿Desea que eToDo Notes se reinicie ahora?", shown(1))
            shown = Configurar(principal, Sub(c) c.rdIdiomaIngles.Checked = True, DialogResult.No)
            Assert.Equal("en", Settings.UltimoIdioma)
            Assert.Equal("Close eToDo", principal.CerrarEToDoToolStripMenuItem.Text)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub EveryTextTheCodeReadsIsInEachLanguage()
        ' Walks up from the test assembly's folder to the first folder that has a src folder.
        Dim src As String = Path.GetDirectoryName(GetType(ConfigTests).Assembly.Location)
        While Not Directory.Exists(Path.Combine(src, "src"))
            src = Path.GetDirectoryName(src)
        End While
        Dim claves As New HashSet(Of String)
        For Each archivo As String In Directory.GetFiles(Path.Combine(src, "src"), "*.vb")
            ' Collects every name written after "StringResources." in the top-level .vb files of
            ' src.
            For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(File.ReadAllText(archivo), "StringResources\.(\w+)")
                claves.Add(m.Groups(1).Value)
            Next
        Next
        ' ResourceManager is the resource class's property, not a text.
        claves.Remove("ResourceManager")
        ' Guards against a scan that finds nothing and so checks nothing.
        Assert.True(claves.Count > 200)
        Dim rm = eToDo_Notes.My.Resources.StringResources.ResourceManager
        ' "" is the invariant culture, meaning the neutral resources, then Spanish and French.
        For Each cultura As String In {"", "es", "fr"}
            ' tryParents is False, so a text missing from one culture is not filled in from the
            ' neutral set.
            Dim textos = rm.GetResourceSet(New Globalization.CultureInfo(cultura), True, False)
            ' A missing text and an empty one both count as missing.
            Dim faltan = claves.Where(Function(k) String.IsNullOrEmpty(textos.GetString(k))).ToList()
            Assert.True(faltan.Count = 0, cultura & ": " & String.Join(", ", faltan))
        Next
    End Sub

End Class
