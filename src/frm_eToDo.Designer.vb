<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_eToDo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_eToDo))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonNuevaNota = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonConfiguracion = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAyuda = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MostrarAyudaParaWindows7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SitioWebDeValtaFenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormularioDeContactoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorreoDeContactoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ComprarOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonCerrar = New System.Windows.Forms.ToolStripButton()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestablecerTamañoYPosiciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarOpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OcultarNotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreguntasFrecuentesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactarConNosotrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormularioDeContactoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprarOnlineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitarValtaFenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeETodoNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CerrarEToDoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNuevaNota, Me.ToolStripSeparator1, Me.ToolStripButtonConfiguracion, Me.ToolStripButtonAyuda, Me.ToolStripSeparator2, Me.ToolStripButtonCerrar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(284, 55)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonNuevaNota
        '
        Me.ToolStripButtonNuevaNota.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNuevaNota.Image = Global.eToDo_Notes.My.Resources.Resources.nueva
        Me.ToolStripButtonNuevaNota.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNuevaNota.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNuevaNota.Name = "ToolStripButtonNuevaNota"
        Me.ToolStripButtonNuevaNota.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonNuevaNota.Text = "Nueva nota"
        Me.ToolStripButtonNuevaNota.ToolTipText = "Crear una nota nueva"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripButtonConfiguracion
        '
        Me.ToolStripButtonConfiguracion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonConfiguracion.Image = Global.eToDo_Notes.My.Resources.Resources.config
        Me.ToolStripButtonConfiguracion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonConfiguracion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonConfiguracion.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonConfiguracion.Name = "ToolStripButtonConfiguracion"
        Me.ToolStripButtonConfiguracion.Size = New System.Drawing.Size(36, 52)
        Me.ToolStripButtonConfiguracion.Text = "Configuración"
        '
        'ToolStripButtonAyuda
        '
        Me.ToolStripButtonAyuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAyuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostrarAyudaParaWindows7ToolStripMenuItem, Me.ToolStripMenuItem5, Me.SitioWebDeValtaFenToolStripMenuItem, Me.FormularioDeContactoToolStripMenuItem, Me.CorreoDeContactoToolStripMenuItem, Me.ToolStripMenuItem2, Me.ComprarOnlineToolStripMenuItem, Me.RegistrarToolStripMenuItem, Me.ToolStripMenuItem3, Me.AcercaDeToolStripMenuItem})
        Me.ToolStripButtonAyuda.Image = Global.eToDo_Notes.My.Resources.Resources.info
        Me.ToolStripButtonAyuda.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAyuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAyuda.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.ToolStripButtonAyuda.Name = "ToolStripButtonAyuda"
        Me.ToolStripButtonAyuda.Size = New System.Drawing.Size(45, 52)
        Me.ToolStripButtonAyuda.Text = "Ayuda"
        '
        'MostrarAyudaParaWindows7ToolStripMenuItem
        '
        Me.MostrarAyudaParaWindows7ToolStripMenuItem.Name = "MostrarAyudaParaWindows7ToolStripMenuItem"
        Me.MostrarAyudaParaWindows7ToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.MostrarAyudaParaWindows7ToolStripMenuItem.Text = "Mostrar ayuda para Windows 7"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(234, 6)
        '
        'SitioWebDeValtaFenToolStripMenuItem
        '
        Me.SitioWebDeValtaFenToolStripMenuItem.Name = "SitioWebDeValtaFenToolStripMenuItem"
        Me.SitioWebDeValtaFenToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.SitioWebDeValtaFenToolStripMenuItem.Text = "SitioWeb de ValtaFen"
        '
        'FormularioDeContactoToolStripMenuItem
        '
        Me.FormularioDeContactoToolStripMenuItem.Name = "FormularioDeContactoToolStripMenuItem"
        Me.FormularioDeContactoToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.FormularioDeContactoToolStripMenuItem.Text = "Formulario de contacto"
        '
        'CorreoDeContactoToolStripMenuItem
        '
        Me.CorreoDeContactoToolStripMenuItem.Name = "CorreoDeContactoToolStripMenuItem"
        Me.CorreoDeContactoToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.CorreoDeContactoToolStripMenuItem.Text = "Correo de contacto"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(234, 6)
        '
        'ComprarOnlineToolStripMenuItem
        '
        Me.ComprarOnlineToolStripMenuItem.Name = "ComprarOnlineToolStripMenuItem"
        Me.ComprarOnlineToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ComprarOnlineToolStripMenuItem.Text = "Comprar online"
        '
        'RegistrarToolStripMenuItem
        '
        Me.RegistrarToolStripMenuItem.Name = "RegistrarToolStripMenuItem"
        Me.RegistrarToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.RegistrarToolStripMenuItem.Text = "Registrar"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(234, 6)
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de eTodo Notes"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripButtonCerrar
        '
        Me.ToolStripButtonCerrar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonCerrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCerrar.Image = Global.eToDo_Notes.My.Resources.Resources.cerrar1
        Me.ToolStripButtonCerrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCerrar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 20)
        Me.ToolStripButtonCerrar.Name = "ToolStripButtonCerrar"
        Me.ToolStripButtonCerrar.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButtonCerrar.Text = "Cerrar"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "eToDo Notes"
        Me.NotifyIcon1.BalloonTipTitle = "eToDo Notes"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "eToDo Notes"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestablecerTamañoYPosiciónToolStripMenuItem, Me.ConfigurarOpcionesToolStripMenuItem, Me.OcultarNotasToolStripMenuItem, Me.ToolStripMenuItem1, Me.PreguntasFrecuentesToolStripMenuItem, Me.ContactarConNosotrosToolStripMenuItem, Me.FormularioDeContactoToolStripMenuItem1, Me.ComprarOnlineToolStripMenuItem1, Me.RegistrarToolStripMenuItem1, Me.VisitarValtaFenToolStripMenuItem, Me.AcercaDeETodoNotesToolStripMenuItem, Me.ToolStripMenuItem4, Me.CerrarEToDoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(236, 280)
        '
        'RestablecerTamañoYPosiciónToolStripMenuItem
        '
        Me.RestablecerTamañoYPosiciónToolStripMenuItem.Name = "RestablecerTamañoYPosiciónToolStripMenuItem"
        Me.RestablecerTamañoYPosiciónToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.RestablecerTamañoYPosiciónToolStripMenuItem.Text = "Restablecer tamaño y posición"
        '
        'ConfigurarOpcionesToolStripMenuItem
        '
        Me.ConfigurarOpcionesToolStripMenuItem.Name = "ConfigurarOpcionesToolStripMenuItem"
        Me.ConfigurarOpcionesToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ConfigurarOpcionesToolStripMenuItem.Text = "Configurar opciones"
        '
        'OcultarNotasToolStripMenuItem
        '
        Me.OcultarNotasToolStripMenuItem.Name = "OcultarNotasToolStripMenuItem"
        Me.OcultarNotasToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.OcultarNotasToolStripMenuItem.Text = "Ocultar notas"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(232, 6)
        '
        'PreguntasFrecuentesToolStripMenuItem
        '
        Me.PreguntasFrecuentesToolStripMenuItem.Name = "PreguntasFrecuentesToolStripMenuItem"
        Me.PreguntasFrecuentesToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PreguntasFrecuentesToolStripMenuItem.Text = "Preguntas frecuentes"
        '
        'ContactarConNosotrosToolStripMenuItem
        '
        Me.ContactarConNosotrosToolStripMenuItem.Name = "ContactarConNosotrosToolStripMenuItem"
        Me.ContactarConNosotrosToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ContactarConNosotrosToolStripMenuItem.Text = "Contactar con nosotros"
        '
        'FormularioDeContactoToolStripMenuItem1
        '
        Me.FormularioDeContactoToolStripMenuItem1.Name = "FormularioDeContactoToolStripMenuItem1"
        Me.FormularioDeContactoToolStripMenuItem1.Size = New System.Drawing.Size(235, 22)
        Me.FormularioDeContactoToolStripMenuItem1.Text = "Formulario de contacto"
        '
        'ComprarOnlineToolStripMenuItem1
        '
        Me.ComprarOnlineToolStripMenuItem1.Name = "ComprarOnlineToolStripMenuItem1"
        Me.ComprarOnlineToolStripMenuItem1.Size = New System.Drawing.Size(235, 22)
        Me.ComprarOnlineToolStripMenuItem1.Text = "Comprar online"
        '
        'RegistrarToolStripMenuItem1
        '
        Me.RegistrarToolStripMenuItem1.Name = "RegistrarToolStripMenuItem1"
        Me.RegistrarToolStripMenuItem1.Size = New System.Drawing.Size(235, 22)
        Me.RegistrarToolStripMenuItem1.Text = "Registrar"
        '
        'VisitarValtaFenToolStripMenuItem
        '
        Me.VisitarValtaFenToolStripMenuItem.Name = "VisitarValtaFenToolStripMenuItem"
        Me.VisitarValtaFenToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.VisitarValtaFenToolStripMenuItem.Text = "Visitar ValtaFen"
        '
        'AcercaDeETodoNotesToolStripMenuItem
        '
        Me.AcercaDeETodoNotesToolStripMenuItem.Name = "AcercaDeETodoNotesToolStripMenuItem"
        Me.AcercaDeETodoNotesToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AcercaDeETodoNotesToolStripMenuItem.Text = "Acerca de eTodoNotes"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(232, 6)
        '
        'CerrarEToDoToolStripMenuItem
        '
        Me.CerrarEToDoToolStripMenuItem.Name = "CerrarEToDoToolStripMenuItem"
        Me.CerrarEToDoToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CerrarEToDoToolStripMenuItem.Text = "Cerrar eToDo"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 250)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 34)
        Me.Panel1.TabIndex = 5
        '
        'frm_eToDo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(100, 300)
        Me.Name = "frm_eToDo"
        Me.Opacity = 0.5R
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonCerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNuevaNota As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonConfiguracion As System.Windows.Forms.ToolStripButton
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestablecerTamañoYPosiciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CerrarEToDoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonAyuda As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SitioWebDeValtaFenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormularioDeContactoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorreoDeContactoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComprarOnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarOpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OcultarNotasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreguntasFrecuentesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactarConNosotrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprarOnlineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitarValtaFenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeETodoNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FormularioDeContactoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostrarAyudaParaWindows7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator

End Class
