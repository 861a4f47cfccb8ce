''' <summary>
''' Список изученности: список, фильтр, добавление, изменение дат, площадь
''' </summary>
Public Class ИзученностьTests

    ''' <summary>
    ''' Tests index grid rows by this insertion order: plot "1" (area 5), plot "2" (null area), plot
    ''' "3" in forestry 02.
    ''' </summary>
    Public Sub New()
        НоваяБД()
        Объект("01", "01", "1", 5.0)
        Объект("01", "02", "2", Nothing)
        Объект("02", "01", "3", 4.0)
    End Sub

    Private Function Список() As frmTaxation
        ' A new list form is stored in GlobalVariables.frmTax_ on every call, so one test never
        ' sees the grid left by another.
        GlobalVariables.frmTax_ = New frmTaxation
        GlobalVariables.frmTax_.Show()
        Return GlobalVariables.frmTax_
    End Function

    ''' <summary>Нажатие кнопки в строке грида, как мышью</summary>
    Private Function Кнопка(Of T As Form)(frm As frmTaxation, row As Integer, column As String) As T
        ' The click handler is private, so it is called by reflection with the grid as sender and
        ' the column index looked up by name; Single then fails unless exactly one form of type T
        ' is open.
        frm.GetType.GetMethod("dtGrid_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(frm, {frm.dtGrid, New DataGridViewCellEventArgs(frm.dtGrid.Columns(column).Index, row)})
        Return Application.OpenForms.OfType(Of T).Single
    End Function

    <Fact>
    Public Sub Список_показываетВсеОбъекты_иФильтруетПоЛесничеству()
        Настройки("29", "00")
        Dim frm = Список()
        Assert.Equal(3, frm.dtGrid.Rows.Count)
        Assert.Equal("Талажское участковое лесничество", frm.dtGrid.Rows(1).Cells("НаименованиеУчЛесничества").Value)
        Assert.Equal(3, frm.cmb_Лесничество.Items.Count)
        ' Selecting "02" on the inner ComboBox of the tool-strip combo narrows the grid from three
        ' objects to the single one of forestry 02.
        frm.cmb_Лесничество.ComboBox.SelectedValue = "02"
        Assert.Equal(1, frm.dtGrid.Rows.Count)
        Assert.Equal("3", frm.dtGrid.Rows(0).Cells("ЛеснойУчасток").Value)

        frm.btn_Close.PerformClick()
        ' Closing the list is expected to show the main form again.
        Assert.True(My.MyProject.Forms.frmГлавная.Visible)
    End Sub

    <Fact>
    Public Sub ОдноЛесничество_вСпискеТолькоОно()
        Настройки("29", "02")
        Dim frm = Список()
        Assert.Equal(1, frm.cmb_Лесничество.Items.Count)
        ' With codeLes "02" the combo holds only that forestry, and item 1 of the selected row is
        ' its code.
        Assert.Equal("02", frm.cmb_Лесничество.ComboBox.SelectedItem(1))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Добавление_сохраняетОбъект_аПустойНомерОтклоняет()
        Настройки("29", "00")
        Dim list = Список()
        list.ToolStripButton_Add.PerformClick()
        Dim frm = Application.OpenForms.OfType(Of frmОбъектЛУ).Single
        ' Adding hides the list while the object form is open.
        Assert.False(list.Visible)
        frm.cmbox_Лесничество.SelectedValue = "02"
        frm.cmbox_УчЛесничество.SelectedValue = "02"
        ' With the plot number left empty, saving returns a message and the table still has the
        ' three seeded rows.
        Assert.NotEqual("", frm.m_Сохранить())
        Assert.Equal(3, Запрос("SELECT * FROM Данные_18ГЛР_2_ОбъектыЛУ").Rows.Count)

        frm.txt_ЛеснойУчасток.Text = "9"
        frm.chk_Признак.Checked = True
        frm.dtp_ГодТаксации.Value = New Date(2018, 1, 1)
        Assert.Equal("", frm.m_Сохранить())
        frm.Close()
        Dim row = Запрос("SELECT * FROM Данные_18ГЛР_2_ОбъектыЛУ WHERE ЛеснойУчасток='9'").Rows(0)
        ' The checked columns are subject, forestry, district forestry, flag and year; the year is
        ' read back as Long because SQLite returns integers as Int64.
        Assert.Equal({"29", "02", "02", True, 2018L}, {row(0), row(1), row(2), row(4), row(5)})
        Assert.True(list.Visible)
        ' After the object form closes, the list is visible again and reloaded, with the new
        ' object as the fourth row.
        Assert.Equal(4, list.dtGrid.Rows.Count)
        Assert.Equal("Шоношское участковое лесничество", list.dtGrid.Rows(3).Cells("НаименованиеУчЛесничества").Value)
        list.Close()
    End Sub

    <Fact>
    Public Sub ИзменитьДату_меняетДатыТолькоЭтогоОбъекта()
        Настройки("29", "00")
        Dim list = Список()
        ' Row 1 is plot "2" of district forestry 02; editing an existing object locks the forestry
        ' choice.
        Dim frm = Кнопка(Of frmОбъектЛУ)(list, 1, "btnEdit")
        Assert.False(frm.cmbox_Лесничество.Enabled)
        Assert.Equal("02", frm.cmbox_УчЛесничество.SelectedValue)
        Assert.Equal(2020, frm.dtp_ГодТаксации.Value.Year)
        frm.dtp_ГодТаксации.Value = New Date(2024, 1, 1)
        frm.dtp_ДатаДокументации.Value = New Date(2025, 2, 3)
        Assert.Equal("", frm.m_Сохранить())
        frm.Close()
        Dim dt = Запрос("SELECT ГодТаксации, ДатаДокументации FROM Данные_18ГЛР_2_ОбъектыЛУ ORDER BY ЛеснойУчасток")
        ' Ordered by plot, only the middle row takes year 2024 and the new date, while rows 0 and
        ' 2 keep the seeded 2020 and 2021-03-01.
        Assert.Equal({2020L, 2024L, 2020L}, dt.Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(New Date(2025, 2, 3), dt.Rows(1)(1))
        Assert.Equal(New Date(2021, 3, 1), dt.Rows(0)(1))
        list.Close()
    End Sub

    <Fact>
    Public Sub Площадь_сохраняетЧисло_аТекстОтклоняет()
        Настройки("29", "00")
        Dim list = Список()
        ' btnAdd on row 0 opens the area form filled with the seeded area 5.
        Dim frm = Кнопка(Of frmВводТаксации)(list, 0, "btnAdd")
        Assert.Equal("5", frm.txt_Площадь.Text)
        frm.txt_Площадь.Text = "много"
        Assert.NotEqual("", frm.m_Сохранить())
        ' Text is rejected, while "12,5" is expected to be saved as 12.5, so the comma is read as
        ' the decimal separator.
        frm.txt_Площадь.Text = "12,5"
        Assert.Equal("", frm.m_Сохранить())
        frm.Close()
        ' Only plot "1" changes; the null area of plot "2" stays DBNull.
        Assert.Equal({12.5, DBNull.Value, 4.0}, Запрос("SELECT Площадь FROM Данные_18ГЛР_2_ОбъектыЛУ ORDER BY ЛеснойУчасток").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(12.5, list.dtGrid.Rows(0).Cells("Площадь").Value)
        list.Close()
    End Sub

    <Fact>
    Public Sub Удаление_послеДаУдаляетТолькоЭтотОбъект()
        Настройки("29", "00")
        Dim list = Список()
        list.dtGrid.Rows(1).Selected = True
        ' Ответить presses "Yes" in the confirmation; Кнопка returns the list itself, the only
        ' open frmTaxation, and only plot "2" is removed from both the table and the grid.
        Assert.Equal({"Вы уверены, что хотите удалить этот объект?"}, Ответить(Sub() Кнопка(Of frmTaxation)(list, 1, "btnDelete")))
        Assert.Equal({"1", "3"}, Запрос("SELECT ЛеснойУчасток FROM Данные_18ГЛР_2_ОбъектыЛУ ORDER BY ЛеснойУчасток").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal({"1", "3"}, list.dtGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ЛеснойУчасток").Value))
        list.Close()
    End Sub
End Class
