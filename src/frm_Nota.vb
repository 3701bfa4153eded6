Imports System.Xml.Serialization
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.IO

Public Class frm_Nota

#Region "Propiedades Nota"
    Public EnEdicion As Boolean 'Si la nota está en fase de edición
    Public BorrandoNota As Boolean 'Si se está borrando la nota
    Private EliminarBoton As String 'Se utiliza para el evento de eliminar el botón de attach
    Private MinutoAlarma As Date 'Último minuto en que tmrAlarma ha revisado las alarmas
    'Declaraciones usadas por las Alarmas
    Public Alarma_Activa As Boolean
    Public Alarma_Sonido As Boolean
    Public Alarma_Arch_Sonido As String
    Public Alarma_Sonido_Repetir As Boolean
    Public Alarma_Ejecutar As Boolean
    Public Alarma_Arch_Ejecutar As String
    Public Alarma_UnaVez As Boolean
    Public Alarma_Diaria As Boolean
    Public Alarma_Mensual As Boolean
    Public Alarma_Anual As Boolean
    Public Alarma_Lunes As Boolean
    Public Alarma_Martes As Boolean
    Public Alarma_Miercoles As Boolean
    Public Alarma_Jueves As Boolean
    Public Alarma_Viernes As Boolean
    Public Alarma_Sabado As Boolean
    Public Alarma_Domingo As Boolean
    Public Alarma_Opacidad As Integer
    Public FechaHora As Date
    Public AlarmaDisparada As Boolean

#End Region

