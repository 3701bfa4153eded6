Imports System.IO
Imports System.Xml.Serialization
Imports WMPLib

''' <summary>A note's alarm settings and the alarm going off.</summary>
Public Class AlarmTests

    ''' <summary>
    ''' Returns the WindowsMediaPlayer that Audio keeps in its WMP field, read through Field, so the
    ''' tests can check the URL and play state that the popup's sound leaves behind.
    ''' </summary>
    Private Shared ReadOnly Property Reproductor As WindowsMediaPlayer
        Get
            Return CType(Field(GetType(Audio), "WMP"), WindowsMediaPlayer)
        End Get
    End Property

    <Fact>
    Public Sub AlarmSettingsBuildTheSentenceAndComeBackToTheNote()
        EmptyDataFolder()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim nota As frm_Nota = NuevaNota(principal)
            Dim cuando As New Date(2027, 3, 16, 10, 30, 0)
            ' A file with a .wav name but plain text inside, so only its content can make it fail
            ' as a sound.
            Dim texto As String = Path.Combine(Path.GetTempPath(), "texto.wav")
            File.WriteAllText(texto, "no es un sonido")
            ' A WAVE file of one silent second.
            Dim wav As String = Path.Combine(Path.GetTempPath(), "silencio.wav")
            Using w As New BinaryWriter(File.Create(wav))
                ' RIFF header: the chunk size 36 + 8000 is the file's length (44 header bytes plus
                ' 8000 data bytes) less the 8 bytes of "RIFF" and of the size itself.
                w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 8000) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                ' The 16-byte fmt chunk holds format 1 (PCM), one channel, 8000 samples a second,
                ' 8000 bytes a second, one byte a block and 8 bits a sample, so 8000 data bytes
                ' last exactly one second.
                w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
                ' 8-bit PCM samples are unsigned, so 128 is the midpoint, which is silence.
                w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(8000) : w.Write(Enumerable.Repeat(CByte(128), 8000).ToArray())
            End Using
            Dim frase As String = Nothing
            ' The callback acts only on the alarm settings dialog. Any other form that is shown
            ' gets Answering's OK, and the returned list records what appeared.
            Dim shown = Answering(DialogResult.OK, Sub() nota.AlarmaToolStripMenuItem.PerformClick(),
                                  Sub(f)
                                      If TypeOf f Is frm_Alarmas_Ajustes Then
                                          Dim a As frm_Alarmas_Ajustes = CType(f, frm_Alarmas_Ajustes)
                                          a.chkAlarmaActiva.Checked = True
                                          a.rdAnual.Checked = True
                                          a.DateTimePickerAlarma1.Value = cuando
                                          a.chkLunes.Checked = False
                                          a.chkDomingo.Checked = False
                                          a.chkSonido.Checked = True
                                          ' The sound test plays a WAVE file and refuses what it
                                          ' cannot play: no file, a missing one, one that is no WAVE.
                                          For Each sonido As String In {wav, "", texto, "/tmp/no-existe.wav"}
                                              a.txtArchSonido.Text = sonido
                                              a.btnPruebaSonido.PerformClick()
                                          Next
                                          ' Read while the dialog is still open: the sentence that
                                          ' describes the alarm as set.
                                          frase = a.lblResultado.Text
                                      End If
                                  End Sub)
            Dim err As String = eToDo_Notes.My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ErrSonido
            ' The dialog comes first, then one error text for each of the three sounds that cannot
            ' play. The real WAVE file plays without any message.
            Assert.Equal({"frm_Alarmas_Ajustes", err, err, err}, shown)
            Dim s = eToDo_Notes.My.Resources.StringResources.ResourceManager
            ' An annual alarm on 16 March reads as the day 16, the month 3 and the time, then two
            ' spaces, then the unchecked weekdays as exceptions in the order Monday, Sunday.
            Assert.Equal(s.GetString("frm_Alarmas_Ajustes_TEXTO_CadaDia") & " 16 " & s.GetString("frm_Alarmas_Ajustes_TEXTO_DelMes") & " 3 " &
                         s.GetString("frm_Alarmas_Ajustes_TEXTO_aLas") & " " & cuando.ToShortTimeString() & "  " & s.GetString("frm_Alarmas_Ajustes_TEXTO_Salvo") & " " &
                         s.GetString("frm_Alarmas_Ajustes_TEXTO_Lunes") & ", " & s.GetString("frm_Alarmas_Ajustes_TEXTO_Domingo"), frase)
            ' Only Monday and Sunday were unchecked, so Tuesday is still on. Cuando itself, 16
            ' March 2027, is a Tuesday.
            Assert.True(nota.Alarma_Activa And nota.Alarma_Anual And nota.Alarma_Sonido And nota.Alarma_Martes)
            Assert.False(nota.Alarma_Diaria Or nota.Alarma_Lunes Or nota.Alarma_Domingo)
            ' The last text typed stays as the note's sound file even though its sound test
            ' failed.
            Assert.Equal("/tmp/no-existe.wav", nota.Alarma_Arch_Sonido)
            Assert.Equal(cuando, nota.FechaHora)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub ADueAlarmShowsTheNotePlaysItsSoundAndStartsItsProgram()
        Dim ruta As String = EmptyDataFolder()
        Dim marca As String = Path.Combine(Path.GetTempPath(), "alarma-ejecutada")
        Dim programa As String = Path.Combine(Path.GetTempPath(), "alarma.sh")
        ' A marker left by an earlier run would let the final check pass without the program
        ' having run.
        File.Delete(marca)
        File.WriteAllText(programa, "#!/bin/sh" & vbLf & "touch " & marca & vbLf)
        ' The script has to be executable so that the alarm can start it by its path.
        Diagnostics.Process.Start("chmod", "+x " & programa).WaitForExit()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim notas As New List(Of frm_Nota)
            For i As Integer = 1 To 4
                notas.Add(NuevaNota(principal))
            Next
            ' The alarms are for the first whole minute at least 10 s away, past setting and saving them.
            Dim pronto As Date = Date.Now.AddSeconds(10)
            ' Rounds up to a whole minute: (ticks + one minute − 1) \ one minute. For example,
            ' 10:30:05.2 becomes 10:31:00, while exactly 10:31:00 stays 10:31:00. Local kind, so
            ' it compares with Date.Now.
            Dim cuando As New Date(((pronto.Ticks + TimeSpan.TicksPerMinute - 1) \ TimeSpan.TicksPerMinute) * TimeSpan.TicksPerMinute, DateTimeKind.Local)
            Run(Sub()
                    For Each n As frm_Nota In notas
                        ' The timer is off, so the alarm ticks come only from the Raise calls
                        ' below.
                        n.tmrAlarma.Enabled = False
                        ' The text carries the note's number, so the popup's text shows which note
                        ' it came from.
                        n.RichTextBox1.Text = "Nota " & CStr(n.Tag)
                        n.Alarma_Activa = True
                        ' Every weekday is on, so only note 3's change below keeps a daily alarm
                        ' off its day.
                        n.Alarma_Lunes = True : n.Alarma_Martes = True : n.Alarma_Miercoles = True : n.Alarma_Jueves = True
                        n.Alarma_Viernes = True : n.Alarma_Sabado = True : n.Alarma_Domingo = True
                        n.FechaHora = cuando
                    Next
                    ' 1: daily, with a repeated sound and a program; 2: once; 3: daily, but not on
                    ' this weekday; 4: once, the next day.
                    With notas(0)
                        .Alarma_Diaria = True
                        .Alarma_Sonido = True : .Alarma_Arch_Sonido = "/tmp/alarma.mp3" : .Alarma_Sonido_Repetir = True
                        .Alarma_Ejecutar = True : .Alarma_Arch_Ejecutar = programa
                    End With
                    notas(1).Alarma_UnaVez = True
                    notas(2).Alarma_Diaria = True
                    notas(3).Alarma_UnaVez = True : notas(3).FechaHora = cuando.AddDays(1)
                    ' DayOfWeek counts from Sunday = 0, which matches this array's order. If
                    ' cuando falls on a Tuesday (2), Alarma_Martes is set to False on note 3.
                    CallByName(notas(2), "Alarma_" & {"Domingo", "Lunes", "Martes", "Miercoles", "Jueves", "Viernes", "Sabado"}(cuando.DayOfWeek), CallType.Let, False)
                    For Each n As frm_Nota In notas
                        ' Accepting saves each note, including the <number>.xml that the popup and
                        ' the last check read back.
                        n.ToolStripButtonAceptar.PerformClick()
                    Next
                End Sub)
            ' The timer's ticks need not fall on second 0: the first one in the minute sets them off, and
            ' no later one does again.
            While Date.Now < cuando.AddSeconds(1)
                Threading.Thread.Sleep(20)
            End While
            Dim alarmas As List(Of frm_Alarma_Nota) = Nothing
            Run(Sub()
                    For Each n As frm_Nota In notas
                        ' Two ticks for each note inside the alarm minute. A second popup for the
                        ' same note would add a duplicate number and break the expected {1, 2}.
                        Raise(n, "tmrAlarma_Tick")
                        Raise(n, "tmrAlarma_Tick")
                    Next
                    alarmas = Application.OpenForms.OfType(Of frm_Alarma_Nota)().ToList()
                End Sub)
            ' Note 1 (daily) and note 2 (once) go off. Note 3 is off on this weekday, and note 4
            ' is due a day later.
            Assert.Equal({1, 2}, alarmas.Select(Function(a) a.NumNota).OrderBy(Function(n) n))
            Dim diaria As frm_Alarma_Nota = alarmas.Single(Function(a) a.NumNota = 1)
            Assert.Equal("Nota 1", diaria.RichTextBox1.Text.Trim())
            ' At the note's size, with the bar of the note's delete button.
            Assert.Equal(New Size(notas(0).Width, notas(0).Height + notas(0).ToolStripBorrarNota.Height), diaria.Size)
            Assert.Equal(eToDo_Notes.My.Resources.StringResources.frm_Alarmas_Ajustes_TEXTO_ALARMA, diaria.Text)
            ' The player only records the URL and state, so a path to no file still reads as
            ' playing.
            Assert.Equal("/tmp/alarma.mp3", Reproductor.URL)
            Assert.Equal(WMPPlayState.wmppsPlaying, Reproductor.playState)
            ' Polls for up to 100 × 50 ms = 5 s, because the script runs in its own process and
            ' leaves the marker later.
            For i As Integer = 1 To 100
                If File.Exists(marca) Then Exit For
                Threading.Thread.Sleep(50)
            Next
            Assert.True(File.Exists(marca))
            ' The one-time alarm switched itself off, and says so in its file.
            Assert.False(notas(1).Alarma_Activa)
            ' Reads the saved file back, so the one-time alarm's switch-off is checked on disk and
            ' not only in memory.
            Using lector As New StreamReader(ruta & "2.xml")
                Assert.False(CType(New XmlSerializer(GetType(PropiedadesNota)).Deserialize(lector), PropiedadesNota).Alarma_Activa)
            End Using
            ' The daily alarm stays on for its next day.
            Assert.True(notas(0).Alarma_Activa)
            ' Closing the popup stops the sound.
            Run(Sub() diaria.Close())
            ' FormClosed calls Sonido.Stop, and a player that has played moves to stopped.
            Assert.Equal(WMPPlayState.wmppsStopped, Reproductor.playState)
        Finally
            Run(Sub()
                    ' ToList takes a copy, because closing a form changes Application.OpenForms
                    ' while it is being walked.
                    For Each a As frm_Alarma_Nota In Application.OpenForms.OfType(Of frm_Alarma_Nota)().ToList()
                        a.Close()
                    Next
                End Sub)
            CerrarPrincipal()
        End Try
    End Sub

End Class
