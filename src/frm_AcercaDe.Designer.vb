<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_AcercaDe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_AcercaDe))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblSoporte = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblPaginaWeb = New System.Windows.Forms.LinkLabel
        Me.txtLegal = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblRegistradoPor = New System.Windows.Forms.Label
        Me.btnCerrar = New System.Windows.Forms.Button
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.Logo
        Me.PictureBox2.Location = New System.Drawing.Point(5, 179)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(308, 68)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'lblSoporte
        '
        Me.lblSoporte.BackColor = System.Drawing.Color.White
        Me.lblSoporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoporte.LinkColor = System.Drawing.Color.RoyalBlue
        Me.lblSoporte.Location = New System.Drawing.Point(6, 259)
        Me.lblSoporte.Name = "lblSoporte"
        Me.lblSoporte.Size = New System.Drawing.Size(307, 20)
        Me.lblSoporte.TabIndex = 28
        Me.lblSoporte.TabStop = True
        Me.lblSoporte.Text = "Soporte"
        Me.lblSoporte.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.tituloetodonotes
        Me.PictureBox1.Location = New System.Drawing.Point(85, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'lblPaginaWeb
        '
        Me.lblPaginaWeb.BackColor = System.Drawing.Color.White
        Me.lblPaginaWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaginaWeb.LinkColor = System.Drawing.Color.RoyalBlue
        Me.lblPaginaWeb.Location = New System.Drawing.Point(6, 289)
        Me.lblPaginaWeb.Name = "lblPaginaWeb"
        Me.lblPaginaWeb.Size = New System.Drawing.Size(307, 20)
        Me.lblPaginaWeb.TabIndex = 26
        Me.lblPaginaWeb.TabStop = True
        Me.lblPaginaWeb.Text = "Visitar la división de software de vendor.example "
        Me.lblPaginaWeb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLegal
        '
        Me.txtLegal.BackColor = System.Drawing.Color.White
        Me.txtLegal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLegal.Enabled = False
        Me.txtLegal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLegal.Location = New System.Drawing.Point(6, 97)
        Me.txtLegal.Multiline = True
        Me.txtLegal.Name = "txtLegal"
        Me.txtLegal.Size = New System.Drawing.Size(307, 76)
        Me.txtLegal.TabIndex = 30
        Me.txtLegal.Text = resources.GetString("txtLegal.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblRegistradoPor)
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(5, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(308, 39)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ESTE PRODUCTO ESTÁ REGISTRADO A"
        '
        'lblRegistradoPor
        '
        Me.lblRegistradoPor.Location = New System.Drawing.Point(6, 16)
        Me.lblRegistradoPor.Name = "lblRegistradoPor"
        Me.lblRegistradoPor.Size = New System.Drawing.Size(292, 13)
        Me.lblRegistradoPor.TabIndex = 0
        Me.lblRegistradoPor.Text = "DEMO"
        Me.lblRegistradoPor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(116, 327)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(89, 23)
        Me.btnCerrar.TabIndex = 32
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'frm_AcercaDe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(318, 362)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtLegal)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblSoporte)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPaginaWeb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_AcercaDe"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_AcercaDe"
        Me.TopMost = True
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSoporte As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPaginaWeb As System.Windows.Forms.LinkLabel
    Friend WithEvents txtLegal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRegistradoPor As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
End Class
