<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_EjemploContacto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_EjemploContacto))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblAyudaTextoSuperior = New System.Windows.Forms.Label
        Me.LinkLabelContactoVentas = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.examplecontactetodo
        Me.PictureBox1.Location = New System.Drawing.Point(8, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(497, 399)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblAyudaTextoSuperior
        '
        Me.lblAyudaTextoSuperior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAyudaTextoSuperior.Location = New System.Drawing.Point(5, 9)
        Me.lblAyudaTextoSuperior.Name = "lblAyudaTextoSuperior"
        Me.lblAyudaTextoSuperior.Size = New System.Drawing.Size(500, 147)
        Me.lblAyudaTextoSuperior.TabIndex = 1
        Me.lblAyudaTextoSuperior.Text = resources.GetString("lblAyudaTextoSuperior.Text")
        '
        'LinkLabelContactoVentas
        '
        Me.LinkLabelContactoVentas.AutoSize = True
        Me.LinkLabelContactoVentas.Location = New System.Drawing.Point(74, 574)
        Me.LinkLabelContactoVentas.Name = "LinkLabelContactoVentas"
        Me.LinkLabelContactoVentas.Size = New System.Drawing.Size(377, 13)
        Me.LinkLabelContactoVentas.TabIndex = 3
        Me.LinkLabelContactoVentas.TabStop = True
        Me.LinkLabelContactoVentas.Text = "Contactar con el departamento de ventas de Brisa Software por correo electrónico"
        '
        'frm_EjemploContacto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 604)
        Me.Controls.Add(Me.LinkLabelContactoVentas)
        Me.Controls.Add(Me.lblAyudaTextoSuperior)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_EjemploContacto"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAyudaTextoSuperior As System.Windows.Forms.Label
    Friend WithEvents LinkLabelContactoVentas As System.Windows.Forms.LinkLabel
End Class
