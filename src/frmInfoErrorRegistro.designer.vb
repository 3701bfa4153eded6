<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoErrorRegistro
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
        Me.txtNombreIntroducido = New System.Windows.Forms.TextBox
        Me.txtNombreClave = New System.Windows.Forms.TextBox
        Me.txtMailIntroducido = New System.Windows.Forms.TextBox
        Me.txtMailClave = New System.Windows.Forms.TextBox
        Me.txtCPUIntroducido = New System.Windows.Forms.TextBox
        Me.txtCPUClave = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtNombreIntroducido
        '
        Me.txtNombreIntroducido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombreIntroducido.Location = New System.Drawing.Point(12, 12)
        Me.txtNombreIntroducido.Name = "txtNombreIntroducido"
        Me.txtNombreIntroducido.Size = New System.Drawing.Size(250, 20)
        Me.txtNombreIntroducido.TabIndex = 0
        Me.txtNombreIntroducido.TabStop = False
        '
        'txtNombreClave
        '
        Me.txtNombreClave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombreClave.Location = New System.Drawing.Point(12, 38)
        Me.txtNombreClave.Name = "txtNombreClave"
        Me.txtNombreClave.Size = New System.Drawing.Size(250, 20)
        Me.txtNombreClave.TabIndex = 1
        Me.txtNombreClave.TabStop = False
        '
        'txtMailIntroducido
        '
        Me.txtMailIntroducido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMailIntroducido.Location = New System.Drawing.Point(12, 88)
        Me.txtMailIntroducido.Name = "txtMailIntroducido"
        Me.txtMailIntroducido.Size = New System.Drawing.Size(250, 20)
        Me.txtMailIntroducido.TabIndex = 2
        Me.txtMailIntroducido.TabStop = False
        '
        'txtMailClave
        '
        Me.txtMailClave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMailClave.Location = New System.Drawing.Point(12, 114)
        Me.txtMailClave.Name = "txtMailClave"
        Me.txtMailClave.Size = New System.Drawing.Size(250, 20)
        Me.txtMailClave.TabIndex = 3
        Me.txtMailClave.TabStop = False
        '
        'txtCPUIntroducido
        '
        Me.txtCPUIntroducido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCPUIntroducido.Location = New System.Drawing.Point(12, 160)
        Me.txtCPUIntroducido.Name = "txtCPUIntroducido"
        Me.txtCPUIntroducido.Size = New System.Drawing.Size(250, 20)
        Me.txtCPUIntroducido.TabIndex = 4
        Me.txtCPUIntroducido.TabStop = False
        '
        'txtCPUClave
        '
        Me.txtCPUClave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCPUClave.Location = New System.Drawing.Point(12, 186)
        Me.txtCPUClave.Name = "txtCPUClave"
        Me.txtCPUClave.Size = New System.Drawing.Size(250, 20)
        Me.txtCPUClave.TabIndex = 5
        Me.txtCPUClave.TabStop = False
        '
        'frmInfoErrorRegistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(274, 218)
        Me.Controls.Add(Me.txtCPUClave)
        Me.Controls.Add(Me.txtCPUIntroducido)
        Me.Controls.Add(Me.txtMailClave)
        Me.Controls.Add(Me.txtMailIntroducido)
        Me.Controls.Add(Me.txtNombreClave)
        Me.Controls.Add(Me.txtNombreIntroducido)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInfoErrorRegistro"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNombreIntroducido As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreClave As System.Windows.Forms.TextBox
    Friend WithEvents txtMailIntroducido As System.Windows.Forms.TextBox
    Friend WithEvents txtMailClave As System.Windows.Forms.TextBox
    Friend WithEvents txtCPUIntroducido As System.Windows.Forms.TextBox
    Friend WithEvents txtCPUClave As System.Windows.Forms.TextBox
End Class
