Imports System.Reflection
Imports Microsoft.Win32

''' <summary>The trial check, through the program's own start and ComprobarEstado.</summary>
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

    ''' <summary>
    ''' A start as the program runs it: the trial dialog, the height of its client area, and the
    ''' address its Buy button hands to the desktop.
    ''' </summary>
    Private Shared Function Evaluacion(ByRef dentro As Integer, ByRef comprar As String) As frm_Evaluacion
        Dim ev As frm_Evaluacion = Nothing, alto As Integer, direccion As String = Nothing
        Settings.NoMostrarAyudaWin7 = True
        Answering(DialogResult.Cancel, Sub() Forms.frm_eToDo.Show(),
                  Sub(f)
                      If Not TypeOf f Is frm_Evaluacion Then Exit Sub
                      ev = CType(f, frm_Evaluacion)
                      alto = ev.ClientSize.Height
                      direccion = Abierto(Sub() ev.btnComprar.PerformClick())
                  End Sub)
        CerrarPrincipal()
        dentro = alto
        comprar = direccion
        Return ev
    End Function

    <Fact>
    Public Sub FirstRunShowsFifteenDaysWritesTheEncryptedDateAndBothMarkersThenCountsDown()
        BorrarLicencia()
        Dim dentro As Integer, comprar As String = Nothing
        Dim ev As frm_Evaluacion = Evaluacion(dentro, comprar)
        Assert.Contains(" 15 ", ev.lblTextoEvaluacion.Text)
        ' Buy and Activar are whole inside the window; Cerrar is hidden below it.
        Assert.InRange(dentro, ev.btnActivar.Bottom, ev.btnCerrar.Top)
        Assert.Equal("http://vendor.example/software/eToDo-Notes", comprar)
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ValtaFen\eToDo Notes")
            Assert.Equal(Date.Now.Day.ToString, Codificar("Decrypt", CStr(k.GetValue("Options"))))
            Assert.NotEqual(Date.Now.Year.ToString, CStr(k.GetValue("GUID")))
        End Using
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\AppCtrl\ctrl1")
            Assert.Equal("ValtaFen", Codificar("Decrypt", CStr(k.GetValue("SYSTEM"))))
            Assert.Equal("eToDo Notes", Codificar("Decrypt", CStr(k.GetValue("LastConnectedDeviceType"))))
        End Using
        ' A second start on the same day still has 15 days; 4 days later, 11.
        Dim r As clsProteccion.Resultado = Arrancar()
        Assert.Equal(15, r.DiasRestantes)
        Assert.Equal(-1, r.EnPeriodoPrueba)
        GuardarFecha(Date.Now.AddDays(-4))
        Assert.Equal(11, Arrancar().DiasRestantes)
    End Sub

    <Fact>
    Public Sub FifteenDaysExpireTheTrialAndCerrarIsTheWayOut()
        BorrarLicencia()
        GuardarFecha(Date.Now.AddDays(-15))
        GuardarMarcas()
        Dim dentro As Integer, comprar As String = Nothing
        Dim ev As frm_Evaluacion = Evaluacion(dentro, comprar)
        Assert.Equal(eToDo_Notes.My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado, ev.lblTextoEvaluacion.Text)
        Assert.False(eToDo_Notes.mGlobales.AplicacionRegistrada)
        ' The whole of Cerrar lies inside the window.
        Assert.True(dentro >= ev.btnCerrar.Bottom, dentro & " < " & ev.btnCerrar.Bottom)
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
