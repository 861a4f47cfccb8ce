''' <summary>
''' Главная форма: запуск, настройки, панели, папки, выход
''' </summary>
Public Class ГлавнаяTests

    ''' <summary>
    ''' Each test starts from its own fresh database, so settings saved by one test never reach the
    ''' next.
    ''' </summary>
    Public Sub New()
        НоваяБД()
    End Sub

    Private Function Главная() As frmГлавная
        ' The default instance is reused until it is set to Nothing, which is how tests force a
        ' new form to be built from the saved settings.
        Dim frm As frmГлавная = My.MyProject.Forms.frmГлавная
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub Запуск_заполняетЗаголовокИСписки()
        Dim frm = Главная()
        ' The caption is appProject plus Version "1.0" plus " - Главная", and the info label is
        ' expected to carry the same version number.
        Assert.Equal(Параметры.appProject & "1.0 - Главная", frm.Text)
        Assert.Contains("(версия 1.0)", frm.lbl_InfoTech.Text)
        ' These counts come from the dictionary rows that the database script creates, so changing
        ' the script changes them.
        Assert.Equal(2, frm.cmbox_Субъект.Items.Count)
        Assert.Equal(4, frm.cmbox_ПериодR.Items.Count)
        Assert.Equal(2, frm.cmbox_ГодR.Items.Count)
        Assert.Equal("Подтвердить", frm.btn_SaveSettings.Text)
    End Sub

    <Fact>
    Public Sub СменаСубъекта_обновляетЛесничества_иПодтверждениеСохраняется()
        Dim frm = Главная()
        frm.cmbox_Субъект.SelectedValue = "35"
        ' Column 1 of the forestry table holds codes and column 0 holds names, and the list starts
        ' with "00", the whole-subject entry.
        Assert.Equal({"00", "01", "02"}, CType(frm.cmbox_Лесничество.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(1).ToString))
        Assert.Equal("Бабаевское лесничество", CType(frm.cmbox_Лесничество.DataSource, DataTable).Rows(1)(0))
        frm.cmbox_Лесничество.SelectedValue = "02"
        frm.btn_SaveSettings.PerformClick()
        ' After confirming, the button turns into "Изменить" and the subject choice is locked
        ' until it is pressed again.
        Assert.Equal("Изменить", frm.btn_SaveSettings.Text)
        Assert.False(frm.cmbox_Субъект.Enabled)

        ' Перезапуск: новая форма берет настройки из базы
        My.MyProject.Forms.frmГлавная = Nothing
        Параметры.codeSub = ""
        ' codeSub is also cleared, so the values checked next can only come from the settings
        ' table that the confirmation wrote.
        frm = Главная()
        Assert.Equal("35", frm.cmbox_Субъект.SelectedValue)
        Assert.Equal("02", frm.cmbox_Лесничество.SelectedValue)
        Assert.False(frm.cmbox_Лесничество.Enabled)
    End Sub

    <Fact>
    Public Sub ОчисткаВхода_удаляетНастройкиИДанные()
        Настройки("29", "00")
        Объект("01", "01", "1", 5.0)
        ' The test expects the clear to empty the subject and forestry codes, reset the period to
        ' "1" and leave the objects table empty.
        Assert.True(m_ОчиститьВход(True))
        m_ОчиститьВсеДанные()
        m_взятьВходНастройки()
        Assert.Equal("", Параметры.codeSub)
        Assert.Equal("", Параметры.codeLes)
        Assert.Equal("1", Параметры.codePeriod)
        Assert.Equal(0, Запрос("SELECT * FROM Данные_18ГЛР_2_ОбъектыЛУ").Rows.Count)
    End Sub

    <Fact>
    Public Sub ГодСохраняется_иЗагружаетКоэффициенты()
        Настройки("29", "00", "", "")
        Dim frm = Главная()
        frm.cmbox_ГодR.SelectedValue = "2026"
        ' Saving the year writes "2026" as text and sets tmp_Год together with the two ratios,
        ' here 1.3 and 1.4.
        frm.btn_SaveYear.PerformClick()
        Assert.Equal("2026", Запрос("SELECT Год FROM Настройки").Rows(0)(0))
        Assert.Equal(2026, Параметры.tmp_Год)
        Assert.Equal(1.3, Параметры.ratio1)
        Assert.Equal(1.4, Параметры.ratio2)
        Assert.Equal("Изменить", frm.btn_SaveYear.Text)

        ' The second click, now on "Изменить", undoes the save: Год becomes "", ratio1 becomes 0
        ' and the year choice is enabled again.
        frm.btn_SaveYear.PerformClick()
        Assert.Equal("", Запрос("SELECT Год FROM Настройки").Rows(0)(0))
        Assert.Equal(0.0, Параметры.ratio1)
        Assert.True(frm.cmbox_ГодR.Enabled)
    End Sub

    <Fact>
    Public Sub Панели_доступныПоНастройкам()
        Настройки("29", "00", "1", "")
        Dim frm = Главная()
        Assert.True(frm.panel_0_Период.Enabled)
        ' With a period but no year, only the period panel is usable; saving a year enables the
        ' maintenance and exchange panels.
        Assert.False(frm.panel_1_Ведение.Enabled)
        frm.cmbox_ГодR.SelectedValue = "2025"
        frm.btn_SaveYear.PerformClick()
        Assert.True(frm.panel_1_Ведение.Enabled)
        Assert.True(frm.panel_2_ОбменДанными.Enabled)
    End Sub

    <Fact>
    Public Sub ОткрытьПапку_создаетПапкуРядомСПрограммой()
        Dim folder As String = Path.Combine(Application.StartupPath, "Выходные документы")
        ' The folder is deleted first, so the check below shows that m_OpenFolder("2") creates it
        ' and returns "".
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Assert.Equal("", m_OpenFolder("2"))
        Assert.True(Directory.Exists(folder))
    End Sub

    <Fact>
    Public Sub Выход_закрываетГлавнуюФорму()
        Dim frm = Главная()
        ' The exit button is expected to dispose the main form, not just hide it.
        frm.btn_Close.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub
End Class
