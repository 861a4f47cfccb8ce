''' <summary>
''' Объект ЛУ: добавление (modeЛУ = "new") и изменение дат (modeЛУ = "edit")
''' </summary>
Public Class frmОбъектЛУ
    ''' <summary>
    ''' Adds an ЛУ object, or in "edit" mode changes only its taxation year and documentation date.
    ''' The caller sets the mode, key properties, dates and optionally parent_ before showing the
    ''' form. Load fills the forestry list from m_ТаблицаЛесничеств, and each forestry change
    ''' rebinds the district list from the dictionary. Save either updates the dates by the fixed
    ''' key or inserts a new row after two checks. Closing reloads the list form and shows it.
    ''' </summary>
    Public Property modeЛУ As String = "new"
    Public Property cdЛесничества As String = ""
    Public Property cdUhLesn As String = ""
    Public Property LesUc As String = ""
    Public Property PrUcLes As Boolean = False
    ' Год таксации (1 января года) и дата документации
    Public Property ДатаТаксации As Date = Today
    Public Property ДатаДокументации As Date = Today
    ' Список изученности, к которому вернуться
    Public Property parent_ As frmTaxation

    Private Sub frmОбъектЛУ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = Параметры.appProject & Параметры.Version & " - Объект ЛУ"
        Dim edit As Boolean = modeЛУ = "edit"
        ' Лесничества в пределах настроек, без строки "Все лесничества"
        Dim dtLes As DataTable = m_Functions.m_ТаблицаЛесничеств(Параметры.codeSub, IIf(edit, cdЛесничества, Параметры.codeLes))
        If Not edit And Параметры.codeLes = "00" Then dtLes.Rows.RemoveAt(0)
        cmbox_Лесничество.DisplayMember = "НаименованиеЛесничества"
        cmbox_Лесничество.ValueMember = "КодЛесничества"
        ' Setting DataSource raises SelectedIndexChanged, which binds the district list, so the
        ' district code can only be selected after this line.
        cmbox_Лесничество.DataSource = dtLes
        If edit Then
            cmbox_УчЛесничество.SelectedValue = cdUhLesn
            txt_ЛеснойУчасток.Text = LesUc
            chk_Признак.Checked = PrUcLes
        ElseIf Параметры.cdLes_Tools <> "" And Параметры.cdLes_Tools <> "00" Then
            cmbox_Лесничество.SelectedValue = Параметры.cdLes_Tools
        End If
        ' При изменении дат объект ЛУ не меняется
        cmbox_Лесничество.Enabled = Not edit
        cmbox_УчЛесничество.Enabled = Not edit
        txt_ЛеснойУчасток.ReadOnly = edit
        chk_Признак.Enabled = Not edit
        dtp_ГодТаксации.Value = ДатаТаксации
        dtp_ДатаДокументации.Value = ДатаДокументации
    End Sub

    Private Sub cmbox_Лесничество_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbox_Лесничество.SelectedIndexChanged
        ' Участковые лесничества выбранного лесничества
        cmbox_УчЛесничество.DisplayMember = "НаименованиеУчЛесничества"
        cmbox_УчЛесничество.ValueMember = "КодУчЛесничества"
        ' With nothing selected, the If gives "" and the district list is empty; otherwise it
        ' shows the subject's districts of that forestry, sorted by code.
        cmbox_УчЛесничество.DataSource = New DataView(Параметры.ds.Tables("Словарь_УчастковыхЛесничеств"),
                                                      "КодСубъектаРФ='" & Параметры.codeSub & "' AND КодЛесничества='" & If(cmbox_Лесничество.SelectedValue, "").ToString & "'",
                                                      "КодУчЛесничества", DataViewRowState.CurrentRows)
    End Sub

    ''' <summary>
    ''' Сохранить объект ЛУ; "" или текст ошибки
    ''' </summary>
    Public Function m_Сохранить() As String
        Try
            If modeЛУ = "edit" Then
                ' The key comes from the properties, not the disabled controls, so the row edited
                ' is always the one passed in.
                m_ВыполнитьЗапрос("UPDATE Данные_18ГЛР_2_ОбъектыЛУ SET ГодТаксации=?, ДатаДокументации=? WHERE КодСубъектаРФ=? AND " &
                                  "КодЛесничества=? AND КодУчЛесничества=? AND ЛеснойУчасток=? AND ПризнакЛесногоУчастка=?;",
                                  dtp_ГодТаксации.Value.Year, dtp_ДатаДокументации.Value.Date, Параметры.codeSub, cdЛесничества, cdUhLesn, LesUc, PrUcLes)
                Return ""
            End If
            ' These checks apply only to new objects; the area is left unset here and is entered
            ' later by frmВводТаксации.
            If txt_ЛеснойУчасток.Text.Trim = "" Then Return "Введите номер лесного участка!"
            If cmbox_УчЛесничество.SelectedValue Is Nothing Then Return "Выберите участковое лесничество!"
            m_ВыполнитьЗапрос("INSERT INTO Данные_18ГЛР_2_ОбъектыЛУ (КодСубъектаРФ, КодЛесничества, КодУчЛесничества, ЛеснойУчасток, " &
                              "ПризнакЛесногоУчастка, ГодТаксации, ДатаДокументации) VALUES (?, ?, ?, ?, ?, ?, ?);",
                              Параметры.codeSub, cmbox_Лесничество.SelectedValue.ToString, cmbox_УчЛесничество.SelectedValue.ToString,
                              txt_ЛеснойУчасток.Text.Trim, chk_Признак.Checked, dtp_ГодТаксации.Value.Year, dtp_ДатаДокументации.Value.Date)
            Return ""
        Catch ex As Exception
            ' Any database error, such as a rejected insert, is returned as text and shown by
            ' btn_Save_Click, and the form stays open.
            Return ex.Message
        End Try
    End Function

    Private Sub btn_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Save.Click
        Dim strResult As String = m_Сохранить()
        If strResult <> "" Then
            MsgBox(strResult, MsgBoxStyle.Exclamation, "Ошибки")
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub frmОбъектЛУ_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Список обновляется и показывается снова
        Dim frmList As frmTaxation = If(parent_, GlobalVariables.frmTax_)
        If Not frmList.m_ДаннВТаблицу() Then MsgBox("Ошибки в данных! Попробуйте очистить бд и снова ввести информацию", MsgBoxStyle.Exclamation, "Ошибка")
        frmList.Show()
    End Sub
End Class
