' Shows the message of any exception the application leaves unhandled in an error box, then has
' the application exit.
Namespace My

    Partial Friend Class MyApplication

        Public Sub Me_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            e.ExitApplication = True
        End Sub

    End Class

End Namespace
