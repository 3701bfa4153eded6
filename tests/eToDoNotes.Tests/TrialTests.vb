Imports System.Reflection
Imports Microsoft.Win32

''' <summary>Job 1: the trial check, through the program's own start and ComprobarEstado.</summary>
Public Class TrialTests

    Private Shared ReadOnly Prot As New clsProteccion

    ''' <summary>clsProteccion's own encoding of a registry value.</summary>
    Friend Shared Function Codificar(ByVal metodo As String, ByVal texto As String) As String
        Return CStr(GetType(clsProteccion).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Prot, New Object() {texto}))
    End Function

    Friend Shared Sub BorrarLicencia()
        NuevoArranque()
        Registry.CurrentUser.DeleteSubKeyTree("Software\ValtaFen", False)
        Registry.CurrentUser.DeleteSubKeyTree("Software\AppCtrl", False)
    End Sub

    ''' <summary>ComprobarEstado as a start of the program runs it.</summary>
    Friend Shared Function Arrancar() As clsProteccion.Resultado
        NuevoArranque()
        Arrancar = New clsProteccion().ComprobarEstado()
        NuevoArranque()
    End Function

    Private Shared Sub Guardar(ByVal rama As String, ByVal ParamArray valores() As String)
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey(rama)
            For i As Integer = 0 To valores.Length - 1 Step 2
                k.SetValue(valores(i), valores(i + 1))
            Next
        End Using
    End Sub

    Private Shared Sub GuardarFecha(ByVal fecha As Date)
        Guardar("Software\ValtaFen\eToDo Notes", "Options", Codificar("Encrypt", fecha.Day.ToString), "user", Codificar("Encrypt", fecha.Month.ToString), "GUID", Codificar("Encrypt", fecha.Year.ToString))
    End Sub

    Private Shared Sub GuardarMarcas()
        Guardar("Software\AppCtrl\ctrl1", "SYSTEM", Codificar("Encrypt", "ValtaFen"), "LastConnectedDeviceType", Codificar("Encrypt", "eToDo Notes"))
    End Sub

    <Fact>
    Public Sub StartShowsTheTrialDialogWithTheDaysLeft()
        BorrarLicencia()
        Settings.NoMostrarAyudaWin7 = True
        Dim texto As String = ""
        Dim shown = Answering(DialogResult.Cancel, Sub() Forms.frm_eToDo.Show(),
                              Sub(f) If TypeOf f Is frm_Evaluacion Then texto = CType(f, frm_Evaluacion).lblTextoEvaluacion.Text)
        CerrarPrincipal()
        Assert.Contains("frm_Evaluacion", shown)
        Assert.Contains(" 15 ", texto)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialShowsItsMessageAndCerrar()
        BorrarLicencia()
        GuardarFecha(Date.Now.AddDays(-16))
        GuardarMarcas()
        Dim texto As String = "", cerrar As Integer
        AbrirPrincipal(Sub(f)
                           If TypeOf f Is frm_Evaluacion Then
                               Dim ev As frm_Evaluacion = CType(f, frm_Evaluacion)
                               texto = ev.lblTextoEvaluacion.Text
                               ' What of Cerrar lies inside the window, in pixels.
                               cerrar = ev.ClientSize.Height - ev.btnCerrar.Top
                           End If
                       End Sub)
        CerrarPrincipal()
        Assert.Equal(eToDo_Notes.My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado, texto)
        Assert.True(cerrar >= 10, cerrar.ToString())
    End Sub

    <Fact>
    Public Sub FirstRunWritesTheEncryptedDateAndBothMarkersThenCountsDown()
        BorrarLicencia()
        Dim r As clsProteccion.Resultado = Arrancar()
        Assert.Equal(15, r.DiasRestantes)
        Assert.Equal(-1, r.EnPeriodoPrueba)
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ValtaFen\eToDo Notes")
            Assert.Equal(Date.Now.Day.ToString, Codificar("Decrypt", CStr(k.GetValue("Options"))))
            Assert.NotEqual(Date.Now.Year.ToString, CStr(k.GetValue("GUID")))
        End Using
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\AppCtrl\ctrl1")
            Assert.Equal("ValtaFen", Codificar("Decrypt", CStr(k.GetValue("SYSTEM"))))
            Assert.Equal("eToDo Notes", Codificar("Decrypt", CStr(k.GetValue("LastConnectedDeviceType"))))
        End Using
        ' A second start on the same day still has 15 days; 4 days later, 11.
        Assert.Equal(15, Arrancar().DiasRestantes)
        GuardarFecha(Date.Now.AddDays(-4))
        Assert.Equal(11, Arrancar().DiasRestantes)
    End Sub

    <Fact>
    Public Sub FifteenDaysExpireTheTrial()
        BorrarLicencia()
        GuardarFecha(Date.Now.AddDays(-15))
        GuardarMarcas()
        Dim r As clsProteccion.Resultado = Arrancar()
        Assert.Equal(0, r.EnPeriodoPrueba)
        Assert.Equal(eToDo_Notes.My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado, r.Mensaje)
        Assert.False(eToDo_Notes.mGlobales.AplicacionRegistrada)
    End Sub

    <Fact>
    Public Sub TamperingIsReportedWithItsCode()
        ' 301: the company marker without a date.
        BorrarLicencia()
        GuardarMarcas()
        Assert.Equal(1, Arrancar().EnPeriodoPrueba)
        ' 303: the flag that 301 left stays on every later start.
        Dim r As clsProteccion.Resultado = Arrancar()
        Assert.Equal(3, r.EnPeriodoPrueba)
        Assert.EndsWith("(cod. 303)", r.Mensaje)
        ' 302: a date without the company marker.
        BorrarLicencia()
        GuardarFecha(Date.Now)
        Assert.Equal(2, Arrancar().EnPeriodoPrueba)
        ' 304: a start date later than today.
        BorrarLicencia()
        GuardarFecha(Date.Now.AddDays(2))
        GuardarMarcas()
        Assert.Equal(4, Arrancar().EnPeriodoPrueba)
    End Sub

    <Fact>
    Public Sub AStoredNameWithAWrongCodeIsAWrongKey()
        BorrarLicencia()
        GuardarFecha(Date.Now)
        GuardarMarcas()
        Guardar("Software\ValtaFen\eToDo Notes", "SYSTEM", Codificar("Encrypt", "Ana"), "WindowPlacement", Codificar("Encrypt", "ana@example.com"), "LOCALPATH", Codificar("Encrypt", "0123456789"))
        Dim r As clsProteccion.Resultado = Arrancar()
        Assert.Equal(5, r.EnPeriodoPrueba)
        Assert.Equal(eToDo_Notes.My.Resources.StringResources.clsProtección_TEXTO_Clave_de_registro_incorrecta, r.Mensaje)
        Assert.False(eToDo_Notes.mGlobales.AplicacionRegistrada)
    End Sub

End Class
