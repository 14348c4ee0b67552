Namespace My

    'An exception that a form's event handler leaves unhandled: shown, and the program goes on, as
    'the default error dialog of Windows Forms does. Mono's application framework would otherwise
    'end the program at the first such error.
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Console.Error.WriteLine(e.Exception.ToString())
            MessageBox.Show(e.Exception.Message, e.Exception.GetType().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
