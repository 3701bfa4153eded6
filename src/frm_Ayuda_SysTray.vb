''' <summary>
''' Mirrors the saved NoMostrarAyudaWin7 setting in a checkbox: loading shows the stored value, and
''' each toggle stores and saves the new one.
''' </summary>
Public Class frm_Ayuda_SysTray

    Private Sub chkNoMostrarMas_CheckedChanged(sender As Object, e As EventArgs) Handles chkNoMostrarMas.CheckedChanged
        My.Settings.NoMostrarAyudaWin7 = chkNoMostrarMas.Checked
        My.Settings.Save()
    End Sub

    Private Sub frm_Ayuda_SysTray_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If this changes the box's state, CheckedChanged fires and saves the same value again.
        chkNoMostrarMas.Checked = My.Settings.NoMostrarAyudaWin7
    End Sub

End Class
