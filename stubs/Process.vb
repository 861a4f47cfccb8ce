' Заглушка System.Diagnostics.Process: в Mono на Linux Process.Start(папка) не передает папку файловому
' менеджеру рабочего стола. Вместо открытия проводника путь папки пишется в стандартный вывод.
Namespace Global.System.Diagnostics

    Public Class Process

        Public Shared Function Start(fileName As String) As Process
            Console.WriteLine("Открыть папку: " & fileName)
            Return Nothing
        End Function
    End Class
End Namespace
