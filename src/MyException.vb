''' <summary>
''' Исключение с сообщением для пользователя
''' </summary>
Public Class MyException
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
