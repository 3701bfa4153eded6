<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Nota
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Nota))
        Me.ToolStripBorrarNota = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1BorrarNota = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonAlarma = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTiposLetras = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNegrita = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCursiva = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSubrayado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonTachado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButtonFuente = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItemTipoFuente = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemColorLetra = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemColorFondo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemColorMargen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButtonParrafo = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItemAlinearIzquierda = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCentrar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemAlinearDerecha = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemListaViñetas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButtonInsertarImagen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonRehacer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDeshacer = New System.Windows.Forms.ToolStripButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CortarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PegarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DeshacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestaurarZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.RehacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AlarmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ToolStripAceptar = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonAceptar = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrAlarma = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripBorrarNota.SuspendLayout()
        Me.ToolStripTiposLetras.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStripAceptar.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripBorrarNota
        '
        Me.ToolStripBorrarNota.AutoSize = False
        Me.ToolStripBorrarNota.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripBorrarNota.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripBorrarNota.ImageScalingSize = New System.Drawing.Size(8, 8)
        Me.ToolStripBorrarNota.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1BorrarNota, Me.ToolStripButtonAlarma})
        Me.ToolStripBorrarNota.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripBorrarNota.Location = New System.Drawing.Point(2, 0)
        Me.ToolStripBorrarNota.Name = "ToolStripBorrarNota"
        Me.ToolStripBorrarNota.Size = New System.Drawing.Size(452, 16)
        Me.ToolStripBorrarNota.TabIndex = 3
        Me.ToolStripBorrarNota.Text = "ToolStrip3"
        '
        'ToolStripButton1BorrarNota
        '
        Me.ToolStripButton1BorrarNota.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1BorrarNota.AutoSize = False
        Me.ToolStripButton1BorrarNota.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1BorrarNota.Image = My.Resources.Resources.cerrar1
        Me.ToolStripButton1BorrarNota.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1BorrarNota.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton1BorrarNota.Name = "ToolStripButton1BorrarNota"
        Me.ToolStripButton1BorrarNota.Size = New System.Drawing.Size(15, 12)
        Me.ToolStripButton1BorrarNota.Text = "Borrar nota"
        Me.ToolStripButton1BorrarNota.ToolTipText = "Borrar nota"
        '
        'ToolStripButtonAlarma
        '
        Me.ToolStripButtonAlarma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAlarma.Image = My.Resources.Resources.alarma16
        Me.ToolStripButtonAlarma.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAlarma.Name = "ToolStripButtonAlarma"
        Me.ToolStripButtonAlarma.Size = New System.Drawing.Size(23, 13)
        Me.ToolStripButtonAlarma.Text = "Alarma"
        Me.ToolStripButtonAlarma.Visible = False
        '
        'ToolStripTiposLetras
        '
        Me.ToolStripTiposLetras.BackColor = System.Drawing.Color.Gold
        Me.ToolStripTiposLetras.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiposLetras.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStripTiposLetras.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNegrita, Me.ToolStripButtonCursiva, Me.ToolStripButtonSubrayado, Me.ToolStripButtonTachado, Me.ToolStripSplitButtonFuente, Me.ToolStripSplitButtonParrafo, Me.ToolStripButtonInsertarImagen, Me.ToolStripSeparator2, Me.ToolStripButtonRehacer, Me.ToolStripButtonDeshacer})
        Me.ToolStripTiposLetras.Location = New System.Drawing.Point(2, 16)
        Me.ToolStripTiposLetras.Name = "ToolStripTiposLetras"
        Me.ToolStripTiposLetras.Size = New System.Drawing.Size(452, 25)
        Me.ToolStripTiposLetras.TabIndex = 0
        '
        'ToolStripButtonNegrita
        '
        Me.ToolStripButtonNegrita.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNegrita.Image = My.Resources.Resources.negrita32
        Me.ToolStripButtonNegrita.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNegrita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNegrita.Name = "ToolStripButtonNegrita"
        Me.ToolStripButtonNegrita.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonNegrita.Text = "Negrita"
        Me.ToolStripButtonNegrita.ToolTipText = "Negrita"
        '
        'ToolStripButtonCursiva
        '
        Me.ToolStripButtonCursiva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCursiva.Image = My.Resources.Resources.italica32
        Me.ToolStripButtonCursiva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCursiva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCursiva.Margin = New System.Windows.Forms.Padding(-6, 1, 0, 2)
        Me.ToolStripButtonCursiva.Name = "ToolStripButtonCursiva"
        Me.ToolStripButtonCursiva.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonCursiva.Text = "Cursiva"
        '
        'ToolStripButtonSubrayado
        '
        Me.ToolStripButtonSubrayado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSubrayado.Image = My.Resources.Resources.subrayado32
        Me.ToolStripButtonSubrayado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSubrayado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSubrayado.Margin = New System.Windows.Forms.Padding(-6, 1, 0, 2)
        Me.ToolStripButtonSubrayado.Name = "ToolStripButtonSubrayado"
        Me.ToolStripButtonSubrayado.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSubrayado.Text = "Subrayado"
        Me.ToolStripButtonSubrayado.ToolTipText = "Subrayado"
        '
        'ToolStripButtonTachado
        '
        Me.ToolStripButtonTachado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonTachado.Image = My.Resources.Resources.tachado32
        Me.ToolStripButtonTachado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonTachado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTachado.Margin = New System.Windows.Forms.Padding(-6, 1, 0, 2)
        Me.ToolStripButtonTachado.Name = "ToolStripButtonTachado"
        Me.ToolStripButtonTachado.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonTachado.Text = "Tachado"
        '
        'ToolStripSplitButtonFuente
        '
        Me.ToolStripSplitButtonFuente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButtonFuente.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemTipoFuente, Me.ToolStripMenuItemColorLetra, Me.ToolStripMenuItemColorFondo, Me.ToolStripMenuItemColorMargen})
        Me.ToolStripSplitButtonFuente.Image = My.Resources.Resources.fuente32
        Me.ToolStripSplitButtonFuente.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButtonFuente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButtonFuente.Name = "ToolStripSplitButtonFuente"
        Me.ToolStripSplitButtonFuente.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripSplitButtonFuente.Text = "Fuente y Fondo"
        '
        'ToolStripMenuItemTipoFuente
        '
        Me.ToolStripMenuItemTipoFuente.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemTipoFuente.Image = My.Resources.Resources.tipofuente32
        Me.ToolStripMenuItemTipoFuente.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemTipoFuente.Name = "ToolStripMenuItemTipoFuente"
        Me.ToolStripMenuItemTipoFuente.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemTipoFuente.Text = "Tipo fuente"
        '
        'ToolStripMenuItemColorLetra
        '
        Me.ToolStripMenuItemColorLetra.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemColorLetra.Image = My.Resources.Resources.colorletra
        Me.ToolStripMenuItemColorLetra.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemColorLetra.Name = "ToolStripMenuItemColorLetra"
        Me.ToolStripMenuItemColorLetra.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemColorLetra.Text = "Color letra"
        '
        'ToolStripMenuItemColorFondo
        '
        Me.ToolStripMenuItemColorFondo.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemColorFondo.Image = My.Resources.Resources.colorfondo
        Me.ToolStripMenuItemColorFondo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemColorFondo.Name = "ToolStripMenuItemColorFondo"
        Me.ToolStripMenuItemColorFondo.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemColorFondo.Text = "Color fondo"
        '
        'ToolStripMenuItemColorMargen
        '
        Me.ToolStripMenuItemColorMargen.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemColorMargen.Image = My.Resources.Resources.colormargen16
        Me.ToolStripMenuItemColorMargen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemColorMargen.Name = "ToolStripMenuItemColorMargen"
        Me.ToolStripMenuItemColorMargen.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItemColorMargen.Text = "Color margen"
        '
        'ToolStripSplitButtonParrafo
        '
        Me.ToolStripSplitButtonParrafo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButtonParrafo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemAlinearIzquierda, Me.ToolStripMenuItemCentrar, Me.ToolStripMenuItemAlinearDerecha, Me.ToolStripSeparator1, Me.ToolStripMenuItemListaViñetas})
        Me.ToolStripSplitButtonParrafo.Image = My.Resources.Resources.parrafo
        Me.ToolStripSplitButtonParrafo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButtonParrafo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButtonParrafo.Name = "ToolStripSplitButtonParrafo"
        Me.ToolStripSplitButtonParrafo.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripSplitButtonParrafo.Text = "Párrafo"
        '
        'ToolStripMenuItemAlinearIzquierda
        '
        Me.ToolStripMenuItemAlinearIzquierda.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemAlinearIzquierda.Image = My.Resources.Resources.justizq
        Me.ToolStripMenuItemAlinearIzquierda.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemAlinearIzquierda.Name = "ToolStripMenuItemAlinearIzquierda"
        Me.ToolStripMenuItemAlinearIzquierda.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemAlinearIzquierda.Text = "Alinear a la izquierda"
        '
        'ToolStripMenuItemCentrar
        '
        Me.ToolStripMenuItemCentrar.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemCentrar.Image = My.Resources.Resources.justcent
        Me.ToolStripMenuItemCentrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemCentrar.Name = "ToolStripMenuItemCentrar"
        Me.ToolStripMenuItemCentrar.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemCentrar.Text = "Centrar"
        '
        'ToolStripMenuItemAlinearDerecha
        '
        Me.ToolStripMenuItemAlinearDerecha.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemAlinearDerecha.Image = My.Resources.Resources.justder
        Me.ToolStripMenuItemAlinearDerecha.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemAlinearDerecha.Name = "ToolStripMenuItemAlinearDerecha"
        Me.ToolStripMenuItemAlinearDerecha.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemAlinearDerecha.Text = "Alinear a la derecha"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItemListaViñetas
        '
        Me.ToolStripMenuItemListaViñetas.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripMenuItemListaViñetas.Image = My.Resources.Resources.listavi
        Me.ToolStripMenuItemListaViñetas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemListaViñetas.Name = "ToolStripMenuItemListaViñetas"
        Me.ToolStripMenuItemListaViñetas.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemListaViñetas.Text = "Lista viñetas"
        '
        'ToolStripButtonInsertarImagen
        '
        Me.ToolStripButtonInsertarImagen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonInsertarImagen.Image = My.Resources.Resources.imagen
        Me.ToolStripButtonInsertarImagen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonInsertarImagen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonInsertarImagen.Name = "ToolStripButtonInsertarImagen"
        Me.ToolStripButtonInsertarImagen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonInsertarImagen.Text = "Insertar imagen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonRehacer
        '
        Me.ToolStripButtonRehacer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonRehacer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonRehacer.Image = My.Resources.Resources.rehacer
        Me.ToolStripButtonRehacer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRehacer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRehacer.Name = "ToolStripButtonRehacer"
        Me.ToolStripButtonRehacer.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonRehacer.Text = "Rehacer"
        '
        'ToolStripButtonDeshacer
        '
        Me.ToolStripButtonDeshacer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonDeshacer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDeshacer.Image = My.Resources.Resources.deshacer
        Me.ToolStripButtonDeshacer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDeshacer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDeshacer.Name = "ToolStripButtonDeshacer"
        Me.ToolStripButtonDeshacer.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonDeshacer.Text = "Deshacer"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ShortcutsEnabled = False
        Me.RichTextBox1.Size = New System.Drawing.Size(452, 282)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = " "
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CortarToolStripMenuItem, Me.CopiarToolStripMenuItem, Me.PegarToolStripMenuItem, Me.ToolStripMenuItem1, Me.ZoomToolStripMenuItem, Me.ZoomToolStripMenuItem1, Me.RestaurarZoomToolStripMenuItem, Me.ToolStripMenuItem2, Me.DeshacerToolStripMenuItem, Me.RehacerToolStripMenuItem, Me.ToolStripMenuItem3, Me.AlarmaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 242)
        '
        'CortarToolStripMenuItem
        '
        Me.CortarToolStripMenuItem.Name = "CortarToolStripMenuItem"
        Me.CortarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CortarToolStripMenuItem.Text = "Cortar"
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        Me.CopiarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CopiarToolStripMenuItem.Text = "Copiar"
        '
        'PegarToolStripMenuItem
        '
        Me.PegarToolStripMenuItem.Name = "PegarToolStripMenuItem"
        Me.PegarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.PegarToolStripMenuItem.Text = "Pegar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 6)
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom +"
        '
        'ZoomToolStripMenuItem1
        '
        Me.ZoomToolStripMenuItem1.Name = "ZoomToolStripMenuItem1"
        Me.ZoomToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.ZoomToolStripMenuItem1.Text = "Zoom -"
        '
        'DeshacerToolStripMenuItem
        '
        Me.DeshacerToolStripMenuItem.Name = "DeshacerToolStripMenuItem"
        Me.DeshacerToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.DeshacerToolStripMenuItem.Text = "Deshacer"
        '
        'RestaurarZoomToolStripMenuItem
        '
        Me.RestaurarZoomToolStripMenuItem.Name = "RestaurarZoomToolStripMenuItem"
        Me.RestaurarZoomToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RestaurarZoomToolStripMenuItem.Text = "Restaurar zoom"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(153, 6)
        '
        'RehacerToolStripMenuItem
        '
        Me.RehacerToolStripMenuItem.Name = "RehacerToolStripMenuItem"
        Me.RehacerToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RehacerToolStripMenuItem.Text = "Rehacer"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(153, 6)
        '
        'AlarmaToolStripMenuItem
        '
        Me.AlarmaToolStripMenuItem.Name = "AlarmaToolStripMenuItem"
        Me.AlarmaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AlarmaToolStripMenuItem.Text = "Alarma"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStripAceptar
        '
        Me.ToolStripAceptar.AutoSize = False
        Me.ToolStripAceptar.BackColor = System.Drawing.Color.Gold
        Me.ToolStripAceptar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripAceptar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAceptar.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStripAceptar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAceptar})
        Me.ToolStripAceptar.Location = New System.Drawing.Point(2, 605)
        Me.ToolStripAceptar.Name = "ToolStripAceptar"
        Me.ToolStripAceptar.Size = New System.Drawing.Size(452, 19)
        Me.ToolStripAceptar.TabIndex = 2
        '
        'ToolStripButtonAceptar
        '
        Me.ToolStripButtonAceptar.AutoSize = False
        Me.ToolStripButtonAceptar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAceptar.Image = My.Resources.Resources.aceptar
        Me.ToolStripButtonAceptar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAceptar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAceptar.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButtonAceptar.Name = "ToolStripButtonAceptar"
        Me.ToolStripButtonAceptar.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButtonAceptar.Text = "Aceptar"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 41)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer1.Panel1MinSize = 0
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(452, 564)
        Me.SplitContainer1.SplitterDistance = 282
        Me.SplitContainer1.TabIndex = 4
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EliminarToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(118, 26)
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'tmrAlarma
        '
        Me.tmrAlarma.Enabled = True
        Me.tmrAlarma.Interval = 1000
        '
        'frm_Nota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(456, 626)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStripAceptar)
        Me.Controls.Add(Me.ToolStripTiposLetras)
        Me.Controls.Add(Me.ToolStripBorrarNota)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(100, 50)
        Me.Name = "frm_Nota"
        Me.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.ToolStripBorrarNota.ResumeLayout(False)
        Me.ToolStripBorrarNota.PerformLayout()
        Me.ToolStripTiposLetras.ResumeLayout(False)
        Me.ToolStripTiposLetras.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStripAceptar.ResumeLayout(False)
        Me.ToolStripAceptar.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripBorrarNota As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1BorrarNota As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiposLetras As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNegrita As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCursiva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSubrayado As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTachado As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripButtonDeshacer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRehacer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonInsertarImagen As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripAceptar As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonAceptar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSplitButtonFuente As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItemTipoFuente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemColorLetra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemColorFondo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButtonParrafo As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItemAlinearIzquierda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCentrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAlinearDerecha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemListaViñetas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemColorMargen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CortarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EliminarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestaurarZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeshacerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RehacerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrAlarma As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlarmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonAlarma As System.Windows.Forms.ToolStripButton
End Class
