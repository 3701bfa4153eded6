Imports Microsoft.Win32

''' <summary>Job 16: the registration wizard, opened from the tray menu; the licence stays in trial.</summary>
Public Class RegistrationTests

    <Fact>
    Public Sub TheWizardRefusesEmptyFieldsAndAWrongKeyLeavesTheTrial()
        TrialTests.BorrarLicencia()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim identificacion As String = Nothing, copiada As String = Nothing, resultado As String = Nothing
            Dim pasos As New List(Of Boolean)
            Dim comparacion As Boolean, contacto As Boolean
            Dim shown = Answering(DialogResult.OK, Sub() principal.RegistrarToolStripMenuItem.PerformClick(),
                                  Sub(f)
                                      If Not TypeOf f Is frm_Activar Then Exit Sub
                                      Dim a As frm_Activar = CType(f, frm_Activar)
                                      a.txtNombre.Text = ""
                                      a.txtMail.Text = "ana@example.com"
                                      a.btnSiguiente1.PerformClick()
                                      a.txtNombre.Text = "Ana"
                                      a.txtMail.Text = ""
                                      a.btnSiguiente1.PerformClick()
                                      pasos.Add(a.Panel1.Visible)
                                      a.txtMail.Text = "ana@example.com"
                                      a.btnSiguiente1.PerformClick()
                                      pasos.Add(a.Panel2.Visible)
                                      identificacion = a.txtClaveIdentificacion.Text
                                      a.btnClaveAlPortapapeles.PerformClick()
                                      copiada = Clipboard.GetText()
                                      a.btnSiguiente2.PerformClick()
                                      a.txtClaveRegistro.Text = "0123456789ABCDEF"
                                      a.btnSiguiente3.PerformClick()
                                      pasos.Add(a.Panel4.Visible)
                                      resultado = a.lblResultado.Text
                                      comparacion = Forms.frmInfoErrorRegistro.Visible
                                      contacto = Forms.frm_EjemploContacto.Visible
                                  End Sub)
            Dim s = eToDo_Notes.My.Resources.StringResources.ResourceManager
            Assert.Equal({"frm_Activar", s.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_nombre"), s.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_correo"),
                          s.GetString("clsProtección_TEXTO_Clave_de_registro_incorrecta")}, shown)
            Assert.Equal({True, True, True}, pasos)
            Assert.Equal("Ana//ana@example.com//" & clsHard.IdCPU(), identificacion)
            Assert.Equal(identificacion, copiada)
            Assert.StartsWith(s.GetString("frm_Activar_TEXTO_La_clave_introducida_incorrecta"), resultado)
            Assert.True(comparacion And contacto)
        Finally
            CerrarPrincipal()
        End Try
        ' Nothing was written, and the next start is still in trial.
        NuevoArranque()
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ValtaFen\eToDo Notes")
            Assert.Null(k.GetValue("SYSTEM"))
        End Using
        Dim r As clsProteccion.Resultado = TrialTests.Arrancar()
        Assert.Equal(-1, r.EnPeriodoPrueba)
        Assert.Equal(15, r.DiasRestantes)
        Assert.False(eToDo_Notes.mGlobales.AplicacionRegistrada)
    End Sub

End Class
