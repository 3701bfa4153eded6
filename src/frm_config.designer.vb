<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_config))
        Me.btnColorFondo = New System.Windows.Forms.Button
        Me.btnColorLetra = New System.Windows.Forms.Button
        Me.lblTextoEjemplo = New System.Windows.Forms.Label
        Me.btnFuente = New System.Windows.Forms.Button
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStripAceptar = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonAceptar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTiposLetras = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNegrita = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCursiva = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSubrayado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonTachado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButtonFuente = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripSplitButtonParrafo = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripMenuItemAlinearIzquierda = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemCentrar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemAlinearDerecha = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemListaViñetas = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButtonInsertarImagen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonRehacer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDeshacer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.btnColorMargenNota = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownTamañoImagen = New System.Windows.Forms.NumericUpDown
        Me.chkTamañoImagenPreguntar = New System.Windows.Forms.CheckBox
        Me.rdTamañoImagenPersonalizado = New System.Windows.Forms.RadioButton
        Me.rdTamañoImagenMuyGrande = New System.Windows.Forms.RadioButton
        Me.rdTamañoImagenGrande = New System.Windows.Forms.RadioButton
        Me.rdTamañoImagenMediano = New System.Windows.Forms.RadioButton
        Me.rdTamañoImagenPequeño = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblSimboloPor = New System.Windows.Forms.Label
        Me.NumericUpDownAnchoNota = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownAltoNota = New System.Windows.Forms.NumericUpDown
        Me.rdTamañoNotaPersonalizado = New System.Windows.Forms.RadioButton
        Me.rdTamañoNotaMuyGrande = New System.Windows.Forms.RadioButton
        Me.rdTamañoNotaGrande = New System.Windows.Forms.RadioButton
        Me.rdTamañoNotaMediana = New System.Windows.Forms.RadioButton
        Me.rdTamañoNotaPequeña = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.chkPorEncima = New System.Windows.Forms.CheckBox
        Me.chkMostrarTextosAyuda = New System.Windows.Forms.CheckBox
        Me.chkMostrarGlobo = New System.Windows.Forms.CheckBox
        Me.GroupBoxIdioma = New System.Windows.Forms.GroupBox
        Me.rdIdiomaEspañol = New System.Windows.Forms.RadioButton
        Me.rdIdiomaFrances = New System.Windows.Forms.RadioButton
        Me.rdIdiomaIngles = New System.Windows.Forms.RadioButton
        Me.chkMinimizarNoCerrar = New System.Windows.Forms.CheckBox
        Me.chkMostrarConRaton = New System.Windows.Forms.CheckBox
        Me.chkIniciarConWindows = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnFuenteColoresOriginales = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblOpacidad = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.btnColoresPralOriginales = New System.Windows.Forms.Button
        Me.lblImagenFondo = New System.Windows.Forms.Label
        Me.lblAjusteImagen = New System.Windows.Forms.Label
        Me.cmbAjusteImagenFondoPanelNotas = New System.Windows.Forms.ComboBox
        Me.cmbImagenFondoPanelNotas = New System.Windows.Forms.ComboBox
        Me.btnColorMargenPanelPrincipal = New System.Windows.Forms.Button
        Me.btnImagenFondoPanelNotas = New System.Windows.Forms.Button
        Me.btnColorFondoPanelNotas = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNuevaNota = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonConfiguracion = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonAyuda = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonCerrar = New System.Windows.Forms.ToolStripButton
        Me.PictureBoxFondoPanelNotasSimulado = New System.Windows.Forms.PictureBox
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.ToolStripAceptar.SuspendLayout()
        Me.ToolStripTiposLetras.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownTamañoImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownAnchoNota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAltoNota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxIdioma.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBoxFondoPanelNotasSimulado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnColorFondo
        '
        Me.btnColorFondo.Image = My.Resources.Resources.colorfondo32
        Me.btnColorFondo.Location = New System.Drawing.Point(115, 2)
        Me.btnColorFondo.Name = "btnColorFondo"
        Me.btnColorFondo.Size = New System.Drawing.Size(48, 48)
        Me.btnColorFondo.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnColorFondo, "Color de fondo de la nota")
        Me.btnColorFondo.UseVisualStyleBackColor = True
        '
        'btnColorLetra
        '
        Me.btnColorLetra.Image = My.Resources.Resources.colorletra32
        Me.btnColorLetra.Location = New System.Drawing.Point(61, 2)
        Me.btnColorLetra.Name = "btnColorLetra"
        Me.btnColorLetra.Size = New System.Drawing.Size(48, 48)
        Me.btnColorLetra.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnColorLetra, "Color de la letra")
        Me.btnColorLetra.UseVisualStyleBackColor = True
        '
        'lblTextoEjemplo
        '
        Me.lblTextoEjemplo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTextoEjemplo.Location = New System.Drawing.Point(3, 23)
        Me.lblTextoEjemplo.Name = "lblTextoEjemplo"
        Me.lblTextoEjemplo.Size = New System.Drawing.Size(324, 114)
        Me.lblTextoEjemplo.TabIndex = 1
        Me.lblTextoEjemplo.Text = "EJEMPLO DE TEXTO"
        Me.lblTextoEjemplo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFuente
        '
        Me.btnFuente.Image = My.Resources.Resources.fuentegrande
        Me.btnFuente.Location = New System.Drawing.Point(7, 2)
        Me.btnFuente.Name = "btnFuente"
        Me.btnFuente.Size = New System.Drawing.Size(48, 48)
        Me.btnFuente.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btnFuente, "Tipo y tamaño de letra")
        Me.btnFuente.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStripAceptar)
        Me.Panel1.Controls.Add(Me.ToolStripTiposLetras)
        Me.Panel1.Controls.Add(Me.lblTextoEjemplo)
        Me.Panel1.Location = New System.Drawing.Point(4, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 160)
        Me.Panel1.TabIndex = 4
        '
        'ToolStripAceptar
        '
        Me.ToolStripAceptar.BackColor = System.Drawing.Color.Ivory
        Me.ToolStripAceptar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripAceptar.Enabled = False
        Me.ToolStripAceptar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAceptar.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStripAceptar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAceptar})
        Me.ToolStripAceptar.Location = New System.Drawing.Point(0, 135)
        Me.ToolStripAceptar.Name = "ToolStripAceptar"
        Me.ToolStripAceptar.ShowItemToolTips = False
        Me.ToolStripAceptar.Size = New System.Drawing.Size(330, 25)
        Me.ToolStripAceptar.TabIndex = 4
        '
        'ToolStripButtonAceptar
        '
        Me.ToolStripButtonAceptar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAceptar.Image = My.Resources.Resources.aceptar
        Me.ToolStripButtonAceptar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAceptar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAceptar.Name = "ToolStripButtonAceptar"
        Me.ToolStripButtonAceptar.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAceptar.Text = "Aceptar"
        '
        'ToolStripTiposLetras
        '
        Me.ToolStripTiposLetras.BackColor = System.Drawing.Color.Beige
        Me.ToolStripTiposLetras.Enabled = False
        Me.ToolStripTiposLetras.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiposLetras.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStripTiposLetras.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNegrita, Me.ToolStripButtonCursiva, Me.ToolStripButtonSubrayado, Me.ToolStripButtonTachado, Me.ToolStripSplitButtonFuente, Me.ToolStripSplitButtonParrafo, Me.ToolStripButtonInsertarImagen, Me.ToolStripSeparator2, Me.ToolStripButtonRehacer, Me.ToolStripButtonDeshacer})
        Me.ToolStripTiposLetras.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripTiposLetras.Name = "ToolStripTiposLetras"
        Me.ToolStripTiposLetras.ShowItemToolTips = False
        Me.ToolStripTiposLetras.Size = New System.Drawing.Size(330, 25)
        Me.ToolStripTiposLetras.TabIndex = 3
        '
        'ToolStripButtonNegrita
        '
        Me.ToolStripButtonNegrita.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNegrita.Image = My.Resources.Resources.negrita32
        Me.ToolStripButtonNegrita.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNegrita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNegrita.Name = "ToolStripButtonNegrita"
        Me.ToolStripButtonNegrita.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonNegrita.Text = "ToolStripButton1"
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
        Me.ToolStripButtonSubrayado.Text = "ToolStripButtonSubrayado"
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
        Me.ToolStripSplitButtonFuente.Image = My.Resources.Resources.fuente32
        Me.ToolStripSplitButtonFuente.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButtonFuente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButtonFuente.Name = "ToolStripSplitButtonFuente"
        Me.ToolStripSplitButtonFuente.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButtonFuente.Text = "Fuente y Fondo"
        '
        'ToolStripSplitButtonParrafo
        '
        Me.ToolStripSplitButtonParrafo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButtonParrafo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemAlinearIzquierda, Me.ToolStripMenuItemCentrar, Me.ToolStripMenuItemAlinearDerecha, Me.ToolStripSeparator1, Me.ToolStripMenuItemListaViñetas})
        Me.ToolStripSplitButtonParrafo.Image = My.Resources.Resources.parrafo
        Me.ToolStripSplitButtonParrafo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButtonParrafo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButtonParrafo.Name = "ToolStripSplitButtonParrafo"
        Me.ToolStripSplitButtonParrafo.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButtonParrafo.Text = "Parrafo"
        '
        'ToolStripMenuItemAlinearIzquierda
        '
        Me.ToolStripMenuItemAlinearIzquierda.Image = My.Resources.Resources.justizq
        Me.ToolStripMenuItemAlinearIzquierda.Name = "ToolStripMenuItemAlinearIzquierda"
        Me.ToolStripMenuItemAlinearIzquierda.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemAlinearIzquierda.Text = "Alinear a la izquierda"
        '
        'ToolStripMenuItemCentrar
        '
        Me.ToolStripMenuItemCentrar.Image = My.Resources.Resources.justcent
        Me.ToolStripMenuItemCentrar.Name = "ToolStripMenuItemCentrar"
        Me.ToolStripMenuItemCentrar.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItemCentrar.Text = "Centrar"
        '
        'ToolStripMenuItemAlinearDerecha
        '
        Me.ToolStripMenuItemAlinearDerecha.Image = My.Resources.Resources.justder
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
        Me.ToolStripMenuItemListaViñetas.Image = My.Resources.Resources.listavi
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
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.aceptar
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Resources.cancelar
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.negrita32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.italica32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.subrayado32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.tachado32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.tipofuente32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.parrafo
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.imagen
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        '
        'btnColorMargenNota
        '
        Me.btnColorMargenNota.Image = My.Resources.Resources.colormargen
        Me.btnColorMargenNota.Location = New System.Drawing.Point(7, 236)
        Me.btnColorMargenNota.Name = "btnColorMargenNota"
        Me.btnColorMargenNota.Size = New System.Drawing.Size(48, 48)
        Me.btnColorMargenNota.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnColorMargenNota, "Color del borde de la nota")
        Me.btnColorMargenNota.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericUpDownTamañoImagen)
        Me.GroupBox2.Controls.Add(Me.chkTamañoImagenPreguntar)
        Me.GroupBox2.Controls.Add(Me.rdTamañoImagenPersonalizado)
        Me.GroupBox2.Controls.Add(Me.rdTamañoImagenMuyGrande)
        Me.GroupBox2.Controls.Add(Me.rdTamañoImagenGrande)
        Me.GroupBox2.Controls.Add(Me.rdTamañoImagenMediano)
        Me.GroupBox2.Controls.Add(Me.rdTamañoImagenPequeño)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(6, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(254, 158)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "TAMAÑO MÁXIMO DE IMÁGEN"
        '
        'NumericUpDownTamañoImagen
        '
        Me.NumericUpDownTamañoImagen.Location = New System.Drawing.Point(103, 111)
        Me.NumericUpDownTamañoImagen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownTamañoImagen.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownTamañoImagen.Name = "NumericUpDownTamañoImagen"
        Me.NumericUpDownTamañoImagen.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDownTamañoImagen.TabIndex = 7
        Me.NumericUpDownTamañoImagen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDownTamañoImagen, "Tamaño mínimo: 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño máximo: 1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* " & _
                "Valores por encima de 500 pueden causar retrasos al iniciar el programa si hay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "muchas notas con imagenes grandes.")
        Me.NumericUpDownTamañoImagen.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'chkTamañoImagenPreguntar
        '
        Me.chkTamañoImagenPreguntar.AutoSize = True
        Me.chkTamañoImagenPreguntar.Location = New System.Drawing.Point(49, 134)
        Me.chkTamañoImagenPreguntar.Name = "chkTamañoImagenPreguntar"
        Me.chkTamañoImagenPreguntar.Size = New System.Drawing.Size(119, 17)
        Me.chkTamañoImagenPreguntar.TabIndex = 5
        Me.chkTamañoImagenPreguntar.Text = "Preguntar cada vez"
        Me.ToolTip1.SetToolTip(Me.chkTamañoImagenPreguntar, "Si se marca la casilla se mostrará un cuadro de dialogo cada vez que " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se inserte una imagen y nos dejará el" & _
                "egir el tamaño.")
        Me.chkTamañoImagenPreguntar.UseVisualStyleBackColor = True
        '
        'rdTamañoImagenPersonalizado
        '
        Me.rdTamañoImagenPersonalizado.AutoSize = True
        Me.rdTamañoImagenPersonalizado.Location = New System.Drawing.Point(6, 111)
        Me.rdTamañoImagenPersonalizado.Name = "rdTamañoImagenPersonalizado"
        Me.rdTamañoImagenPersonalizado.Size = New System.Drawing.Size(91, 17)
        Me.rdTamañoImagenPersonalizado.TabIndex = 4
        Me.rdTamañoImagenPersonalizado.TabStop = True
        Me.rdTamañoImagenPersonalizado.Text = "Personalizado"
        Me.rdTamañoImagenPersonalizado.UseVisualStyleBackColor = True
        '
        'rdTamañoImagenMuyGrande
        '
        Me.rdTamañoImagenMuyGrande.AutoSize = True
        Me.rdTamañoImagenMuyGrande.Location = New System.Drawing.Point(6, 88)
        Me.rdTamañoImagenMuyGrande.Name = "rdTamañoImagenMuyGrande"
        Me.rdTamañoImagenMuyGrande.Size = New System.Drawing.Size(143, 17)
        Me.rdTamañoImagenMuyGrande.TabIndex = 3
        Me.rdTamañoImagenMuyGrande.TabStop = True
        Me.rdTamañoImagenMuyGrande.Text = "Muy grande (500 puntos)"
        Me.rdTamañoImagenMuyGrande.UseVisualStyleBackColor = True
        '
        'rdTamañoImagenGrande
        '
        Me.rdTamañoImagenGrande.AutoSize = True
        Me.rdTamañoImagenGrande.Location = New System.Drawing.Point(6, 65)
        Me.rdTamañoImagenGrande.Name = "rdTamañoImagenGrande"
        Me.rdTamañoImagenGrande.Size = New System.Drawing.Size(122, 17)
        Me.rdTamañoImagenGrande.TabIndex = 2
        Me.rdTamañoImagenGrande.TabStop = True
        Me.rdTamañoImagenGrande.Text = "Grande (200 puntos)"
        Me.rdTamañoImagenGrande.UseVisualStyleBackColor = True
        '
        'rdTamañoImagenMediano
        '
        Me.rdTamañoImagenMediano.AutoSize = True
        Me.rdTamañoImagenMediano.Location = New System.Drawing.Point(6, 42)
        Me.rdTamañoImagenMediano.Name = "rdTamañoImagenMediano"
        Me.rdTamañoImagenMediano.Size = New System.Drawing.Size(128, 17)
        Me.rdTamañoImagenMediano.TabIndex = 1
        Me.rdTamañoImagenMediano.TabStop = True
        Me.rdTamañoImagenMediano.Text = "Mediano (100 puntos)"
        Me.rdTamañoImagenMediano.UseVisualStyleBackColor = True
        '
        'rdTamañoImagenPequeño
        '
        Me.rdTamañoImagenPequeño.AutoSize = True
        Me.rdTamañoImagenPequeño.Location = New System.Drawing.Point(6, 19)
        Me.rdTamañoImagenPequeño.Name = "rdTamañoImagenPequeño"
        Me.rdTamañoImagenPequeño.Size = New System.Drawing.Size(124, 17)
        Me.rdTamañoImagenPequeño.TabIndex = 0
        Me.rdTamañoImagenPequeño.TabStop = True
        Me.rdTamañoImagenPequeño.Text = "Pequeño (50 puntos)"
        Me.rdTamañoImagenPequeño.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblSimboloPor)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownAnchoNota)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownAltoNota)
        Me.GroupBox3.Controls.Add(Me.rdTamañoNotaPersonalizado)
        Me.GroupBox3.Controls.Add(Me.rdTamañoNotaMuyGrande)
        Me.GroupBox3.Controls.Add(Me.rdTamañoNotaGrande)
        Me.GroupBox3.Controls.Add(Me.rdTamañoNotaMediana)
        Me.GroupBox3.Controls.Add(Me.rdTamañoNotaPequeña)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(6, 198)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(254, 140)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TAMAÑO POR DEFECTO DE LA NOTA"
        '
        'lblSimboloPor
        '
        Me.lblSimboloPor.AutoSize = True
        Me.lblSimboloPor.Location = New System.Drawing.Point(156, 115)
        Me.lblSimboloPor.Name = "lblSimboloPor"
        Me.lblSimboloPor.Size = New System.Drawing.Size(12, 13)
        Me.lblSimboloPor.TabIndex = 10
        Me.lblSimboloPor.Text = "x"
        '
        'NumericUpDownAnchoNota
        '
        Me.NumericUpDownAnchoNota.Location = New System.Drawing.Point(174, 111)
        Me.NumericUpDownAnchoNota.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownAnchoNota.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownAnchoNota.Name = "NumericUpDownAnchoNota"
        Me.NumericUpDownAnchoNota.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDownAnchoNota.TabIndex = 14
        Me.NumericUpDownAnchoNota.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDownAnchoNota, "Ancho de la nota." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño mínimo: 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño máximo: 2000")
        Me.NumericUpDownAnchoNota.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDownAltoNota
        '
        Me.NumericUpDownAltoNota.Location = New System.Drawing.Point(102, 111)
        Me.NumericUpDownAltoNota.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownAltoNota.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownAltoNota.Name = "NumericUpDownAltoNota"
        Me.NumericUpDownAltoNota.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDownAltoNota.TabIndex = 13
        Me.NumericUpDownAltoNota.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDownAltoNota, "Alto de la nota." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño mínimo: 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamaño máximo: 2000")
        Me.NumericUpDownAltoNota.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'rdTamañoNotaPersonalizado
        '
        Me.rdTamañoNotaPersonalizado.AutoSize = True
        Me.rdTamañoNotaPersonalizado.Location = New System.Drawing.Point(6, 111)
        Me.rdTamañoNotaPersonalizado.Name = "rdTamañoNotaPersonalizado"
        Me.rdTamañoNotaPersonalizado.Size = New System.Drawing.Size(91, 17)
        Me.rdTamañoNotaPersonalizado.TabIndex = 12
        Me.rdTamañoNotaPersonalizado.TabStop = True
        Me.rdTamañoNotaPersonalizado.Text = "Personalizada"
        Me.rdTamañoNotaPersonalizado.UseVisualStyleBackColor = True
        '
        'rdTamañoNotaMuyGrande
        '
        Me.rdTamañoNotaMuyGrande.AutoSize = True
        Me.rdTamañoNotaMuyGrande.Location = New System.Drawing.Point(6, 88)
        Me.rdTamañoNotaMuyGrande.Name = "rdTamañoNotaMuyGrande"
        Me.rdTamañoNotaMuyGrande.Size = New System.Drawing.Size(137, 17)
        Me.rdTamañoNotaMuyGrande.TabIndex = 11
        Me.rdTamañoNotaMuyGrande.TabStop = True
        Me.rdTamañoNotaMuyGrande.Text = "Muy grande (300 x 400)"
        Me.rdTamañoNotaMuyGrande.UseVisualStyleBackColor = True
        '
        'rdTamañoNotaGrande
        '
        Me.rdTamañoNotaGrande.AutoSize = True
        Me.rdTamañoNotaGrande.Location = New System.Drawing.Point(6, 65)
        Me.rdTamañoNotaGrande.Name = "rdTamañoNotaGrande"
        Me.rdTamañoNotaGrande.Size = New System.Drawing.Size(116, 17)
        Me.rdTamañoNotaGrande.TabIndex = 10
        Me.rdTamañoNotaGrande.TabStop = True
        Me.rdTamañoNotaGrande.Text = "Grande (250 x 400)"
        Me.rdTamañoNotaGrande.UseVisualStyleBackColor = True
        '
        'rdTamañoNotaMediana
        '
        Me.rdTamañoNotaMediana.AutoSize = True
        Me.rdTamañoNotaMediana.Location = New System.Drawing.Point(6, 42)
        Me.rdTamañoNotaMediana.Name = "rdTamañoNotaMediana"
        Me.rdTamañoNotaMediana.Size = New System.Drawing.Size(122, 17)
        Me.rdTamañoNotaMediana.TabIndex = 9
        Me.rdTamañoNotaMediana.TabStop = True
        Me.rdTamañoNotaMediana.Text = "Mediana (200 x 350)"
        Me.rdTamañoNotaMediana.UseVisualStyleBackColor = True
        '
        'rdTamañoNotaPequeña
        '
        Me.rdTamañoNotaPequeña.AutoSize = True
        Me.rdTamañoNotaPequeña.Location = New System.Drawing.Point(6, 19)
        Me.rdTamañoNotaPequeña.Name = "rdTamañoNotaPequeña"
        Me.rdTamañoNotaPequeña.Size = New System.Drawing.Size(124, 17)
        Me.rdTamañoNotaPequeña.TabIndex = 8
        Me.rdTamañoNotaPequeña.TabStop = True
        Me.rdTamañoNotaPequeña.Text = "Pequeña (150 x 200)"
        Me.rdTamañoNotaPequeña.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(346, 422)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.chkPorEncima)
        Me.TabPage1.Controls.Add(Me.chkMostrarTextosAyuda)
        Me.TabPage1.Controls.Add(Me.chkMostrarGlobo)
        Me.TabPage1.Controls.Add(Me.GroupBoxIdioma)
        Me.TabPage1.Controls.Add(Me.chkMinimizarNoCerrar)
        Me.TabPage1.Controls.Add(Me.chkMostrarConRaton)
        Me.TabPage1.Controls.Add(Me.chkIniciarConWindows)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(338, 378)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Comportamiento e idioma"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'chkPorEncima
        '
        Me.chkPorEncima.AutoSize = True
        Me.chkPorEncima.Location = New System.Drawing.Point(17, 123)
        Me.chkPorEncima.Name = "chkPorEncima"
        Me.chkPorEncima.Size = New System.Drawing.Size(287, 17)
        Me.chkPorEncima.TabIndex = 10
        Me.chkPorEncima.Text = "eToDo Notes se muestra por encima de otras ventanas"
        Me.ToolTip1.SetToolTip(Me.chkPorEncima, "Si marca esta casilla eToDo Notes estará por encima de las ventanas de otras apli" & _
                "caciones")
        Me.chkPorEncima.UseVisualStyleBackColor = True
        '
        'chkMostrarTextosAyuda
        '
        Me.chkMostrarTextosAyuda.AutoSize = True
        Me.chkMostrarTextosAyuda.Location = New System.Drawing.Point(17, 100)
        Me.chkMostrarTextosAyuda.Name = "chkMostrarTextosAyuda"
        Me.chkMostrarTextosAyuda.Size = New System.Drawing.Size(139, 17)
        Me.chkMostrarTextosAyuda.TabIndex = 9
        Me.chkMostrarTextosAyuda.Text = "Mostrar textos de ayuda"
        Me.ToolTip1.SetToolTip(Me.chkMostrarTextosAyuda, "Si desmarca esta casilla no se mostrarán los textos de ayuda en ciertas partes de" & _
                "l programa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esta acción no entrará en efecto hasta que se reinicie el programa.")
        Me.chkMostrarTextosAyuda.UseVisualStyleBackColor = True
        '
        'chkMostrarGlobo
        '
        Me.chkMostrarGlobo.AutoSize = True
        Me.chkMostrarGlobo.Location = New System.Drawing.Point(17, 77)
        Me.chkMostrarGlobo.Name = "chkMostrarGlobo"
        Me.chkMostrarGlobo.Size = New System.Drawing.Size(253, 17)
        Me.chkMostrarGlobo.TabIndex = 8
        Me.chkMostrarGlobo.Text = "Mostrar las notificaciones en la barra del sistema"
        Me.ToolTip1.SetToolTip(Me.chkMostrarGlobo, "Si se marca esta casilla se mostrarán notificaciones en el area del sistema.")
        Me.chkMostrarGlobo.UseVisualStyleBackColor = True
        '
        'GroupBoxIdioma
        '
        Me.GroupBoxIdioma.Controls.Add(Me.rdIdiomaEspañol)
        Me.GroupBoxIdioma.Controls.Add(Me.rdIdiomaFrances)
        Me.GroupBoxIdioma.Controls.Add(Me.rdIdiomaIngles)
        Me.GroupBoxIdioma.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBoxIdioma.Location = New System.Drawing.Point(17, 191)
        Me.GroupBoxIdioma.Name = "GroupBoxIdioma"
        Me.GroupBoxIdioma.Size = New System.Drawing.Size(188, 170)
        Me.GroupBoxIdioma.TabIndex = 7
        Me.GroupBoxIdioma.TabStop = False
        Me.GroupBoxIdioma.Text = "Idioma"
        '
        'rdIdiomaEspañol
        '
        Me.rdIdiomaEspañol.Image = My.Resources.Resources.sp
        Me.rdIdiomaEspañol.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdIdiomaEspañol.Location = New System.Drawing.Point(11, 64)
        Me.rdIdiomaEspañol.Name = "rdIdiomaEspañol"
        Me.rdIdiomaEspañol.Size = New System.Drawing.Size(120, 39)
        Me.rdIdiomaEspañol.TabIndex = 2
        Me.rdIdiomaEspañol.TabStop = True
        Me.rdIdiomaEspañol.Text = "Español"
        Me.rdIdiomaEspañol.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.rdIdiomaEspañol.UseVisualStyleBackColor = True
        '
        'rdIdiomaFrances
        '
        Me.rdIdiomaFrances.Image = My.Resources.Resources.fr
        Me.rdIdiomaFrances.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdIdiomaFrances.Location = New System.Drawing.Point(11, 109)
        Me.rdIdiomaFrances.Name = "rdIdiomaFrances"
        Me.rdIdiomaFrances.Size = New System.Drawing.Size(120, 39)
        Me.rdIdiomaFrances.TabIndex = 1
        Me.rdIdiomaFrances.TabStop = True
        Me.rdIdiomaFrances.Text = "Français"
        Me.rdIdiomaFrances.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.rdIdiomaFrances.UseVisualStyleBackColor = True
        '
        'rdIdiomaIngles
        '
        Me.rdIdiomaIngles.Image = My.Resources.Resources.uk
        Me.rdIdiomaIngles.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdIdiomaIngles.Location = New System.Drawing.Point(11, 19)
        Me.rdIdiomaIngles.Name = "rdIdiomaIngles"
        Me.rdIdiomaIngles.Size = New System.Drawing.Size(120, 39)
        Me.rdIdiomaIngles.TabIndex = 0
        Me.rdIdiomaIngles.TabStop = True
        Me.rdIdiomaIngles.Text = "English"
        Me.rdIdiomaIngles.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.rdIdiomaIngles.UseVisualStyleBackColor = True
        '
        'chkMinimizarNoCerrar
        '
        Me.chkMinimizarNoCerrar.AutoSize = True
        Me.chkMinimizarNoCerrar.Location = New System.Drawing.Point(17, 54)
        Me.chkMinimizarNoCerrar.Name = "chkMinimizarNoCerrar"
        Me.chkMinimizarNoCerrar.Size = New System.Drawing.Size(155, 17)
        Me.chkMinimizarNoCerrar.TabIndex = 2
        Me.chkMinimizarNoCerrar.Text = "Minimizar en lugar de cerrar"
        Me.ToolTip1.SetToolTip(Me.chkMinimizarNoCerrar, "Si se marca esta casilla el programa se minimizará en lugar de cerrarse. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si quiere cerrar el programa utilize" & _
                " el botón derecho del ratón sobre el icono del programa.")
        Me.chkMinimizarNoCerrar.UseVisualStyleBackColor = True
        '
        'chkMostrarConRaton
        '
        Me.chkMostrarConRaton.AutoSize = True
        Me.chkMostrarConRaton.Location = New System.Drawing.Point(17, 31)
        Me.chkMostrarConRaton.Name = "chkMostrarConRaton"
        Me.chkMostrarConRaton.Size = New System.Drawing.Size(136, 17)
        Me.chkMostrarConRaton.TabIndex = 1
        Me.chkMostrarConRaton.Text = "Mostar al pasar el ratón"
        Me.ToolTip1.SetToolTip(Me.chkMostrarConRaton, "eTodo Notes se mostrará mientas tenga el ratón encima de su icono.")
        Me.chkMostrarConRaton.UseVisualStyleBackColor = True
        '
        'chkIniciarConWindows
        '
        Me.chkIniciarConWindows.AutoSize = True
        Me.chkIniciarConWindows.Location = New System.Drawing.Point(17, 8)
        Me.chkIniciarConWindows.Name = "chkIniciarConWindows"
        Me.chkIniciarConWindows.Size = New System.Drawing.Size(122, 17)
        Me.chkIniciarConWindows.TabIndex = 0
        Me.chkIniciarConWindows.Text = "Iniciar con Windows"
        Me.ToolTip1.SetToolTip(Me.chkIniciarConWindows, "Si se marca esta casilla el programa se iniciará automáticamente cuando el PC arr" & _
                "anque.")
        Me.chkIniciarConWindows.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnFuenteColoresOriginales)
        Me.TabPage2.Controls.Add(Me.btnColorFondo)
        Me.TabPage2.Controls.Add(Me.btnFuente)
        Me.TabPage2.Controls.Add(Me.btnColorMargenNota)
        Me.TabPage2.Controls.Add(Me.btnColorLetra)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(338, 378)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Fuente y colores de la nota"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnFuenteColoresOriginales
        '
        Me.btnFuenteColoresOriginales.Location = New System.Drawing.Point(7, 320)
        Me.btnFuenteColoresOriginales.Name = "btnFuenteColoresOriginales"
        Me.btnFuenteColoresOriginales.Size = New System.Drawing.Size(324, 23)
        Me.btnFuenteColoresOriginales.TabIndex = 6
        Me.btnFuenteColoresOriginales.Text = "Restaurar fuente y colores por defecto"
        Me.btnFuenteColoresOriginales.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(338, 378)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Tamaños por defecto"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.nota
        Me.PictureBox2.Location = New System.Drawing.Point(269, 240)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 58)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.tamimagen
        Me.PictureBox1.Location = New System.Drawing.Point(269, 98)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lblOpacidad)
        Me.TabPage4.Controls.Add(Me.TrackBar1)
        Me.TabPage4.Controls.Add(Me.btnColoresPralOriginales)
        Me.TabPage4.Controls.Add(Me.lblImagenFondo)
        Me.TabPage4.Controls.Add(Me.lblAjusteImagen)
        Me.TabPage4.Controls.Add(Me.cmbAjusteImagenFondoPanelNotas)
        Me.TabPage4.Controls.Add(Me.cmbImagenFondoPanelNotas)
        Me.TabPage4.Controls.Add(Me.btnColorMargenPanelPrincipal)
        Me.TabPage4.Controls.Add(Me.btnImagenFondoPanelNotas)
        Me.TabPage4.Controls.Add(Me.btnColorFondoPanelNotas)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(338, 378)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Aspecto del panel de notas"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lblOpacidad
        '
        Me.lblOpacidad.AutoSize = True
        Me.lblOpacidad.Location = New System.Drawing.Point(58, 346)
        Me.lblOpacidad.Name = "lblOpacidad"
        Me.lblOpacidad.Size = New System.Drawing.Size(53, 13)
        Me.lblOpacidad.TabIndex = 17
        Me.lblOpacidad.Text = "Opacidad"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.White
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(117, 330)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(216, 45)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 16
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 10
        '
        'btnColoresPralOriginales
        '
        Me.btnColoresPralOriginales.Location = New System.Drawing.Point(123, 276)
        Me.btnColoresPralOriginales.Name = "btnColoresPralOriginales"
        Me.btnColoresPralOriginales.Size = New System.Drawing.Size(210, 23)
        Me.btnColoresPralOriginales.TabIndex = 15
        Me.btnColoresPralOriginales.Text = "Restaurar colores por defecto"
        Me.btnColoresPralOriginales.UseVisualStyleBackColor = True
        '
        'lblImagenFondo
        '
        Me.lblImagenFondo.AutoSize = True
        Me.lblImagenFondo.Location = New System.Drawing.Point(111, 6)
        Me.lblImagenFondo.Name = "lblImagenFondo"
        Me.lblImagenFondo.Size = New System.Drawing.Size(87, 13)
        Me.lblImagenFondo.TabIndex = 14
        Me.lblImagenFondo.Text = "Imagen de fondo"
        '
        'lblAjusteImagen
        '
        Me.lblAjusteImagen.AutoSize = True
        Me.lblAjusteImagen.Location = New System.Drawing.Point(111, 33)
        Me.lblAjusteImagen.Name = "lblAjusteImagen"
        Me.lblAjusteImagen.Size = New System.Drawing.Size(88, 13)
        Me.lblAjusteImagen.TabIndex = 3
        Me.lblAjusteImagen.Text = "Ajuste de imágen"
        '
        'cmbAjusteImagenFondoPanelNotas
        '
        Me.cmbAjusteImagenFondoPanelNotas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAjusteImagenFondoPanelNotas.FormattingEnabled = True
        Me.cmbAjusteImagenFondoPanelNotas.Location = New System.Drawing.Point(212, 30)
        Me.cmbAjusteImagenFondoPanelNotas.Name = "cmbAjusteImagenFondoPanelNotas"
        Me.cmbAjusteImagenFondoPanelNotas.Size = New System.Drawing.Size(121, 21)
        Me.cmbAjusteImagenFondoPanelNotas.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cmbAjusteImagenFondoPanelNotas, "Dependiendo de la imagen elegida necesitará un ajuste u otro en la disposición o z" & _
                "oom de la imagen para que la presentación sea la adecuada.")
        '
        'cmbImagenFondoPanelNotas
        '
        Me.cmbImagenFondoPanelNotas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbImagenFondoPanelNotas.FormattingEnabled = True
        Me.cmbImagenFondoPanelNotas.Location = New System.Drawing.Point(212, 3)
        Me.cmbImagenFondoPanelNotas.Name = "cmbImagenFondoPanelNotas"
        Me.cmbImagenFondoPanelNotas.Size = New System.Drawing.Size(121, 21)
        Me.cmbImagenFondoPanelNotas.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbImagenFondoPanelNotas, "Escoja entre imagenes integradas para el fondo del panel o incluya la suya propia" & _
                ".")
        '
        'btnColorMargenPanelPrincipal
        '
        Me.btnColorMargenPanelPrincipal.Image = My.Resources.Resources.colormargen
        Me.btnColorMargenPanelPrincipal.Location = New System.Drawing.Point(3, 263)
        Me.btnColorMargenPanelPrincipal.Name = "btnColorMargenPanelPrincipal"
        Me.btnColorMargenPanelPrincipal.Size = New System.Drawing.Size(48, 48)
        Me.btnColorMargenPanelPrincipal.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btnColorMargenPanelPrincipal, "Color del borde del panel")
        Me.btnColorMargenPanelPrincipal.UseVisualStyleBackColor = True
        '
        'btnImagenFondoPanelNotas
        '
        Me.btnImagenFondoPanelNotas.Image = CType(resources.GetObject("btnImagenFondoPanelNotas.Image"), System.Drawing.Image)
        Me.btnImagenFondoPanelNotas.Location = New System.Drawing.Point(57, 3)
        Me.btnImagenFondoPanelNotas.Name = "btnImagenFondoPanelNotas"
        Me.btnImagenFondoPanelNotas.Size = New System.Drawing.Size(48, 48)
        Me.btnImagenFondoPanelNotas.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnImagenFondoPanelNotas, "Ponga una imagen personalizada como fondo del panel")
        Me.btnImagenFondoPanelNotas.UseVisualStyleBackColor = True
        '
        'btnColorFondoPanelNotas
        '
        Me.btnColorFondoPanelNotas.Image = My.Resources.Resources.colorfondo32
        Me.btnColorFondoPanelNotas.Location = New System.Drawing.Point(3, 3)
        Me.btnColorFondoPanelNotas.Name = "btnColorFondoPanelNotas"
        Me.btnColorFondoPanelNotas.Size = New System.Drawing.Size(48, 48)
        Me.btnColorFondoPanelNotas.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btnColorFondoPanelNotas, "Color de fondo del panel")
        Me.btnColorFondoPanelNotas.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.PictureBoxFondoPanelNotasSimulado)
        Me.Panel2.Location = New System.Drawing.Point(3, 57)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 200)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(0, 184)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(330, 16)
        Me.Panel3.TabIndex = 6
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Enabled = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNuevaNota, Me.ToolStripSeparator3, Me.ToolStripButtonConfiguracion, Me.ToolStripButtonAyuda, Me.ToolStripSeparator4, Me.ToolStripButtonCerrar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.ShowItemToolTips = False
        Me.ToolStrip1.Size = New System.Drawing.Size(330, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonNuevaNota
        '
        Me.ToolStripButtonNuevaNota.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNuevaNota.Image = My.Resources.Resources.nueva
        Me.ToolStripButtonNuevaNota.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNuevaNota.Name = "ToolStripButtonNuevaNota"
        Me.ToolStripButtonNuevaNota.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonNuevaNota.Text = "Nueva nota"
        Me.ToolStripButtonNuevaNota.ToolTipText = "Crear una nota nueva"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonConfiguracion
        '
        Me.ToolStripButtonConfiguracion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonConfiguracion.Image = My.Resources.Resources.config
        Me.ToolStripButtonConfiguracion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonConfiguracion.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonConfiguracion.Name = "ToolStripButtonConfiguracion"
        Me.ToolStripButtonConfiguracion.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonConfiguracion.Text = "Configuración"
        '
        'ToolStripButtonAyuda
        '
        Me.ToolStripButtonAyuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAyuda.Image = My.Resources.Resources.info
        Me.ToolStripButtonAyuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAyuda.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.ToolStripButtonAyuda.Name = "ToolStripButtonAyuda"
        Me.ToolStripButtonAyuda.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAyuda.Text = "Ayuda"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonCerrar
        '
        Me.ToolStripButtonCerrar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonCerrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCerrar.Image = My.Resources.Resources.cerrar1
        Me.ToolStripButtonCerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCerrar.Margin = New System.Windows.Forms.Padding(10, 1, 1, 20)
        Me.ToolStripButtonCerrar.Name = "ToolStripButtonCerrar"
        Me.ToolStripButtonCerrar.Size = New System.Drawing.Size(23, 4)
        Me.ToolStripButtonCerrar.Text = "Cerrar"
        '
        'PictureBoxFondoPanelNotasSimulado
        '
        Me.PictureBoxFondoPanelNotasSimulado.BackColor = System.Drawing.Color.Silver
        Me.PictureBoxFondoPanelNotasSimulado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxFondoPanelNotasSimulado.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxFondoPanelNotasSimulado.Name = "PictureBoxFondoPanelNotasSimulado"
        Me.PictureBoxFondoPanelNotasSimulado.Size = New System.Drawing.Size(330, 200)
        Me.PictureBoxFondoPanelNotasSimulado.TabIndex = 2
        Me.PictureBoxFondoPanelNotasSimulado.TabStop = False
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Resources.nueva
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = My.Resources.Resources.config
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = My.Resources.Resources.info
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = My.Resources.Resources.cerrar1
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'frm_config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(346, 422)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_config"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferencias"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStripAceptar.ResumeLayout(False)
        Me.ToolStripAceptar.PerformLayout()
        Me.ToolStripTiposLetras.ResumeLayout(False)
        Me.ToolStripTiposLetras.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownTamañoImagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDownAnchoNota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAltoNota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBoxIdioma.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBoxFondoPanelNotasSimulado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTextoEjemplo As System.Windows.Forms.Label
    Friend WithEvents btnFuente As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents btnColorLetra As System.Windows.Forms.Button
    Friend WithEvents btnColorFondo As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnColorMargenNota As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownTamañoImagen As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkTamañoImagenPreguntar As System.Windows.Forms.CheckBox
    Friend WithEvents rdTamañoImagenPersonalizado As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoImagenMuyGrande As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoImagenGrande As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoImagenMediano As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoImagenPequeño As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownAnchoNota As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownAltoNota As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdTamañoNotaPersonalizado As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoNotaMuyGrande As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoNotaGrande As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoNotaMediana As System.Windows.Forms.RadioButton
    Friend WithEvents rdTamañoNotaPequeña As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBoxFondoPanelNotasSimulado As System.Windows.Forms.PictureBox
    Friend WithEvents btnColorMargenPanelPrincipal As System.Windows.Forms.Button
    Friend WithEvents btnImagenFondoPanelNotas As System.Windows.Forms.Button
    Friend WithEvents btnColorFondoPanelNotas As System.Windows.Forms.Button
    Friend WithEvents cmbAjusteImagenFondoPanelNotas As System.Windows.Forms.ComboBox
    Friend WithEvents cmbImagenFondoPanelNotas As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnFuenteColoresOriginales As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkMinimizarNoCerrar As System.Windows.Forms.CheckBox
    Friend WithEvents chkMostrarConRaton As System.Windows.Forms.CheckBox
    Friend WithEvents chkIniciarConWindows As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxIdioma As System.Windows.Forms.GroupBox
    Friend WithEvents rdIdiomaEspañol As System.Windows.Forms.RadioButton
    Friend WithEvents rdIdiomaFrances As System.Windows.Forms.RadioButton
    Friend WithEvents rdIdiomaIngles As System.Windows.Forms.RadioButton
    Friend WithEvents lblImagenFondo As System.Windows.Forms.Label
    Friend WithEvents lblAjusteImagen As System.Windows.Forms.Label
    Friend WithEvents lblSimboloPor As System.Windows.Forms.Label
    Friend WithEvents ToolStripTiposLetras As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNegrita As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCursiva As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSubrayado As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTachado As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButtonFuente As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButtonParrafo As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItemAlinearIzquierda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCentrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAlinearDerecha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemListaViñetas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonInsertarImagen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonRehacer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDeshacer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAceptar As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonAceptar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNuevaNota As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonConfiguracion As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAyuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonCerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnColoresPralOriginales As System.Windows.Forms.Button
    Friend WithEvents chkMostrarGlobo As System.Windows.Forms.CheckBox
    Friend WithEvents chkMostrarTextosAyuda As System.Windows.Forms.CheckBox
    Friend WithEvents chkPorEncima As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents lblOpacidad As System.Windows.Forms.Label
End Class
