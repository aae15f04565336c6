' Catches exceptions that nothing else handles, shows their message, type and stack trace in a
' dialog, then keeps the application running.
Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message + "|" + e.Exception.GetType().ToString() + "|" + e.Exception.StackTrace)
            ' ExitApplication defaults to True, so without this line the application framework
            ' would shut down once the handler returns.
            e.ExitApplication = False

        End Sub
    End Class
End Namespace
