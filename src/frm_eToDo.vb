' Hosts the notes as MDI child windows inside a main window that mostly stays hidden in the
' notification area. Load applies saved settings and the licence state, then rebuilds one note per
' .ont file in the data folder: the .ont file gives the rich text, a sibling .xml file gives
' position, colours and alarm fields, and a -attach.xml file gives the attachment buttons.
' Visibility is shared state: Resize hides the window to the tray on minimize, and a 250 ms timer
' shows or hides it as the cursor enters or leaves the tray icon's area unless DejarFormVisible
' pins it open. RepintarFondo applies the chosen background whenever the window is activated or
' resized.
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports Microsoft.Win32.Registry
Imports System.Drawing.Drawing2D

Public Class frm_eToDo

    Dim Cargando As Boolean = True
    ''' <summary>
    ''' Per-user data folder, ending in a backslash because every note file path is built by
    ''' appending a file name directly to it.
    ''' </summary>
    Dim RutaDatos As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\eToDo\"
    ''' <summary>
    ''' Each distinct screen point where the cursor was seen over the tray icon; their bounding box
    ''' stands in for the icon's area, which the icon itself does not report.
    ''' </summary>
    Dim TrayIconPoints As New List(Of Point)
    Dim OverTrayTimer As New Timer
    ''' <summary>
    ''' When True, the hover timer leaves the window alone. Tray clicks, form clicks and hovering
    ''' the MDI client set it; minimizing through Resize clears it.
    ''' </summary>
    Dim DejarFormVisible As Boolean
    ''' <summary>
    ''' The form's MDI client area, found in Load by trying each control.
    ''' </summary>
    Public ctlMDI As MdiClient

#Region "Mover form"
    Private Declare Function CreateMutex Lib "kernel32" _
    Alias "CreateMutexA" (ByVal lpMutexAttributes As Long, _
    ByVal bInitialOwner As Long, ByVal lpName As String) As Long

    ''' <summary>
    ''' ReleaseCapture followed by WM_SYSCOMMAND with SC_DRAGMOVE hands the drag to the system's own
    ''' move loop, so the window follows the mouse while the button is held.
    ''' </summary>
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    Private Declare Sub SendMessage Lib "user32.DLL" ( _
    ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
    ByVal wParam As Integer, ByVal lParam As Integer)
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_DRAGMOVE As Integer = &HF012
    Private Const SC_SIZE As Integer = &HF000
    Private Const SC_MOVE As Integer = &HF010
#End Region

    ''' <summary>
    ''' Repainting on activation picks up a background chosen elsewhere, such as in the modal
    ''' settings dialog, once this window becomes active again.
    ''' </summary>
    Private Sub frm_eToDo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RepintarFondo()
    End Sub

    ''' <summary>
    ''' A click on the form's own surface pins it, so the hover timer no longer hides it when the
    ''' cursor leaves the tray.
    ''' </summary>
    Private Sub frm_eToDo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        DejarFormVisible = True
    End Sub

    Private Sub frm_eToDo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        NotifyIcon1.Visible = False
        ' A minimized window reports minimized geometry, so size and position are stored only from
        ' the normal state.
        If Me.WindowState <> FormWindowState.Minimized Then
            My.Settings.TamañoPantalla = Me.Size
            My.Settings.PosicionPantalla = Me.Location
            My.Settings.Save()
        End If
    End Sub

    Private Sub frm_eToDo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window stays hidden and fully transparent while notes are created and positioned;
        ' opacity is restored from settings at the end of Load.
        Me.Visible = False
        Me.Hide()
        Me.Opacity = 0
        CreateMutex(0, 0, "eToDoNotesMutex")
        NotifyIcon1.BalloonTipText = "eToDo Notes"
        NotifyIcon1.Text = "eToDo Notes"
        NotifyIcon1.Visible = False
        'Establecer el idioma por defecto
        clsFunciones.CambiarIdioma(My.Settings.UltimoIdioma)

        'Comprobación de licencia start
        Dim Proteccion As New clsProteccion
        Dim ComprobacionLicencia As New clsProteccion.Resultado
        ComprobacionLicencia = Proteccion.ComprobarEstado

        ' An unregistered copy shows the evaluation dialog modally with the days and message from
        ' the check. A registered one names the registrant in the tooltip and disables both pairs
        ' of buy and register menu items.
        If AplicacionRegistrada = False Then
            frm_Evaluacion.DiasRestantes = ComprobacionLicencia.DiasRestantes
            frm_Evaluacion.Mensaje = ComprobacionLicencia.Mensaje
            frm_Evaluacion.ShowDialog()
            NotifyIcon1.Text = "eToDo Notes - " & My.Resources.StringResources.frm_eToDo_TEXTO_Versión_de_prueba
        Else
            Try
                ' NotifyIcon.Text throws when longer than 63 characters, so the registrant text is
                ' cut to that length.
                NotifyIcon1.Text = Strings.Left("eToDo Notes - " & My.Resources.StringResources.frm_eToDo_TEXTO_Registrado_a & " " & AplicacionRegistradaNombre, 63)
                ComprarOnlineToolStripMenuItem1.Enabled = False
                RegistrarToolStripMenuItem1.Enabled = False
                ComprarOnlineToolStripMenuItem.Enabled = False
                RegistrarToolStripMenuItem.Enabled = False
            Catch ex As Exception

            End Try
        End If
        Me.Icon = My.Resources.eToDo
        Me.Visible = False
        Me.Hide()
        Me.WindowState = FormWindowState.Minimized
        NotifyIcon1.Visible = True

        ' Size(0,0) means no layout has been saved yet. With a 1920x1040 working area the window
        ' becomes 220 wide and 1020 high at (1700,20), reaching the bottom of the working area.
        If My.Settings.TamañoPantalla = New Size(0, 0) Then
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 20
            Me.Width = 220
            Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - 220, 20)
        Else
            Me.Size = My.Settings.TamañoPantalla
            Me.Location = My.Settings.PosicionPantalla
        End If

        Dim Ctl As Control
        For Each Ctl In Me.Controls
            Try
                ' Any control that is not an MdiClient throws InvalidCastException here and is
                ' skipped. If more than one matched, the last would remain in ctlMDI.
                ctlMDI = CType(Ctl, MdiClient)
                ctlMDI.BackColor = My.Settings.ColorFondoPanelNotas
                AddHandler ctlMDI.MouseHover, AddressOf DejarFormVisibleMouseHover
            Catch ex As InvalidCastException
            End Try
        Next

        ToolStrip1.BackColor = My.Settings.ColorFondoToolbarPral
        Panel1.BackColor = My.Settings.ColorFondoToolbarPral

        If My.Settings.IniciarConWin = True Then
            Dim localkey As Microsoft.Win32.RegistryKey
            ' Writes a value under the current user's Run key, named after the product and
            ' pointing at this executable. Nothing here removes it when the setting is off.
            localkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            localkey.SetValue(Application.ProductName, Application.ExecutablePath)
            localkey.Close()
        End If

        'Comprobar que existe el directorio donde se guardarán las notas
        If System.IO.Directory.Exists(RutaDatos) = False Then
            Try
                System.IO.Directory.CreateDirectory(RutaDatos)
            Catch ex As Exception
                ' Without the data folder nothing can be loaded or saved, so the tray icon is
                ' hidden and End stops the process at once.
                MsgBox(My.Resources.StringResources.frm_eToDo_TEXTO_No_se_puede_acceder_a_la_ruta & vbNewLine & My.Resources.StringResources.frm_eToDo_TEXTO_El_programa_no_puede, MsgBoxStyle.Critical)
                NotifyIcon1.Visible = False
                End
            End Try
        End If

        'Comprobar directorios configuración
        Dim DI As New System.IO.DirectoryInfo(RutaDatos)
        Dim ArchivosNotas() As System.IO.FileInfo
        Dim archivonota As System.IO.FileInfo
        ' A note's id is its file name without extension, e.g. "3.ont" gives Tag "3", and that id
        ' locates "3.xml" and "3-attach.xml".
        ArchivosNotas = DI.GetFiles("*.ont")

        For Each archivonota In ArchivosNotas
            Dim NotaActual As New frm_Nota
            NotaActual.Tag = Replace(archivonota.Name, archivonota.Extension, "")
            ' Loaded notes open in view mode with the editing toolbars hidden; new notes open in
            ' edit mode.
            NotaActual.ToolStripTiposLetras.Visible = False
            NotaActual.ToolStripAceptar.Visible = False
            Try
                NotaActual.RichTextBox1.LoadFile(archivonota.FullName)
            Catch ex As Exception
                MsgBox(ex.Message & vbNewLine & archivonota.FullName)
                ' An unreadable .ont file is reported and deleted, but the note window is still
                ' created and shown.
                archivonota.Delete()
            End Try
            ' MdiParent is set before Show so the note opens inside this form's client area.
            NotaActual.MdiParent = Me
            NotaActual.Show()
            'Establecer las propiedades de la nota
            Dim objStreamReader As System.Xml.XmlTextReader = Nothing
            Try
                objStreamReader = New System.Xml.XmlTextReader(RutaDatos & Replace(archivonota.Name, archivonota.Extension, "") & ".xml")
                ' Clearing the resolver stops the reader from fetching external DTDs or entities
                ' named in the file.
                objStreamReader.XmlResolver = Nothing
                Dim x As New XmlSerializer(GetType(PropiedadesNota))
                Dim PropiedadesNota As PropiedadesNota
                ' If the properties file is missing or malformed, the exception is swallowed and
                ' the note keeps its designer defaults; Finally still closes the reader.
                PropiedadesNota = CType(x.Deserialize(objStreamReader), PropiedadesNota)
                NotaActual.StartPosition = FormStartPosition.Manual
                NotaActual.Location = New Point(PropiedadesNota.PosX, PropiedadesNota.PosY)
                NotaActual.Height = PropiedadesNota.Alto
                NotaActual.Width = PropiedadesNota.Ancho
                ' Placing the splitter at the container's full height leaves the lower panel with
                ' no room.
                NotaActual.SplitContainer1.SplitterDistance = NotaActual.SplitContainer1.Height
                ' Colours are stored as ARGB integers and rebuilt with Color.FromArgb.
                NotaActual.RichTextBox1.BackColor = Color.FromArgb(PropiedadesNota.ColorFondoNota)
                NotaActual.ToolStripTiposLetras.BackColor = Color.FromArgb(PropiedadesNota.ColorMargenNota)
                NotaActual.ToolStripAceptar.BackColor = Color.FromArgb(PropiedadesNota.ColorMargenNota)
                NotaActual.BackColor = Color.FromArgb(PropiedadesNota.ColorMargenNota)

                ' Alarm settings are copied one by one, so a field added to PropiedadesNota must
                ' also be copied here to survive a restart.
                NotaActual.Alarma_Activa = PropiedadesNota.Alarma_Activa
                NotaActual.Alarma_Sonido = PropiedadesNota.Alarma_Sonido
                NotaActual.Alarma_Arch_Sonido = PropiedadesNota.Alarma_Arch_Sonido
                NotaActual.Alarma_Sonido_Repetir = PropiedadesNota.Alarma_Sonido_Repetir
                NotaActual.Alarma_Ejecutar = PropiedadesNota.Alarma_Ejecutar
                NotaActual.Alarma_Arch_Ejecutar = PropiedadesNota.Alarma_Arch_Ejecutar
                NotaActual.Alarma_UnaVez = PropiedadesNota.Alarma_UnaVez
                NotaActual.Alarma_Diaria = PropiedadesNota.Alarma_Diaria
                NotaActual.Alarma_Mensual = PropiedadesNota.Alarma_Mensual
                NotaActual.Alarma_Anual = PropiedadesNota.Alarma_Anual
                NotaActual.Alarma_Lunes = PropiedadesNota.Alarma_Lunes
                NotaActual.Alarma_Martes = PropiedadesNota.Alarma_Martes
                NotaActual.Alarma_Miercoles = PropiedadesNota.Alarma_Miercoles
                NotaActual.Alarma_Jueves = PropiedadesNota.Alarma_Jueves
                NotaActual.Alarma_Viernes = PropiedadesNota.Alarma_Viernes
                NotaActual.Alarma_Sabado = PropiedadesNota.Alarma_Sabado
                NotaActual.Alarma_Domingo = PropiedadesNota.Alarma_Domingo
                NotaActual.Alarma_Opacidad = PropiedadesNota.Alarma_Opacidad
                NotaActual.FechaHora = PropiedadesNota.FechaHora

            Catch ex As Exception
            Finally
                If objStreamReader IsNot Nothing Then objStreamReader.Close()
            End Try


            'Ficheros adjuntos

            '---- Attachments
            Dim docDocument As New Xml.XmlDocument
            docDocument.XmlResolver = Nothing

            Try
                ' A missing attachment file leaves the document empty, so the SelectNodes call
                ' below finds nothing and no buttons are added.
                docDocument.Load(RutaDatos & CStr(NotaActual.Tag) & "-attach.xml")
            Catch ex As Exception

            End Try

            Dim xnlAttachments As Xml.XmlNodeList = docDocument.SelectNodes("/Attachments/Attach")
            Dim nodAttach As Xml.XmlNode

            For Each nodAttach In xnlAttachments
                ' The first child of each Attach element carries the text passed to
                ' NuevoBotonAttach.
                NotaActual.NuevoBotonAttach(nodAttach.ChildNodes.Item(0).InnerText)
            Next
        Next

        ' The hover timer starts only after all notes are loaded and polls every 250 ms.
        AddHandler OverTrayTimer.Tick, AddressOf OverTrayTimer_Tick
        With OverTrayTimer
            .Interval = 250
            .Enabled = True
        End With

        ' ShowBalloonTip throws on empty text, which is why every balloon call is also gated by
        ' MostrarGloboAreaSistema.
        If My.Settings.MostrarGloboAreaSistema = False Then
            'Deshabilitar el globo
            NotifyIcon1.BalloonTipText = ""
        End If

        ' Mostrar ventana ayuda para Win7
        If My.Settings.NoMostrarAyudaWin7 = False Then
            frm_Ayuda_SysTray.ShowDialog()
        End If

        ' Opacity is stored as a percentage: 85 becomes 0.85.
        Me.Opacity = My.Settings.Opacidad / 100
        Me.TopMost = My.Settings.Topmost
    End Sub

    Private Sub DejarFormVisibleMouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        DejarFormVisible = True
    End Sub

    Private Sub RepintarFondo()
        ' A minimized window has an empty client area, so there is nothing to draw.
        If Me.ClientSize.Height = 0 Or Me.ClientSize.Width = 0 Then
            Exit Sub
        End If

        'Si no se establece ftm como nulo el background pierde calidad al cambiar layout por código
        Dim Imagen As Bitmap = Nothing
        ' Indexes 1 to 5 map to backgrounds 1 to 5, 6 to 13 map to 10 to 17, 14 and 15 map to 20
        ' and 21, and 16 uses a user file. Any other value leaves Imagen as Nothing and clears the
        ' background.
        Select Case My.Settings.IndiceImagenFondoPral
            Case 0
                Me.BackgroundImage = Nothing
            Case 1
                Imagen = New Bitmap(My.Resources.interno_fondo1)
            Case 2
                Imagen = New Bitmap(My.Resources.interno_fondo2)
            Case 3
                Imagen = New Bitmap(My.Resources.interno_fondo3)
            Case 4
                Imagen = New Bitmap(My.Resources.interno_fondo4)
            Case 5
                Imagen = New Bitmap(My.Resources.interno_fondo5)
            Case 6
                Imagen = New Bitmap(My.Resources.interno_fondo10)
            Case 7
                Imagen = New Bitmap(My.Resources.interno_fondo11)
            Case 8
                Imagen = New Bitmap(My.Resources.interno_fondo12)
            Case 9
                Imagen = New Bitmap(My.Resources.interno_fondo13)
            Case 10
                Imagen = New Bitmap(My.Resources.interno_fondo14)
            Case 11
                Imagen = New Bitmap(My.Resources.interno_fondo15)
            Case 12
                Imagen = New Bitmap(My.Resources.interno_fondo16)
            Case 13
                Imagen = New Bitmap(My.Resources.interno_fondo17)
            Case 14
                Imagen = New Bitmap(My.Resources.interno_fondo20)
            Case 15
                Imagen = New Bitmap(My.Resources.interno_fondo21)
            Case 16
                If My.Settings.ImagenFondoPanelNotas <> "" Then
                    Try
                        Imagen = Image.FromFile(My.Settings.ImagenFondoPanelNotas)
                    Catch ex As Exception
                        MsgBox(My.Resources.StringResources.frm_eToDo_TEXTO_La_imagen_de_fondo_ya_no_existe, MsgBoxStyle.Exclamation)
                        ' The stored path is cleared and saved so the missing file is not reported
                        ' again on every repaint.
                        My.Settings.ImagenFondoPanelNotas = ""
                        My.Settings.Save()
                    End Try
                End If
        End Select

        ' The image shown until now is this form's own copy: it is released as the new one replaces it.
        If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
        Me.BackgroundImage = Imagen
        Me.BackgroundImageLayout = My.Settings.ImagenFondoPanelNotasLayout
    End Sub

    Private Sub moverForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_SYSCOMMAND, SC_DRAGMOVE, 0)
    End Sub

    ''' <summary>
    ''' Dragging the toolbar with the left button moves the whole window.
    ''' </summary>
    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
        End If
    End Sub

    Private Sub ToolStripButtonCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCerrar.Click
        ' Geometry is saved before either branch, so it is kept even when the window is only
        ' minimized.
        My.Settings.TamañoPantalla = Me.Size
        My.Settings.PosicionPantalla = Me.Location
        My.Settings.Save()

        ' Minimizing triggers Resize, which hides the window to the tray; where minimizing in code
        ' raises no Resize (Mono), it is run here.
        If My.Settings.MinimizarAlCerrar Then
            Me.WindowState = FormWindowState.Minimized
            If Me.Visible Then frm_eToDo_Resize(Me, EventArgs.Empty)
        Else
            ' Close runs FormClosing, which saves settings again; End then stops the process,
            ' including any open dialogs.
            Me.Close()
            End
        End If
    End Sub

    Private Sub ToolStripButtonNuevaNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNuevaNota.Click

        'Obtengo el id disponible
        Dim FormUtilizado(Me.MdiChildren.Length - 1) As Integer
        Dim Frm As Form
        Dim Cont2 As Integer = 0
        For Each Frm In Me.MdiChildren
            Try
                FormUtilizado(Cont2) = CType(Frm.Tag, Integer)
            Catch ex As Exception
                FormUtilizado(Cont2) = 0
            End Try
            Cont2 += 1
        Next
        Array.Sort(FormUtilizado)

        Cont2 = 0
        If FormUtilizado.Length > 0 Then
            ' The new id is the first gap in the sorted ids: [1,2,4] stops at 3, [1,2,3] has no
            ' gap and gives 4, and no notes gives 1.
            For cont As Integer = 1 To FormUtilizado.Length
                If cont <> FormUtilizado(cont - 1) Then
                    Cont2 = cont
                    Exit For
                End If
            Next
            If Cont2 = 0 Then
                Cont2 = FormUtilizado.Length + 1
            End If
        Else
            Cont2 = 1
        End If

        Dim Nota As New frm_Nota
        Nota.Tag = Cont2
        Nota.MdiParent = Me
        Nota.Show()
        ' New notes start at the client area's top-left corner, with colours and font taken from
        ' the default-note settings.
        Nota.Location = New Point(0, 0)

        Nota.RichTextBox1.BackColor = My.Settings.ColorFondoNota
        Nota.BackColor = My.Settings.ColorMargenNota
        Nota.ToolStripTiposLetras.BackColor = My.Settings.ColorMargenNota
        Nota.ToolStripAceptar.BackColor = My.Settings.ColorMargenNota

        Nota.RichTextBox1.Font = My.Settings.FuenteNota
        Nota.RichTextBox1.ForeColor = My.Settings.ColorLetraNota
        Nota.ToolStripTiposLetras.Visible = True
        Nota.ToolStripAceptar.Visible = True
        Nota.EnEdicion = True

        Nota.Size = My.Settings.TamañoNota
        ' The two edit toolbars are shown on a new note, so their heights are added to the
        ' configured note size.
        Nota.Height += Nota.ToolStripTiposLetras.Height + Nota.ToolStripAceptar.Height
        ' As for a loaded note, the empty attachment row is hidden at the note's size.
        Nota.SplitContainer1.SplitterDistance = Nota.SplitContainer1.Height

        Nota.RichTextBox1.ReadOnly = False
        Nota.RichTextBox1.TabStop = True
        Nota.RichTextBox1.Focus()
    End Sub

    Private Sub ToolStripButtonConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonConfiguracion.Click
        frm_config.Owner = Me
        frm_config.StartPosition = FormStartPosition.CenterScreen
        frm_config.ShowDialog(Me)
    End Sub

    Private Sub frm_eToDo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Minimizing by any route hides the window to the tray and unpins it, so the hover timer
        ' controls it again.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = False
            NotifyIcon1.Visible = True
            If My.Settings.MostrarGloboAreaSistema Then
                NotifyIcon1.ShowBalloonTip(1000)
            End If
            DejarFormVisible = False
        Else
            ' Any other size change repaints the background so the image layout matches the new
            ' client area.
            RepintarFondo()
        End If
    End Sub

    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        Me.WindowState = FormWindowState.Normal
        Me.Show()
        DejarFormVisible = True
    End Sub

    Private Sub NotifyIcon1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseMove
        ' The tray icon does not report its own bounds, so the cursor's screen position at each
        ' mouse move is recorded instead.
        Dim Punto As New Point(MousePosition.X, MousePosition.Y)
        If TrayIconPoints.Contains(Punto) = False Then
            TrayIconPoints.Add(Punto)
        End If
    End Sub

    Private Function GetTrayIconRectangle() As Rectangle
        ' With no points recorded, the rectangle has a negative size of -20000 and contains
        ' nothing. The right and bottom edges are exclusive, so points (1800,1050) and (1815,1062)
        ' give x 1800 to 1814 and y 1050 to 1061.
        Dim MinPoint As New Point(10000, 10000)
        Dim MaxPoint As New Point(-10000, -10000)

        For Each Point As Point In TrayIconPoints
            If Point.X < MinPoint.X Then MinPoint.X = Point.X
            If Point.Y < MinPoint.Y Then MinPoint.Y = Point.Y
            If Point.X > MaxPoint.X Then MaxPoint.X = Point.X
            If Point.Y > MaxPoint.Y Then MaxPoint.Y = Point.Y
        Next

        Return New Rectangle(MinPoint, New Size(MaxPoint.X - MinPoint.X, MaxPoint.Y - MinPoint.Y))
    End Function

    Private Sub OverTrayTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A pinned window is never shown or hidden by the timer.
        If DejarFormVisible Then Exit Sub
        If GetTrayIconRectangle().Contains(MousePosition) Then
            If Me.WindowState = FormWindowState.Minimized Then
                ' A window opened by hover is not pinned, so once the cursor leaves the icon area
                ' the next branch hides it again on a later tick.
                If My.Settings.MostarAlPasarRaton Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Show()
                End If
            End If
        Else
            ' Only the Normal state is hidden, so a maximized window stays as it is.
            If Me.WindowState = FormWindowState.Normal Then
                WindowState = FormWindowState.Minimized
                Me.Visible = False
                NotifyIcon1.Visible = True
                If My.Settings.MostrarGloboAreaSistema Then
                    Try
                        NotifyIcon1.ShowBalloonTip(1000)
                    Catch ex As Exception

                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub CerrarEToDoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CerrarEToDoToolStripMenuItem.Click
        ' Goes through FormClosing, which saves the layout unless the window is minimized.
        Me.Close()
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        frm_AcercaDe.ShowDialog()
    End Sub

    Private Sub SitioWebDeValtaFenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SitioWebDeValtaFenToolStripMenuItem.Click
        ' Process.Start hands web and mail addresses to the system's default handler.
        Process.Start("http://software-vendor.example/software")
    End Sub

    Private Sub FormularioDeContactoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormularioDeContactoToolStripMenuItem.Click
        Process.Start("http://software-vendor.example/contacto")
    End Sub

    Private Sub CorreoDeContactoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CorreoDeContactoToolStripMenuItem.Click
        Process.Start("mailto:contacto@software-vendor.example")
    End Sub

    Private Sub ComprarOnlineToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComprarOnlineToolStripMenuItem.Click
        Process.Start("http://software-vendor.example/software/etodo-notes")
    End Sub

    Private Sub RegistrarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegistrarToolStripMenuItem.Click
        ' Opens the registration dialog modally.
        frm_Activar.ShowDialog()
    End Sub

    Private Sub ConfigurarOpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarOpcionesToolStripMenuItem.Click
        frm_config.Owner = Me
        frm_config.StartPosition = FormStartPosition.CenterScreen
        frm_config.ShowDialog(Me)
    End Sub

    Private Sub OcultarNotasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OcultarNotasToolStripMenuItem.Click
        ' Same hiding path as the close button when MinimizarAlCerrar is on.
        Me.WindowState = FormWindowState.Minimized
        If Me.Visible Then frm_eToDo_Resize(Me, EventArgs.Empty)
    End Sub

    Private Sub ContactarConNosotrosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContactarConNosotrosToolStripMenuItem.Click
        Process.Start("mailto:contacto@software-vendor.example")
    End Sub

    Private Sub ComprarOnlineToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComprarOnlineToolStripMenuItem1.Click
        Process.Start("http://software-vendor.example/software/etodo-notes")
    End Sub

    Private Sub VisitarValtaFenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VisitarValtaFenToolStripMenuItem.Click
        Process.Start("http://software-vendor.example/software")
    End Sub

    Private Sub AcercaDeETodoNotesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcercaDeETodoNotesToolStripMenuItem.Click
        frm_AcercaDe.ShowDialog()
    End Sub

    Private Sub FormularioDeContactoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormularioDeContactoToolStripMenuItem1.Click
        Process.Start("http://software-vendor.example/contacto")
    End Sub

    Private Sub RegistrarToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegistrarToolStripMenuItem1.Click
        frm_Activar.ShowDialog()
    End Sub

    Private Sub RestablecerTamañoYPosiciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestablecerTamañoYPosiciónToolStripMenuItem.Click
        ' Resets the window to 230 wide and the working-area height minus 20 against the right
        ' edge, then saves at once. A 1920x1040 working area gives 230x1020 at (1690,20).
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 20
        Me.Width = 230
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - 230, 20)
        My.Settings.TamañoPantalla = Me.Size
        My.Settings.PosicionPantalla = Me.Location
        My.Settings.Save()
    End Sub

    Private Sub MostrarAyudaParaWindows7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MostrarAyudaParaWindows7ToolStripMenuItem.Click
        ' Shows the help dialog regardless of NoMostrarAyudaWin7.
        frm_Ayuda_SysTray.ShowDialog()
    End Sub

    Private Sub PreguntasFrecuentesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreguntasFrecuentesToolStripMenuItem.Click
        Process.Start("http://software-vendor.example/software/etodo-notes-faqs")
    End Sub
End Class
