Namespace My

    ' The following events are available for MyApplication:
    ' UnhandledException: Raised if the application encounters an unhandled exception.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' An error nothing else caught is shown in the program's own error window, which ends the
        ''' program when it is closed.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim f As New EroareProgramForm(e.Exception.Message, e.Exception.ToString())
        End Sub

    End Class

End Namespace
