' Shows the message of any unhandled exception in an error dialog, then sets ExitApplication so
' the application closes instead of continuing.
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My

    Partial Friend Class MyApplication

        Public Sub Me_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            e.ExitApplication = True
        End Sub

    End Class

End Namespace
