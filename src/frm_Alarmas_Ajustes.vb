''' <summary>
''' Settings form for an alarm. Every frequency option, weekday box, the active box and the
''' date/time picker feed one summary label, lblResultado. Each change handler calls ConstruirTexto
''' to rebuild that label from the current state of the controls. The form also lets the user
''' test-play a sound file and pick a sound file or an executable path.
''' </summary>
Public Class frm_Alarmas_Ajustes
    Private Sub frm_Alarmas_Ajustes_Load(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles MyBase.Load

        '**CONFIGURACION PREDETERMINADA**
        If rdAnual.Checked = False And rdDiaria.Checked = False And _
        rdMensualFecha.Checked = False And rdUnaVez.Checked = False Then
            ' A caller may preset a frequency before the form loads. Only when none is chosen does
            ' the form default to daily on all seven days. Setting Checked fires the
            ' CheckedChanged handlers, so the summary label is built during load.
            rdDiaria.Checked = True

            chkLunes.Checked = True
            chkMartes.Checked = True
            chkMiercoles.Checked = True
            chkJueves.Checked = True
            chkViernes.Checked = True
            chkSabado.Checked = True
            chkDomingo.Checked = True
        End If
    End Sub

    Private Sub frm_Alarmas_Ajustes_FormClosed(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                            Handles MyBase.FormClosed
    End Sub

   
    Private Sub btnPruebaSonido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPruebaSonido.Click

        Try
            ' Plays the path typed in the box without blocking the form. Any exception from Play,
            ' such as from an empty or missing path, is caught and shown as a warning instead of
            ' crashing the form.
            My.Computer.Audio.Play(txtArchSonido.Text, AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ErrSonido, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub btnBuscarSonido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarSonido.Click

        ' Browsing starts in a "Sounds" folder beside the running executable.
        Dim initialPath As String = System.IO.Path.Combine(Application.StartupPath, "Sounds")

        'Look for the FileDialog in Windows.Forms.
        Dim MyOpenFileDialog As New System.Windows.Forms.OpenFileDialog()

        With MyOpenFileDialog
            .InitialDirectory = initialPath
            .Filter = "WAV files (*.wav)|*.wav|MP3 files (*.mp3)|*.mp3|WMA files (*.wma)|*.wma|MIDI files (*.mid)|*.mid|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so 5 preselects the fifth entry, "All files".
            .FilterIndex = 5
            ' RestoreDirectory puts the process's current directory back after the dialog closes,
            ' so relative paths used elsewhere are not redirected.
            .RestoreDirectory = True

            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The path is replaced only on OK, so cancelling keeps the previous entry.
                txtArchSonido.Text = .FileName
            End If
        End With
    End Sub

    Private Sub btnBuscarEjecutable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEjecutable.Click

        'Look for the FileDialog in Windows.Forms.
        Dim MyOpenFileDialog As New OpenFileDialog

        With MyOpenFileDialog
            ' The filter has a single entry, so index 1 is the only valid choice.
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            .Filter = "All files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True

            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                txtEjecutar.Text = .FileName
            End If
        End With
    End Sub

    Private Sub DateTimePickerAlarma1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerAlarma1.ValueChanged
        ' The picker supplies both the date and the time used by every frequency phrase, so any
        ' change must rebuild the summary.
        lblDiaSeleccionado.Text = DateTimePickerAlarma1.Value.ToLongDateString

        ConstruirTexto()
    End Sub

    ''' <summary>
    ''' Switching radio buttons raises CheckedChanged on both the old and the new button.
    ''' ConstruirTexto then runs twice, but it reads only the current control state, so the result
    ''' is the same.
    ''' </summary>
    Private Sub rdUnaVez_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdUnaVez.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub rdDiaria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDiaria.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub rdMensualFecha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdMensualFecha.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub rdAnual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAnual.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkLunes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLunes.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkMartes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMartes.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkMiercoles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiercoles.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkJueves_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJueves.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkViernes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkViernes.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkSabado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSabado.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkDomingo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDomingo.CheckedChanged
        ConstruirTexto()
    End Sub

    Private Sub chkAlarmaActiva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlarmaActiva.CheckedChanged
        ConstruirTexto()
    End Sub

    ''' <summary>
    ''' Builds the summary in three steps: a frequency phrase, a list of excluded weekdays, and an
    ''' optional inactive prefix. It keeps no state between calls and reads everything from the
    ''' controls.
    ''' </summary>
    Private Sub ConstruirTexto()

        Dim Texto As String
        Dim Excepto As String

        Texto = ""
        Excepto = ""

        '*******************
        '***** FRECUENCIA ******
        '*******************

        If rdUnaVez.Checked = True Then
            ' A one-time alarm shows the full long date and the short time.
            Texto = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_UnaVez & " " & DateTimePickerAlarma1.Value.ToLongDateString & _
                " " & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_aLas & " " & DateTimePickerAlarma1.Value.ToShortTimeString()
        End If

        If rdDiaria.Checked = True Then
            ' A daily alarm shows only the time, so the picker's date is ignored here.
            Texto = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_CadaDiaALas & " " & DateTimePickerAlarma1.Value.ToShortTimeString
        End If

        If rdMensualFecha.Checked = True Then
            ' A monthly alarm uses only the day of the month from the picker. For example, a value
            ' on the 14th gives 14.
            Texto = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_CadaMes & " " & DateAndTime.Day(DateTimePickerAlarma1.Value) & _
                   " " & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_aLas & " " & DateTimePickerAlarma1.Value.ToShortTimeString()
        End If

        If rdAnual.Checked = True Then
            ' A yearly alarm shows the day number and the month number. For example, 14 March at
            ' 09:30 gives 14 and 3 plus the short time. If no radio button is checked, Texto stays
            ' empty.
            Texto = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_CadaDia & " " & DateAndTime.Day(DateTimePickerAlarma1.Value) & " " & _
                    My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_DelMes & " " & Month(DateTimePickerAlarma1.Value) & " " & _
                    My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_aLas & " " & DateTimePickerAlarma1.Value.ToShortTimeString()
        End If

        '*******************
        '**** DIAS NO LABORABLES
        '*******************

        If chkLunes.Checked = False Then Excepto = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Lunes & ", "
        ' Each unchecked day is appended with a ", " separator in Monday-to-Sunday order. The
        ' exclusions are added whatever frequency is chosen.
        If chkMartes.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Martes & ", "
        If chkMiercoles.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Miercoles & ", "
        If chkJueves.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Jueves & ", "
        If chkViernes.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Viernes & ", "
        If chkSabado.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Sabado & ", "
        If chkDomingo.Checked = False Then Excepto = Excepto & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Domingo & ", "

        ' The last two characters, the trailing ", ", are cut off. For example, two unchecked days
        ' give "A, B, " and then "A, B". The result is prefixed with a space and the "except"
        ' word. When all seven days are checked, Excepto stays empty and nothing is added.
        If Len(Excepto) > 0 Then Excepto = " " & My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Salvo & " " & Strings.Left(Excepto, Len(Excepto) - 2)

        '******************
        '***** ALARMA ACTIVA? *****
        '******************

        If chkAlarmaActiva.Checked = True Then
            ' An active alarm shows just the frequency phrase followed by any exceptions.
            lblResultado.Text = Texto & " " & Excepto
        Else
            ' An inactive alarm keeps the same text but puts the inactive marker in front.
            lblResultado.Text = My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_Inactiva & " " & Texto & " " & Excepto
        End If
    End Sub
End Class
