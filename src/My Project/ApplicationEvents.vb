Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' An exception that a handler leaves is shown as .NET's default shows it (Details, go on,
        ''' quit), where Mono's default ends the program and its unsaved work.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort
        End Sub
    End Class
End Namespace
