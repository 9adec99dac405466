Namespace My
    Partial Friend Class MyApplication
        ' An exception that a handler leaves, such as a rate or an amount that is not a number,
        ' is shown and the program goes on; Mono would otherwise end it.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
