<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Alarmas_Ajustes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Alarmas_Ajustes))
        Me.DateTimePickerAlarma1 = New System.Windows.Forms.DateTimePicker
        Me.chkAlarmaActiva = New System.Windows.Forms.CheckBox
        Me.chkSonido = New System.Windows.Forms.CheckBox
        Me.chkEjectuarPrg = New System.Windows.Forms.CheckBox
        Me.txtEjecutar = New System.Windows.Forms.TextBox
        Me.btnBuscarEjecutable = New System.Windows.Forms.Button
        Me.chkLunes = New System.Windows.Forms.CheckBox
        Me.chkMartes = New System.Windows.Forms.CheckBox
        Me.chkMiercoles = New System.Windows.Forms.CheckBox
        Me.chkJueves = New System.Windows.Forms.CheckBox
        Me.chkViernes = New System.Windows.Forms.CheckBox
        Me.chkSabado = New System.Windows.Forms.CheckBox
        Me.chkDomingo = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblResultado = New System.Windows.Forms.Label
        Me.rdAnual = New System.Windows.Forms.RadioButton
        Me.rdMensualFecha = New System.Windows.Forms.RadioButton
        Me.rdDiaria = New System.Windows.Forms.RadioButton
        Me.rdUnaVez = New System.Windows.Forms.RadioButton
        Me.chkRepetir = New System.Windows.Forms.CheckBox
        Me.btnPruebaSonido = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtArchSonido = New System.Windows.Forms.TextBox
        Me.btnBuscarSonido = New System.Windows.Forms.Button
        Me.lblDiaSeleccionado = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePickerAlarma1
        '
        Me.DateTimePickerAlarma1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerAlarma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerAlarma1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerAlarma1.Location = New System.Drawing.Point(209, 14)
        Me.DateTimePickerAlarma1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePickerAlarma1.Name = "DateTimePickerAlarma1"
        Me.DateTimePickerAlarma1.Size = New System.Drawing.Size(101, 22)
        Me.DateTimePickerAlarma1.TabIndex = 1
        '
        'chkAlarmaActiva
        '
        Me.chkAlarmaActiva.AutoSize = True
        Me.chkAlarmaActiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlarmaActiva.Location = New System.Drawing.Point(77, 14)
        Me.chkAlarmaActiva.Name = "chkAlarmaActiva"
        Me.chkAlarmaActiva.Size = New System.Drawing.Size(123, 24)
        Me.chkAlarmaActiva.TabIndex = 2
        Me.chkAlarmaActiva.Text = "Alarma activa"
        Me.chkAlarmaActiva.UseVisualStyleBackColor = True
        '
        'chkSonido
        '
        Me.chkSonido.AutoSize = True
        Me.chkSonido.Location = New System.Drawing.Point(5, 51)
        Me.chkSonido.Name = "chkSonido"
        Me.chkSonido.Size = New System.Drawing.Size(59, 17)
        Me.chkSonido.TabIndex = 3
        Me.chkSonido.Text = "Sonido"
        Me.chkSonido.UseVisualStyleBackColor = True
        '
        'chkEjectuarPrg
        '
        Me.chkEjectuarPrg.AutoSize = True
        Me.chkEjectuarPrg.Location = New System.Drawing.Point(5, 90)
        Me.chkEjectuarPrg.Name = "chkEjectuarPrg"
        Me.chkEjectuarPrg.Size = New System.Drawing.Size(65, 17)
        Me.chkEjectuarPrg.TabIndex = 5
        Me.chkEjectuarPrg.Text = "Ejecutar"
        Me.chkEjectuarPrg.UseVisualStyleBackColor = True
        '
        'txtEjecutar
        '
        Me.txtEjecutar.Location = New System.Drawing.Point(77, 87)
        Me.txtEjecutar.Name = "txtEjecutar"
        Me.txtEjecutar.Size = New System.Drawing.Size(346, 20)
        Me.txtEjecutar.TabIndex = 6
        '
        'btnBuscarEjecutable
        '
        Me.btnBuscarEjecutable.Location = New System.Drawing.Point(446, 86)
        Me.btnBuscarEjecutable.Name = "btnBuscarEjecutable"
        Me.btnBuscarEjecutable.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscarEjecutable.TabIndex = 7
        Me.btnBuscarEjecutable.Text = "Explorar"
        Me.btnBuscarEjecutable.UseVisualStyleBackColor = True
        '
        'chkLunes
        '
        Me.chkLunes.AutoSize = True
        Me.chkLunes.Location = New System.Drawing.Point(305, 19)
        Me.chkLunes.Name = "chkLunes"
        Me.chkLunes.Size = New System.Drawing.Size(55, 17)
        Me.chkLunes.TabIndex = 8
        Me.chkLunes.Text = "Lunes"
        Me.chkLunes.UseVisualStyleBackColor = True
        '
        'chkMartes
        '
        Me.chkMartes.AutoSize = True
        Me.chkMartes.Location = New System.Drawing.Point(305, 42)
        Me.chkMartes.Name = "chkMartes"
        Me.chkMartes.Size = New System.Drawing.Size(58, 17)
        Me.chkMartes.TabIndex = 9
        Me.chkMartes.Text = "Martes"
        Me.chkMartes.UseVisualStyleBackColor = True
        '
        'chkMiercoles
        '
        Me.chkMiercoles.AutoSize = True
        Me.chkMiercoles.Location = New System.Drawing.Point(305, 66)
        Me.chkMiercoles.Name = "chkMiercoles"
        Me.chkMiercoles.Size = New System.Drawing.Size(71, 17)
        Me.chkMiercoles.TabIndex = 10
        Me.chkMiercoles.Text = "Miércoles"
        Me.chkMiercoles.UseVisualStyleBackColor = True
        '
        'chkJueves
        '
        Me.chkJueves.AutoSize = True
        Me.chkJueves.Location = New System.Drawing.Point(417, 19)
        Me.chkJueves.Name = "chkJueves"
        Me.chkJueves.Size = New System.Drawing.Size(60, 17)
        Me.chkJueves.TabIndex = 11
        Me.chkJueves.Text = "Jueves"
        Me.chkJueves.UseVisualStyleBackColor = True
        '
        'chkViernes
        '
        Me.chkViernes.AutoSize = True
        Me.chkViernes.Location = New System.Drawing.Point(417, 43)
        Me.chkViernes.Name = "chkViernes"
        Me.chkViernes.Size = New System.Drawing.Size(61, 17)
        Me.chkViernes.TabIndex = 12
        Me.chkViernes.Text = "Viernes"
        Me.chkViernes.UseVisualStyleBackColor = True
        '
        'chkSabado
        '
        Me.chkSabado.AutoSize = True
        Me.chkSabado.Location = New System.Drawing.Point(417, 66)
        Me.chkSabado.Name = "chkSabado"
        Me.chkSabado.Size = New System.Drawing.Size(63, 17)
        Me.chkSabado.TabIndex = 13
        Me.chkSabado.Text = "Sábado"
        Me.chkSabado.UseVisualStyleBackColor = True
        '
        'chkDomingo
        '
        Me.chkDomingo.AutoSize = True
        Me.chkDomingo.Location = New System.Drawing.Point(528, 19)
        Me.chkDomingo.Name = "chkDomingo"
        Me.chkDomingo.Size = New System.Drawing.Size(68, 17)
        Me.chkDomingo.TabIndex = 14
        Me.chkDomingo.Text = "Domingo"
        Me.chkDomingo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblResultado)
        Me.GroupBox1.Controls.Add(Me.rdAnual)
        Me.GroupBox1.Controls.Add(Me.rdMensualFecha)
        Me.GroupBox1.Controls.Add(Me.chkLunes)
        Me.GroupBox1.Controls.Add(Me.chkDomingo)
        Me.GroupBox1.Controls.Add(Me.rdDiaria)
        Me.GroupBox1.Controls.Add(Me.rdUnaVez)
        Me.GroupBox1.Controls.Add(Me.chkMartes)
        Me.GroupBox1.Controls.Add(Me.chkJueves)
        Me.GroupBox1.Controls.Add(Me.chkSabado)
        Me.GroupBox1.Controls.Add(Me.chkViernes)
        Me.GroupBox1.Controls.Add(Me.chkMiercoles)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 115)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(631, 165)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'lblResultado
        '
        Me.lblResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado.Location = New System.Drawing.Point(7, 119)
        Me.lblResultado.Name = "lblResultado"
        Me.lblResultado.Size = New System.Drawing.Size(609, 43)
        Me.lblResultado.TabIndex = 20
        Me.lblResultado.Text = "Cada mes el día 16 y Miercoles, Jueves y Sabado."
        Me.lblResultado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rdAnual
        '
        Me.rdAnual.AutoSize = True
        Me.rdAnual.Location = New System.Drawing.Point(7, 88)
        Me.rdAnual.Name = "rdAnual"
        Me.rdAnual.Size = New System.Drawing.Size(52, 17)
        Me.rdAnual.TabIndex = 19
        Me.rdAnual.TabStop = True
        Me.rdAnual.Text = "Anual"
        Me.rdAnual.UseVisualStyleBackColor = True
        '
        'rdMensualFecha
        '
        Me.rdMensualFecha.AutoSize = True
        Me.rdMensualFecha.Location = New System.Drawing.Point(7, 65)
        Me.rdMensualFecha.Name = "rdMensualFecha"
        Me.rdMensualFecha.Size = New System.Drawing.Size(65, 17)
        Me.rdMensualFecha.TabIndex = 18
        Me.rdMensualFecha.TabStop = True
        Me.rdMensualFecha.Text = "Mensual"
        Me.rdMensualFecha.UseVisualStyleBackColor = True
        '
        'rdDiaria
        '
        Me.rdDiaria.AutoSize = True
        Me.rdDiaria.Location = New System.Drawing.Point(7, 42)
        Me.rdDiaria.Name = "rdDiaria"
        Me.rdDiaria.Size = New System.Drawing.Size(52, 17)
        Me.rdDiaria.TabIndex = 16
        Me.rdDiaria.TabStop = True
        Me.rdDiaria.Text = "Diaria"
        Me.rdDiaria.UseVisualStyleBackColor = True
        '
        'rdUnaVez
        '
        Me.rdUnaVez.AutoSize = True
        Me.rdUnaVez.Location = New System.Drawing.Point(6, 19)
        Me.rdUnaVez.Name = "rdUnaVez"
        Me.rdUnaVez.Size = New System.Drawing.Size(65, 17)
        Me.rdUnaVez.TabIndex = 15
        Me.rdUnaVez.TabStop = True
        Me.rdUnaVez.Text = "Una vez"
        Me.rdUnaVez.UseVisualStyleBackColor = True
        '
        'chkRepetir
        '
        Me.chkRepetir.AutoSize = True
        Me.chkRepetir.Location = New System.Drawing.Point(576, 51)
        Me.chkRepetir.Name = "chkRepetir"
        Me.chkRepetir.Size = New System.Drawing.Size(60, 17)
        Me.chkRepetir.TabIndex = 16
        Me.chkRepetir.Text = "Repetir"
        Me.chkRepetir.UseVisualStyleBackColor = True
        '
        'btnPruebaSonido
        '
        Me.btnPruebaSonido.Image = Global.eToDo_Notes.My.Resources.Resources.sonido
        Me.btnPruebaSonido.Location = New System.Drawing.Point(527, 40)
        Me.btnPruebaSonido.Name = "btnPruebaSonido"
        Me.btnPruebaSonido.Size = New System.Drawing.Size(31, 37)
        Me.btnPruebaSonido.TabIndex = 20
        Me.btnPruebaSonido.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.eToDo_Notes.My.Resources.Resources.alarma
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 30)
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'txtArchSonido
        '
        Me.txtArchSonido.Location = New System.Drawing.Point(77, 49)
        Me.txtArchSonido.Name = "txtArchSonido"
        Me.txtArchSonido.Size = New System.Drawing.Size(346, 20)
        Me.txtArchSonido.TabIndex = 22
        '
        'btnBuscarSonido
        '
        Me.btnBuscarSonido.Location = New System.Drawing.Point(446, 47)
        Me.btnBuscarSonido.Name = "btnBuscarSonido"
        Me.btnBuscarSonido.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscarSonido.TabIndex = 23
        Me.btnBuscarSonido.Text = "Explorar"
        Me.btnBuscarSonido.UseVisualStyleBackColor = True
        '
        'lblDiaSeleccionado
        '
        Me.lblDiaSeleccionado.AutoSize = True
        Me.lblDiaSeleccionado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiaSeleccionado.Location = New System.Drawing.Point(329, 14)
        Me.lblDiaSeleccionado.Name = "lblDiaSeleccionado"
        Me.lblDiaSeleccionado.Size = New System.Drawing.Size(11, 16)
        Me.lblDiaSeleccionado.TabIndex = 24
        Me.lblDiaSeleccionado.Text = "."
        '
        'frm_Alarmas_Ajustes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(638, 284)
        Me.Controls.Add(Me.lblDiaSeleccionado)
        Me.Controls.Add(Me.btnBuscarSonido)
        Me.Controls.Add(Me.txtArchSonido)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPruebaSonido)
        Me.Controls.Add(Me.chkRepetir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBuscarEjecutable)
        Me.Controls.Add(Me.txtEjecutar)
        Me.Controls.Add(Me.chkEjectuarPrg)
        Me.Controls.Add(Me.chkSonido)
        Me.Controls.Add(Me.chkAlarmaActiva)
        Me.Controls.Add(Me.DateTimePickerAlarma1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Alarmas_Ajustes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Alarmas_Ajustes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents DateTimePickerAlarma1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkAlarmaActiva As System.Windows.Forms.CheckBox
    Friend WithEvents chkSonido As System.Windows.Forms.CheckBox
    Friend WithEvents chkEjectuarPrg As System.Windows.Forms.CheckBox
    Friend WithEvents txtEjecutar As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarEjecutable As System.Windows.Forms.Button
    Friend WithEvents chkLunes As System.Windows.Forms.CheckBox
    Friend WithEvents chkMartes As System.Windows.Forms.CheckBox
    Friend WithEvents chkMiercoles As System.Windows.Forms.CheckBox
    Friend WithEvents chkJueves As System.Windows.Forms.CheckBox
    Friend WithEvents chkViernes As System.Windows.Forms.CheckBox
    Friend WithEvents chkSabado As System.Windows.Forms.CheckBox
    Friend WithEvents chkDomingo As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblResultado As System.Windows.Forms.Label
    Friend WithEvents rdAnual As System.Windows.Forms.RadioButton
    Friend WithEvents rdMensualFecha As System.Windows.Forms.RadioButton
    Friend WithEvents rdDiaria As System.Windows.Forms.RadioButton
    Friend WithEvents rdUnaVez As System.Windows.Forms.RadioButton
    Friend WithEvents chkRepetir As System.Windows.Forms.CheckBox
    Friend WithEvents btnPruebaSonido As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtArchSonido As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarSonido As System.Windows.Forms.Button
    Friend WithEvents lblDiaSeleccionado As System.Windows.Forms.Label
End Class
