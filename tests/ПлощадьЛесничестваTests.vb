''' <summary>
''' Площадь лесничества и контроль площади
''' </summary>
Public Class ПлощадьЛесничестваTests

    ''' <summary>
    ''' Forestry 01 has objects totalling 300 + 200 = 500, and forestry 02 has one object with a
    ''' null area.
    ''' </summary>
    Public Sub New()
        НоваяБД()
        Объект("01", "01", "1", 300.0)
        Объект("01", "02", "2", 200.0)
        Объект("02", "01", "3", Nothing)
    End Sub

    Private Sub Площадь(cdLes As String, area As Double)
        Запрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств VALUES ('29', ?, ?)", cdLes, area)
    End Sub

    <Fact>
    Public Sub ПлощадьЛесничества_вводитсяИСохраняется_аТекстОтклоняет()
        Настройки("29", "00")
        Площадь("02", 700.0)
        Dim main = My.MyProject.Forms.frmГлавная
        main.Show()
        main.btn_SqrLesn.PerformClick()
        Dim frm = GlobalVariables.frmSqr_
        ' Opening the area form hides the main form and stores the form in
        ' GlobalVariables.frmSqr_.
        Assert.False(main.Visible)
        Dim dt = CType(frm.dtGrid.DataSource, DataTable)
        Assert.Equal({"Архангельское лесничество", "Вельское лесничество"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("НаименованиеЛесничества")))
        ' The Площадь column holds text: "" where no area is stored and "700" for forestry 02.
        Assert.Equal({"", "700"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("Площадь")))

        dt.Rows(0)("Площадь") = "тысяча"
        ' A non-number is rejected with a message naming the forestry, and the stored total stays
        ' 700.
        Assert.Contains("Архангельское лесничество", frm.m_Сохранить())
        Assert.Equal(700.0, Запрос("SELECT SUM(Площадь) FROM Данные_18ГЛР_1_ПлощадьЛесничеств").Rows(0)(0))

        dt.Rows(0)("Площадь") = "1000,5"
        dt.Rows(1)("Площадь") = ""
        ' "1000,5" is saved as 1000.5, and the blank area removes the row for forestry 02, leaving
        ' one row.
        Assert.Equal("", frm.m_Сохранить())
        Dim rows = Запрос("SELECT КодЛесничества, Площадь FROM Данные_18ГЛР_1_ПлощадьЛесничеств").Rows
        Assert.Equal(1, rows.Count)
        Assert.Equal({"01", 1000.5}, {rows(0)(0), rows(0)(1)})

        frm.btn_Close.PerformClick()
        Assert.True(main.Visible)
        ' Closing shows the main form again and clears frmSqr_.
        Assert.Null(GlobalVariables.frmSqr_)
    End Sub

    <Fact>
    Public Sub Контроль_пройден_когдаПлощадьВведенаИНеМеньшеОбъектов()
        Настройки("29", "00")
        Площадь("01", 500.0)
        Площадь("02", 0.0)
        ' The control passes at 500 ≥ 500, and an area of 0 counts as entered even with objects
        ' present.
        Assert.Equal("", m_ЗаполнитьКонтроль(True))
    End Sub

    <Fact>
    Public Sub Контроль_называетЛесничествоБезПлощади_иСПлощадьюМеньшеОбъектов()
        Настройки("29", "00")
        Площадь("01", 450.0)
        ' One line per failing forestry: 01 with 450 below its 500 of objects, and 02 with no area
        ' at all.
        Dim message = m_ЗаполнитьКонтроль(True).Split({vbNewLine}, StringSplitOptions.None)
        Assert.Equal(2, message.Length)
        Assert.Contains("Архангельское лесничество", message(0))
        Assert.Contains("500", message(0))
        Assert.Contains("450", message(0))
        Assert.Contains("Вельское лесничество", message(1))
        Assert.Contains("не введена", message(1))
    End Sub

    <Fact>
    Public Sub Контроль_проверяетТолькоЛесничествоИзНастроек()
        Настройки("29", "02")
        ' With codeLes "02" only that forestry is checked; any stored area, here 1.0, makes it
        ' pass.
        Assert.Contains("Вельское лесничество", m_ЗаполнитьКонтроль(True))
        Assert.DoesNotContain("Архангельское", m_ЗаполнитьКонтроль(True))
        Площадь("02", 1.0)
        Assert.Equal("", m_ЗаполнитьКонтроль(True))
    End Sub
End Class
