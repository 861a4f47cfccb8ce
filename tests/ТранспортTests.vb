''' <summary>
''' Транспортные файлы: "Экспорт 18-ГЛР" и "Импорт"
''' </summary>
Public Class ТранспортTests
    Private ReadOnly archives As String = Path.Combine(Application.StartupPath, "АрхивыДляПересылки")
    Private ReadOnly upload As String = Path.Combine(Application.StartupPath, "Загрузка")

    Public Sub New()
        НоваяБД()
        For Each folder In {archives, upload}
            ' Both folders are deleted so each test finds exactly the files it produced.
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Next
        Настройки("29", "00")
    End Sub

    <Fact>
    Public Sub Экспорт_удаляетОбъектыБезПлощади_иПишетАрхив()
        Объект("01", "01", "1", 300.0)
        Объект("01", "02", "2", 0.0)
        Объект("02", "01", "3", Nothing)
        ' Of the three objects, the ones with area 0 and null area are expected to be deleted
        ' before export.
        Dim main = My.MyProject.Forms.frmГлавная
        main.Show()
        main.btn_Экспорт.PerformClick()
        Assert.Equal({"1"}, Запрос("SELECT ЛеснойУчасток FROM Данные_18ГЛР_2_ОбъектыЛУ").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' The temporary data file is gone after export, and one archive is named after the
        ' subject, "Все лесничества" for code "00", and the period.
        Assert.False(File.Exists(Параметры.fileEmptyData))
        Dim fileZip = Directory.GetFiles(archives).Single
        Assert.Equal("18-ГЛР_Архангельская область_Все лесничества_I квартал.zip", Path.GetFileName(fileZip))
        Dim dsFile As New DataSet
        Using zip = Compression.ZipFile.OpenRead(fileZip)
            ' The archive holds a single XML entry read with its schema; the forestry area table
            ' is empty because no areas were entered.
            dsFile.ReadXml(zip.Entries.Single.Open(), XmlReadMode.ReadSchema)
        End Using
        Assert.Equal(1, dsFile.Tables("Данные_18ГЛР_2_ОбъектыЛУ").Rows.Count)
        Assert.Equal(0, dsFile.Tables("Данные_18ГЛР_1_ПлощадьЛесничеств").Rows.Count)
    End Sub

    <Fact>
    Public Sub БезОбъектовСПлощадью_данныхДляЭкспортаНет()
        Объект("01", "01", "1", 0.0)
        m_УдалитьНулеваяПлощадь()
        ' Once the zero-area object is removed, nothing is left to export.
        Assert.False(m_ПроверкаНаДанные())
    End Sub

    <Fact>
    Public Sub Импорт_заменяетДанныеЛесничествИзФайла_вНовойБазе()
        Объект("01", "01", "1", 300.0)
        Объект("01", "02", "2", 200.0)
        Запрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств VALUES ('29', '01', 1000)")
        Directory.CreateDirectory(archives)
        СоздатьПересФайл("Архангельская область", "Все лесничества", "I квартал")
        ' The archive made from the first database is copied into the upload folder before a
        ' second, fresh database replaces it.
        Directory.CreateDirectory(upload)
        File.Copy(Directory.GetFiles(archives).Single, Path.Combine(upload, "18-ГЛР.zip"))

        НоваяБД()
        Объект("01", "01", "старый", 5.0)
        Объект("02", "01", "3", 4.0)
        Запрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств VALUES ('29', '01', 1), ('29', '02', 2)")
        ' The new database holds a conflicting plot "старый" in forestry 01 and areas 1 and 2.
        Dim frm As New frmИмпорт
        frm.Show()
        Assert.Equal({"18-ГЛР.zip"}, frm.lst_Файлы.Items.Cast(Of String))
        ' Nothing is loaded until a file is checked; with it checked, the 2 objects from the file
        ' are loaded.
        Assert.Equal(0, frm.m_Загрузить())
        frm.lst_Файлы.SetItemChecked(0, True)
        Assert.Equal(2, frm.m_Загрузить())
        frm.Close()

        Dim objects = Запрос("SELECT КодЛесничества, ЛеснойУчасток, Площадь, ДатаДокументации FROM Данные_18ГЛР_2_ОбъектыЛУ ORDER BY ЛеснойУчасток").Rows
        ' Forestry 01 rows are replaced by the file's ("старый" is gone), forestry 02's plot "3"
        ' stays, and the date from the file is kept.
        Assert.Equal({"1", "2", "3"}, objects.Cast(Of DataRow).Select(Function(r) r(1)))
        Assert.Equal(300.0, objects(0)(2))
        Assert.Equal(New Date(2021, 3, 1), objects(0)(3))
        ' The area of forestry 01 is replaced by the file's 1000, while forestry 02 keeps its 2.
        Assert.Equal({1000.0, 2.0}, Запрос("SELECT Площадь FROM Данные_18ГЛР_1_ПлощадьЛесничеств ORDER BY КодЛесничества").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub
End Class
