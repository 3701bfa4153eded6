' Tracks an evaluation period and a registration key in two branches under the current user's
' Software key. ComprobarEstado reads both branches, decrypts the values and counts the days used
' since the first run. It then runs a chain of consistency checks, and on a clean first run it
' calls CrearClavesRegistro to record today's date and the marker values. Any failed check writes
' a marker to both branches through GuardarIntentoPirateo, so later calls keep failing.
' RegistrarPrograma validates a key against GenerarClave and stores the registration data, which
' ComprobarEstado re-validates against the current processor ID.
Imports Microsoft.Win32
Imports eToDo_Notes.Encryption

Public Class clsProteccion
    ''' <summary>
    ''' Encrypt and Decrypt both build their key from this passphrase, so every stored value depends
    ''' on it.
    ''' </summary>
    Private textoCod As String = "<encryption-passphrase>"
    Private DiasUsados As Integer
    Private VersionCompleta As Boolean = True
    ''' <summary>
    ''' When False, values are written and read as plain text; reading and writing must agree on
    ''' this setting.
    ''' </summary>
    Private Encriptar As Boolean = True

    Private Compañia As String = "ValtaFen"
    Private Programa As String = "eToDo Notes"
    Private claveReg As String = "ValtaFen\\eToDo Notes"
    Private claveRegSeg As String = "AppCtrl\\ctrl1"
    Private claveRegDia As String = "Options"
    Private claveRegMes As String = "user"
    Private claveRegAño As String = "GUID"
    Private claveNombreRegistrado As String = "SYSTEM"
    Private claveMailRegistrado As String = "WindowPlacement"
    Private claveIdCPU As String = "IMGPATH"
    Private claveCodigoRegistrado As String = "LOCALPATH"
    Private claveIntentoPirateo As String = "Lang"
    ''' <summary>
    ''' Same value name as claveNombreRegistrado, but it is read from the claveRegSeg branch, so the
    ''' two do not clash.
    ''' </summary>
    Private claveCompañia As String = "SYSTEM"
    Private clavePrograma As String = "LastConnectedDeviceType"


    ''' <summary>
    ''' EnPeriodoPrueba is -1 when no check fired, 0 when the period expired, 1 to 4 for the
    ''' consistency codes and 5 for a key mismatch.
    ''' </summary>
    Public Structure Resultado
        Dim DiasRestantes As Integer
        Dim RegistradoA As String
        Dim Mensaje As String
        Dim EnPeriodoPrueba As Integer
        Dim Registrado As Boolean
    End Structure

    Private Structure FechaActual
        Dim Dia As String
        Dim Mes As String
        Dim Año As String
    End Structure

    Public Function ComprobarEstado() As Resultado
        ' Registration globals are reset first, so a failed key check leaves the application
        ' unregistered.
        AplicacionRegistrada = False
        AplicacionRegistradaNombre = ""
        Dim Resultado As New Resultado
        Resultado = Nothing

        Dim RK As RegistryKey

        ' CreateSubKey makes sure the main branch exists, and the branch is then reopened
        ' read-only for the reads.
        RK = Registry.CurrentUser.OpenSubKey("Software", True)
        RK = RK.CreateSubKey(claveReg)
        RK = Registry.CurrentUser.OpenSubKey("Software\\" & claveReg)

        Dim OrigAño As String
        Dim OrigCodigo As String
        Dim OrigDia As String = RK.GetValue(claveRegDia, "").ToString
        Dim OrigMes As String = RK.GetValue(claveRegMes, "").ToString
        OrigAño = RK.GetValue(claveRegAño, "").ToString

        Dim OrigNombre As String = RK.GetValue(claveNombreRegistrado, "").ToString
        Dim OrigMailCliente As String
        Dim OrigIdCPU As String
        OrigMailCliente = RK.GetValue(claveMailRegistrado, "").ToString
        OrigIdCPU = RK.GetValue(claveIdCPU, "").ToString
        OrigCodigo = RK.GetValue(claveCodigoRegistrado, "").ToString
        Dim IntentoPirateo As String = RK.GetValue(claveIntentoPirateo, "").ToString

        RK.Close()

        RK = Registry.CurrentUser.OpenSubKey("Software", True)
        ' Opening the second branch through CreateSubKey means it exists after this call, even on
        ' a first run.
        RK = RK.CreateSubKey(claveRegSeg)
        Dim OrigCompañia As String = RK.GetValue(claveCompañia, "").ToString
        Dim OrigPrograma As String = RK.GetValue(clavePrograma, "").ToString
        Dim IntentoPirateoOtraRamaRegistro As String = RK.GetValue(claveIntentoPirateo, "").ToString

        RK.Close()

        ' Decrypt returns Nothing for values it cannot decode, and in VB Nothing compares equal to
        ' an empty string, which the checks below rely on.
        If Encriptar Then
            OrigDia = Decrypt(OrigDia)
            OrigMes = Decrypt(OrigMes)
            OrigAño = Decrypt(OrigAño)
            OrigNombre = Decrypt(OrigNombre)
            OrigMailCliente = Decrypt(OrigMailCliente)
            OrigIdCPU = Decrypt(OrigIdCPU)
            OrigCodigo = Decrypt(OrigCodigo)
            OrigCompañia = Decrypt(OrigCompañia)
            OrigPrograma = Decrypt(OrigPrograma)
        End If

        ' DiffDate gives 0 for a missing or invalid date, so a first run counts as day zero.
        DiasUsados = DiffDate(OrigDia, OrigMes, OrigAño)
        ' -1 means no check has fired; CrearClavesRegistro runs only if it is still -1.
        Resultado.EnPeriodoPrueba = -1

        ' 15 dias  de prueba
        If DiasUsados >= 15 Then
            ' The marker "0" written here also makes the 303 check fire on later calls.
            Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado
            Resultado.EnPeriodoPrueba = 0
            GuardarIntentoPirateo("0")
        Else
            ' For example, a first run ten days ago gives DiasUsados 10 and DiasRestantes 5.
            Resultado.DiasRestantes = 15 - DiasUsados
        End If


        ' el usuario está intentado piratear

        If OrigCompañia = Compañia And (OrigDia = Nothing Or OrigMes = Nothing Or OrigAño = Nothing) Then
            ' The company marker is present but a date part is missing.
            Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado & vbCrLf & " (cod. 301)"
            Resultado.EnPeriodoPrueba = 1
            GuardarIntentoPirateo("1")
        End If

        ' The date parts are present but the company marker is missing.
        If OrigCompañia = Nothing And (OrigDia <> "" Or OrigMes <> "" Or OrigAño <> "") Then
            Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado & vbCrLf & " (cod. 302)"
            Resultado.EnPeriodoPrueba = 2
            GuardarIntentoPirateo("2")
        End If

        ' Fires when either branch holds a marker or the two differ. Each check overwrites Mensaje
        ' and EnPeriodoPrueba, so the last check that fails decides the result.
        If IntentoPirateo <> "" Or IntentoPirateoOtraRamaRegistro <> "" Or IntentoPirateo <> IntentoPirateoOtraRamaRegistro Then
            Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado & vbCrLf & " (cod. 303)"
            Resultado.EnPeriodoPrueba = 3
            GuardarIntentoPirateo("3")
        End If

        If OrigMes <> "" Then
            ' If the stored first-run date lies after the current clock, the system date was moved
            ' back.
            Dim FechaComp As Date = New Date(Convert.ToInt32(OrigAño), Convert.ToInt32(OrigMes), Convert.ToInt32(OrigDia))

            If Date.Compare(Date.Now, FechaComp) < 0 Then
                Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Periodo_Expirado & vbCrLf & " (cod. 304)"
                Resultado.EnPeriodoPrueba = 4
                GuardarIntentoPirateo("4")
            End If
        End If

        ' Only a fresh first run, with no date, no company marker and no check fired, records the
        ' start date.
        If OrigDia = "" And OrigCompañia <> Compañia And Resultado.EnPeriodoPrueba = -1 Then
            CrearClavesRegistro()
        End If

        If OrigNombre <> "" Then
            Dim Clave As String
            ' The current processor ID is part of the string the key is generated from, which ties
            ' the key to this processor.
            Dim RegistroEncriptado As String = "Registro ValtaFen//" & Programa & "//" & OrigNombre & "//" & OrigMailCliente & "//" & clsHard.IdCPU()

            Clave = GenerarClave(RegistroEncriptado)

            ' OrigCodigo was decrypted once above, which undoes the extra Encrypt that
            ' RegistrarPrograma applies before storing it. The match relies on Encrypt giving the
            ' same hex for the same input.
            If OrigCodigo = Clave Then
                AplicacionRegistrada = True
                AplicacionRegistradaNombre = OrigNombre
            Else
                Resultado.Mensaje = My.Resources.StringResources.clsProtección_TEXTO_Clave_de_registro_incorrecta
                Resultado.EnPeriodoPrueba = 5
                GuardarIntentoPirateo("5")
            End If
        End If


        Return Resultado

    End Function

    ''' <summary>
    ''' Writes the day, month and year as separate values to the main branch, and the company and
    ''' program names to the second branch; any exception is caught and ignored.
    ''' </summary>
    Private Sub CrearClavesRegistro()

        Try
            Dim Fecha As FechaActual

            With Fecha
                .Dia = Date.Now.Day.ToString
                .Mes = Date.Now.Month.ToString
                .Año = Date.Now.Year.ToString

                If Encriptar Then
                    .Dia = Encrypt(.Dia)
                    .Mes = Encrypt(.Mes)
                    .Año = Encrypt(.Año)
                End If
            End With

            Dim RK As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("Software", True)
            RK = RK.CreateSubKey(claveReg)

            With Fecha
                RK.SetValue(claveRegDia, .Dia)
                RK.SetValue(claveRegMes, .Mes)
                RK.SetValue(claveRegAño, .Año)
            End With

            RK.Close()

            Dim comp As String = Compañia
            Dim prog As String = Programa

            If Encriptar Then
                comp = Encrypt(comp)
                prog = Encrypt(prog)
            End If


            RK = Registry.CurrentUser.OpenSubKey("Software", True)
            RK = RK.CreateSubKey(claveRegSeg)

            RK.SetValue(claveCompañia, comp)
            RK.SetValue(clavePrograma, prog)

            RK.Close()
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Convert or the Date constructor throws when any part is empty or not a valid date, and that
    ''' case returns 0.
    ''' </summary>
    Private Function DiffDate(ByVal OrigDay As String, _
                              ByVal OrigMonth As String, _
                              ByVal OrigYear As String) As Integer

        Try
            Dim FechaComp As Date = New Date(Convert.ToInt32(OrigYear), Convert.ToInt32(OrigMonth), Convert.ToInt32(OrigDay))
            Return Convert.ToInt32(DateDiff(DateInterval.Day, FechaComp, Date.Now))

        Catch
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Writes the same unencrypted marker to both branches, which keeps the comparison in the 303
    ''' check failing.
    ''' </summary>
    Private Sub GuardarIntentoPirateo(ByVal tipo As String)
        Dim RK As RegistryKey
        RK = Registry.CurrentUser.OpenSubKey("Software", True)
        RK = RK.CreateSubKey(claveReg)
        RK.SetValue(claveIntentoPirateo, tipo)
        RK.Close()

        RK = Registry.CurrentUser.OpenSubKey("Software", True)
        RK = RK.CreateSubKey(claveRegSeg)
        RK.SetValue(claveIntentoPirateo, tipo)
        RK.Close()
    End Sub

    ''' <summary>
    ''' Rijndael through the Symmetric helper, with the result returned as hex so it can be stored
    ''' as a registry string.
    ''' </summary>
    Private Function Encrypt(ByVal pTextToEncrypt As String) As String
        ' Generate a key based on a bogus string
        Dim data As New Data(textoCod)

        ' Encrypt string
        Dim sym As New Symmetric(Symmetric.Provider.Rijndael, True)
        Dim encryptedData As Data = sym.Encrypt(New Data(pTextToEncrypt), data)

        Return encryptedData.ToHex
    End Function

    ''' <summary>
    ''' Expects the hex produced by Encrypt; any exception during parsing or decryption yields
    ''' Nothing.
    ''' </summary>
    Private Function Decrypt(ByVal pHexStream As String) As String
        ' Generate a key based on a bogus string
        Dim key As New Data(textoCod)

        ' Decrypt string
        Try
            Dim sym As New Symmetric(Symmetric.Provider.Rijndael, True)
            Dim data As New Data

            data.Hex = pHexStream

            Dim original As Data = sym.Decrypt(data, key)

            Return original.Text
        Catch
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' The key for a registration string is simply that string's Encrypt output.
    ''' </summary>
    Public Function GenerarClave(ByVal pClientName As String) As String
        Dim res As String = ""
        Dim Encriptado As String

        Encriptado = Encrypt(pClientName)

        res = Encriptado
        Return res
    End Function

    ''' <summary>
    ''' Reverses GenerarClave and gives back the registration string the key was built from.
    ''' </summary>
    Public Function RecuperarNombreUsuario(ByVal clave As String) As String

        Return Decrypt(clave)
    End Function

    ''' <summary>
    ''' On a match it stores the name, mail, processor ID and key, each encrypted, and returns True;
    ''' otherwise it writes nothing and returns False.
    ''' </summary>
    Public Function RegistrarPrograma(ByVal programa As String, ByVal nombre As String, ByVal mail As String, ByVal idcpu As String, ByVal clave As String) As Boolean


        ' programa and idcpu must equal the Programa field and clsHard.IdCPU, or ComprobarEstado
        ' will reject the stored key.
        Dim Registro As String = "Registro ValtaFen//" & programa & "//" & nombre & "//" & mail & "//" & idcpu
        Dim ClaveRegistro As String = GenerarClave(Registro)


        If clave = ClaveRegistro Then

            Dim Rk As RegistryKey
            Dim NombreEncriptado As String = nombre
            Dim MailCliEncriptado As String = mail
            Dim IdCPUEncriptado As String = idcpu
            Dim ClaveEncriptada As String = clave

            If Encriptar Then
                NombreEncriptado = Encrypt(NombreEncriptado)
                MailCliEncriptado = Encrypt(MailCliEncriptado)
                IdCPUEncriptado = Encrypt(IdCPUEncriptado)
                ClaveEncriptada = Encrypt(ClaveEncriptada)
            End If

            Rk = Registry.CurrentUser.OpenSubKey("Software", True)
            Rk = Rk.CreateSubKey(claveReg)

            Rk.SetValue(claveNombreRegistrado, NombreEncriptado)
            Rk.SetValue(claveMailRegistrado, MailCliEncriptado)
            Rk.SetValue(claveIdCPU, IdCPUEncriptado)
            Rk.SetValue(claveCodigoRegistrado, ClaveEncriptada)

            Rk.Close()

            Return True

        Else
            Return False

        End If

    End Function

End Class
