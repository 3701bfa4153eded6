Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class StringResources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("eToDo_Notes.StringResources", GetType(StringResources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property clsProtección_TEXTO_Clave_de_registro_incorrecta() As String
            Get
                Return ResourceManager.GetString("clsProtección_TEXTO_Clave_de_registro_incorrecta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property clsProtección_TEXTO_Periodo_Expirado() As String
            Get
                Return ResourceManager.GetString("clsProtección_TEXTO_Periodo_Expirado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_btnCerrar_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_btnCerrar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_GroupBox1_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_GroupBox1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_lblPaginaWeb_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_lblPaginaWeb_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_lblRegistradoPor_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_lblRegistradoPor_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_lblSoporte_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_lblSoporte_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_TEXTO_ESTE_PRODUCTO_ESTÁ_REGISTRADO_A() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_TEXTO_ESTE_PRODUCTO_ESTÁ_REGISTRADO_A", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_TEXTO_VERSIÓN_DE_EVALUACIÓN() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_TEXTO_VERSIÓN_DE_EVALUACIÓN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_AcercaDe_txtLegal_Text() As String
            Get
                Return ResourceManager.GetString("frm_AcercaDe_txtLegal_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnAnterior_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnAnterior_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnCancelar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnCancelar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnCancelar4_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnCancelar4_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnClaveAlPortapapeles_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnClaveAlPortapapeles_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnComprarAhora_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnComprarAhora_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_btnSiguiente_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_btnSiguiente_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblClaveIdentificacion_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblClaveIdentificacion_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblIntroduzcaClave_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblIntroduzcaClave_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblMail_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblMail_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblNombre_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblNombre_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblPrimerPaso_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblPrimerPaso_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblSegundoPaso_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblSegundoPaso_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_lblTercerPaso_Text() As String
            Get
                Return ResourceManager.GetString("frm_Activar_lblTercerPaso_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Gracias_por_su_compra() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Gracias_por_su_compra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Ha_registrado() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Ha_registrado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_La_clave_introducida_incorrecta() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_La_clave_introducida_incorrecta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Pongase_en_contacto() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Pongase_en_contacto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Por_favor_escriba_el_correo() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_correo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Por_favor_escriba_el_nombre() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_nombre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Activar_TEXTO_Registrado_a() As String
            Get
                Return ResourceManager.GetString("frm_Activar_TEXTO_Registrado_a", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_btnBuscarEjecutable_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_btnBuscarEjecutable_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_btnBuscarSonido_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_btnBuscarSonido_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkAlarmaActiva_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkAlarmaActiva_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkDomingo_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkDomingo_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkEjectuarPrg_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkEjectuarPrg_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkJueves_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkJueves_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkLunes_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkLunes_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkMartes_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkMartes_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkMiercoles_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkMiercoles_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkRepetir_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkRepetir_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkSabado_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkSabado_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkSonido_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkSonido_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_chkViernes_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_chkViernes_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_rdAnual_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_rdAnual_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_rdDiaria_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_rdDiaria_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_rdMensualFecha_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_rdMensualFecha_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_rdUnaVez_Text() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_rdUnaVez_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_ALARMA() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_ALARMA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_ALARMAS() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_ALARMAS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_aLas() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_aLas", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_CadaDia() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_CadaDia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_CadaDiaALas() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_CadaDiaALas", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_CadaMes() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_CadaMes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_DelMes() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_DelMes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Domingo() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Domingo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_ErrSonido() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_ErrSonido", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Inactiva() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Inactiva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Jueves() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Jueves", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Lunes() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Lunes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Martes() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Martes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Miercoles() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Miercoles", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Sabado() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Sabado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Salvo() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Salvo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_UnaVez() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_UnaVez", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Alarmas_Ajustes_TEXTO_Viernes() As String
            Get
                Return ResourceManager.GetString("frm_Alarmas_Ajustes_TEXTO_Viernes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Ayuda_SysTray_chkNoMostrarMas_Text() As String
            Get
                Return ResourceManager.GetString("frm_Ayuda_SysTray_chkNoMostrarMas_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Ayuda_SysTray_lblAyuda_Text() As String
            Get
                Return ResourceManager.GetString("frm_Ayuda_SysTray_lblAyuda_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColoresPralOriginales_text() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColoresPralOriginales_text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColorFondo_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColorFondo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColorFondoPanelNotas_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColorFondoPanelNotas_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColorLetra_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColorLetra_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColorMargenNota_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColorMargenNota_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnColorMargenPanelPrincipal_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnColorMargenPanelPrincipal_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnFuente_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnFuente_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnFuenteColoresOriginales_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnFuenteColoresOriginales_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_btnImagenFondoPanelNotas_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_btnImagenFondoPanelNotas_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkIniciarConWindows_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkIniciarConWindows_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkIniciarConWindows_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkIniciarConWindows_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMinimizarNoCerrar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMinimizarNoCerrar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMinimizarNoCerrar_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMinimizarNoCerrar_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarConRaton_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarConRaton_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarConRaton_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarConRaton_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarGlobo_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarGlobo_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarGlobo_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarGlobo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarTextosAyuda_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarTextosAyuda_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkMostrarTextosAyuda_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkMostrarTextosAyuda_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkPorEncima_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkPorEncima_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkPorEncima_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkPorEncima_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkTamañoImagenPreguntar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkTamañoImagenPreguntar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_chkTamañoImagenPreguntar_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_chkTamañoImagenPreguntar_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_cmbAjusteImagenFondoPanelNotas_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_cmbAjusteImagenFondoPanelNotas_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_cmbImagenFondoPanelNotas_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_cmbImagenFondoPanelNotas_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_GroupBox2_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_GroupBox2_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_GroupBox3_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_GroupBox3_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_GroupBoxIdioma_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_GroupBoxIdioma_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_Ha_cambiado_el_idioma1() As String
            Get
                Return ResourceManager.GetString("frm_Config_Ha_cambiado_el_idioma1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_Ha_cambiado_el_idioma2() As String
            Get
                Return ResourceManager.GetString("frm_Config_Ha_cambiado_el_idioma2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_lblAjusteImagen_text() As String
            Get
                Return ResourceManager.GetString("frm_Config_lblAjusteImagen_text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_lblImagenFondo_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_lblImagenFondo_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_lblOpacidad_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_lblOpacidad_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_lblTextoEjemplo_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_lblTextoEjemplo_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_NumericUpDownAltoNota_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_NumericUpDownAltoNota_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_NumericUpDownAnchoNota_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_NumericUpDownAnchoNota_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_NumericUpDownTamañoImagen_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Config_NumericUpDownTamañoImagen_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaEspañol_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaEspañol_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaFrances_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaFrances_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaIngles_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaIngles_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaReserva1_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaReserva1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaReserva2_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaReserva2_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaReserva3_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaReserva3_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaReserva4_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaReserva4_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdIdiomaReserva5_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdIdiomaReserva5_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoImagenGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoImagenGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoImagenMediano_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoImagenMediano_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoImagenMuyGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoImagenMuyGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoImagenPequeño_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoImagenPequeño_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoImagenPersonalizado_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoImagenPersonalizado_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoNotaGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoNotaGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoNotaMediana_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoNotaMediana_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoNotaMuyGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoNotaMuyGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoNotaPequeña_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoNotaPequeña_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_rdTamañoNotaPersonalizado_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_rdTamañoNotaPersonalizado_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TabPage1_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_TabPage1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TabPage2_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_TabPage2_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TabPage3_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_TabPage3_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TabPage4_Text() As String
            Get
                Return ResourceManager.GetString("frm_Config_TabPage4_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Arcoiris() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Arcoiris", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Centrar() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Centrar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Cuaderno() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Cuaderno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegAmarillo() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegAmarillo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegCielo() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegCielo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegLimon() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegLimon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegNaranja() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegNaranja", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegPurpura() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegPurpura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegRosa() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegRosa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegSol() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegSol", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_DegVerde() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_DegVerde", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Desea_restaurar_el_tipo_de_letra() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Desea_restaurar_el_tipo_de_letra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Desea_restaurar_los_colores_predeterminados_del_panel() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Desea_restaurar_los_colores_predeterminados_del_panel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_estuco() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_estuco", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Extender() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Extender", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Imagenes() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Imagenes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Indique_la_imagen_de_fondo_de_la_aplicación() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Indique_la_imagen_de_fondo_de_la_aplicación", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_La_imagen_de_fondo_ya_no_existe() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_La_imagen_de_fondo_ya_no_existe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Mosaico() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Mosaico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Ninguna() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Ninguna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Ninguno() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Ninguno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_No_se_puede_utilizar_el_archivo() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_No_se_puede_utilizar_el_archivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_PapelArrgugado() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_PapelArrgugado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_PapelAzul() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_PapelAzul", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_PapelGris() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_PapelGris", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_PapelVerde() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_PapelVerde", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_ParedVino() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_ParedVino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Perderá_las_personalizaciones() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Perderá_las_personalizaciones", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_PERSONALIZADA() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_PERSONALIZADA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Todos_los_archivos() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Todos_los_archivos", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Valores_por_defecto() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Valores_por_defecto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_TEXTO_Zoom() As String
            Get
                Return ResourceManager.GetString("frm_Config_TEXTO_Zoom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Config_Title() As String
            Get
                Return ResourceManager.GetString("frm_Config_Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_btnAceptar_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_btnAceptar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_chkTamañoImagenPreguntar_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_chkTamañoImagenPreguntar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_GroupBox2_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_GroupBox2_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_NumericUpDownTamañoImagen_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_NumericUpDownTamañoImagen_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_rdTamañoImagenGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_rdTamañoImagenGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_rdTamañoImagenMediano_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_rdTamañoImagenMediano_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_rdTamañoImagenMuyGrande_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_rdTamañoImagenMuyGrande_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_rdTamañoImagenPequeño_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_rdTamañoImagenPequeño_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_DialogoTamañoImagen_rdTamañoImagenPersonalizado_Text() As String
            Get
                Return ResourceManager.GetString("frm_DialogoTamañoImagen_rdTamañoImagenPersonalizado_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_EjemploContacto_lblAyudaTextoSuperior_Text() As String
            Get
                Return ResourceManager.GetString("frm_EjemploContacto_lblAyudaTextoSuperior_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_EjemploContacto_LinkLabelContactoVentas_Text() As String
            Get
                Return ResourceManager.GetString("frm_EjemploContacto_LinkLabelContactoVentas_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_AcercaDeETodoNotesToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_AcercaDeETodoNotesToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_AcercaDeToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_AcercaDeToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_CerrarEToDoToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_CerrarEToDoToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ComprarOnlineToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ComprarOnlineToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ComprarOnlineToolStripMenuItem1_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ComprarOnlineToolStripMenuItem1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ConfigurarOpcionesToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ConfigurarOpcionesToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ContactarConNosotrosToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ContactarConNosotrosToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_CorreoDeContactoToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_CorreoDeContactoToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_FormularioDeContactoToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_FormularioDeContactoToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_FormularioDeContactoToolStripMenuItem1_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_FormularioDeContactoToolStripMenuItem1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_MostrarAyudaParaWindows7ToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_MostrarAyudaParaWindows7ToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_NotifyIcon1_BalloonTipText() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_NotifyIcon1_BalloonTipText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_OcultarNotasToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_OcultarNotasToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_PreguntasFrecuentesToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_PreguntasFrecuentesToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_RegistrarToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_RegistrarToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_RegistrarToolStripMenuItem1_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_RegistrarToolStripMenuItem1_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_RestablecerTamañoYPosiciónToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_RestablecerTamañoYPosiciónToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_SitioWebDeValtaFenToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_SitioWebDeValtaFenToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_TEXTO_El_programa_no_puede() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_TEXTO_El_programa_no_puede", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_TEXTO_La_imagen_de_fondo_ya_no_existe() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_TEXTO_La_imagen_de_fondo_ya_no_existe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_TEXTO_No_se_puede_acceder_a_la_ruta() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_TEXTO_No_se_puede_acceder_a_la_ruta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_TEXTO_Registrado_a() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_TEXTO_Registrado_a", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_TEXTO_Versión_de_prueba() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_TEXTO_Versión_de_prueba", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ToolStripButtonAyuda_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ToolStripButtonAyuda_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ToolStripButtonCerrar_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ToolStripButtonCerrar_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ToolStripButtonConfiguracion_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ToolStripButtonConfiguracion_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_ToolStripButtonNuevaNota_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_ToolStripButtonNuevaNota_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_eToDo_VisitarValtaFenToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_eToDo_VisitarValtaFenToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_btnActivar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_btnActivar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_btnCerrar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_btnCerrar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_btnComprar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_btnComprar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_TEXTO_días_de_prueba_gratuíta() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_TEXTO_días_de_prueba_gratuíta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_TEXTO_Espere() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_TEXTO_Espere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_TEXTO_Quedan() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_TEXTO_Quedan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_TEXTO_segundos_para_continuar() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_TEXTO_segundos_para_continuar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Evaluacion_TEXTO_VERSIÓN_DE_EVALUACIÓN() As String
            Get
                Return ResourceManager.GetString("frm_Evaluacion_TEXTO_VERSIÓN_DE_EVALUACIÓN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_AlarmaToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_AlarmaToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_CopiarToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_CopiarToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_CortarToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_CortarToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_DeshacerToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_DeshacerToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_EliminarToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_EliminarToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_PegarToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_PegarToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_RehacerToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_RehacerToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_RestaurarZoomToolStripMenuItem_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_RestaurarZoomToolStripMenuItem_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_RichTextBox1_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_RichTextBox1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Desea_borrar() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Desea_borrar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_ElArchivo() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_ElArchivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Eliminar_nota() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Eliminar_nota", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Error() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Error_al_borrar() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Error_al_borrar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Imagenes() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Imagenes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Imposible_insertar_el_archivo() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Imposible_insertar_el_archivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Insertar_imagen() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Insertar_imagen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_NoCopiar() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_NoCopiar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_NoExiste() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_NoExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_Todos_los_archivos() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_Todos_los_archivos", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_TEXTO_YaExiste() As String
            Get
                Return ResourceManager.GetString("frm_Nota_TEXTO_YaExiste", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButton1BorrarNota_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButton1BorrarNota_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonAceptar_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonAceptar_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonAlarma_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonAlarma_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonCursiva_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonCursiva_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonDeshacer_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonDeshacer_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonInsertarImagen_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonInsertarImagen_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonNegrita_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonNegrita_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonRehacer_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonRehacer_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonSubrayado_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonSubrayado_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripButtonTachado_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripButtonTachado_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemAlinearDerecha_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemAlinearDerecha_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemAlinearIzquierda_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemAlinearIzquierda_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemCentrar_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemCentrar_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemColorFondo_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemColorFondo_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemColorLetra_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemColorLetra_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemColorMargen_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemColorMargen_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemListaViñetas_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemListaViñetas_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripMenuItemTipoFuente_Text() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripMenuItemTipoFuente_Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripSplitButtonFuente_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripSplitButtonFuente_ToolTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property frm_Nota_ToolStripSplitButtonParrafo_ToolTip() As String
            Get
                Return ResourceManager.GetString("frm_Nota_ToolStripSplitButtonParrafo_ToolTip", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
