''' <summary>Tray help, the main window in the tray, About, links.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub TrayHelpShowsAtStartRemembersItsBoxAndTheMenuShowsItAgain()
        ' Starting with the flag off makes the tray help appear during startup; the callback ticks
        ' its box before it closes, and the next assert expects that tick to be stored in
        ' Settings.
        Settings.NoMostrarAyudaWin7 = False
        Dim principal As frm_eToDo = AbrirPrincipal(Sub(f) If TypeOf f Is frm_Ayuda_SysTray Then CType(f, frm_Ayuda_SysTray).chkNoMostrarMas.Checked = True)
        Try
            Assert.Contains("frm_Ayuda_SysTray", Dialogos)
            Assert.True(Settings.NoMostrarAyudaWin7)
            Dim marcado As Boolean
            ' shown collects what each dialog displayed during the action was, here a form name;
            ' the callback reads the box state, which is expected to mirror the stored setting,
            ' now true.
            Dim shown = Answering(DialogResult.Cancel, Sub() principal.MostrarAyudaParaWindows7ToolStripMenuItem.PerformClick(),
                                  Sub(f) marcado = CType(f, frm_Ayuda_SysTray).chkNoMostrarMas.Checked)
            Assert.Equal({"frm_Ayuda_SysTray"}, shown)
            Assert.True(marcado)
        Finally
            CerrarPrincipal()
        End Try
        ' Not shown at the next start.
        AbrirPrincipal()
        CerrarPrincipal()
        ' This check follows a second start and close; the stored flag is expected to keep the
        ' tray help from appearing in that run.
        Assert.DoesNotContain("frm_Ayuda_SysTray", Dialogos)
    End Sub

    <Fact>
    Public Sub TheMainWindowLivesInTheTray()
        ' Help is suppressed so no dialog interrupts startup; closing is set to minimize, and
        ' hovering the tray icon is set to show the window.
        Settings.NoMostrarAyudaWin7 = True
        Settings.MinimizarAlCerrar = True
        Settings.MostarAlPasarRaton = True
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' Visible is read on the UI thread after pending messages are pumped, so hide and show
            ' requests already posted have taken effect.
            Dim visible = Function()
                              Dim res As Boolean
                              Run(Sub()
                                      Application.DoEvents()
                                      res = principal.Visible
                                  End Sub)
                              Return res
                          End Function
            ' Minimizing hides it.
            Dim minimizar = Sub(accion As Action)
                                Run(Sub()
                                        accion()
                                        Assert.Equal(FormWindowState.Minimized, principal.WindowState)
                                    End Sub)
                                Assert.False(visible())
                            End Sub
            ' The window starts hidden in the tray; a click on the icon brings it up.
            Assert.False(visible())
            Run(Sub() Raise(principal, "NotifyIcon1_Click"))
            Assert.True(visible())
            ' The close button only minimizes it.
            minimizar(Sub() principal.ToolStripButtonCerrar.PerformClick())

            ' It shows while the mouse is over the tray icon, and hides when it leaves.
            Run(Sub()
                    ' Two mouse-move events record the cursor at (100,100) and (120,120); the
                    ' timer tick at (110,110), between them, is expected to keep the window shown.
                    For Each p As Point In {New Point(100, 100), New Point(120, 120)}
                        Cursor.Position = p
                        Raise(principal, "NotifyIcon1_MouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                    Next
                    Cursor.Position = New Point(110, 110)
                    Raise(principal, "OverTrayTimer_Tick")
                End Sub)
            Assert.True(visible())
            Run(Sub()
                    ' At (600,600), well away from the recorded points, the next tick is expected
                    ' to hide the window again.
                    Cursor.Position = New Point(600, 600)
                    Raise(principal, "OverTrayTimer_Tick")
                End Sub)
            Assert.False(visible())

            ' The window is brought back first so the reset command acts on a shown window;
            ' afterwards it is 230 px wide and its size is stored as TamañoPantalla.
            Run(Sub()
                    Raise(principal, "NotifyIcon1_Click")
                    principal.RestablecerTamañoYPosiciónToolStripMenuItem.PerformClick()
                End Sub)
            Assert.Equal(230, principal.Width)
            Assert.Equal(principal.Size, Settings.TamañoPantalla)
            ' Hiding the notes is a second path to the minimized, hidden state; a later icon click
            ' restores the window.
            minimizar(Sub() principal.OcultarNotasToolStripMenuItem.PerformClick())
            Run(Sub() Raise(principal, "NotifyIcon1_Click"))
            Assert.True(visible())
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheEvaluationTextAndItsLinks()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim acerca As frm_AcercaDe = Nothing
            ' Cancel closes the About box; the callback keeps the form so its labels can still be
            ' read after it has closed.
            Dim shown = Answering(DialogResult.Cancel, Sub() principal.AcercaDeToolStripMenuItem.PerformClick(),
                                  Sub(f) acerca = CType(f, frm_AcercaDe))
            Assert.Equal({"frm_AcercaDe"}, shown)
            ' With no registration, the name label carries the evaluation text and the group box
            ' caption is empty.
            Assert.Equal(eToDo_Notes.My.Resources.StringResources.frm_AcercaDe_TEXTO_VERSIÓN_DE_EVALUACIÓN, acerca.lblRegistradoPor.Text)
            Assert.Equal("", acerca.GroupBox1.Text)
            ' Abierto returns the address the handler asked to open; each link handler is raised
            ' with an empty link argument, so the address must come from the form, not from the
            ' event.
            Assert.Equal("mailto:support@vendor.example", Abierto(Sub() Raise(acerca, "lblSoporte_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))))
            Assert.Equal("http://vendor.example/software", Abierto(Sub() Raise(acerca, "lblPaginaWeb_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))))
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub LinksOpenThroughTheDesktopHandler()
        ' The data folder is emptied first so the note created below starts from a clean state.
        EmptyDataFolder()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            ' Each help-menu item is expected to hand its own fixed address to the opener.
            Assert.Equal("http://software-vendor.example/software", Abierto(Sub() principal.VisitarValtaFenToolStripMenuItem.PerformClick()))
            Assert.Equal("http://software-vendor.example/software/etodo-notes", Abierto(Sub() principal.ComprarOnlineToolStripMenuItem.PerformClick()))
            Assert.Equal("http://software-vendor.example/contacto", Abierto(Sub() principal.FormularioDeContactoToolStripMenuItem.PerformClick()))
            Assert.Equal("mailto:contacto@software-vendor.example", Abierto(Sub() principal.CorreoDeContactoToolStripMenuItem.PerformClick()))
            Assert.Equal("http://software-vendor.example/software/etodo-notes-faqs", Abierto(Sub() principal.PreguntasFrecuentesToolStripMenuItem.PerformClick()))
            Dim nota As frm_Nota = NuevaNota(principal)
            ' A full URL from the note text, fragment included, is opened unchanged.
            Assert.Equal("http://example.org/a#b", Abierto(Sub() Raise(nota, "RichTextBox1_LinkClicked", New LinkClickedEventArgs("http://example.org/a#b"))))
            ' A www name is a web address; a missing file is not opened.
            Assert.Equal("http://www.example.com/b", Abierto(Sub() Raise(nota, "RichTextBox1_LinkClicked", New LinkClickedEventArgs("www.example.com/b"))))
            ' A bare name that is no existing file brings up one message, answered OK and naming
            ' the file, instead of opening anything.
            Dim shown = Answering(DialogResult.OK, Sub() Raise(nota, "RichTextBox1_LinkClicked", New LinkClickedEventArgs("no-existe.txt")))
            Assert.Single(shown)
            Assert.Contains("no-existe.txt", shown(0))
        Finally
            CerrarPrincipal()
        End Try
    End Sub

End Class