#Region "Redimensionado"
    ''' <summary>
    ''' Width in pixels of the band along each edge where a press starts a resize instead of a move.
    ''' </summary>
    Private Const BorderWidth As Integer = 6
    Public Enum ResizeDirection
        None
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
    End Enum
    Private _resizeDir As ResizeDirection = ResizeDirection.None
    ''' <summary>
    ''' Setting the direction also sets the cursor, so the mouse-move handlers only need to choose
    ''' the direction.
    ''' </summary>
    Public Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value
            Select Case (value)
                Case ResizeDirection.Left
                    Cursor = Cursors.SizeWE
                Case ResizeDirection.Right
                    Cursor = Cursors.SizeWE
                Case ResizeDirection.Top
                    Cursor = Cursors.SizeNS
                Case ResizeDirection.Bottom
                    Cursor = Cursors.SizeNS
                Case ResizeDirection.BottomLeft
                    Cursor = Cursors.SizeNESW
                Case ResizeDirection.TopRight
                    Cursor = Cursors.SizeNESW
                Case ResizeDirection.BottomRight
                    Cursor = Cursors.SizeNWSE
                Case ResizeDirection.TopLeft
                    Cursor = Cursors.SizeNWSE
                Case Else
                    Cursor = Cursors.Default
            End Select
        End Set
    End Property

    'SC_DRAGMOVE - WM_SYSCOMMAND are classic Windows
    ' calls to drag title bar.
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTBORDER As Integer = 18
    Const HTBOTTOM As Integer = 15
    Const HTBOTTOMLEFT As Integer = 16
    Const HTBOTTOMRIGHT As Integer = 17
    Const HTCAPTION As Integer = 2
    Const HTLEFT As Integer = 10
    Const HTRIGHT As Integer = 11
    Const HTTOP As Integer = 12
    Const HTTOPLEFT As Integer = 13
    Const HTTOPRIGHT As Integer = 14
    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_DRAGMOVE As Integer = &HF012
    Const SC_SIZE As Integer = &HF000
    Const SC_MOVE As Integer = &HF010

    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        ' -1 stands for no edge, so ResizeDirection.None sends no message.
        Dim wParam As Integer = -1


        ' Detect the appropriate hit location.
        Select Case (direction)
            Case ResizeDirection.Left
                wParam = HTLEFT ' 10
            Case ResizeDirection.TopLeft
                wParam = HTTOPLEFT ' 13
            Case ResizeDirection.Top
                wParam = HTTOP ' 12
            Case ResizeDirection.TopRight
                wParam = HTTOPRIGHT ' 14
            Case ResizeDirection.Right
                wParam = HTRIGHT ' 11
            Case ResizeDirection.BottomRight
                wParam = HTBOTTOMRIGHT ' 17
            Case ResizeDirection.Bottom
                wParam = HTBOTTOM ' 15
            Case ResizeDirection.BottomLeft
                wParam = HTBOTTOMLEFT ' 16
        End Select


        If wParam <> -1 Then
            ' The control under the mouse holds the mouse capture after the button press. Release
            ' it first, or Windows will not start the border drag.
            ReleaseCapture()
            ' SendMessage waits for the message to be handled. WM_NCLBUTTONDOWN with a border
            ' hit-test code makes Windows run its own resize loop until the button is released, so
            ' the call returns only after the resize has finished.
            SendMessage(Handle, WM_NCLBUTTONDOWN, wParam, 0)
        End If
    End Sub
    <DllImport("user32.DLL", EntryPoint:="ReleaseCapture")> _
    Private Shared Sub ReleaseCapture()
    End Sub
    <DllImport("user32.DLL", EntryPoint:="SendMessage")> _
    Private Shared Sub SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32)
    End Sub
#End Region

    Private Sub frmNota_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Habilita la propiedad AllowDrop: Drag & Drop (arrastrar-soltar)
        RichTextBox1.AllowDrop = True

        'Fija el tamaño mínimo del panel 2
        SplitContainer1.Panel2MinSize = 0

        'Ajusta el tamaño del SplitContainer si el Panel2 no tiene controles
        If SplitContainer1.Panel2.Controls.Count = 0 Then
            ' With Panel2MinSize at 0, moving the splitter to the full height hides the attach
            ' area when there are no attachments.
            SplitContainer1.SplitterDistance = SplitContainer1.Height
        Else
            ReorganizarAttach()
        End If

        'Cambia el cursor en el panel2
        SplitContainer1.Panel2.Cursor = Cursors.Arrow

        'Inserta el Icono en la Nota
        Me.Icon = My.Resources.eToDo

        'Asigna propiedades iniciales de la Nota (Color Fondo, Colo Margen, Posición, Ancho, Alto, etc)
        RichTextBox1.ReadOnly = True
        ' A note starts in selection mode: read-only, dragging moves it, and a double-click
        ' switches to editing.
        RichTextBox1.TabStop = False

        'Inserta el renderer en los toolstrip
        ToolStripBorrarNota.Renderer = New CustomRenderer()
        ToolStripTiposLetras.Renderer = New CustomRenderer()
        ToolStripAceptar.Renderer = New CustomRenderer()

        'Inserta los tooltips en castellano
        'ToolStripTiposLetras
        ToolStripButtonNegrita.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonNegrita_ToolTip
        ToolStripButtonCursiva.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonCursiva_ToolTip
        ToolStripButtonSubrayado.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonSubrayado_ToolTip
        ToolStripButtonTachado.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonTachado_ToolTip
        'Fuente
        ToolStripSplitButtonFuente.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripSplitButtonFuente_ToolTip
        ToolStripMenuItemTipoFuente.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemTipoFuente_Text
        ToolStripMenuItemColorLetra.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemColorLetra_Text
        ToolStripMenuItemColorFondo.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemColorFondo_Text
        ToolStripMenuItemColorMargen.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemColorMargen_Text
        'Párrafo
        ToolStripSplitButtonParrafo.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripSplitButtonParrafo_ToolTip
        ToolStripMenuItemAlinearIzquierda.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemAlinearIzquierda_Text
        ToolStripMenuItemCentrar.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemCentrar_Text
        ToolStripMenuItemListaViñetas.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemListaViñetas_Text

        ToolStripButtonInsertarImagen.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonInsertarImagen_ToolTip
        ToolStripButtonDeshacer.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonDeshacer_ToolTip
        ToolStripButtonRehacer.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonRehacer_ToolTip
        'ToolStripBorrarNota
        ToolStripButton1BorrarNota.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButton1BorrarNota_ToolTip
        'ToolStripAceptar
        ToolStripMenuItemAlinearDerecha.Text = My.Resources.StringResources.frm_Nota_ToolStripMenuItemAlinearDerecha_Text
        ToolStripButtonAceptar.ToolTipText = My.Resources.StringResources.frm_Nota_ToolStripButtonAceptar_ToolTip

        AlarmaToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_AlarmaToolStripMenuItem_Text
        ToolStripButtonAlarma.Text = My.Resources.StringResources.frm_Nota_ToolStripButtonAlarma_Text
        EliminarToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_EliminarToolStripMenuItem_Text
        CortarToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_CortarToolStripMenuItem_Text
        CopiarToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_CopiarToolStripMenuItem_Text
        PegarToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_PegarToolStripMenuItem_Text
        RestaurarZoomToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_RestaurarZoomToolStripMenuItem_Text
        DeshacerToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_DeshacerToolStripMenuItem_Text
        RehacerToolStripMenuItem.Text = My.Resources.StringResources.frm_Nota_RehacerToolStripMenuItem_Text

        'Inserta el tooltip del RichTextBox: Texto 
        'Si el parámetro de configuración es "Cierto", lo inserta
        If My.Settings.MostrarTextosAyuda = True Then
            ToolTip1.SetToolTip(RichTextBox1, My.Resources.StringResources.frm_Nota_RichTextBox1_ToolTip)
        Else
            'Si el parámetro de configuración es "Falso", elimina el tooltip del RichTextBox
            ToolTip1.SetToolTip(RichTextBox1, "")
        End If

        'Si la Alarma está activada muestra el icono
        ToolStripButtonAlarma.Visible = Alarma_Activa

    End Sub

    Private Sub frm_Nota_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Guarda las propiedades cuando se está cerrando e-To-Do
        'Siempre que no se esté borrando la nota
        If BorrandoNota = False Then
            GuardarPropiedadesNota()
        End If
    End Sub

    Private Sub frm_Nota_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
            ' This runs after ResizeForm has returned, so the saved size and position are the
            ' final ones, not those from the moment of the click.
            GuardarPropiedadesNota()
        End If
    End Sub

    Private Sub ToolStripAceptar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripAceptar.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
            GuardarPropiedadesNota()
        End If
    End Sub

    Private Sub ToolStripAceptar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripAceptar.MouseMove
        If (e.Location.X < BorderWidth And e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf (e.Location.X < BorderWidth And e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf (e.Location.X > Me.Width - BorderWidth And e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf (e.Location.X > Me.Width - BorderWidth And e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.TopRight
        ElseIf (e.Location.X < BorderWidth) Then
            resizeDir = ResizeDirection.Left
        ElseIf (e.Location.X > Me.Width - BorderWidth) Then
            resizeDir = ResizeDirection.Right
        ElseIf (e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.Top
        ElseIf (e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.None
        End If

    End Sub

    Private Sub frm_Nota_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If (e.Location.X < BorderWidth And e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf (e.Location.X < BorderWidth And e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf (e.Location.X > Me.Width - BorderWidth And e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf (e.Location.X > Me.Width - BorderWidth And e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.TopRight
        ElseIf (e.Location.X < BorderWidth) Then
            resizeDir = ResizeDirection.Left
        ElseIf (e.Location.X > Me.Width - BorderWidth) Then
            resizeDir = ResizeDirection.Right
        ElseIf (e.Location.Y < BorderWidth) Then
            resizeDir = ResizeDirection.Top
        ElseIf (e.Location.Y > Me.Height - BorderWidth) Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.None
        End If
    End Sub

    Private Sub moverForm()
        ReleaseCapture()
        ' WM_SYSCOMMAND with SC_DRAGMOVE starts the system move loop, as if the title bar had been
        ' dragged. The form has no caption, so this is the only way to move it.
        SendMessage(Me.Handle, WM_SYSCOMMAND, SC_DRAGMOVE, 0)
    End Sub

    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        'Arranca la aplicación del enlace web, mailto, ftp
        Try
            Process.Start(e.LinkText)
        Catch ex As Exception
            MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_ElArchivo & " " & e.LinkText & " " & My.Resources.StringResources.frm_Nota_TEXTO_NoExiste, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub RichTextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseMove

        ' In selection mode a left drag on the text moves the whole note. In edit mode the drag
        ' selects text instead.
        If Not EnEdicion Then
            Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        End If

        'Si se está en el modo de selección
        If Not EnEdicion Then
            'Y el botón izquierdo presionado: desplaza la Nota
            If e.Button = Windows.Forms.MouseButtons.Left Then
                moverForm()
                GuardarPropiedadesNota()
            End If
        End If
    End Sub

    Private Sub ToolStripBorrarNota_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripBorrarNota.MouseMove
        'El Cursor tipo "SizeAll"
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        If e.Button = Windows.Forms.MouseButtons.Left Then
            moverForm()
            GuardarPropiedadesNota()
        End If
    End Sub

    Private Sub ToolStripButtonNegrita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNegrita.Click
        Dim vFontStyle As FontStyle
        ' SelectionFont is Nothing when the selection mixes several fonts, so the button does
        ' nothing then. Only this button's style is toggled; the others stay.
        If Not (RichTextBox1.SelectionFont Is Nothing) Then
            Dim fuente As Font
            fuente = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Bold Then
                vFontStyle = fuente.Style And Not FontStyle.Bold
            Else
                vFontStyle = fuente.Style Or FontStyle.Bold
            End If
            RichTextBox1.SelectionFont = New Font(fuente.FontFamily, fuente.Size, vFontStyle)
        End If
    End Sub

    Private Sub ToolStripButtonCursiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCursiva.Click
        Dim vFontStyle As FontStyle
        If Not (RichTextBox1.SelectionFont Is Nothing) Then
            Dim fuente As Font
            fuente = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Italic Then
                vFontStyle = fuente.Style And Not FontStyle.Italic
            Else
                vFontStyle = fuente.Style Or FontStyle.Italic
            End If
            RichTextBox1.SelectionFont = New Font(fuente.FontFamily, fuente.Size, vFontStyle)
        End If
    End Sub

    Private Sub ToolStripButtonSubrayado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSubrayado.Click
        Dim vFontStyle As FontStyle
        If Not (RichTextBox1.SelectionFont Is Nothing) Then
            Dim fuente As Font
            fuente = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Underline Then
                vFontStyle = fuente.Style And Not FontStyle.Underline
            Else
                vFontStyle = fuente.Style Or FontStyle.Underline
            End If
            RichTextBox1.SelectionFont = New Font(fuente.FontFamily, fuente.Size, vFontStyle)
        End If
    End Sub

    Private Sub ToolStripButtonTachado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonTachado.Click
        Dim vFontStyle As FontStyle
        If Not (RichTextBox1.SelectionFont Is Nothing) Then
            Dim fuente As Font
            fuente = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Strikeout Then
                vFontStyle = fuente.Style And Not FontStyle.Strikeout
            Else
                vFontStyle = fuente.Style Or FontStyle.Strikeout
            End If
            RichTextBox1.SelectionFont = New Font(fuente.FontFamily, fuente.Size, vFontStyle)
        End If
    End Sub

    Private Sub ToolStripButtonDeshacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDeshacer.Click
        If RichTextBox1.CanUndo Then
            RichTextBox1.Undo()
        End If
    End Sub

    Private Sub ToolStripButtonRehacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRehacer.Click
        If RichTextBox1.CanRedo Then
            RichTextBox1.Redo()
        End If
    End Sub

    Private Sub ToolStripButtonInsertarImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonInsertarImagen.Click
        'Si se ha fijado el parámetro: Mostrar el diálogo del tamaño de la imagen
        If My.Settings.VerDialogoTamañoImagen = True Then
            frm_DialogoTamañoImagen.ShowDialog()
        End If
        'Le asigna el Título al diálogo de insertar imagen
        OpenFileDialog1.Title = My.Resources.StringResources.frm_Nota_TEXTO_Insertar_imagen
        OpenFileDialog1.DefaultExt = "jpg"
        OpenFileDialog1.Filter = My.Resources.StringResources.frm_Nota_TEXTO_Imagenes & " " & _
                            "(JPEG,GIF,BMP,PNG,ICO)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;*ico|" & _
                            My.Resources.StringResources.frm_Nota_TEXTO_Todos_los_archivos & "|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            Else
                Try
                    InsertarImagen(OpenFileDialog1.FileName)
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub InsertarImagen(ByVal RutaImagen As String)
        Try
            ' Create a bitmap of picture1.
            Dim ppicture1 As New Bitmap(RutaImagen)
            'Si el tamaño de la imagen es superior al máximo permitido
            If ppicture1.Size.Width > My.Settings.TamañoMaxImagenNota Or ppicture1.Size.Height > My.Settings.TamañoMaxImagenNota Then
                'Se adapta el tamaño de la imagen
                'Calcula el factor para ajustar el tamaño
                Dim Factor As Double
                If ppicture1.Width > ppicture1.Height Then
                    ' Factor is not rounded, so the longer side comes out at the maximum. Example:
                    ' 900x600 with a maximum of 200 gives Factor 4.5 and a result of 200x133.
                    Factor = ppicture1.Width / My.Settings.TamañoMaxImagenNota
                Else
                    Factor = ppicture1.Height / My.Settings.TamañoMaxImagenNota
                End If
                Dim Ancho As Integer = ppicture1.Width / Factor
                Dim Alto As Integer = ppicture1.Height / Factor
                Dim bmp As New Bitmap(Ancho, Alto)
                Dim g As Graphics = Graphics.FromImage(bmp)
                g.InterpolationMode = InterpolationMode.HighQualityBicubic
                g.DrawImage(ppicture1, New Rectangle(0, 0, Ancho, Alto), New Rectangle(0, 0, ppicture1.Width, ppicture1.Height), GraphicsUnit.Pixel)
                g.Dispose()
                ppicture1.Dispose()

                ' The image is pasted through the clipboard, so this replaces whatever the user
                ' had copied.
                Clipboard.SetDataObject(bmp)

            Else
                'Deja el tamaño de la imagen sin redimensionar
                Clipboard.SetDataObject(ppicture1)
            End If

            'Pega la imagen
            Dim df As DataFormats.Format = DataFormats.GetFormat(DataFormats.Bitmap)
            ' Paste only if the box accepts the Bitmap format. Otherwise nothing is inserted and
            ' no message is shown.
            If RichTextBox1.CanPaste(df) Then
                RichTextBox1.Paste(df)
            End If
            ppicture1.Dispose()
        Catch ex As Exception
            MessageBox.Show(My.Resources.StringResources.frm_Nota_TEXTO_Imposible_insertar_el_archivo, My.Resources.StringResources.frm_Nota_TEXTO_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripMenuItemColorFondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemColorFondo.Click
        ColorDialog1.Color = RichTextBox1.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ToolStripMenuItemColorMargen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemColorMargen.Click
        ColorDialog1.Color = RichTextBox1.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ToolStripTiposLetras.BackColor = ColorDialog1.Color
            ToolStripAceptar.BackColor = ColorDialog1.Color
            Me.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ToolStripMenuItemTipoFuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTipoFuente.Click
        If RichTextBox1.SelectionFont IsNot Nothing Then
            FontDialog1.Font = RichTextBox1.SelectionFont
        Else
            FontDialog1.Font = Nothing
        End If
        Me.FontDialog1.ShowApply = True
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionFont = FontDialog1.Font
        End If
    End Sub

    Private Sub ToolStripMenuItemColorLetra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemColorLetra.Click
        ColorDialog1.Color = RichTextBox1.ForeColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ToolStripMenuItemAlinearIzquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAlinearIzquierda.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub ToolStripMenuItemCentrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCentrar.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub ToolStripMenuItemAlinearDerecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAlinearDerecha.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub ToolStripMenuItemListaViñetas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemListaViñetas.Click
        If RichTextBox1.SelectionBullet = True Then
            RichTextBox1.SelectionBullet = False
        Else
            ' The bullet indent is set only when bullets are switched on.
            RichTextBox1.BulletIndent = 10
            RichTextBox1.SelectionBullet = True
        End If
    End Sub

    Private Sub ToolStripButtonAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAceptar.Click
        Dim NombreArchivo As String
        ' Tag holds the note number. It names all three files of the note: .ont for the rich text,
        ' .xml for the properties and -attach.xml for the attachments. DispararAlarma converts it
        ' with CInt, so it must be numeric.
        NombreArchivo = RutaDatos & CStr(Me.Tag) & ".ont"
        RichTextBox1.SaveFile(NombreArchivo, RichTextBoxStreamType.RichText)

        'Guarda las propiedades de la nota: Color Fondo, Color Margen, Tamaño, Posición
        GuardarPropiedadesNota()
        GuardarAttach()

        'Oculta los controles Toolstrip
        ToolStripTiposLetras.Visible = False
        ToolStripAceptar.Visible = False
        'Restaura el tamaño de la Nota en altura
        Me.Height = Me.Height - ToolStripTiposLetras.Height - ToolStripAceptar.Height
        'El modo edición se cancela quedando en modo selección
        EnEdicion = False
        RichTextBox1.ReadOnly = True
        RichTextBox1.TabStop = False

    End Sub
    Private Sub RichTextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.DoubleClick
        ' Entering edit mode happens only when the toolbar is hidden, so a second double-click
        ' does not add the toolbar height again.
        If ToolStripTiposLetras.Visible = False Then
            ToolStripTiposLetras.Visible = True
            ToolStripAceptar.Visible = True
            'Está en modo Edición
            EnEdicion = True
            'Redimensiona el alto de la Nota
            Me.Height = Me.Height + ToolStripTiposLetras.Height + ToolStripAceptar.Height
            'Activa el control del RichTextBox
            RichTextBox1.ReadOnly = False
            RichTextBox1.TabStop = True
        End If
    End Sub

    ''' <summary>
    ''' The attachment row's height, read from the splitter: Mono keeps Panel2's old height when
    ''' the splitter hides it, where Windows gives 0.
    ''' </summary>
    Private ReadOnly Property AltoAttach() As Integer
        Get
            Return Math.Max(0, SplitContainer1.Height - SplitContainer1.SplitterDistance - SplitContainer1.SplitterWidth)
        End Get
    End Property

    Private Sub GuardarPropiedadesNota()
        Dim DatNota As New PropiedadesNota
        Dim Filewrite As System.IO.StreamWriter

        'LLena los datos de la Nota para guardar
        DatNota.PosX = Me.Location.X
        DatNota.PosY = Me.Location.Y
        DatNota.Ancho = Me.Width
        '- SplitContainer1.Panel2.Height: Para corregir el alto de la Nota
        'Ahora Alto es sólo el alot de la Nota, no del attachment
        DatNota.Alto = Me.Height - AltoAttach
        ' Colors are stored as ARGB integers so that XmlSerializer writes them as plain numbers.
        DatNota.ColorFondoNota = RichTextBox1.BackColor.ToArgb
        DatNota.ColorMargenNota = Me.BackColor.ToArgb
        '- Guarda los datos de las propiedades de la Alarma
        DatNota.Alarma_Activa = Alarma_Activa
        DatNota.Alarma_Sonido = Alarma_Sonido
        DatNota.Alarma_Arch_Sonido = Alarma_Arch_Sonido
        DatNota.Alarma_Sonido_Repetir = Alarma_Sonido_Repetir
        DatNota.Alarma_Ejecutar = Alarma_Ejecutar
        DatNota.Alarma_Arch_Ejecutar = Alarma_Arch_Ejecutar
        DatNota.Alarma_UnaVez = Alarma_UnaVez
        DatNota.Alarma_Diaria = Alarma_Diaria
        DatNota.Alarma_Mensual = Alarma_Mensual
        DatNota.Alarma_Anual = Alarma_Anual
        DatNota.Alarma_Lunes = Alarma_Lunes
        DatNota.Alarma_Martes = Alarma_Martes
        DatNota.Alarma_Miercoles = Alarma_Miercoles
        DatNota.Alarma_Jueves = Alarma_Jueves
        DatNota.Alarma_Viernes = Alarma_Viernes
        DatNota.Alarma_Sabado = Alarma_Sabado
        DatNota.Alarma_Domingo = Alarma_Domingo
        DatNota.Alarma_Opacidad = Alarma_Opacidad
        DatNota.FechaHora = FechaHora

        'Graba las propiedades de la Nota
        Dim writer As XmlSerializer = New XmlSerializer(GetType(PropiedadesNota))
        'Archivo XML de propiedades de la nota
        Filewrite = New System.IO.StreamWriter(RutaDatos & CStr(Me.Tag) & ".xml")

        'Serializa DatNota en el archivo XML
        writer.Serialize(Filewrite, DatNota)

        ' Object Reference close
        Filewrite.Close()
    End Sub

    Private Sub GuardarAttach()
        'Crea el objeto XMLDocument
        Dim xmlDoc As New Xml.XmlDocument
        'Crea el nodo principal
        Dim NodoPpal As Xml.XmlNode = xmlDoc.CreateElement("Attachments")

        'Inserta el nodo raiz en el documento
        xmlDoc.AppendChild(NodoPpal)

        'Recorre todos los botones de attach para meterlos en el XML
        For Each ctl As Control In SplitContainer1.Panel2.Controls
            'Crea el item principal
            NodoPpal = xmlDoc.CreateElement("Attach")
            'La ruta del archivo attach
            NodoPpal.InnerText = CStr(ctl.Tag)

            'Se salta las copias duplicadas que haya podido meter
            Try
                'Inserta el item en el documento
                xmlDoc.DocumentElement.AppendChild(NodoPpal)
            Catch ex As Exception
                'Si algo sale mal, que no salga el typical mensaje de error
            End Try

        Next ctl

        'Graba el documento con el nombre de la nota
        xmlDoc.Save(RutaDatos & CStr(Me.Tag) & "-attach.xml")
    End Sub

    Private Sub ToolStripTiposLetras_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTiposLetras.MouseMove
        'Cursor tipo flecha
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripAceptar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStripAceptar.ItemClicked
        'Cursor tipo flecha
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton1BorrarNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1BorrarNota.Click
        'Pide confirmación: Desea borrar nota
        'Si la tecla del mouse desplaza una nota puede existir confusiones entre:
        '   Mover la nota / Pinchar en el botón borrar
        If MessageBox.Show(My.Resources.StringResources.frm_Nota_TEXTO_Desea_borrar, My.Resources.StringResources.frm_Nota_TEXTO_Eliminar_nota, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Try
                ' File.Delete does not throw when the file is missing, so a note that never saved
                ' one of its three files can still be deleted. BorrandoNota is set only after all
                ' three calls succeed.
                File.Delete(RutaDatos & CStr(Me.Tag) & ".ont")
                File.Delete(RutaDatos & CStr(Me.Tag) & ".xml")
                'Borra el documento de attach
                File.Delete(RutaDatos & CStr(Me.Tag) & "-attach.xml")
                'Con esta variable no se guardan las propiedades de la nota al cerrarse
                BorrandoNota = True
                'Cierra el frm_Nota
                Me.Close()
            Catch Ex As Exception
                MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_Error_al_borrar & " " & CStr(Me.Tag), vbCritical)
            End Try
        End If
    End Sub

    Private Sub ToolStripButton1BorrarNota_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1BorrarNota.MouseMove
        'Cursor tipo mano
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripButtonAceptar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButtonAceptar.MouseMove
        'Cursor tipo mano
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click
        ' Paste runs only when the clipboard holds text. An image on the clipboard is rejected
        ' with a message; images are added through the insert button or by dropping a file.
        If Clipboard.ContainsText Then
            RichTextBox1.Paste()
        Else
            MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_NoCopiar, vbInformation)
        End If
    End Sub

    Private Sub RichTextBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RichTextBox1.DragDrop
        'Si se han arrastrado y soltado archivos
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            'Almacena en texto el nombre del archivo o enlace web
            Dim NombreArchivo As String = CType(e.Data.GetData(DataFormats.FileDrop), System.Array).GetValue(0).ToString
            Dim Extension As String = Path.GetExtension(NombreArchivo).ToLower
            'Si la ruta contiene texto (no es vacío)
            If Extension.Length > 0 Then
                'Captura el tipo de archivo para reconocer si es una imagen
                'Si tiene extensiones de imagen
                'Mira la extensión del archivo para ver si es de imagen (jpg, jpeg, gif, bmp, png, ico, wmf)
                If Extension = ".png" Or Extension = ".jpg" Or Extension = ".bmp" Or _
                    Extension = ".ico" Or Extension = ".wmf" _
                    Or Extension = ".jpeg" Or Extension = ".gif" Then
                    'Inserta el archivo como imagen en la nota
                    InsertarImagen(NombreArchivo)
                Else
                    'Entonces se trata de un archivo
                    'Crea un nuevo botón con el archivo attach
                    NuevoBotonAttach(NombreArchivo)
                End If
            End If
        End If

        'Arrastra y suelta texto dentro de una Nota
        If e.Data.GetDataPresent(DataFormats.Text) Then
            'Captura el punto de inserción: el carácter bajo el punto donde se suelta
            RichTextBox1.Select(RichTextBox1.GetCharIndexFromPosition(RichTextBox1.PointToClient(New Point(e.X, e.Y))), 0)
            'Inserta el texto arrastrado, sin tocar el formato del resto de la nota
            RichTextBox1.SelectedText = e.Data.GetData(DataFormats.Text).ToString
        End If
    End Sub

    Private Sub RichTextBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RichTextBox1.DragEnter
        'Arrastra texto
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        End If

        'Arrastra archivos
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' This is checked after the text test, so a drag that carries both files and text
            ' shows the Link effect. With neither format the effect stays None and the drop is
            ' refused.
            e.Effect = DragDropEffects.Link
        End If


    End Sub

    Public Sub NuevoBotonAttach(ByVal archivo As String)
        'Comprueba que no exista otro Attach con el mismo nombre
        'La colección de controles del Panel2
        For Each ctl As Control In SplitContainer1.Panel2.Controls
            'Compara el archivo que se está insertando con los existentes en el SplitContainer.Panel2
            If CStr(ctl.Tag) = archivo Then
                'Si ya existe no lo inserta
                MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_YaExiste)
                Exit Sub
            End If
        Next ctl

        Dim miIcon As New Bitmap(16, 16)
        Try
            ' If the associated icon cannot be read, the exception is swallowed and the button
            ' keeps the blank 16x16 bitmap.
            Dim bm As New Bitmap(Drawing.Icon.ExtractAssociatedIcon(archivo).ToBitmap)
            Dim g As Graphics = Graphics.FromImage(miIcon)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(bm, New Rectangle(0, 0, 16, 16), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)
            g.Dispose()
            bm.Dispose()
        Catch ex As Exception
        End Try

        Dim bt As New Button
        Dim Izda As Integer = 0
        Dim Altura As Integer = 0
        Dim Ancho As Integer = 80
        Dim Alto As Integer = 50
        Dim Botones As Integer = 0

        'Controla las coordenadas de inserción de nuevos botones
        'La colección de controles del Panel2
        For Each ctl As Control In SplitContainer1.Panel2.Controls
            Botones = Botones + 1
            Izda = Izda + Ancho
            If Izda + Ancho > SplitContainer1.Width Then
                Izda = 0
                Altura = Altura + Alto
            End If
        Next ctl
        'Redimensiona el tamaño del formulario si es necesario
        If AltoAttach < Altura + Alto Then
            Dim Posicion As Integer
            ' Same rule as in ReorganizarAttach. Remember the splitter before growing the form so
            ' the new height ends up in Panel2 and not in the text area.
            Posicion = SplitContainer1.SplitterDistance
            Me.Height = Me.Height + Alto
            SplitContainer1.SplitterDistance = Posicion
        End If
        Botones = Botones + 1
        ' The name is the key EliminarToolStripMenuItem_Click uses to find the button to remove,
        ' so it skips the names still in use after an earlier button was removed.
        While SplitContainer1.Panel2.Controls.ContainsKey("attach" & Botones)
            Botones = Botones + 1
        End While
        bt.Name = "attach" & Botones
        bt.Image = miIcon
        bt.Location = New Point(Izda, Altura)
        bt.Size = New Size(Ancho, Alto)
        'Si el texto del botón de attach es demasiado largo lo corta
        If Len(Path.GetFileNameWithoutExtension(archivo)) > 23 Then
            bt.Text = Strings.Left(Path.GetFileNameWithoutExtension(archivo), 20) & "..."
        Else
            bt.Text = Path.GetFileNameWithoutExtension(archivo)
        End If
        bt.TextImageRelation = TextImageRelation.ImageAboveText
        bt.Font = New Font("Verdana", 7, FontStyle.Regular)
        ' Tag holds the full path. It is used for the duplicate check, for opening the file, and
        ' as the text saved by GuardarAttach.
        bt.Tag = archivo
        bt.Cursor = Cursors.Hand
        'Tooltip para el botón
        ToolTip1.SetToolTip(bt, archivo)
        SplitContainer1.Panel2.Controls.Add(bt)

        'Agrega eventos para el botón
        AddHandler bt.MouseDown, AddressOf Evento_MouseDown_Boton

        Refresh()
        SplitContainer1.Refresh()
    End Sub

    Private Sub Evento_MouseDown_Boton(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'Arranca la aplicación asociada al archivo attach
        Dim bt As Button = CType(sender, Button)
        'Si el botón izquierdo ha sido presionado
        If e.Button = Windows.Forms.MouseButtons.Left Then
            'Arranca el documento asociado
            Try
                Process.Start(CStr(bt.Tag))
            Catch ex As Exception
                MsgBox(My.Resources.StringResources.frm_Nota_TEXTO_ElArchivo & " " & CStr(bt.Tag) & " " & My.Resources.StringResources.frm_Nota_TEXTO_NoExiste, MsgBoxStyle.Exclamation)
            End Try
        Else
            'Poder borrar el attachment siempre y cuando esté en modo Edición
            If EnEdicion = True Then
                'Guarda el nombre del botón a borrar
                EliminarBoton = bt.Name

                'Asigna un menú contextual sólo para borrar el botón
                bt.ContextMenuStrip = ContextMenuStrip2
                bt.ContextMenuStrip.Show()
            End If

        End If
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
        'Elimina el atachment según el control que tiene asignado el manú contextual
        For Each ctl As Control In SplitContainer1.Panel2.Controls
            If ctl.Name = EliminarBoton Then
                SplitContainer1.Panel2.Controls.Remove(ctl)
                ctl.Dispose()
                Exit For
            End If
        Next
        ' Lay out the remaining buttons again so the gap left by the removed one closes and the
        ' form height matches the new number of rows.
        ReorganizarAttach()
        Refresh()
    End Sub

    Private Sub ZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem.Click
        'Aumenta el tamaño de la letra
        'El FactorZoom no puede superar el porcentaje del 400%
        If RichTextBox1.ZoomFactor < 4 Then
            RichTextBox1.ZoomFactor = RichTextBox1.ZoomFactor + 0.4
        Else
            ZoomToolStripMenuItem.Enabled = False
            ZoomToolStripMenuItem1.Enabled = True
        End If
    End Sub

    Private Sub ZoomToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem1.Click
        'Disminuye el tamaño de la letra
        If RichTextBox1.ZoomFactor > 0.4 Then
            ' Each click subtracts 0.4 while the factor is above 0.4. From 1 the steps are roughly
            ' 0.6 and then 0.2. Only the click after that disables the item.
            RichTextBox1.ZoomFactor = RichTextBox1.ZoomFactor - 0.4
        Else
            ZoomToolStripMenuItem.Enabled = True
            ZoomToolStripMenuItem1.Enabled = False
        End If
    End Sub

    Private Sub RestaurarZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestaurarZoomToolStripMenuItem.Click
        'Restaura el zoom al 100%
        RichTextBox1.ZoomFactor = 1
        ZoomToolStripMenuItem.Enabled = True
        ZoomToolStripMenuItem1.Enabled = True
    End Sub

    Private Sub DeshacerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeshacerToolStripMenuItem.Click
        If RichTextBox1.CanUndo Then
            RichTextBox1.Undo()
        End If
    End Sub

    Private Sub RehacerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RehacerToolStripMenuItem.Click
        If RichTextBox1.CanRedo Then
            RichTextBox1.Redo()
        End If
    End Sub

    Private Sub ReorganizarAttach()
        'Variables de posición
        Dim posX As Integer = 0, posY As Integer = 0, Posicion As Integer, Ancho As Integer = 80, Alto As Integer = 50
        'Ahora, ubica los botones con la posición que les corresponde según el anterior orden
        'Redimensiona el alto de la Nota (ya que se considera que se le han quitado todos los botones)
        Me.Height = Me.Height - AltoAttach
        ' Move the splitter to the bottom edge so that Panel2 starts with no height. The loop
        ' below then adds one row at a time. Panel2MinSize is 0, so a collapsed Panel2 is allowed.
        SplitContainer1.SplitterDistance = SplitContainer1.Height + AltoAttach
        Me.Refresh()

        For Each ctl As Control In SplitContainer1.Panel2.Controls
            'Antes de agregar un nuevo botón, comprueba si ha desbordado el Panel2 superando al nuevo control
            'Redimensiona el tamaño del formulario si es necesario
            If AltoAttach < posY + Alto Then
                ' Keep the splitter distance across the height change. That way the extra 50
                ' pixels go to Panel2, the attach row, and the text area keeps its size.
                Posicion = SplitContainer1.SplitterDistance
                Me.Height = Me.Height + Alto
                SplitContainer1.SplitterDistance = Posicion
                Me.Refresh()
            End If
            'Inserta el nuevo Botón
            ctl.Location = New Point(posX, posY)
            posX = posX + Ancho
            ' Wrap to a new row when the next button would not fit completely. Keep this test
            ' identical to the one in NuevoBotonAttach, or new buttons and re-laid-out buttons
            ' will land in different places.
            If posX + Ancho > SplitContainer1.Width Then
                posX = 0
                posY = posY + Alto
            End If
        Next
        Me.Refresh()
    End Sub

    Private Sub RichTextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseDown
        'Cortar / Pegar - desactivados en Modo Selección
        If EnEdicion = True Then
            CortarToolStripMenuItem.Enabled = True
            PegarToolStripMenuItem.Enabled = True
            DeshacerToolStripMenuItem.Enabled = True
            RehacerToolStripMenuItem.Enabled = True
            AlarmaToolStripMenuItem.Enabled = True
        Else
            CortarToolStripMenuItem.Enabled = False
            PegarToolStripMenuItem.Enabled = False
            DeshacerToolStripMenuItem.Enabled = False
            RehacerToolStripMenuItem.Enabled = False
            AlarmaToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Re-lay the attach buttons after a resize, because the number of buttons per row depends on
    ''' the width.
    ''' </summary>
    Private Sub frm_Nota_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        'Reorganiza los botones de attach cuando se produce un redimensionado de la Nota
        ReorganizarAttach()
    End Sub

    Private Sub AlarmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmaToolStripMenuItem.Click
        'Carga los parámetros de alarma según
        With frm_Alarmas_Ajustes
            .chkAlarmaActiva.Checked = Alarma_Activa
            .chkSonido.Checked = Alarma_Sonido
            .txtArchSonido.Text = Alarma_Arch_Sonido
            .chkRepetir.Checked = Alarma_Sonido_Repetir
            .chkEjectuarPrg.Checked = Alarma_Ejecutar
            .txtEjecutar.Text = Alarma_Arch_Ejecutar
            .rdUnaVez.Checked = Alarma_UnaVez
            .rdDiaria.Checked = Alarma_Diaria
            .rdMensualFecha.Checked = Alarma_Mensual
            .rdAnual.Checked = Alarma_Anual
            .chkLunes.Checked = Alarma_Lunes
            .chkMartes.Checked = Alarma_Martes
            .chkMiercoles.Checked = Alarma_Miercoles
            .chkJueves.Checked = Alarma_Jueves
            .chkViernes.Checked = Alarma_Viernes
            .chkSabado.Checked = Alarma_Sabado
            .chkDomingo.Checked = Alarma_Domingo
            If IsDate(FechaHora) = False Then
                FechaHora = Now
            End If
            ' An unset Date field holds the minimum date value. DateTimePicker does not accept
            ' dates that early, so replace it with the current time before it is assigned.
            If FechaHora = "01/01/0001 0:00:00" Then
                FechaHora = Now
            End If
            .DateTimePickerAlarma1.Value = FechaHora
            .ShowDialog()
        End With
        'Salida de los datos al aceptar la configuración
        Alarma_Activa = frm_Alarmas_Ajustes.chkAlarmaActiva.Checked
        Alarma_Sonido = frm_Alarmas_Ajustes.chkSonido.Checked
        Alarma_Arch_Sonido = frm_Alarmas_Ajustes.txtArchSonido.Text
        Alarma_Sonido_Repetir = frm_Alarmas_Ajustes.chkRepetir.Checked
        Alarma_Ejecutar = frm_Alarmas_Ajustes.chkEjectuarPrg.Checked
        Alarma_Arch_Ejecutar = frm_Alarmas_Ajustes.txtEjecutar.Text
        Alarma_UnaVez = frm_Alarmas_Ajustes.rdUnaVez.Checked
        Alarma_Diaria = frm_Alarmas_Ajustes.rdDiaria.Checked
        Alarma_Mensual = frm_Alarmas_Ajustes.rdMensualFecha.Checked
        Alarma_Anual = frm_Alarmas_Ajustes.rdAnual.Checked
        Alarma_Lunes = frm_Alarmas_Ajustes.chkLunes.Checked
        Alarma_Martes = frm_Alarmas_Ajustes.chkMartes.Checked
        Alarma_Miercoles = frm_Alarmas_Ajustes.chkMiercoles.Checked
        Alarma_Jueves = frm_Alarmas_Ajustes.chkJueves.Checked
        Alarma_Viernes = frm_Alarmas_Ajustes.chkViernes.Checked
        Alarma_Sabado = frm_Alarmas_Ajustes.chkSabado.Checked
        Alarma_Domingo = frm_Alarmas_Ajustes.chkDomingo.Checked
        FechaHora = frm_Alarmas_Ajustes.DateTimePickerAlarma1.Value
        'Si la Alarma está activada muestra el icono
        ToolStripButtonAlarma.Visible = Alarma_Activa
    End Sub

    Private Sub tmrAlarma_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrAlarma.Tick
        ' The timer ticks about once a second, on no fixed second: the alarms are checked at the
        ' first tick of each minute, and the other ticks of that minute do nothing.
        Dim Minuto As Date = Now
        Minuto = Minuto.AddTicks(-(Minuto.Ticks Mod TimeSpan.TicksPerMinute))
        If Alarma_Activa = True And Minuto <> MinutoAlarma Then
            MinutoAlarma = Minuto
            'Si se ha fijado que la alaram sólo salta una vez
            If Alarma_UnaVez = True And FechaHora.Date = Minuto.Date And FechaHora.Hour = Minuto.Hour And FechaHora.Minute = Minuto.Minute Then
                ' A one-time alarm goes off on the date of FechaHora, at its hour and minute.
                If DiaExcluido() = False Then
                    'Desactiva la Alarma para que no salga más veces
                    Alarma_Activa = False
                    'Oculta el icono de la alarma en el formulario Nota
                    ToolStripButtonAlarma.Visible = False
                    'Dispara la alarma
                    DispararAlarma()
                    'Guarda las propiedades de la alarma
                    GuardarPropiedadesNota()
                End If
            End If
            'Si se ha fijado que la alarma suena Diariamente (coincidiendo las horas)
            If Alarma_Diaria = True And FechaHora.Hour = Minuto.Hour And FechaHora.Minute = Minuto.Minute Then
                If DiaExcluido() = False Then
                    DispararAlarma()
                End If
            End If
            'Si se ha fijado que la alarma suena mensualmente
            If Alarma_Mensual = True And FechaHora.Hour = Minuto.Hour And FechaHora.Minute = Minuto.Minute Then
                ' The day of the month must match exactly. An alarm set for day 31 fires only in
                ' months that have 31 days.
                If FechaHora.Day = Minuto.Day Then
                    If DiaExcluido() = False Then
                        DispararAlarma()
                    End If
                End If
            End If
            'Si se ha fijado que la alarma suena anualmente
            If Alarma_Anual = True And FechaHora.Hour = Minuto.Hour And FechaHora.Minute = Minuto.Minute Then
                ' Day and month must both match. An alarm set for 29 February fires only in leap
                ' years.
                If FechaHora.Day = Minuto.Day And FechaHora.Month = Minuto.Month Then
                    If DiaExcluido() = False Then
                        DispararAlarma()
                    End If
                End If
            End If
        End If
    End Sub

    Private Function DiaExcluido() As Boolean
        'Tratamiento de dias exluidos: Si el día es excluido no salta la Alarma
        If Alarma_Lunes = False And Today.DayOfWeek = DayOfWeek.Monday Then
            Return True
        End If
        If Alarma_Martes = False And Today.DayOfWeek = DayOfWeek.Tuesday Then
            Return True
        End If
        If Alarma_Miercoles = False And Today.DayOfWeek = DayOfWeek.Wednesday Then
            Return True
        End If
        If Alarma_Jueves = False And Today.DayOfWeek = DayOfWeek.Thursday Then
            Return True
        End If
        If Alarma_Viernes = False And Today.DayOfWeek = DayOfWeek.Friday Then
            Return True
        End If
        If Alarma_Sabado = False And Today.DayOfWeek = DayOfWeek.Saturday Then
            Return True
        End If
        If Alarma_Domingo = False And Today.DayOfWeek = DayOfWeek.Sunday Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Each call opens a new popup. Nothing here prevents several popups for the same note.
    ''' </summary>
    Private Sub DispararAlarma()
        'En caso de activarse la alarma: muestra el Formulario 'frm_Alarma_Nota
        'para mostrar el popup con el Mensaje de Alarma
        Dim frm As New frm_Alarma_Nota
        'Pasa el número único identificador de la nota
        frm.NumNota = CInt(Me.Tag)
        'Fija los parámetros de la Alarma: Altura y Ancho respecto de la Nota
        frm.Alto = Me.Height - AltoAttach + ToolStripBorrarNota.Height
        frm.Ancho = Me.Width
        'Muestra el Formulario de Alarma
        frm.Show()
        'Se indica que la Alarma ha entrado, para no volver a salir.
        'Si la Nota se cierra, no se memoriza la entrada de la Alarma
        AlarmaDisparada = True
    End Sub


End Class
