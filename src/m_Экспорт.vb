Module m_Экспорт
    Public Sub n_УдалитьНулеваяПлощадь()
    End Sub
    Public Function m_ПроверкаНаДанные() As Boolean
        Return False
    End Function
    Public Sub СоздатьПересФайл(ByVal nameSub As String, ByVal nameLes As String, ByVal namePeriod As String)
    End Sub
End Module
