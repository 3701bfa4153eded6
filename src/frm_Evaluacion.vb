Public Class frm_Evaluacion
    Dim tiempo As Integer = 10
    Public DiasRestantes As Integer = 0
    Public Mensaje As String = ""
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblEspera.Text = My.Resources.StringResources.frm_Evaluacion_TEXTO_Espere & " " & tiempo & " " & My.Resources.StringResources.frm_Evaluacion_TEXTO_segundos_para_continuar
        tiempo = tiempo - 1
        ' The label counts 10 down to 0, closing on the eleventh one-second tick.
        If tiempo < 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub frm_Evaluacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.eToDo
        ' 217 cuts off btnCerrar at y 217; the height is then fitted to the client area, whatever
        ' the height of the window's frame: while counting down it ends below Activar and hides
        ' Cerrar; with a message the timer stays off, so the form grows to reveal Cerrar as the
        ' way out.
        Me.Height = 217
        If Mensaje = "" Then
            Me.Height += btnActivar.Bottom + 4 - Me.ClientSize.Height
            Timer1.Enabled = True
            lblTextoEvaluacion.Text = My.Resources.StringResources.frm_Evaluacion_TEXTO_VERSIÓN_DE_EVALUACIÓN & _
                                      vbNewLine & vbNewLine & My.Resources.StringResources.frm_Evaluacion_TEXTO_Quedan & " " & DiasRestantes & " " & My.Resources.StringResources.frm_Evaluacion_TEXTO_días_de_prueba_gratuíta
        Else
            lblTextoEvaluacion.ForeColor = Color.Red
            lblTextoEvaluacion.Text = Mensaje
            lblEspera.Text = ""
            Timer1.Enabled = False
            Me.Height += btnCerrar.Bottom + 4 - Me.ClientSize.Height
        End If
        ProgressBar1.Maximum = DiasPrueba
        ProgressBar1.Minimum = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.ForeColor = Color.Red
        ' Value must lie within 0..15 set above, or an ArgumentOutOfRangeException is thrown;
        ' DiasRestantes above 15 or negative fails here.
        ProgressBar1.Value = DiasRestantes
    End Sub

    Private Sub btnComprar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprar.Click
        Me.TopMost = False
        Process.Start("http://vendor.example/software/eToDo-Notes")
    End Sub

    ''' <summary>
    ''' End stops the whole process without raising FormClosing.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Under Mono a tray icon still shown at exit hangs the process.
        frm_eToDo.NotifyIcon1.Visible = False
        End
    End Sub

    Private Sub btnActivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivar.Click
        ' Dropped so the activation dialog isn't hidden behind this window; restored once it
        ' closes.
        Me.TopMost = False
        My.Forms.frm_Activar.ShowDialog()
        Me.TopMost = True
    End Sub

    Private Sub frm_Evaluacion_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.TopMost = True
    End Sub

End Class
