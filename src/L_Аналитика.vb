Module L_Аналитика
    Public Sub L_Отчёт_лесн()
    End Sub
    Public Sub L_Отчёт_суб()
    End Sub
    Public Sub L_Отчёт_уч_лесн()
    End Sub
End Module
