<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Activar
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPrimerPaso = New System.Windows.Forms.Label
        Me.lblNombre = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.lblMail = New System.Windows.Forms.Label
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.btnCancelar1 = New System.Windows.Forms.Button
        Me.btnSiguiente1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblSegundoPaso = New System.Windows.Forms.Label
        Me.lblClaveIdentificacion = New System.Windows.Forms.Label
        Me.txtClaveIdentificacion = New System.Windows.Forms.TextBox
        Me.btnClaveAlPortapapeles = New System.Windows.Forms.Button
        Me.btnComprarAhora = New System.Windows.Forms.Button
        Me.btnAnterior2 = New System.Windows.Forms.Button
        Me.btnCancelar2 = New System.Windows.Forms.Button
        Me.btnSiguiente2 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblTercerPaso = New System.Windows.Forms.Label
        Me.lblIntroduzcaClave = New System.Windows.Forms.Label
        Me.txtClaveRegistro = New System.Windows.Forms.TextBox
        Me.btnAnterior3 = New System.Windows.Forms.Button
        Me.btnCancelar3 = New System.Windows.Forms.Button
        Me.btnSiguiente3 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblResultado = New System.Windows.Forms.Label
        Me.btnAnterior4 = New System.Windows.Forms.Button
        Me.btnCancelar4 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnSiguiente1)
        Me.Panel1.Controls.Add(Me.btnCancelar1)
        Me.Panel1.Controls.Add(Me.txtMail)
        Me.Panel1.Controls.Add(Me.lblMail)
        Me.Panel1.Controls.Add(Me.txtNombre)
        Me.Panel1.Controls.Add(Me.lblNombre)
        Me.Panel1.Controls.Add(Me.lblPrimerPaso)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(392, 208)
        Me.Panel1.TabIndex = 0
        '
        'lblPrimerPaso
        '
        Me.lblPrimerPaso.Location = New System.Drawing.Point(10, 10)
        Me.lblPrimerPaso.Name = "lblPrimerPaso"
        Me.lblPrimerPaso.Size = New System.Drawing.Size(370, 40)
        Me.lblPrimerPaso.TabIndex = 1
        Me.lblPrimerPaso.Text = "Paso 1 de 3: escriba el nombre y el correo electrónico con los que desea registrar eToDo Notes."
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(10, 60)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(100, 13)
        Me.lblNombre.TabIndex = 2
        Me.lblNombre.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(10, 76)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(370, 20)
        Me.txtNombre.TabIndex = 3
        '
        'lblMail
        '
        Me.lblMail.Location = New System.Drawing.Point(10, 106)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(100, 13)
        Me.lblMail.TabIndex = 4
        Me.lblMail.Text = "Correo electrónico"
        '
        'txtMail
        '
        Me.txtMail.Location = New System.Drawing.Point(10, 122)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(370, 20)
        Me.txtMail.TabIndex = 5
        '
        'btnCancelar1
        '
        Me.btnCancelar1.Location = New System.Drawing.Point(224, 170)
        Me.btnCancelar1.Name = "btnCancelar1"
        Me.btnCancelar1.Size = New System.Drawing.Size(75, 26)
        Me.btnCancelar1.TabIndex = 6
        Me.btnCancelar1.Text = "Cancelar"
        Me.btnCancelar1.UseVisualStyleBackColor = True
        '
        'btnSiguiente1
        '
        Me.btnSiguiente1.Location = New System.Drawing.Point(305, 170)
        Me.btnSiguiente1.Name = "btnSiguiente1"
        Me.btnSiguiente1.Size = New System.Drawing.Size(75, 26)
        Me.btnSiguiente1.TabIndex = 7
        Me.btnSiguiente1.Text = "Siguiente"
        Me.btnSiguiente1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnSiguiente2)
        Me.Panel2.Controls.Add(Me.btnCancelar2)
        Me.Panel2.Controls.Add(Me.btnAnterior2)
        Me.Panel2.Controls.Add(Me.btnComprarAhora)
        Me.Panel2.Controls.Add(Me.btnClaveAlPortapapeles)
        Me.Panel2.Controls.Add(Me.txtClaveIdentificacion)
        Me.Panel2.Controls.Add(Me.lblClaveIdentificacion)
        Me.Panel2.Controls.Add(Me.lblSegundoPaso)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 208)
        Me.Panel2.TabIndex = 8
        '
        'lblSegundoPaso
        '
        Me.lblSegundoPaso.Location = New System.Drawing.Point(10, 10)
        Me.lblSegundoPaso.Name = "lblSegundoPaso"
        Me.lblSegundoPaso.Size = New System.Drawing.Size(370, 40)
        Me.lblSegundoPaso.TabIndex = 9
        Me.lblSegundoPaso.Text = "Paso 2 de 3: envíe esta identificación al comprar eToDo Notes para recibir su clave de registro."
        '
        'lblClaveIdentificacion
        '
        Me.lblClaveIdentificacion.Location = New System.Drawing.Point(10, 60)
        Me.lblClaveIdentificacion.Name = "lblClaveIdentificacion"
        Me.lblClaveIdentificacion.Size = New System.Drawing.Size(370, 13)
        Me.lblClaveIdentificacion.TabIndex = 10
        Me.lblClaveIdentificacion.Text = "Identificación"
        '
        'txtClaveIdentificacion
        '
        Me.txtClaveIdentificacion.Location = New System.Drawing.Point(10, 76)
        Me.txtClaveIdentificacion.Name = "txtClaveIdentificacion"
        Me.txtClaveIdentificacion.ReadOnly = True
        Me.txtClaveIdentificacion.Size = New System.Drawing.Size(370, 20)
        Me.txtClaveIdentificacion.TabIndex = 11
        '
        'btnClaveAlPortapapeles
        '
        Me.btnClaveAlPortapapeles.Location = New System.Drawing.Point(10, 104)
        Me.btnClaveAlPortapapeles.Name = "btnClaveAlPortapapeles"
        Me.btnClaveAlPortapapeles.Size = New System.Drawing.Size(180, 26)
        Me.btnClaveAlPortapapeles.TabIndex = 12
        Me.btnClaveAlPortapapeles.Text = "Copiar al portapapeles"
        Me.btnClaveAlPortapapeles.UseVisualStyleBackColor = True
        '
        'btnComprarAhora
        '
        Me.btnComprarAhora.Location = New System.Drawing.Point(200, 104)
        Me.btnComprarAhora.Name = "btnComprarAhora"
        Me.btnComprarAhora.Size = New System.Drawing.Size(180, 26)
        Me.btnComprarAhora.TabIndex = 13
        Me.btnComprarAhora.Text = "Comprar ahora"
        Me.btnComprarAhora.UseVisualStyleBackColor = True
        '
        'btnAnterior2
        '
        Me.btnAnterior2.Location = New System.Drawing.Point(143, 170)
        Me.btnAnterior2.Name = "btnAnterior2"
        Me.btnAnterior2.Size = New System.Drawing.Size(75, 26)
        Me.btnAnterior2.TabIndex = 14
        Me.btnAnterior2.Text = "Anterior"
        Me.btnAnterior2.UseVisualStyleBackColor = True
        '
        'btnCancelar2
        '
        Me.btnCancelar2.Location = New System.Drawing.Point(224, 170)
        Me.btnCancelar2.Name = "btnCancelar2"
        Me.btnCancelar2.Size = New System.Drawing.Size(75, 26)
        Me.btnCancelar2.TabIndex = 15
        Me.btnCancelar2.Text = "Cancelar"
        Me.btnCancelar2.UseVisualStyleBackColor = True
        '
        'btnSiguiente2
        '
        Me.btnSiguiente2.Location = New System.Drawing.Point(305, 170)
        Me.btnSiguiente2.Name = "btnSiguiente2"
        Me.btnSiguiente2.Size = New System.Drawing.Size(75, 26)
        Me.btnSiguiente2.TabIndex = 16
        Me.btnSiguiente2.Text = "Siguiente"
        Me.btnSiguiente2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnSiguiente3)
        Me.Panel3.Controls.Add(Me.btnCancelar3)
        Me.Panel3.Controls.Add(Me.btnAnterior3)
        Me.Panel3.Controls.Add(Me.txtClaveRegistro)
        Me.Panel3.Controls.Add(Me.lblIntroduzcaClave)
        Me.Panel3.Controls.Add(Me.lblTercerPaso)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(392, 208)
        Me.Panel3.TabIndex = 17
        '
        'lblTercerPaso
        '
        Me.lblTercerPaso.Location = New System.Drawing.Point(10, 10)
        Me.lblTercerPaso.Name = "lblTercerPaso"
        Me.lblTercerPaso.Size = New System.Drawing.Size(370, 40)
        Me.lblTercerPaso.TabIndex = 18
        Me.lblTercerPaso.Text = "Paso 3 de 3: escriba la clave de registro que ha recibido."
        '
        'lblIntroduzcaClave
        '
        Me.lblIntroduzcaClave.Location = New System.Drawing.Point(10, 60)
        Me.lblIntroduzcaClave.Name = "lblIntroduzcaClave"
        Me.lblIntroduzcaClave.Size = New System.Drawing.Size(370, 13)
        Me.lblIntroduzcaClave.TabIndex = 19
        Me.lblIntroduzcaClave.Text = "Clave de registro"
        '
        'txtClaveRegistro
        '
        Me.txtClaveRegistro.Location = New System.Drawing.Point(10, 76)
        Me.txtClaveRegistro.Name = "txtClaveRegistro"
        Me.txtClaveRegistro.Size = New System.Drawing.Size(370, 20)
        Me.txtClaveRegistro.TabIndex = 20
        '
        'btnAnterior3
        '
        Me.btnAnterior3.Location = New System.Drawing.Point(143, 170)
        Me.btnAnterior3.Name = "btnAnterior3"
        Me.btnAnterior3.Size = New System.Drawing.Size(75, 26)
        Me.btnAnterior3.TabIndex = 21
        Me.btnAnterior3.Text = "Anterior"
        Me.btnAnterior3.UseVisualStyleBackColor = True
        '
        'btnCancelar3
        '
        Me.btnCancelar3.Location = New System.Drawing.Point(224, 170)
        Me.btnCancelar3.Name = "btnCancelar3"
        Me.btnCancelar3.Size = New System.Drawing.Size(75, 26)
        Me.btnCancelar3.TabIndex = 22
        Me.btnCancelar3.Text = "Cancelar"
        Me.btnCancelar3.UseVisualStyleBackColor = True
        '
        'btnSiguiente3
        '
        Me.btnSiguiente3.Location = New System.Drawing.Point(305, 170)
        Me.btnSiguiente3.Name = "btnSiguiente3"
        Me.btnSiguiente3.Size = New System.Drawing.Size(75, 26)
        Me.btnSiguiente3.TabIndex = 23
        Me.btnSiguiente3.Text = "Siguiente"
        Me.btnSiguiente3.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnCancelar4)
        Me.Panel4.Controls.Add(Me.btnAnterior4)
        Me.Panel4.Controls.Add(Me.lblResultado)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(392, 208)
        Me.Panel4.TabIndex = 24
        '
        'lblResultado
        '
        Me.lblResultado.Location = New System.Drawing.Point(10, 10)
        Me.lblResultado.Name = "lblResultado"
        Me.lblResultado.Size = New System.Drawing.Size(370, 150)
        Me.lblResultado.TabIndex = 25
        '
        'btnAnterior4
        '
        Me.btnAnterior4.Location = New System.Drawing.Point(224, 170)
        Me.btnAnterior4.Name = "btnAnterior4"
        Me.btnAnterior4.Size = New System.Drawing.Size(75, 26)
        Me.btnAnterior4.TabIndex = 26
        Me.btnAnterior4.Text = "Anterior"
        Me.btnAnterior4.UseVisualStyleBackColor = True
        '
        'btnCancelar4
        '
        Me.btnCancelar4.Location = New System.Drawing.Point(305, 170)
        Me.btnCancelar4.Name = "btnCancelar4"
        Me.btnCancelar4.Size = New System.Drawing.Size(75, 26)
        Me.btnCancelar4.TabIndex = 27
        Me.btnCancelar4.Text = "Cerrar"
        Me.btnCancelar4.UseVisualStyleBackColor = True
        '
        'frm_Activar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 208)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_Activar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrar eToDo Notes"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPrimerPaso As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents btnCancelar1 As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblSegundoPaso As System.Windows.Forms.Label
    Friend WithEvents lblClaveIdentificacion As System.Windows.Forms.Label
    Friend WithEvents txtClaveIdentificacion As System.Windows.Forms.TextBox
    Friend WithEvents btnClaveAlPortapapeles As System.Windows.Forms.Button
    Friend WithEvents btnComprarAhora As System.Windows.Forms.Button
    Friend WithEvents btnAnterior2 As System.Windows.Forms.Button
    Friend WithEvents btnCancelar2 As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblTercerPaso As System.Windows.Forms.Label
    Friend WithEvents lblIntroduzcaClave As System.Windows.Forms.Label
    Friend WithEvents txtClaveRegistro As System.Windows.Forms.TextBox
    Friend WithEvents btnAnterior3 As System.Windows.Forms.Button
    Friend WithEvents btnCancelar3 As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente3 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblResultado As System.Windows.Forms.Label
    Friend WithEvents btnAnterior4 As System.Windows.Forms.Button
    Friend WithEvents btnCancelar4 As System.Windows.Forms.Button
End Class
