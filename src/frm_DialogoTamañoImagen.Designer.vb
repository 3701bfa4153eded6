<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DialogoTamañoImagen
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
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.NumericUpDownTamañoImagen = New System.Windows.Forms.NumericUpDown
		Me.chkTamañoImagenPreguntar = New System.Windows.Forms.CheckBox
		Me.rdTamañoImagenPersonalizado = New System.Windows.Forms.RadioButton
		Me.rdTamañoImagenMuyGrande = New System.Windows.Forms.RadioButton
		Me.rdTamañoImagenGrande = New System.Windows.Forms.RadioButton
		Me.rdTamañoImagenMediano = New System.Windows.Forms.RadioButton
		Me.rdTamañoImagenPequeño = New System.Windows.Forms.RadioButton
		Me.btnAceptar = New System.Windows.Forms.Button
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox2.SuspendLayout()
		CType(Me.NumericUpDownTamañoImagen, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = My.Resources.Resources.tamimagen
		Me.PictureBox1.Location = New System.Drawing.Point(178, 36)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(63, 63)
		Me.PictureBox1.TabIndex = 10
		Me.PictureBox1.TabStop = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.NumericUpDownTamañoImagen)
		Me.GroupBox2.Controls.Add(Me.PictureBox1)
		Me.GroupBox2.Controls.Add(Me.chkTamañoImagenPreguntar)
		Me.GroupBox2.Controls.Add(Me.rdTamañoImagenPersonalizado)
		Me.GroupBox2.Controls.Add(Me.rdTamañoImagenMuyGrande)
		Me.GroupBox2.Controls.Add(Me.rdTamañoImagenGrande)
		Me.GroupBox2.Controls.Add(Me.rdTamañoImagenMediano)
		Me.GroupBox2.Controls.Add(Me.rdTamañoImagenPequeño)
		Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
		Me.GroupBox2.Location = New System.Drawing.Point(2, 2)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(246, 170)
		Me.GroupBox2.TabIndex = 9
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "TAMAÑO MÁXIMO DE IMÁGEN"
		'
		'NumericUpDownTamañoImagen
		'
		Me.NumericUpDownTamañoImagen.Location = New System.Drawing.Point(126, 117)
		Me.NumericUpDownTamañoImagen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
		Me.NumericUpDownTamañoImagen.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDownTamañoImagen.Name = "NumericUpDownTamañoImagen"
		Me.NumericUpDownTamañoImagen.Size = New System.Drawing.Size(48, 20)
		Me.NumericUpDownTamañoImagen.TabIndex = 7
		Me.NumericUpDownTamañoImagen.Value = New Decimal(New Integer() {50, 0, 0, 0})
		'
		'chkTamañoImagenPreguntar
		'
		Me.chkTamañoImagenPreguntar.AutoSize = True
		Me.chkTamañoImagenPreguntar.Location = New System.Drawing.Point(75, 147)
		Me.chkTamañoImagenPreguntar.Name = "chkTamañoImagenPreguntar"
		Me.chkTamañoImagenPreguntar.Size = New System.Drawing.Size(119, 17)
		Me.chkTamañoImagenPreguntar.TabIndex = 5
		Me.chkTamañoImagenPreguntar.Text = "Preguntar cada vez"
		Me.chkTamañoImagenPreguntar.UseVisualStyleBackColor = True
		'
		'rdTamañoImagenPersonalizado
		'
		Me.rdTamañoImagenPersonalizado.AutoSize = True
		Me.rdTamañoImagenPersonalizado.Location = New System.Drawing.Point(29, 117)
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
		Me.rdTamañoImagenMuyGrande.Location = New System.Drawing.Point(29, 94)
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
		Me.rdTamañoImagenGrande.Location = New System.Drawing.Point(29, 71)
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
		Me.rdTamañoImagenMediano.Location = New System.Drawing.Point(29, 48)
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
		Me.rdTamañoImagenPequeño.Location = New System.Drawing.Point(29, 25)
		Me.rdTamañoImagenPequeño.Name = "rdTamañoImagenPequeño"
		Me.rdTamañoImagenPequeño.Size = New System.Drawing.Size(124, 17)
		Me.rdTamañoImagenPequeño.TabIndex = 0
		Me.rdTamañoImagenPequeño.TabStop = True
		Me.rdTamañoImagenPequeño.Text = "Pequeño (50 puntos)"
		Me.rdTamañoImagenPequeño.UseVisualStyleBackColor = True
		'
		'btnAceptar
		'
		Me.btnAceptar.Location = New System.Drawing.Point(2, 178)
		Me.btnAceptar.Name = "btnAceptar"
		Me.btnAceptar.Size = New System.Drawing.Size(246, 23)
		Me.btnAceptar.TabIndex = 11
		Me.btnAceptar.Text = "Aceptar"
		Me.btnAceptar.UseVisualStyleBackColor = True
		'
		'frm_DialogoTamañoImagen
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(252, 202)
		Me.ControlBox = False
		Me.Controls.Add(Me.btnAceptar)
		Me.Controls.Add(Me.GroupBox2)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frm_DialogoTamañoImagen"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.TopMost = True
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.NumericUpDownTamañoImagen, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownTamañoImagen As System.Windows.Forms.NumericUpDown
	Friend WithEvents chkTamañoImagenPreguntar As System.Windows.Forms.CheckBox
	Friend WithEvents rdTamañoImagenPersonalizado As System.Windows.Forms.RadioButton
	Friend WithEvents rdTamañoImagenMuyGrande As System.Windows.Forms.RadioButton
	Friend WithEvents rdTamañoImagenGrande As System.Windows.Forms.RadioButton
	Friend WithEvents rdTamañoImagenMediano As System.Windows.Forms.RadioButton
	Friend WithEvents rdTamañoImagenPequeño As System.Windows.Forms.RadioButton
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
