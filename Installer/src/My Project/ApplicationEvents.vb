Namespace My

    'Windows Forms shows an error that a window's handler does not catch in its exception dialog, where
    'Ignore keeps the window open and Abort ends the program. Mono has no such dialog of its own (it
    'closes every window instead), so the program shows it here.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf ShowException
        End Sub

        Private Sub ShowException(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
            If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then End
        End Sub

    End Class

End Namespace
