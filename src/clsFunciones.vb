''' <summary>
''' Switches the thread's UI culture to a requested language and then reloads the visible texts of
''' the application's forms from the string resources, so that open windows show the new language
''' without being rebuilt. The single entry point, CambiarIdioma, first changes the culture and then
''' reassigns control texts, tooltips, menu captions and a tray balloon text form by form. While
''' that relabeling runs, the shared flag CambiandoCultura is raised and afterwards lowered, giving
''' other code a shared signal for that span. The culture change must come before any resource read,
''' because the lookups are what pick up the new language.
''' </summary>
Public Class clsFunciones

  ''' <summary>
  ''' Shared across the application and raised to True by CambiarIdioma for the whole relabeling
  ''' pass, then set back to False at its end; code reading it during that span can tell that
  ''' control texts are being reassigned rather than edited by the user.
  ''' </summary>
  Public Shared CambiandoCultura As Boolean

  ''' <summary>
  ''' Takes a culture name such as "es", "en" or "fr", applies it as the current thread's UI
  ''' culture, then pulls every listed caption and tooltip from the resource class and pushes it
  ''' into the corresponding control. Only the calling thread's UI culture changes; the formatting
  ''' culture (CurrentCulture) stays as it was.
  ''' </summary>
  Public Shared Sub CambiarIdioma(ByVal idioma As String)
    ' If the name cannot be turned into a CultureInfo, the constructor throws and the empty Catch
    ' swallows it; the UI culture then stays as before, and the relabeling below still runs and
    ' reloads the texts in that previous language.
    Try
      System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(idioma)
    Catch ex As Exception
    End Try

    ' The flag goes up only after the culture switch and comes down only after the last
    ' assignment. No Try/Finally wraps the block, so if any assignment throws, the exception
    ' reaches the caller and the flag stays True.
    CambiandoCultura = True
    ' Each resource property is read after the culture change, so lookups that use no explicit
    ' culture follow the new UI culture. Where a satellite resource lacks a key, the standard
    ' resource fallback supplies the neutral-language text instead.
    frm_config.btnColoresPralOriginales.Text = My.Resources.StringResources.frm_Config_btnColoresPralOriginales_text
    frm_config.btnFuenteColoresOriginales.Text = My.Resources.StringResources.frm_Config_btnFuenteColoresOriginales_Text
    frm_config.chkIniciarConWindows.Text = My.Resources.StringResources.frm_Config_chkIniciarConWindows_Text
    frm_config.chkMinimizarNoCerrar.Text = My.Resources.StringResources.frm_Config_chkMinimizarNoCerrar_Text
    frm_config.chkMostrarConRaton.Text = My.Resources.StringResources.frm_Config_chkMostrarConRaton_Text
    frm_config.chkMostrarGlobo.Text = My.Resources.StringResources.frm_Config_chkMostrarGlobo_Text
    frm_config.chkTamañoImagenPreguntar.Text = My.Resources.StringResources.frm_Config_chkTamañoImagenPreguntar_Text
    frm_config.GroupBox2.Text = My.Resources.StringResources.frm_Config_GroupBox2_Text
    frm_config.GroupBox3.Text = My.Resources.StringResources.frm_Config_GroupBox3_Text
    frm_config.GroupBoxIdioma.Text = My.Resources.StringResources.frm_Config_GroupBoxIdioma_Text
    frm_config.lblTextoEjemplo.Text = My.Resources.StringResources.frm_Config_lblTextoEjemplo_Text
    frm_config.rdIdiomaEspañol.Text = My.Resources.StringResources.frm_Config_rdIdiomaEspañol_Text
    frm_config.rdIdiomaFrances.Text = My.Resources.StringResources.frm_Config_rdIdiomaFrances_Text
    frm_config.rdIdiomaIngles.Text = My.Resources.StringResources.frm_Config_rdIdiomaIngles_Text
    frm_config.rdTamañoImagenGrande.Text = My.Resources.StringResources.frm_Config_rdTamañoImagenGrande_Text
    frm_config.rdTamañoImagenMediano.Text = My.Resources.StringResources.frm_Config_rdTamañoImagenMediano_Text
    frm_config.rdTamañoImagenMuyGrande.Text = My.Resources.StringResources.frm_Config_rdTamañoImagenMuyGrande_Text
    frm_config.rdTamañoImagenPequeño.Text = My.Resources.StringResources.frm_Config_rdTamañoImagenPequeño_Text
    frm_config.rdTamañoImagenPersonalizado.Text = My.Resources.StringResources.frm_Config_rdTamañoImagenPersonalizado_Text
    frm_config.rdTamañoNotaGrande.Text = My.Resources.StringResources.frm_Config_rdTamañoNotaGrande_Text
    frm_config.rdTamañoNotaMediana.Text = My.Resources.StringResources.frm_Config_rdTamañoNotaMediana_Text
    frm_config.rdTamañoNotaMuyGrande.Text = My.Resources.StringResources.frm_Config_rdTamañoNotaMuyGrande_Text
    frm_config.rdTamañoNotaPequeña.Text = My.Resources.StringResources.frm_Config_rdTamañoNotaPequeña_Text
    frm_config.rdTamañoNotaPersonalizado.Text = My.Resources.StringResources.frm_Config_rdTamañoNotaPersonalizado_Text
    frm_config.TabPage1.Text = My.Resources.StringResources.frm_Config_TabPage1_Text
    frm_config.TabPage2.Text = My.Resources.StringResources.frm_Config_TabPage2_Text
    frm_config.TabPage3.Text = My.Resources.StringResources.frm_Config_TabPage3_Text
    frm_config.TabPage4.Text = My.Resources.StringResources.frm_Config_TabPage4_Text
    ' The configuration window's own title is reset here along with its controls, so its caption
    ' bar switches language too.
    frm_config.Text = My.Resources.StringResources.frm_Config_Title
    frm_config.chkMostrarTextosAyuda.Text = My.Resources.StringResources.frm_Config_chkMostrarTextosAyuda_Text
    frm_config.chkPorEncima.Text = My.Resources.StringResources.frm_Config_chkPorEncima_Text
    frm_config.lblAjusteImagen.Text = My.Resources.StringResources.frm_Config_lblAjusteImagen_text
    frm_config.lblImagenFondo.Text = My.Resources.StringResources.frm_Config_lblImagenFondo_Text
    frm_config.lblOpacidad.Text = My.Resources.StringResources.frm_Config_lblOpacidad_Text

    ' One local is reused for every tooltip. SetToolTip receives the string value at call time, so
    ' reassigning the variable afterwards does not alter tooltips already registered.
    Dim mensajeToolTip As String = My.Resources.StringResources.frm_Config_btnColorFondo_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnColorFondo, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnColorFondoPanelNotas_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnColorFondoPanelNotas, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnColorLetra_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnColorLetra, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnColorMargenNota_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnColorMargenNota, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnColorMargenPanelPrincipal_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnColorMargenPanelPrincipal, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnFuente_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnFuente, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_btnImagenFondoPanelNotas_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.btnImagenFondoPanelNotas, mensajeToolTip)

    ' Check boxes such as this one get both a caption, set above, and a separate tooltip from a
    ' distinct resource key, so both must be kept in step when a control is added or renamed.
    mensajeToolTip = My.Resources.StringResources.frm_Config_chkIniciarConWindows_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkIniciarConWindows, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkMinimizarNoCerrar_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkMinimizarNoCerrar, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkMostrarConRaton_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkMostrarConRaton, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkMostrarGlobo_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkMostrarGlobo, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkTamañoImagenPreguntar_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkTamañoImagenPreguntar, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_cmbAjusteImagenFondoPanelNotas_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.cmbAjusteImagenFondoPanelNotas, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_cmbImagenFondoPanelNotas_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.cmbImagenFondoPanelNotas, mensajeToolTip)

    ' The numeric up-down controls have no caption of their own; their tooltip is the only
    ' localized text they receive.
    mensajeToolTip = My.Resources.StringResources.frm_Config_NumericUpDownAltoNota_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.NumericUpDownAltoNota, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_NumericUpDownAnchoNota_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.NumericUpDownAnchoNota, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_NumericUpDownTamañoImagen_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.NumericUpDownTamañoImagen, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkMostrarTextosAyuda_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkMostrarTextosAyuda, mensajeToolTip)

    mensajeToolTip = My.Resources.StringResources.frm_Config_chkPorEncima_ToolTip
    frm_config.ToolTip1.SetToolTip(frm_config.chkPorEncima, mensajeToolTip)

    ' The evaluation, about, main, dialog, activation, tray-help, contact-example and alarm forms
    ' follow, each relabeled in turn. Every form reached through these names is touched, whether
    ' or not it is currently shown.
    frm_Evaluacion.btnComprar.Text = My.Resources.StringResources.frm_Evaluacion_btnComprar_Text
    frm_Evaluacion.btnActivar.Text = My.Resources.StringResources.frm_Evaluacion_btnActivar_Text
    frm_Evaluacion.btnCerrar.Text = My.Resources.StringResources.frm_Evaluacion_btnCerrar_Text

    frm_AcercaDe.txtLegal.Text = My.Resources.StringResources.frm_AcercaDe_txtLegal_Text
    frm_AcercaDe.lblRegistradoPor.Text = My.Resources.StringResources.frm_AcercaDe_lblRegistradoPor_Text
    frm_AcercaDe.GroupBox1.Text = My.Resources.StringResources.frm_AcercaDe_GroupBox1_Text
    frm_AcercaDe.lblSoporte.Text = My.Resources.StringResources.frm_AcercaDe_lblSoporte_Text
    frm_AcercaDe.lblPaginaWeb.Text = My.Resources.StringResources.frm_AcercaDe_lblPaginaWeb_Text
    frm_AcercaDe.btnCerrar.Text = My.Resources.StringResources.frm_AcercaDe_btnCerrar_Text

    ' Menu items whose names end in 1 read their own resource keys, so a duplicated menu entry can
    ' carry a different wording from its twin.
    frm_eToDo.AcercaDeETodoNotesToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_AcercaDeETodoNotesToolStripMenuItem_Text
    frm_eToDo.AcercaDeToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_AcercaDeToolStripMenuItem_Text
    frm_eToDo.CerrarEToDoToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_CerrarEToDoToolStripMenuItem_Text
    frm_eToDo.ComprarOnlineToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_ComprarOnlineToolStripMenuItem_Text
    frm_eToDo.ComprarOnlineToolStripMenuItem1.Text = My.Resources.StringResources.frm_eToDo_ComprarOnlineToolStripMenuItem1_Text
    frm_eToDo.ConfigurarOpcionesToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_ConfigurarOpcionesToolStripMenuItem_Text
    frm_eToDo.ContactarConNosotrosToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_ContactarConNosotrosToolStripMenuItem_Text
    frm_eToDo.CorreoDeContactoToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_CorreoDeContactoToolStripMenuItem_Text
    frm_eToDo.FormularioDeContactoToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_FormularioDeContactoToolStripMenuItem_Text
    frm_eToDo.FormularioDeContactoToolStripMenuItem1.Text = My.Resources.StringResources.frm_eToDo_FormularioDeContactoToolStripMenuItem1_Text
    ' This text is shown in the tray balloon, not in a control, so it changes the next time the
    ' balloon appears.
    frm_eToDo.NotifyIcon1.BalloonTipText = My.Resources.StringResources.frm_eToDo_NotifyIcon1_BalloonTipText
    frm_eToDo.OcultarNotasToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_OcultarNotasToolStripMenuItem_Text
    frm_eToDo.PreguntasFrecuentesToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_PreguntasFrecuentesToolStripMenuItem_Text
    frm_eToDo.RegistrarToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_RegistrarToolStripMenuItem_Text
    frm_eToDo.RegistrarToolStripMenuItem1.Text = My.Resources.StringResources.frm_eToDo_RegistrarToolStripMenuItem1_Text
    frm_eToDo.RestablecerTamañoYPosiciónToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_RestablecerTamañoYPosiciónToolStripMenuItem_Text
    frm_eToDo.SitioWebDeValtaFenToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_SitioWebDeValtaFenToolStripMenuItem_Text
    ' Tool strip buttons are localized through ToolTipText rather than Text, because their hover
    ' hint is the only text they show.
    frm_eToDo.ToolStripButtonAyuda.ToolTipText = My.Resources.StringResources.frm_eToDo_ToolStripButtonAyuda_ToolTip
    frm_eToDo.ToolStripButtonCerrar.ToolTipText = My.Resources.StringResources.frm_eToDo_ToolStripButtonCerrar_ToolTip
    frm_eToDo.ToolStripButtonConfiguracion.ToolTipText = My.Resources.StringResources.frm_eToDo_ToolStripButtonConfiguracion_ToolTip
    frm_eToDo.ToolStripButtonNuevaNota.ToolTipText = My.Resources.StringResources.frm_eToDo_ToolStripButtonNuevaNota_ToolTip
    frm_eToDo.VisitarValtaFenToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_VisitarValtaFenToolStripMenuItem_Text
    frm_eToDo.MostrarAyudaParaWindows7ToolStripMenuItem.Text = My.Resources.StringResources.frm_eToDo_MostrarAyudaParaWindows7ToolStripMenuItem_Text

    ' The image-size dialog mirrors the image-size radio buttons of the configuration form but
    ' reads its own resource keys, so the two sets can be worded differently.
    frm_DialogoTamañoImagen.rdTamañoImagenGrande.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_rdTamañoImagenGrande_Text
    frm_DialogoTamañoImagen.rdTamañoImagenMediano.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_rdTamañoImagenMediano_Text
    frm_DialogoTamañoImagen.rdTamañoImagenMuyGrande.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_rdTamañoImagenMuyGrande_Text
    frm_DialogoTamañoImagen.rdTamañoImagenPequeño.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_rdTamañoImagenPequeño_Text
    frm_DialogoTamañoImagen.rdTamañoImagenPersonalizado.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_rdTamañoImagenPersonalizado_Text
    frm_DialogoTamañoImagen.chkTamañoImagenPreguntar.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_chkTamañoImagenPreguntar_Text
    frm_DialogoTamañoImagen.btnAceptar.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_btnAceptar_Text
    frm_DialogoTamañoImagen.GroupBox2.Text = My.Resources.StringResources.frm_DialogoTamañoImagen_GroupBox2_Text

    ' This tooltip is registered through the configuration form's ToolTip1 component, the same
    ' component used for the configuration controls above, although the target control belongs to
    ' the image-size dialog.
    frm_config.ToolTip1.SetToolTip(frm_DialogoTamañoImagen.NumericUpDownTamañoImagen, My.Resources.StringResources.frm_DialogoTamañoImagen_NumericUpDownTamañoImagen_ToolTip)

    ' The activation wizard repeats its navigation buttons on each step; the three Back buttons
    ' share one resource key, so changing that key changes all of them together.
    frm_Activar.btnAnterior2.Text = My.Resources.StringResources.frm_Activar_btnAnterior_Text
    frm_Activar.btnAnterior3.Text = My.Resources.StringResources.frm_Activar_btnAnterior_Text
    frm_Activar.btnAnterior4.Text = My.Resources.StringResources.frm_Activar_btnAnterior_Text
    ' Cancel on the first three steps shares one key, while the fourth step's cancel button reads
    ' its own key, so the final step can be labelled differently.
    frm_Activar.btnCancelar1.Text = My.Resources.StringResources.frm_Activar_btnCancelar_Text
    frm_Activar.btnCancelar2.Text = My.Resources.StringResources.frm_Activar_btnCancelar_Text
    frm_Activar.btnCancelar3.Text = My.Resources.StringResources.frm_Activar_btnCancelar_Text
    frm_Activar.btnCancelar4.Text = My.Resources.StringResources.frm_Activar_btnCancelar4_Text
    frm_Activar.btnClaveAlPortapapeles.Text = My.Resources.StringResources.frm_Activar_btnClaveAlPortapapeles_Text
    frm_Activar.btnComprarAhora.Text = My.Resources.StringResources.frm_Activar_btnComprarAhora_Text
    ' The three Next buttons likewise share a single key.
    frm_Activar.btnSiguiente1.Text = My.Resources.StringResources.frm_Activar_btnSiguiente_Text
    frm_Activar.btnSiguiente2.Text = My.Resources.StringResources.frm_Activar_btnSiguiente_Text
    frm_Activar.btnSiguiente3.Text = My.Resources.StringResources.frm_Activar_btnSiguiente_Text
    frm_Activar.lblClaveIdentificacion.Text = My.Resources.StringResources.frm_Activar_lblClaveIdentificacion_Text
    frm_Activar.lblIntroduzcaClave.Text = My.Resources.StringResources.frm_Activar_lblIntroduzcaClave_Text
    frm_Activar.lblMail.Text = My.Resources.StringResources.frm_Activar_lblMail_Text
    frm_Activar.lblNombre.Text = My.Resources.StringResources.frm_Activar_lblNombre_Text
    frm_Activar.lblPrimerPaso.Text = My.Resources.StringResources.frm_Activar_lblPrimerPaso_Text
    frm_Activar.lblSegundoPaso.Text = My.Resources.StringResources.frm_Activar_lblSegundoPaso_Text
    frm_Activar.lblTercerPaso.Text = My.Resources.StringResources.frm_Activar_lblTercerPaso_Text

    ' Only the label and the "don't show again" check box of the tray help window are relabeled
    ' here.
    frm_Ayuda_SysTray.lblAyuda.Text = My.Resources.StringResources.frm_Ayuda_SysTray_lblAyuda_Text
    frm_Ayuda_SysTray.chkNoMostrarMas.Text = My.Resources.StringResources.frm_Ayuda_SysTray_chkNoMostrarMas_Text


    ' The contact example form gets its upper help text and the sales contact link caption; the
    ' link text is replaced wholesale, so any link area defined on the old text is not recomputed
    ' here.
    frm_EjemploContacto.lblAyudaTextoSuperior.Text = My.Resources.StringResources.frm_EjemploContacto_lblAyudaTextoSuperior_Text
    frm_EjemploContacto.LinkLabelContactoVentas.Text = My.Resources.StringResources.frm_EjemploContacto_LinkLabelContactoVentas_Text


    ' The alarm settings form gets its browse buttons, weekday check boxes, repeat options and
    ' recurrence radio buttons relabeled. For example, after CambiarIdioma("en") the chkLunes
    ' caption comes from the English resource set, or from the neutral set if no English entry
    ' exists.
    frm_Alarmas_Ajustes.btnBuscarEjecutable.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_btnBuscarEjecutable_Text
    frm_Alarmas_Ajustes.btnBuscarSonido.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_btnBuscarSonido_Text
    frm_Alarmas_Ajustes.chkAlarmaActiva.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkAlarmaActiva_Text
    frm_Alarmas_Ajustes.chkDomingo.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkDomingo_Text
    frm_Alarmas_Ajustes.chkEjectuarPrg.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkEjectuarPrg_Text
    frm_Alarmas_Ajustes.chkJueves.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkJueves_Text
    frm_Alarmas_Ajustes.chkLunes.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkLunes_Text
    frm_Alarmas_Ajustes.chkMartes.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkMartes_Text
    frm_Alarmas_Ajustes.chkMiercoles.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkMiercoles_Text
    frm_Alarmas_Ajustes.chkRepetir.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkRepetir_Text
    frm_Alarmas_Ajustes.chkSabado.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkSabado_Text
    frm_Alarmas_Ajustes.chkSonido.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkSonido_Text
    frm_Alarmas_Ajustes.chkViernes.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_chkViernes_Text
    frm_Alarmas_Ajustes.rdAnual.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_rdAnual_Text
    frm_Alarmas_Ajustes.rdDiaria.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_rdDiaria_Text
    frm_Alarmas_Ajustes.rdMensualFecha.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_rdMensualFecha_Text
    frm_Alarmas_Ajustes.rdUnaVez.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_rdUnaVez_Text
    ' The alarm window title reads a key that does not follow the _Title pattern used for the
    ' configuration form, so it must be renamed with care.
    frm_Alarmas_Ajustes.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ALARMAS

    ' Lowered only when every assignment above has completed, closing the relabeling span that
    ' began when the flag was raised.
    CambiandoCultura = False
  End Sub


End Class
