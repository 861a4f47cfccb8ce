''' <summary>
''' Общие функции главной формы и форм ведения
''' </summary>
Module m_Functions

    ''' <summary>
    ''' Таблица по запросу; значения подставляются в маркеры ? по порядку
    ''' </summary>
    Public Function m_ВзятьТаблицу(ByVal strQuery As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using conn = New OleDbConnection(String.Format(Параметры.strConnBD, Параметры.strBD))
            conn.Open()
            Using adapter = New OleDbDataAdapter(m_Команда(conn, strQuery, values))
                adapter.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Выполнить запрос на изменение; значения подставляются в маркеры ? по порядку
    ''' </summary>
    Public Function m_ВыполнитьЗапрос(ByVal strQuery As String, ByVal ParamArray values() As Object) As Integer
        Using conn = New OleDbConnection(String.Format(Параметры.strConnBD, Параметры.strBD))
            conn.Open()
            Return m_Команда(conn, strQuery, values).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Команда с значениями для маркеров ? по порядку
    ''' </summary>
    Private Function m_Команда(ByVal conn As OleDbConnection, ByVal strQuery As String, ByVal values() As Object) As OleDbCommand
        Dim comm As New OleDbCommand(strQuery, conn)
        For Each value In values
            comm.Parameters.AddWithValue("?", value)
        Next
        Return comm
    End Function

    ''' <summary>
    ''' Таблицы базы в набор под своими именами; прежние таблицы с теми же именами заменяются
    ''' </summary>
    Private Sub m_ТаблицыВНабор(ByVal dsTo As DataSet, ByVal ParamArray names() As String)
        For Each nameTable In names
            If dsTo.Tables.Contains(nameTable) Then dsTo.Tables.Remove(nameTable)
            Dim dt As DataTable = m_ВзятьТаблицу("SELECT * FROM " & nameTable & ";")
            dt.TableName = nameTable
            dsTo.Tables.Add(dt)
        Next
    End Sub

    ''' <summary>
    ''' Взять входные настройки (одна строка таблицы Настройки)
    ''' </summary>
    Public Function m_взятьВходНастройки() As Boolean
        Try
            Dim row As DataRow = m_ВзятьТаблицу("SELECT КодСубъектаРФ, КодЛесничества, Период, Год FROM Настройки;").Rows(0)
            codeSub = row("КодСубъектаРФ").ToString
            codeLes = row("КодЛесничества").ToString
            codePeriod = row("Период").ToString
            codeYear = row("Год").ToString
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Загрузить словари в общий DataSet
    ''' </summary>
    Public Function m_ВзятьСловари() As Boolean
        Try
            m_ТаблицыВНабор(ds, "Словарь_Субъектов", "Словарь_Лесничеств", "Словарь_УчастковыхЛесничеств", "Словарь_Периодов", "Словарь_Годов")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Лесничества субъекта: столбец 0 - наименование, столбец 1 - код.
    ''' При коде "00" - строка "Все лесничества" и все лесничества субъекта, иначе только заданное.
    ''' </summary>
    Public Function m_ТаблицаЛесничеств(ByVal cdSub As String, ByVal cdLes As String) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("НаименованиеЛесничества", GetType(String))
        dt.Columns.Add("КодЛесничества", GetType(String))
        If cdLes = "00" Then dt.Rows.Add("Все лесничества", "00")
        For Each row As DataRow In ds.Tables("Словарь_Лесничеств").Select("КодСубъектаРФ='" & cdSub & "'", "КодЛесничества")
            If cdLes = "00" Or cdLes = row("КодЛесничества").ToString Then
                dt.Rows.Add(row("НаименованиеЛесничества"), row("КодЛесничества"))
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Списки субъектов и лесничеств: mode 0 - заполнить оба и выбрать сохраненные коды,
    ''' mode 1 - субъект сменился, обновить только лесничества
    ''' </summary>
    Public Sub m_обновитьСпискиСубЛесн(ByVal cmbSub As ComboBox, ByVal cmbLes As ComboBox, ByVal mode As Integer, ByVal n As Integer)
        If mode = 0 Then
            cmbSub.DisplayMember = "НаименованиеСубъекта"
            cmbSub.ValueMember = "КодСубъектаРФ"
            cmbSub.DataSource = ds.Tables("Словарь_Субъектов")
            If codeSub <> "" Then cmbSub.SelectedValue = codeSub
        End If
        cmbLes.DisplayMember = "НаименованиеЛесничества"
        cmbLes.ValueMember = "КодЛесничества"
        cmbLes.DataSource = m_ТаблицаЛесничеств(If(cmbSub.SelectedValue, "").ToString, "00")
        If mode = 0 Then
            If codeLes <> "" Then cmbLes.SelectedValue = codeLes
            cmbSub.Enabled = codeSub = ""
            cmbLes.Enabled = codeSub = ""
        End If
    End Sub

    ''' <summary>
    ''' Список из словаря с выбором сохраненного кода; пока код задан, список заблокирован
    ''' </summary>
    Private Sub m_ОбновитьСписок(ByVal cmb As ComboBox, ByVal nameTable As String, ByVal display As String, ByVal value As String, ByVal code As String)
        cmb.DisplayMember = display
        cmb.ValueMember = value
        cmb.DataSource = ds.Tables(nameTable)
        If code <> "" Then cmb.SelectedValue = code
        cmb.Enabled = code = ""
    End Sub

    Public Sub m_ОбновитьСписокПериод(ByVal cmb As ComboBox)
        m_ОбновитьСписок(cmb, "Словарь_Периодов", "НаименованиеПериода", "КодПериода", codePeriod)
    End Sub

    Public Sub m_ОбновитьСписокГод(ByVal cmb As ComboBox)
        m_ОбновитьСписок(cmb, "Словарь_Годов", "Год", "Год", codeYear)
    End Sub

    ''' <summary>
    ''' Доступность панелей главной формы
    ''' </summary>
    Public Sub m_ДоступнФормы(ByVal subjectSet As Boolean, ByVal periodSet As Boolean)
        frmГлавная.panel_0_Период.Enabled = subjectSet
        frmГлавная.panel_0_Год.Enabled = subjectSet
        frmГлавная.panel_1_Ведение.Enabled = subjectSet And periodSet
        frmГлавная.panel_2_ОбменДанными.Enabled = subjectSet And periodSet
    End Sub

    ''' <summary>
    ''' Кнопка подтверждения: код задан - Tag "1", "Изменить"; иначе Tag "0", "Подтвердить"
    ''' </summary>
    Public Sub m_кнопкаСохрВход(ByVal btn As Button, ByVal code As String)
        btn.Tag = IIf(code <> "", "1", "0")
        btn.Text = IIf(code <> "", "Изменить", "Подтвердить")
    End Sub

    ''' <summary>
    ''' Записать субъект и лесничество (save = False - очистить)
    ''' </summary>
    Public Sub ИзменитьВход(ByVal save As Boolean, ByVal codeSub As String, ByVal codeLes As String)
        m_ВыполнитьЗапрос("UPDATE Настройки SET КодСубъектаРФ=?, КодЛесничества=?;", IIf(save, codeSub, ""), IIf(save, codeLes, ""))
    End Sub

    ''' <summary>
    ''' Записать период или год (field - "Период" или "Год")
    ''' </summary>
    Public Sub ИзменитьПериодИлиГод(ByVal field As String, ByVal code As String)
        m_ВыполнитьЗапрос("UPDATE Настройки SET " & field & "=?;", code)
    End Sub

    ''' <summary>
    ''' Очистить субъект и лесничество; False - отказ или ошибка
    ''' </summary>
    Public Function m_ОчиститьВход(ByVal silent As Boolean) As Boolean
        Try
            If Not silent AndAlso MsgBox("Изменить субъект и лесничество? Все введенные данные будут удалены.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Изменение настроек") = vbNo Then
                Return False
            End If
            ИзменитьВход(False, "", "")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Удалить все введенные данные
    ''' </summary>
    Public Sub m_ОчиститьВсеДанные()
        m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_1_ПлощадьЛесничеств;")
        m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_2_ОбъектыЛУ;")
    End Sub

    ''' <summary>
    ''' Сохраненный год числом, 0 - год не задан
    ''' </summary>
    Public Function m_Год() As Integer
        Return CInt(Val(codeYear))
    End Function

    ''' <summary>
    ''' Коэффициенты года tmp_Год, 0 - нет в словаре
    ''' </summary>
    Public Sub m_ВзятьКоэффициенты()
        Dim dt As DataTable = m_ВзятьТаблицу("SELECT Коэффициент1, Коэффициент2 FROM Словарь_Коэффициентов WHERE Год=?;", tmp_Год)
        ratio1 = If(dt.Rows.Count > 0, CDbl(dt.Rows(0)("Коэффициент1")), 0)
        ratio2 = If(dt.Rows.Count > 0, CDbl(dt.Rows(0)("Коэффициент2")), 0)
    End Sub

    ''' <summary>
    ''' Убрать таблицы данных из общего DataSet (словари остаются);
    ''' "ЧистПустАукц" - сначала удалить объекты без номера участка
    ''' </summary>
    Public Sub m_ПочиститьОбновить(ByVal mode As String)
        If mode = "ЧистПустАукц" Then
            m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_2_ОбъектыЛУ WHERE ЛеснойУчасток IS NULL OR ЛеснойУчасток='';")
        End If
        For Each dt In ds.Tables.Cast(Of DataTable).Where(Function(t) Not t.TableName.StartsWith("Словарь_")).ToList
            ds.Tables.Remove(dt)
        Next
    End Sub

    ''' <summary>
    ''' Список лесничеств на панели списка изученности
    ''' </summary>
    Public Sub m_ОбновлениеСписковСубЛеснTool(ByVal cmb As ToolStripComboBox, ByVal code As String)
        cmb.ComboBox.DisplayMember = "НаименованиеЛесничества"
        cmb.ComboBox.ValueMember = "КодЛесничества"
        cmb.ComboBox.DataSource = m_ТаблицаЛесничеств(codeSub, codeLes)
    End Sub

    ''' <summary>
    ''' Число из текста (запятая или точка); False - не число
    ''' </summary>
    Public Function m_ВзятьЧисло(ByVal text As String, ByRef value As Double) As Boolean
        Return Double.TryParse(text.Trim.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value)
    End Function

    ''' <summary>
    ''' Лесничества в пределах настроек: площадь лесничества (DBNull - не введена),
    ''' количество объектов ЛУ и их площадь
    ''' </summary>
    Public Function m_ПлощадиЛесничеств() As DataTable
        Return m_ВзятьТаблицу("SELECT L.КодЛесничества, L.НаименованиеЛесничества, P.Площадь, " &
                              "(SELECT COUNT(*) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = L.КодСубъектаРФ AND D.КодЛесничества = L.КодЛесничества) AS КоличествоОбъектов, " &
                              "(SELECT SUM(D.Площадь) FROM Данные_18ГЛР_2_ОбъектыЛУ AS D WHERE D.КодСубъектаРФ = L.КодСубъектаРФ AND D.КодЛесничества = L.КодЛесничества) AS ПлощадьОбъектов " &
                              "FROM Словарь_Лесничеств AS L LEFT JOIN Данные_18ГЛР_1_ПлощадьЛесничеств AS P ON (P.КодЛесничества = L.КодЛесничества) AND (P.КодСубъектаРФ = L.КодСубъектаРФ) " &
                              "WHERE L.КодСубъектаРФ=? AND (?='00' OR L.КодЛесничества=?) ORDER BY L.КодЛесничества;",
                              codeSub, codeLes, codeLes)
    End Function

    ''' <summary>
    ''' Контроль площади: "" - пройден, иначе сообщение по каждому лесничеству, где площадь
    ''' лесничества не введена или меньше суммы площадей его объектов ЛУ
    ''' </summary>
    Public Function m_ЗаполнитьКонтроль(ByVal b As Boolean) As String
        Dim messages As New List(Of String)
        For Each row As DataRow In m_ПлощадиЛесничеств().Rows
            Dim sumObjects As Double = If(IsDBNull(row("ПлощадьОбъектов")), 0, CDbl(row("ПлощадьОбъектов")))
            If IsDBNull(row("Площадь")) Then
                messages.Add("Лесничество «" & row("НаименованиеЛесничества").ToString & "»: не введена площадь лесничества")
            ElseIf sumObjects > CDbl(row("Площадь")) Then
                messages.Add("Лесничество «" & row("НаименованиеЛесничества").ToString & "»: площадь объектов ЛУ (" & sumObjects &
                             " га) больше площади лесничества (" & CDbl(row("Площадь")) & " га)")
            End If
        Next
        Return String.Join(vbNewLine, messages)
    End Function

    ''' <summary>
    ''' Удалить объекты ЛУ без площади или с нулевой площадью
    ''' </summary>
    Public Sub m_УдалитьНулеваяПлощадь()
        m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_2_ОбъектыЛУ WHERE Площадь IS NULL OR Площадь=0;")
    End Sub

    ''' <summary>
    ''' True - есть объекты ЛУ для транспортного файла
    ''' </summary>
    Public Function m_ПроверкаНаДанные() As Boolean
        Return CInt(m_ВзятьТаблицу("SELECT COUNT(*) FROM Данные_18ГЛР_2_ОбъектыЛУ;").Rows(0)(0)) > 0
    End Function

    ''' <summary>
    ''' Транспортный файл: обе таблицы данных в XML со схемой (fileEmptyData), упакованные в
    ''' АрхивыДляПересылки\18-ГЛР_субъект_лесничество_период.zip
    ''' </summary>
    Public Sub СоздатьПересФайл(ByVal nameSub As String, ByVal nameLes As String, ByVal namePeriod As String)
        Dim dsExport As New DataSet("Данные_18ГЛР")
        m_ТаблицыВНабор(dsExport, "Данные_18ГЛР_1_ПлощадьЛесничеств", "Данные_18ГЛР_2_ОбъектыЛУ")
        dsExport.WriteXml(fileEmptyData, XmlWriteMode.WriteSchema)
        Dim fileZip As String = Application.StartupPath & "\АрхивыДляПересылки\18-ГЛР_" & nameSub & "_" & nameLes & "_" & namePeriod & ".zip"
        If File.Exists(fileZip) Then File.Delete(fileZip)
        Using zip = ZipFile.Open(fileZip, ZipArchiveMode.Create)
            zip.CreateEntryFromFile(fileEmptyData, nameFileData)
        End Using
    End Sub

    ''' <summary>
    ''' Папка программы по Tag кнопки: создать при отсутствии и открыть; "" или текст ошибки
    ''' </summary>
    Public Function m_OpenFolder(ByVal tag As String) As String
        Try
            Dim folder As String = Application.StartupPath & "\" & {"АрхивыДляПересылки", "Загрузка", "Выходные документы"}(CInt(tag))
            If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            Process.Start(folder)
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Module
