Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Shows an exception that a handler let through in the exception dialog and goes on, as
        ''' .NET Framework does by itself; Abort ends the program. Mono would otherwise end it at the
        ''' first such exception.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Using dialog As New System.Windows.Forms.ThreadExceptionDialog(e.Exception)
                e.ExitApplication = (dialog.ShowDialog() = System.Windows.Forms.DialogResult.Abort)
            End Using
        End Sub
    End Class
End Namespace
