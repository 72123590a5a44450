Namespace My

    ' Windows Forms on .NET shows its unhandled-exception dialog when an exception leaves an event
    ' handler, and Continue goes on; Mono's ends Application.Run unless a handler is set.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf ShowThreadException
        End Sub

        Private Sub ShowThreadException(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
            If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then
                System.Windows.Forms.Application.Exit()
            End If
        End Sub
    End Class
End Namespace
