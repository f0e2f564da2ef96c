Namespace My

    ' Under Mono an exception that no code catches ends the program, and the edits not yet saved with it
    ' (a new donor or pay record with an empty or repeated id, say): it is shown, and the window stays.
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message)
            e.ExitApplication = False
        End Sub

    End Class

End Namespace
