Imports Microsoft.Win32

''' <summary>The registration wizard, opened from the tray menu; the licence stays in trial.</summary>
Public Class RegistrationTests

    ''' <summary>
    ''' Runs the whole activation wizard inside the hook that Answering gives it, and stores what
    ''' each step showed in locals. The asserts run only after the wizard has been answered with OK
    ''' and closed.
    ''' </summary>
    <Fact>
    Public Sub TheWizardRefusesEmptyFieldsAndAWrongKeyLeavesTheTrial()
        Settings.UltimoIdioma = "en"
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' These locals are filled on the forms' thread while the modal wizard is open. The
            ' click returns only after inspect has set the dialog's result, so they are complete
            ' when Answering returns.
            Dim identificacion As String = Nothing, copiada As String = Nothing, resultado As String = Nothing
            Dim pasos As New List(Of Boolean)
            Dim comparaciones As New List(Of String), contactos As New List(Of String)
            ' What the comparison window shows of the typed fields, and whether each is red.
            Dim comparar = Sub()
                               Dim c As frmInfoErrorRegistro = Forms.frmInfoErrorRegistro
                               Assert.True(c.Visible)
                               comparaciones.Add(String.Join("|", c.txtNombreIntroducido.Text, c.txtMailIntroducido.Text, c.txtCPUIntroducido.Text,
                                                             c.txtNombreIntroducido.BackColor = Color.LightCoral AndAlso c.txtMailIntroducido.BackColor = Color.LightCoral AndAlso
                                                             c.txtCPUIntroducido.BackColor = Color.LightCoral))
                               contactos.Add(If(Forms.frm_EjemploContacto.Visible, Forms.frm_EjemploContacto.LinkLabelContactoVentas.Text, Nothing))
                           End Sub
            Dim enlace As String = Nothing
            ' Clicking the menu item opens frm_Activar modally. Every message box the wizard
            ' raises while inspect drives it is recorded in shown, in order, and answered with OK.
            Dim shown = Answering(DialogResult.OK, Sub() principal.RegistrarToolStripMenuItem.PerformClick(),
                                  Sub(f)
                                      ' inspect also receives each message box, and only the
                                      ' wizard itself is driven here.
                                      If Not TypeOf f Is frm_Activar Then Exit Sub
                                      enlace = eToDo_Notes.My.Resources.StringResources.frm_EjemploContacto_LinkLabelContactoVentas_Text
                                      Dim a As frm_Activar = CType(f, frm_Activar)
                                      ' First an empty name with a mail, then a name with an empty
                                      ' mail. Each click must raise its own warning and leave the
                                      ' first panel showing, which pasos(0) and shown's second and
                                      ' third entries check.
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
                                      ' The identification key is read before the copy button is
                                      ' clicked, so the clipboard text can be compared with it.
                                      identificacion = a.txtClaveIdentificacion.Text
                                      a.btnClaveAlPortapapeles.PerformClick()
                                      copiada = Clipboard.GetText()
                                      a.btnSiguiente2.PerformClick()
                                      ' A key that must be rejected: Panel4 still appears, with
                                      ' the failure text in lblResultado.
                                      a.txtClaveRegistro.Text = "0123456789ABCDEF"
                                      a.btnSiguiente3.PerformClick()
                                      pasos.Add(a.Panel4.Visible)
                                      resultado = a.lblResultado.Text
                                      comparar()
                                      ' Another name and another wrong key, with the first contact
                                      ' example closed.
                                      Forms.frm_EjemploContacto.Dispose()
                                      ' Steps back through panels 4, 3 and 2 to the first, where
                                      ' only the name changes and the mail is kept.
                                      a.btnAnterior4.PerformClick()
                                      a.btnAnterior3.PerformClick()
                                      a.btnAnterior2.PerformClick()
                                      a.txtNombre.Text = "Eva"
                                      a.btnSiguiente1.PerformClick()
                                      a.btnSiguiente2.PerformClick()
                                      a.txtClaveRegistro.Text = "FEDCBA9876543210"
                                      a.btnSiguiente3.PerformClick()
                                      comparar()
                                  End Sub)
            Dim s = eToDo_Notes.My.Resources.StringResources.ResourceManager
            Dim incorrecta As String = s.GetString("clsProtección_TEXTO_Clave_de_registro_incorrecta")
            ' The expected list is the wizard's name, then the two field warnings, then one
            ' wrong-key message for each of the two keys tried.
            Assert.Equal({"frm_Activar", s.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_nombre"), s.GetString("frm_Activar_TEXTO_Por_favor_escriba_el_correo"),
                          incorrecta, incorrecta}, shown)
            Assert.Equal({True, True, True}, pasos)
            ' The identification key is name, mail and IdCPU joined by "//".
            Assert.Equal("Ana//ana@example.com//" & clsHard.IdCPU(), identificacion)
            Assert.Equal(identificacion, copiada)
            Assert.StartsWith(s.GetString("frm_Activar_TEXTO_La_clave_introducida_incorrecta"), resultado)
            ' Each key's comparison shows what was typed for it, red beside the key's empty fields.
            Assert.Equal({"Ana|ana@example.com|PRZ" & clsHard.IdCPU() & "|True", "Eva|ana@example.com|PRZ" & clsHard.IdCPU() & "|True"}, comparaciones)
            ' Each comparison must have reopened the contact example, including the second after
            ' the first was disposed.
            Assert.Equal({enlace, enlace}, contactos)
        Finally
            ' This runs even when an assert fails: it closes the main window and disposes every
            ' My.Forms dialog.
            CerrarPrincipal()
        End Try
        ' Nothing was written, and the next start is still in trial.
        NuevoArranque()
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ValtaFen\eToDo Notes")
            ' SYSTEM under this key holds a stored name, as in
            ' AStoredNameWithAWrongCodeIsAWrongKey, so a rejected key must not create it.
            Assert.Null(k.GetValue("SYSTEM"))
        End Using
        Dim r As clsProteccion.Resultado = TrialTests.Arrancar()
        ' -1 is the result of an ordinary trial start. The trial opened by AbrirPrincipal that
        ' same day still has all 15 days.
        Assert.Equal(-1, r.EnPeriodoPrueba)
        Assert.Equal(15, r.DiasRestantes)
        Assert.False(eToDo_Notes.mGlobales.AplicacionRegistrada)
    End Sub

End Class
