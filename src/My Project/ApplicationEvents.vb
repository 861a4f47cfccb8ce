Namespace My

    Partial Friend Class MyApplication

        ' Исключение, не обработанное в обработчике кнопки,
        ' показывается сообщением, и программа продолжает работу.
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation, "Ошибки")
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
