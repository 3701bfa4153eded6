<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Evaluacion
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblEspera = New System.Windows.Forms.Label
        Me.lblTextoEvaluacion = New System.Windows.Forms.Label
        Me.btnComprar = New System.Windows.Forms.Button
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.btnActivar = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.tituloetodonotes
        Me.PictureBox1.Location = New System.Drawing.Point(32, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 90)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(186, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 29
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblEspera
        '
        Me.lblEspera.ForeColor = System.Drawing.Color.DarkRed
        Me.lblEspera.Location = New System.Drawing.Point(-1, 116)
        Me.lblEspera.Name = "lblEspera"
        Me.lblEspera.Size = New System.Drawing.Size(209, 38)
        Me.lblEspera.TabIndex = 30
        Me.lblEspera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTextoEvaluacion
        '
        Me.lblTextoEvaluacion.ForeColor = System.Drawing.Color.DimGray
        Me.lblTextoEvaluacion.Location = New System.Drawing.Point(-1, 39)
        Me.lblTextoEvaluacion.Name = "lblTextoEvaluacion"
        Me.lblTextoEvaluacion.Size = New System.Drawing.Size(209, 48)
        Me.lblTextoEvaluacion.TabIndex = 31
        Me.lblTextoEvaluacion.Text = "VERSIÓN DE EVALUACIÓN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "Quedan X días de prueba gratuíta."
        Me.lblTextoEvaluacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnComprar
        '
        Me.btnComprar.Location = New System.Drawing.Point(24, 157)
        Me.btnComprar.Name = "btnComprar"
        Me.btnComprar.Size = New System.Drawing.Size(158, 26)
        Me.btnComprar.TabIndex = 32
        Me.btnComprar.Text = "Comprar eTodo Notes"
        Me.btnComprar.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(23, 217)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(158, 26)
        Me.btnCerrar.TabIndex = 33
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnActivar
        '
        Me.btnActivar.Location = New System.Drawing.Point(25, 185)
        Me.btnActivar.Name = "btnActivar"
        Me.btnActivar.Size = New System.Drawing.Size(158, 26)
        Me.btnActivar.TabIndex = 37
        Me.btnActivar.Text = "Activar"
        Me.btnActivar.UseVisualStyleBackColor = True
        '
        'frm_Evaluacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(206, 247)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnActivar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnComprar)
        Me.Controls.Add(Me.lblTextoEvaluacion)
        Me.Controls.Add(Me.lblEspera)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_Evaluacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEspera As System.Windows.Forms.Label
    Friend WithEvents lblTextoEvaluacion As System.Windows.Forms.Label
    Friend WithEvents btnComprar As System.Windows.Forms.Button
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnActivar As System.Windows.Forms.Button
End Class
