''' <summary>
''' Выходные документы формы 18-ГЛР (MS Excel) в папке "Выходные документы"
''' </summary>
Module L_Аналитика

    ''' <summary>
    ''' По лесничествам в пределах настроек
    ''' </summary>
    Public Sub L_Отчёт_лесн()
        ' Builds three summary workbooks for form 18-ГЛР: by forestry, by subject and by district
        ' forestry. Each public method fetches a DataTable with a name column plus
        ' КоличествоОбъектов and ПлощадьОбъектов and hands it to L_ЗаписатьОтчёт. That method
        ' writes a title block, one row per record and a total row, then saves the file in the
        ' "Выходные документы" folder beside the executable. Row selection follows the saved
        ' settings codeSub and codeLes; with codeLes "00" the forestry and subject reports cover
        ' every forestry of the subject.
        Dim dt As DataTable = m_Functions.m_ПлощадиЛесничеств()
        L_ЗаписатьОтчёт("18-ГЛР_по_лесничествам.xlsx", "Лесничество", dt, "НаименованиеЛесничества")
    End Sub

    ''' <summary>
    ''' По субъекту РФ
    ''' </summary>
    Public Sub L_Отчёт_суб()
        ' Markers are positional, so the four codeLes values fill the two subqueries in order and
        ' codeSub fills the last one. "?='00'" switches off the forestry filter, so with codeLes
        ' "00" every object of the subject is counted. SUM over no objects returns NULL, which the
        ' writer turns into 0.
        Dim dt As DataTable = m_ВзятьТаблицу("SELECT S.НаименованиеСубъекта, " &
                                             "(SELECT COUNT(*) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = S.КодСубъектаРФ AND (?='00' OR D.КодЛесничества=?)) AS КоличествоОбъектов, " &
                                             "(SELECT SUM(D.Площадь) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = S.КодСубъектаРФ AND (?='00' OR D.КодЛесничества=?)) AS ПлощадьОбъектов " &
                                             "FROM Словарь_Субъектов AS S WHERE S.КодСубъектаРФ=?;",
                                             codeLes, codeLes, codeLes, codeLes, codeSub)
        L_ЗаписатьОтчёт("18-ГЛР_по_субъекту.xlsx", "Субъект РФ", dt, "НаименованиеСубъекта")
    End Sub

    ''' <summary>
    ''' По участковым лесничествам лесничества из настроек
    ''' </summary>
    Public Sub L_Отчёт_уч_лесн()
        ' Both subqueries match on all three codes, so an object counts only under its own
        ' district forestry, and rows come out in district-code order.
        Dim dt As DataTable = m_ВзятьТаблицу("SELECT U.НаименованиеУчЛесничества, " &
                                             "(SELECT COUNT(*) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = U.КодСубъектаРФ AND D.КодЛесничества = U.КодЛесничества AND D.КодУчЛесничества = U.КодУчЛесничества) AS КоличествоОбъектов, " &
                                             "(SELECT SUM(D.Площадь) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = U.КодСубъектаРФ AND D.КодЛесничества = U.КодЛесничества AND D.КодУчЛесничества = U.КодУчЛесничества) AS ПлощадьОбъектов " &
                                             "FROM Словарь_УчастковыхЛесничеств AS U WHERE U.КодСубъектаРФ=? AND U.КодЛесничества=? ORDER BY U.КодУчЛесничества;",
                                             codeSub, codeLes)
        L_ЗаписатьОтчёт("18-ГЛР_по_участковым_лесничествам.xlsx", "Участковое лесничество", dt, "НаименованиеУчЛесничества")
    End Sub

    ''' <summary>
    ''' Заголовок, строка на каждую запись dt (наименование, количество и площадь объектов ЛУ) и итог
    ''' </summary>
    Private Sub L_ЗаписатьОтчёт(ByVal fileName As String, ByVal caption As String, ByVal dt As DataTable, ByVal nameColumn As String)
        ' The folder is created on first use so that SaveAs has a directory to write into.
        Dim folder As String = Application.StartupPath & "\Выходные документы"
        If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
        ' Names for the title rows; when a code is not in the dictionary, the raw code is printed
        ' instead.
        Dim rowsSub() As DataRow = ds.Tables("Словарь_Субъектов").Select("КодСубъектаРФ='" & codeSub & "'")
        Dim rowsPeriod() As DataRow = ds.Tables("Словарь_Периодов").Select("КодПериода='" & codePeriod & "'")
        Using wb As New XLWorkbook()
            Dim ws = wb.Worksheets.Add("18-ГЛР")
            ws.Cell(1, 1).Value = "Форма 18-ГЛР «Изученность лесов»"
            ws.Cell(2, 1).Value = "Субъект РФ: " & If(rowsSub.Length > 0, rowsSub(0)("НаименованиеСубъекта").ToString, codeSub)
            ws.Cell(3, 1).Value = "Период: " & If(rowsPeriod.Length > 0, rowsPeriod(0)("НаименованиеПериода").ToString, codePeriod) & ", год: " & codeYear
            ws.Cell(5, 1).Value = caption
            ws.Cell(5, 2).Value = "Количество объектов ЛУ"
            ws.Cell(5, 3).Value = "Площадь объектов ЛУ, га"
            ' Data starts at row 6: rows 1–3 hold the title, row 4 stays blank and row 5 holds the
            ' column headers.
            Dim r As Integer = 6
            Dim totalCount As Integer = 0
            Dim totalArea As Double = 0
            For Each row As DataRow In dt.Rows
                Dim count As Integer = CInt(row("КоличествоОбъектов"))
                ' A forestry with objects of 12.5 and 7 ha gives count 2 and area 19.5; one with
                ' no objects gives 0 and a DBNull sum, read as 0.
                Dim area As Double = If(IsDBNull(row("ПлощадьОбъектов")), 0, CDbl(row("ПлощадьОбъектов")))
                ws.Cell(r, 1).Value = row(nameColumn).ToString
                ws.Cell(r, 2).Value = count
                ws.Cell(r, 3).Value = area
                totalCount += count
                totalArea += area
                r += 1
            Next
            ' r now points one row past the last data row, so the total follows directly; with an
            ' empty dt it lands on row 6 with zeros.
            ws.Cell(r, 1).Value = "Итого"
            ws.Cell(r, 2).Value = totalCount
            ws.Cell(r, 3).Value = totalArea
            ws.Range(5, 1, 5, 3).Style.Font.Bold = True
            ws.Range(r, 1, r, 3).Style.Font.Bold = True
            ws.Column(1).Width = 45
            ws.Column(2).Width = 25
            ws.Column(3).Width = 25
            wb.SaveAs(folder & "\" & fileName)
        End Using
    End Sub
End Module
