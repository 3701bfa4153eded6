Imports System.IO

''' <summary>Notes made, saved, loaded, formatted, with images and attachments, deleted.</summary>
Public Class NotesTests

    ''' <summary>
    ''' Writes the content to a named file in the temp folder, replacing any file of that name, and
    ''' returns its full path, so repeated runs reuse the same paths.
    ''' </summary>
    Private Shared Function Archivo(ByVal nombre As String, ByVal contenido As String) As String
        Dim ruta As String = Path.Combine(Path.GetTempPath(), nombre)
        File.WriteAllText(ruta, contenido)
        Return ruta
    End Function

    ''' <summary>Lets the display's answers to the last changes arrive, as between a user's clicks.</summary>
    Private Shared Sub Esperar()
        ' The 300 ms pause lets posted work settle; DoEvents on the UI thread then handles the
        ' messages queued meanwhile.
        Threading.Thread.Sleep(300)
        Run(Sub() Application.DoEvents())
    End Sub

    ''' <summary>
    ''' A drop carries one file path in FileDrop format at point (0,0), with Link as both the
    ''' allowed and the chosen effect; the handler is raised directly, so no real drag takes place.
    ''' </summary>
    Private Shared Sub Soltar(ByVal nota As frm_Nota, ByVal archivo As String)
        Dim datos As New DataObject(DataFormats.FileDrop, New String() {archivo})
        Raise(nota, "RichTextBox1_DragDrop", New DragEventArgs(datos, 0, 0, 0, DragDropEffects.Link, DragDropEffects.Link))
    End Sub

    <Fact>
    Public Sub ANewNoteTakesTheFirstFreeNumberAndTheConfiguredLook()
        ' Look settings are set before the window opens, so each new note should take them.
        EmptyDataFolder()
        Settings.ColorFondoNota = Color.LightBlue
        Settings.ColorMargenNota = Color.Pink
        Settings.TamañoNota = New Size(300, 150)
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim notas As New List(Of frm_Nota)
            ' Four notes get numbers 1 to 4; closing the third (index 2, number 3) frees 3, which
            ' the next note takes before 5.
            For i As Integer = 1 To 4
                notas.Add(NuevaNota(principal))
            Next
            Run(Sub() notas(2).Close())
            Dim nota As frm_Nota = NuevaNota(principal)
            Assert.Equal(3, CInt(nota.Tag))
            Assert.True(nota.EnEdicion)
            Assert.False(nota.RichTextBox1.ReadOnly)
            Assert.Equal(Color.LightBlue, nota.RichTextBox1.BackColor)
            Assert.Equal(Color.Pink, nota.BackColor)
            Assert.Equal(300, nota.Width)
            ' The configured height covers the text area only; the two tool strips are added on
            ' top, giving 150 plus both strip heights.
            Assert.Equal(150 + nota.ToolStripTiposLetras.Height + nota.ToolStripAceptar.Height, nota.Height)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub AceptarSavesTheNoteAndItComesBackAtTheNextStart()
        Dim ruta As String = EmptyDataFolder()
        Dim adjunto As String = Archivo("adjunto.txt", "x")
        Settings.TamañoNota = New Size(300, 150)
        Dim principal As frm_eToDo = AbrirPrincipal()
        Dim nota As frm_Nota = NuevaNota(principal)
        ' All changes happen in one UI-thread step: bold text, a green background, a daily alarm
        ' and a dropped file as an attachment.
        Run(Sub()
                nota.RichTextBox1.Text = "Comprar pan"
                nota.RichTextBox1.SelectAll()
                nota.ToolStripButtonNegrita.PerformClick()
                nota.RichTextBox1.BackColor = Color.LightGreen
                nota.Alarma_Activa = True
                nota.Alarma_Diaria = True
                nota.FechaHora = New Date(2026, 1, 2, 9, 30, 0)
                Soltar(nota, adjunto)
            End Sub)
        ' Waiting before and after Aceptar gives the note time to react, as a user's pauses would.
        Esperar()
        Run(Sub() nota.ToolStripButtonAceptar.PerformClick())
        Esperar()
        Assert.False(nota.EnEdicion)
        Assert.True(nota.RichTextBox1.ReadOnly)
        ' Saving writes three files named by the note number: rich text (.ont), note data (.xml)
        ' and the attachment list (-attach.xml).
        For Each f As String In {"1.ont", "1.xml", "1-attach.xml"}
            Assert.True(File.Exists(ruta & f), f)
        Next
        ' The text is kept as rich text, with its style.
        Dim rtf As String = File.ReadAllText(ruta & "1.ont")
        ' \b is RTF's bold control word, so its presence shows the bold run survived saving.
        Assert.StartsWith("{\rtf", rtf)
        Assert.Contains("\b ", rtf)
        ' The size is taken before closing so the reopened note can be compared with what was
        ' saved.
        Dim tamaño As Size = nota.Size
        CerrarPrincipal()

        principal = AbrirPrincipal()
        Try
            ' Single fails unless exactly one note is reloaded, the one saved as number 1.
            Dim vuelta As frm_Nota = CType(principal.MdiChildren.Single(), frm_Nota)
            Assert.Equal("1", CStr(vuelta.Tag))
            Assert.Equal("Comprar pan", vuelta.RichTextBox1.Text.Trim())
            Assert.Equal(tamaño, vuelta.Size)
            ' Colors are compared as ARGB because a named Color and one rebuilt from numbers are
            ' not equal under Color's own equality.
            Assert.Equal(Color.LightGreen.ToArgb, vuelta.RichTextBox1.BackColor.ToArgb)
            Assert.True(vuelta.Alarma_Activa And vuelta.Alarma_Diaria)
            Assert.Equal(New Date(2026, 1, 2, 9, 30, 0), vuelta.FechaHora)
            ' The one attachment button keeps the attached file's path in its Tag.
            Assert.Equal(adjunto, CStr(vuelta.SplitContainer1.Panel2.Controls.Cast(Of Control).Single().Tag))
            ' A double-click edits it again.
            Run(Sub() Raise(vuelta, "RichTextBox1_DoubleClick"))
            Assert.True(vuelta.EnEdicion)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub FormattingCommandsChangeTheSelection()
        EmptyDataFolder()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim nota As frm_Nota = NuevaNota(principal)
            Dim rtb As RichTextBox = nota.RichTextBox1
            ' One Run keeps every command and check on the UI thread, so each assert sees the
            ' selection right after its command.
            Run(Sub()
                    rtb.Text = "uno dos"
                    rtb.SelectAll()
                    nota.ToolStripButtonNegrita.PerformClick()
                    Assert.True(rtb.SelectionFont.Bold)
                    ' A second bold click turns bold off, showing the button toggles the style
                    ' rather than only setting it.
                    nota.ToolStripButtonNegrita.PerformClick()
                    Assert.False(rtb.SelectionFont.Bold)
                    ' Italic, underline and strikeout are then added while bold stays off; they
                    ' stack on the same selection.
                    nota.ToolStripButtonCursiva.PerformClick()
                    Assert.True(rtb.SelectionFont.Italic)
                    nota.ToolStripButtonSubrayado.PerformClick()
                    Assert.True(rtb.SelectionFont.Underline)
                    nota.ToolStripButtonTachado.PerformClick()
                    Assert.True(rtb.SelectionFont.Strikeout)
                    nota.ToolStripMenuItemCentrar.PerformClick()
                    Assert.Equal(HorizontalAlignment.Center, rtb.SelectionAlignment)
                    ' Mono's RichTextBox draws no bullets; the indent is set when they are switched on.
                    nota.ToolStripMenuItemListaViñetas.PerformClick()
                    Assert.Equal(10, rtb.BulletIndent)
                    ' Zoom steps up from 1; restoring sets it back to exactly 1.0.
                    nota.ZoomToolStripMenuItem.PerformClick()
                    Assert.True(rtb.ZoomFactor > 1)
                    nota.RestaurarZoomToolStripMenuItem.PerformClick()
                    Assert.Equal(1.0F, rtb.ZoomFactor)
                    ' Typing " tres" at the end is one undoable step: undo removes it and redo
                    ' puts it back.
                    rtb.SelectionStart = rtb.TextLength
                    rtb.SelectedText = " tres"
                    nota.ToolStripButtonDeshacer.PerformClick()
                    Assert.Equal("uno dos", rtb.Text)
                    nota.ToolStripButtonRehacer.PerformClick()
                    Assert.Equal("uno dos tres", rtb.Text)
                    ' Text dropped on a word goes in before it; the note keeps its formatting.
                    Dim punto As Point = rtb.PointToScreen(rtb.GetPositionFromCharIndex(4))
                    Raise(nota, "RichTextBox1_DragDrop", New DragEventArgs(New DataObject(DataFormats.Text, "y "), 0, punto.X + 1, punto.Y + 1, DragDropEffects.Copy, DragDropEffects.Copy))
                    Assert.Equal("uno y dos tres", rtb.Text)
                    rtb.Select(0, 3)
                    ' "uno" still carries italic and strikeout, so the drop inserted text without
                    ' resetting the existing formatting.
                    Assert.True(rtb.SelectionFont.Italic And rtb.SelectionFont.Strikeout)
                    ' The clipboard is emptied so the paste below finds no text.
                    Clipboard.Clear()
                End Sub)
            ' What is not text is not pasted.
            Dim shown = Answering(DialogResult.OK, Sub() nota.PegarToolStripMenuItem.PerformClick())
            ' The paste shows only the NoCopiar message and leaves the text as it was.
            Assert.Equal({eToDo_Notes.My.Resources.StringResources.frm_Nota_TEXTO_NoCopiar}, shown)
            Assert.Equal("uno y dos tres", nota.RichTextBox1.Text)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub AnImageIsInsertedAfterTheSizeDialogOrDropped()
        EmptyDataFolder()
        ' The maximum is 200 with the size dialog on; the saved PNG is 400×100, wider than that
        ' maximum.
        Settings.TamañoMaxImagenNota = 200
        Settings.VerDialogoTamañoImagen = True
        Dim imagen As String = Path.Combine(Path.GetTempPath(), "grande.png")
        Using bmp As New Bitmap(400, 100)
            bmp.Save(imagen, Imaging.ImageFormat.Png)
        End Using
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim nota As frm_Nota = NuevaNota(principal)
            ' The size chosen in the dialog is the maximum; then the file is asked for.
            Dim shown = Answering(DialogResult.Cancel, Sub() nota.ToolStripButtonInsertarImagen.PerformClick(),
                                  Sub(f) If TypeOf f Is frm_DialogoTamañoImagen Then CType(f, frm_DialogoTamañoImagen).rdTamañoImagenPequeño.Checked = True)
            ' Two windows are shown: the size dialog first, then the file request, which Cancel
            ' closes without inserting anything.
            Assert.Equal("frm_DialogoTamañoImagen", shown(0))
            Assert.Equal(2, shown.Count)
            ' Choosing the small option stores 50 as the new maximum even though the file request
            ' was cancelled.
            Assert.Equal(50, Settings.TamañoMaxImagenNota)
            ' A dropped image is no attachment. It is pasted through the clipboard, scaled down
            ' to the maximum on its longer side. (Mono's RichTextBox refuses the bitmap, so it
            ' cannot be seen in the note here.)
            Settings.TamañoMaxImagenNota = 200
            Dim tamaños As New List(Of Size)
            ' Scaling keeps the ratio with the longer side at 200: 900×600 gives
            ' 200×(600·200/900), so 200×133, and 100×250 gives (100·200/250)×200, so 80×200.
            For Each tamaño As Size In {New Size(900, 600), New Size(100, 250)}
                Using bmp As New Bitmap(tamaño.Width, tamaño.Height)
                    bmp.Save(imagen, Imaging.ImageFormat.Png)
                End Using
                ' The empty result means the drop shows no dialog at all.
                Assert.Empty(Answering(DialogResult.OK, Sub() Soltar(nota, imagen)))
                ' Mono's clipboard does not hand a bitmap back (Clipboard.GetImage is Nothing); it is
                ' read where Mono's X11 driver keeps it.
                Dim portapapeles As Object = Field(GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11"), "Clipboard")
                tamaños.Add(CType(Field(portapapeles, "image_source"), Image).Size)
            Next
            Assert.Equal({New Size(200, 133), New Size(80, 200)}, tamaños)
            Assert.Empty(nota.SplitContainer1.Panel2.Controls)
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub AttachmentsAreAddedOnceOpenedAndRemoved()
        EmptyDataFolder()
        Settings.TamañoNota = New Size(200, 100)
        ' Four small files give distinct paths, so each drop is a separate attachment unless a
        ' path repeats.
        Dim primero As String = Archivo("primero.txt", "1")
        Dim segundo As String = Archivo("segundo.txt", "2")
        Dim tercero As String = Archivo("tercero.txt", "3")
        Dim cuarto As String = Archivo("cuarto.txt", "4")
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim nota As frm_Nota = NuevaNota(principal)
            Dim botones As Control.ControlCollection = nota.SplitContainer1.Panel2.Controls
            ' Two buttons make one row of 50 px; the third starts a second row.
            Dim altos As New List(Of Integer)
            ' Heights are read after each drop: the first button adds a 50 px row, the second fits
            ' beside it, and the third opens a second row.
            Run(Sub()
                    altos.Add(nota.Height)
                    For Each archivo As String In {primero, segundo, tercero}
                        Soltar(nota, archivo)
                        altos.Add(nota.Height)
                    Next
                End Sub)
            Assert.Equal({altos(0), altos(0) + 50, altos(0) + 50, altos(0) + 100}, altos)
            ' The third button starts the second row at x 0, y 50.
            Assert.Equal(New Point(0, 50), botones(2).Location)
            ' Dropping a path that is already attached shows the YaExiste message and adds no
            ' button.
            Dim shown = Answering(DialogResult.OK, Sub() Soltar(nota, primero))
            Assert.Equal({eToDo_Notes.My.Resources.StringResources.frm_Nota_TEXTO_YaExiste}, shown)
            Assert.Equal(3, botones.Count)

            ' A left press on an attachment button opens its file; here it is the second button,
            ' index 1.
            Assert.Equal(segundo, Abierto(Sub() Raise(botones(1), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))))

            ' In edit mode the right button's menu removes it, and the next ones take its place
            ' in one row.
            Run(Sub()
                    ' A right press marks the first button as the one the menu acts on; Eliminar
                    ' then removes it.
                    Raise(botones(0), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))
                    nota.EliminarToolStripMenuItem.PerformClick()
                End Sub)
            Assert.Equal({segundo, tercero}, botones.Cast(Of Control).Select(Function(b) CStr(b.Tag)))
            ' The remaining two buttons move up into one row, at x 0 and 80, and the note loses
            ' the extra 50 px row.
            Assert.Equal({Point.Empty, New Point(80, 0)}, botones.Cast(Of Control).Select(Function(b) b.Location))
            Assert.Equal(altos(0) + 50, nota.Height)
            ' A button added after a removal is removed alone.
            Run(Sub()
                    ' The new button lands at index 2; removing it must leave the two earlier
                    ' buttons untouched, so the menu acts only on the pressed button.
                    Soltar(nota, cuarto)
                    Raise(botones(2), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))
                    nota.EliminarToolStripMenuItem.PerformClick()
                End Sub)
            Assert.Equal({segundo, tercero}, botones.Cast(Of Control).Select(Function(b) CStr(b.Tag)))
        Finally
            CerrarPrincipal()
        End Try
    End Sub

    <Fact>
    Public Sub DeletingANoteAfterConfirmationRemovesItsFiles()
        Dim ruta As String = EmptyDataFolder()
        Dim principal As frm_eToDo = AbrirPrincipal()
        Try
            Dim nota As frm_Nota = NuevaNota(principal)
            ' Aceptar saves the note as number 1 before deletion is tried.
            Run(Sub() nota.ToolStripButtonAceptar.PerformClick())
            Assert.True(File.Exists(ruta & "1.xml"))
            ' No keeps it.
            Answering(DialogResult.No, Sub() nota.ToolStripButton1BorrarNota.PerformClick())
            Assert.True(File.Exists(ruta & "1.ont"))
            ' Yes confirms; the one message shown is the delete question, and afterwards the note
            ' form is disposed.
            Dim shown = Answering(DialogResult.Yes, Sub() nota.ToolStripButton1BorrarNota.PerformClick())
            Assert.Equal({eToDo_Notes.My.Resources.StringResources.frm_Nota_TEXTO_Desea_borrar}, shown)
            Assert.True(nota.IsDisposed)
        Finally
            CerrarPrincipal()
        End Try
        ' After closing, the data folder has no files, so deletion removed the .ont and .xml and
        ' closing wrote nothing back.
        Assert.Empty(Directory.GetFiles(ruta))
    End Sub

End Class
