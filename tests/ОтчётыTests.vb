''' <summary>
''' Выходные документы "Экспорт в MS Excel"
''' </summary>
Public Class ОтчётыTests
    ''' <summary>
    ''' The reports folder lies beside the program and is deleted in the constructor, so each test
    ''' sees only the files it wrote.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Application.StartupPath, "Выходные документы")

    Public Sub New()
        НоваяБД()
        ' Forestry 01 gets three objects, 300 + 200.5 + 50 = 550.5, and forestry 02 one object of
        ' 10; both forestries get area 1000, so the area control passes.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Объект("01", "01", "1", 300.0)
        Объект("01", "01", "2", 200.5)
        Объект("01", "02", "3", 50.0)
        Объект("02", "01", "4", 10.0)
        Запрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств VALUES ('29', '01', 1000), ('29', '02', 1000)")
    End Sub

    ''' <summary>Строки отчета от заголовка таблицы: наименование, количество, площадь</summary>
    Private Function Строки(fileName As String) As List(Of String)
        Using wb As New XLWorkbook(Path.Combine(folder, fileName))
            Dim ws = wb.Worksheet(1)
            ' Rows 2 and 3 hold the subject and period headers, and the data rows follow from row
            ' 6.
            Assert.Equal("Субъект РФ: Архангельская область", ws.Cell(2, 1).GetString)
            Assert.Equal("Период: I квартал, год: 2025", ws.Cell(3, 1).GetString)
            ' The count is LastRowUsed - 5, so rows 6 through the last used row are read, each as
            ' name|count|area.
            Return Enumerable.Range(6, ws.LastRowUsed.RowNumber - 5).Select(Function(r) ws.Cell(r, 1).GetString & "|" & ws.Cell(r, 2).GetString & "|" & ws.Cell(r, 3).GetString).ToList
        End Using
    End Function

    Private Sub ЭкспортВExcel()
        Dim main = My.MyProject.Forms.frmГлавная
        main.Show()
        main.btn_ВыходныеДокументы.PerformClick()
    End Sub

    <Fact>
    Public Sub ВесьСубъект_отчётыПоЛесничествамИСубъекту()
        Настройки("29", "00")
        ЭкспортВExcel()
        ' The total is 4 objects and 550.5 + 10 = 560.5 ha, the same in the per-forestry and the
        ' per-subject reports.
        Assert.Equal({"Архангельское лесничество|3|550.5", "Вельское лесничество|1|10", "Итого|4|560.5"}, Строки("18-ГЛР_по_лесничествам.xlsx"))
        Assert.Equal({"Архангельская область|4|560.5", "Итого|4|560.5"}, Строки("18-ГЛР_по_субъекту.xlsx"))
    End Sub

    <Fact>
    Public Sub ОдноЛесничество_отчётыПоНемуИЕгоУчастковымЛесничествам()
        Настройки("29", "01")
        ЭкспортВExcel()
        Assert.Equal({"Архангельское лесничество|3|550.5", "Итого|3|550.5"}, Строки("18-ГЛР_по_лесничествам.xlsx"))
        ' District forestry 01 has 300 + 200.5 = 500.5 in 2 objects and 02 has 50 in 1; no subject
        ' report is written for a single forestry.
        Assert.Equal({"Приморское участковое лесничество|2|500.5", "Талажское участковое лесничество|1|50", "Итого|3|550.5"}, Строки("18-ГЛР_по_участковым_лесничествам.xlsx"))
        Assert.False(File.Exists(Path.Combine(folder, "18-ГЛР_по_субъекту.xlsx")))
    End Sub

    <Fact>
    Public Sub КонтрольНеПройден_сообщение_иОтчётыНеПишутся()
        Настройки("29", "00")
        Запрос("DELETE FROM Данные_18ГЛР_1_ПлощадьЛесничеств WHERE КодЛесничества='02'")
        ' Without an area for forestry 02 the control fails, the message names Вельское, and the
        ' folder is missing or empty.
        Assert.Contains("Вельское лесничество", Ответить(AddressOf ЭкспортВExcel).Single)
        Assert.False(Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Any)
    End Sub
End Class
