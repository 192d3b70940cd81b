Namespace My

    Partial Friend Class MyApplication

        'An exception that escapes an event handler shows its message and the program goes on, as .NET's default
        'does; without a handler here Mono ends the program.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
