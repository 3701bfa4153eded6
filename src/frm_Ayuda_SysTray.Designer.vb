<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Ayuda_SysTray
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Ayuda_SysTray))
        Me.lblAyuda = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.chkNoMostrarMas = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAyuda
        '
        Me.lblAyuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAyuda.Location = New System.Drawing.Point(245, 16)
        Me.lblAyuda.Name = "lblAyuda"
        Me.lblAyuda.Size = New System.Drawing.Size(443, 308)
        Me.lblAyuda.TabIndex = 0
        Me.lblAyuda.Text = resources.GetString("lblAyuda.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SystrayES
        Me.PictureBox1.Location = New System.Drawing.Point(3, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(236, 238)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'chkNoMostrarMas
        '
        Me.chkNoMostrarMas.AutoSize = True
        Me.chkNoMostrarMas.Location = New System.Drawing.Point(40, 307)
        Me.chkNoMostrarMas.Name = "chkNoMostrarMas"
        Me.chkNoMostrarMas.Size = New System.Drawing.Size(154, 17)
        Me.chkNoMostrarMas.TabIndex = 2
        Me.chkNoMostrarMas.Text = "No mostrar más esta ayuda"
        Me.chkNoMostrarMas.UseVisualStyleBackColor = True
        '
        'frm_Ayuda_SysTray
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 334)
        Me.Controls.Add(Me.chkNoMostrarMas)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblAyuda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_Ayuda_SysTray"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAyuda As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkNoMostrarMas As System.Windows.Forms.CheckBox
End Class
