' Loads the land-plot records from the database, joined to the forestry and district-forestry
' dictionaries, into the shared DataSet table "Таксация" and shows them in dtGrid through bsGrid,
' filtered by the forestry chosen in cmb_Лесничество. Load calls m_ДаннВТаблицу to build the grid,
' then fills the forestry list, reselects the saved code in Параметры.cdLes_Tools and applies
' m_Фильтры. Three button columns on each row open the edit form, open the area-entry form, or
' delete the record through m_УдалитьЗапись, which reloads the grid and restores the selection.
' The forestry code is saved to Параметры.cdLes_Tools before this form hides itself for a child
' form, so the same filter can be set again on reload; closing the form shows the main form and
' removes the table.
Imports System.Data.OleDb

Public Class frmTaxation
    Private modeForm_ As Integer

    Public Property modeForm() As Integer
        Get
            Return modeForm_
        End Get
        Set(ByVal value As Integer)
            modeForm_ = value
        End Set
    End Property

    Private bsCountry As BindingSource
    ''' <summary>
    ''' Replaced by a new BindingSource on every reload, which drops any earlier filter, so
    ''' m_Фильтры must run after each successful m_ДаннВТаблицу; before the first load it is
    ''' Nothing.
    ''' </summary>
    Private bsGrid As BindingSource
    Private inValidationRow As DataGridViewRow = Nothing
    Dim dataAdapter As New OleDbDataAdapter
    Dim dataAdapter_ As New OleDbDataAdapter
    Dim cmbuilder As New OleDbCommandBuilder
    Dim list_Columns_Fix As List(Of String)
    Dim strQueryMain As String = ""

    ''' <summary>
    ''' Hides the main form while this one is open; on any failure the form is disposed and the main
    ''' form shown again, and Finally restores the cursor either way.
    ''' </summary>
    Private Sub frmTaxation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Сюда код при инициализации формы 
        ' Строки Таксации
        frmГлавная.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Text = Параметры.appProject & Параметры.Version & " - Изученность лесов"

            'Переменная с запросом для заполнения грида
            If Not m_ДаннВТаблицу() Then
                ' Thrown into the Catch below, so a failed grid load closes this form instead of
                ' leaving it half built.
                Throw New MyException("Ошибки в данных! Попробуйте очистить бд и снова ввести информацию")
            End If

            If Параметры.codeLes <> "00" Then tlbtn_UnionAuk.Visible = False
            ' Объединение
            m_Functions.m_ОбновлениеСписковСубЛеснTool(cmb_Лесничество, "")

            ' The forestry list must be filled before the saved code is selected, since a code can
            ' be selected only once it is among the combo items.
            If Параметры.cdLes_Tools <> "" Then
                ' Дальше выбираем лесничество по коду
                cmb_Лесничество.ComboBox.SelectedValue = Параметры.cdLes_Tools
                ' Настраиваем фильтры
                m_Фильтры()
            End If
        Catch ex As Exception 'Ловим все исключения
            Me.Dispose()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Ошибка")
            Call frmГлавная.Show()
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Метод заполнения (очистки) таблицы данными
    ''' </summary>
    ''' <returns></returns>
    Public Function m_ДаннВТаблицу() As Boolean
        Try
            'sDataHeader  -  Список заголовков колонок
            ' КодСубъектаРФ;КодЛесничества;КодУчЛесничества;Наим. лесничества;НаимЛесничества;Номер лесного участка;Признак;ГодТакса;Дат доку лесо устр док
            Dim arrNotShowCol As New List(Of String)({"КодСубъектаРФ", "КодЛесничества", "КодУчЛесничества"})
            ' Headers are assigned to grid columns by position: the ten query fields in SELECT
            ' order, then the three button columns, which take the three empty strings. This list
            ' must therefore have one entry per grid column, or the header loop throws.
            Dim sDataHeader As New List(Of String)({"КодСубъектаРФ", "КодЛесничества", "КодУчЛесничества", "Наименование лесничества", "Наименование участкового лесничества", "Номер лесного участка", "Признак", "Год таксации", "Дата введения в действие лесоустроительной документации", "Площадь, га", "", "", ""})
            ' The inner joins drop any record with no matching entry in either dictionary, so such
            ' records never reach the grid.
            Dim strQueryMain As String = "SELECT D18_2.КодСубъектаРФ, D18_2.КодЛесничества, D18_2.КодУчЛесничества, Sl_L.НаименованиеЛесничества, " &
                        "Sl_UL.НаименованиеУчЛесничества, D18_2.ЛеснойУчасток, D18_2.ПризнакЛесногоУчастка, D18_2.ГодТаксации, " &
                        "D18_2.ДатаДокументации, D18_2.Площадь " &
                        "FROM (Данные_18ГЛР_2_ОбъектыЛУ AS D18_2 INNER JOIN " &
                        "Словарь_Лесничеств AS Sl_L ON (D18_2.КодЛесничества = Sl_L.КодЛесничества) AND (D18_2.КодСубъектаРФ " &
                        "= Sl_L.КодСубъектаРФ)) INNER JOIN Словарь_УчастковыхЛесничеств AS Sl_UL ON (D18_2.КодУчЛесничества " &
                        "= Sl_UL.КодУчЛесничества) AND (D18_2.КодЛесничества = Sl_UL.КодЛесничества) AND (D18_2.КодСубъектаРФ " &
                        "= Sl_UL.КодСубъектаРФ);"

            Using conn = New OleDbConnection(String.Format(Параметры.strConnBD, Параметры.strBD))
                Try

                    conn.Open()

                    ' Removing the old table first makes each reload start empty; otherwise Fill
                    ' would add the freshly read rows to those already there.
                    If Параметры.ds.Tables.Contains("Таксация") Then
                        Параметры.ds.Tables.Remove("Таксация")
                    End If

                    Using adapter = New OleDbDataAdapter(strQueryMain, conn)
                        adapter.Fill(Параметры.ds, "Таксация")
                    End Using

                    conn.Close()
                    With dtGrid
                        ' Clearing the columns first keeps the three button columns from being
                        ' added a second time on every reload. The current cell is left first: under
                        ' Mono, clearing the columns while a button cell is current throws.
                        dtGrid.CurrentCell = Nothing
                        dtGrid.Columns.Clear()

                        bsGrid = New BindingSource(Параметры.ds, "Таксация")
                        bdNavigator.BindingSource = bsGrid
                        .DataSource = bsGrid
                    End With

                Catch ex As Exception
                    ' The Using block still disposes the connection; the caller decides how to
                    ' report the failure.
                    Return False
                End Try
            End Using

            ' These column names are the query's field names, taken on when the grid generates its
            ' columns from the bound table.
            dtGrid.Columns("ЛеснойУчасток").Width = 150
            dtGrid.Columns("НаименованиеЛесничества").Width = 150
            dtGrid.Columns("НаименованиеУчЛесничества").Width = 150
            dtGrid.Columns("ГодТаксации").Width = 90
            dtGrid.Columns("ДатаДокументации").Width = 120

            ' Добавление столбцов для ввода площади
            Dim objBtnColumn As DataGridViewButtonColumn
            ' Each key is the button caption and each value the column name; CellContentClick
            ' dispatches on these names. The columns are appended after the data columns, matching
            ' the last three headers.
            For Each textAndName As KeyValuePair(Of String, String) In New Dictionary(Of String, String) From {{"Площадь", "btnAdd"},
                                                                                                            {"Изменить дату", "btnEdit"},
                                                                                                            {"X", "btnDelete"}}
                objBtnColumn = New DataGridViewButtonColumn With {
                    .Text = textAndName.Key,
                    .Name = textAndName.Value,
                    .HeaderText = "",
                    .UseColumnTextForButtonValue = True
                }

                dtGrid.Columns.Add(objBtnColumn)
                If objBtnColumn.Name = "btnDelete" Then objBtnColumn.Width = 30
            Next

            'Русифицируем заголовки в таблице, а не столбцах + делаем не видимыми столбцы с кодами 
            For ind As Integer = 0 To dtGrid.ColumnCount - 1
                If arrNotShowCol.Contains(dtGrid.Columns(ind).Name) Then dtGrid.Columns(ind).Visible = False
                dtGrid.Columns(ind).HeaderText = sDataHeader(ind)
            Next

            ' Setting the selection colour equal to the normal background makes selected cells
            ' look unselected.
            dtGrid.DefaultCellStyle.SelectionBackColor = dtGrid.DefaultCellStyle.BackColor
            tlbtn_UnionAuk.Visible = False
            dtGrid.PerformLayout() 'обновление 

            ' The forestry is reselected before the filter is built, because a fresh bsGrid starts
            ' unfiltered.
            If Параметры.cdLes_Tools <> "" Then cmb_Лесничество.ComboBox.SelectedValue = Параметры.cdLes_Tools
            ' Добавляем фильтр
            m_Фильтры()

            Return True

        Catch ex As Exception 'Ловим все исключения
            MsgBox("Ошибки в данных: " & ex.Message, MsgBoxStyle.Exclamation, "Ошибки в данных")
        End Try
        'При обнаружении ошибки - заполнения таблицы возвращаем false, чтобы обработать.
        Return False
    End Function

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        ' The saved forestry code is cleared only when closing through this button, so the next
        ' opening starts without a preselected forestry.
        Me.Close()
        Параметры.cdLes_Tools = ""
    End Sub

    Private Sub frmTaxation_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        GlobalVariables.frmAuk_ = Nothing 'Обнуляем переменную

        frmГлавная.Show()
        ' Drops the table from the shared DataSet so no rows are kept after the form is gone.
        If Параметры.ds.Tables.Contains("Таксация") Then
            Параметры.ds.Tables.Remove("Таксация")
        End If
    End Sub

    ''' <summary>
    ''' Opens the object form in "new" mode; this form is only hidden, keeping its grid and filter.
    ''' </summary>
    Private Sub ToolStripButton_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Add.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Параметры.nameSub = frmГлавная.cmbox_Субъект.Text
        Параметры.nameLes = cmbox_Лесничество.Text
        Dim frmNew As New frmОбъектЛУ()
        frmNew.modeЛУ = "new"

        frmNew.Show()
        Me.Hide()
    End Sub

    Private Sub dtGrid_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtGrid.Sorted
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
    End Sub

    ''' <summary>
    ''' Indx is the grid row whose delete button was clicked. The key values are read from that row,
    ''' not from the selection, which is checked only for being non-empty.
    ''' </summary>
    Private Sub m_УдалитьЗапись(ByVal Indx As Integer)
        Try
            Dim newRowsCount As Integer = 0
            If dtGrid.SelectedRows.Count = 0 Then
                MsgBox("Вы не выбрали строку для удаления!", MsgBoxStyle.Information, "Удаление")
            Else

                If MsgBox("Вы уверены, что хотите удалить этот объект?", MsgBoxStyle.YesNo, "Удаление записи") = vbNo Then
                    Return
                End If

                ' Keys are copied out before the reload below, because m_ДаннВТаблицу rebuilds the
                ' grid and its rows.
                Dim codeLes As String = dtGrid.Rows(Indx).Cells("КодЛесничества").Value.ToString
                Dim leshUc As String = dtGrid.Rows(Indx).Cells("ЛеснойУчасток").Value.ToString
                Dim codeUcLes As String = dtGrid.Rows(Indx).Cells("КодУчЛесничества").Value.ToString

                Параметры.cdLes_Tools = cmb_Лесничество.ComboBox.SelectedItem(1).ToString

                Using conn = New OleDbConnection(String.Format(Параметры.strConnBD, Параметры.strBD))
                    Try
                        conn.Open()
                        ' Для удаления нужен полный набор ключей, включая КодСубъектаРФ
                        Dim commDel As New OleDbCommand("DELETE FROM Данные_18ГЛР_2_ОбъектыЛУ WHERE " &
                                                           " КодСубъектаРФ=? AND КодЛесничества=? AND " &
                                                           "ЛеснойУчасток=? AND ПризнакЛесногоУчастка=? AND " &
                                                           "КодУчЛесничества=?;",
                                                      conn)
                        ' OleDb binds parameters by position, so they must be added in the order
                        ' of the ? marks. The subject code comes from Параметры.codeSub rather
                        ' than from the row, with Nothing sent as an empty string.
                        commDel.Parameters.AddWithValue("@КодСубъектаРФ", If(Параметры.codeSub, ""))
                        commDel.Parameters.AddWithValue("@КодЛесничества", codeLes)
                        commDel.Parameters.AddWithValue("@ЛеснойУчасток", leshUc)
                        commDel.Parameters.AddWithValue("@ПризнакЛесногоУчастка", dtGrid.Rows(Indx).Cells("ПризнакЛесногоУчастка").Value)
                        commDel.Parameters.AddWithValue("@КодУчЛесничества", codeUcLes)

                        ' The count of deleted rows is not checked, so a key that matches nothing
                        ' passes without a message.
                        commDel.ExecuteNonQuery()

                    Catch oleExc As Exception
                        'Оишибка выполнения запрос
                        MsgBox(oleExc.Message, MsgBoxStyle.Exclamation, "Ошибки")
                    End Try
                End Using
                ' The grid is reloaded whether or not the DELETE succeeded.
                If Not m_ДаннВТаблицу() Then Throw New MyException("Ошибки в данных! Попробуйте очистить бд и снова ввести информацию")
                ' Worked example: deleting row 2 of 5 leaves 4 rows; 2 + 1 < 4, so row 2, the
                ' former next row, is selected. Deleting row 4, the last, leaves 4 rows; 5 < 4
                ' fails, so row 3 is selected.
                newRowsCount = dtGrid.Rows.GetRowCount(DataGridViewElementStates.Visible)
                If newRowsCount <> 0 Then
                    If Indx + 1 < newRowsCount Then
                        dtGrid.Rows(Indx).Selected = True
                    Else : dtGrid.Rows(newRowsCount - 1).Selected = True
                    End If
                End If
                ' The forestry list is rebuilt after the delete, and the saved code and filter are
                ' then restored.
                m_Functions.m_ОбновлениеСписковСубЛеснTool(cmb_Лесничество, "")

                If Параметры.cdLes_Tools <> "" Then cmb_Лесничество.ComboBox.SelectedValue = Параметры.cdLes_Tools
                ' Добавляем фильтр
                m_Фильтры()

            End If

        Catch ex As Exception
            MsgBox("Ошибка при удалении: " & ex.Message, MsgBoxStyle.Exclamation, "Errors")
        End Try

    End Sub

    ''' <summary>
    ''' Answering No cancels the grid's own row removal started from the keyboard.
    ''' </summary>
    Private Sub dtGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dtGrid.UserDeletingRow
        If MsgBox("Вы уверены, что хотите удалить эти данные?", MsgBoxStyle.YesNo, "Удаление данных") = vbNo Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Only clicks on a data row in one of the listed columns act; header clicks and the new-row
    ''' placeholder are ignored.
    ''' </summary>
    Private Sub dtGrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtGrid.CellContentClick

        Try
            ' Переходим к вводу таксации по объекту ЛУ
            ' Если нового объекта - не переходим
            If e.RowIndex = -1 Then Return
            ' A click in the column named by Параметры.nameColumnCheck passes this test but
            ' matches no branch below, so it shows the error message.
            If Not dtGrid.Rows(e.RowIndex).IsNewRow And
                {"btnAdd", "btnEdit", "btnDelete", Параметры.nameColumnCheck}.Contains(dtGrid.Columns(e.ColumnIndex).Name) Then

                Параметры.cdLes_Tools = cmb_Лесничество.ComboBox.SelectedItem(1).ToString
                If dtGrid.Columns(e.ColumnIndex).Name = "btnEdit" Then
                    ' Редактирование данных по объекту ЛУ
                    Dim frmEdit As New frmОбъектЛУ()
                    frmEdit.modeЛУ = "edit"
                    frmEdit.cdUhLesn = dtGrid.Rows(e.RowIndex).Cells("КодУчЛесничества").Value
                    frmEdit.cdЛесничества = dtGrid.Rows(e.RowIndex).Cells("КодЛесничества").Value
                    frmEdit.LesUc = dtGrid.Rows(e.RowIndex).Cells("ЛеснойУчасток").Value
                    ' The year becomes "01/01/" followed by the year, the first of January, which
                    ' reads the same whichever day-month order the culture uses.
                    frmEdit.ДатаТаксации = CDate("01/01/" & dtGrid.Rows(e.RowIndex).Cells("ГодТаксации").Value)
                    frmEdit.ДатаДокументации = CDate(dtGrid.Rows(e.RowIndex).Cells("ДатаДокументации").Value)
                    ' Any failed conversion here, for example of an empty cell, lands in the Catch
                    ' below and shows the generic message.
                    frmEdit.PrUcLes = CBool(dtGrid.Rows(e.RowIndex).Cells("ПризнакЛесногоУчастка").Value)
                    frmEdit.parent_ = Me
                    frmEdit.Show()
                    Me.Hide()
                ElseIf dtGrid.Columns(e.ColumnIndex).Name = "btnAdd" Then
                    ' Добавление площади
                    Dim frmAdd As New frmВводТаксации()
                    frmAdd.cdLes_ = dtGrid.Rows(e.RowIndex).Cells("КодЛесничества").Value
                    frmAdd.cdUcLes_ = dtGrid.Rows(e.RowIndex).Cells("КодУчЛесничества").Value
                    frmAdd.LesUc_ = dtGrid.Rows(e.RowIndex).Cells("ЛеснойУчасток").Value

                    frmAdd.PrLesUc = CBool(dtGrid.Rows(e.RowIndex).Cells("ПризнакЛесногоУчастка").Value)
                    Параметры.cdLes_Tools = cmb_Лесничество.ComboBox.SelectedItem(1).ToString
                    frmAdd.Show()
                    Me.Hide()
                ElseIf dtGrid.Columns(e.ColumnIndex).Name = "btnDelete" Then
                    ' Удаление объекта ЛУ
                    m_УдалитьЗапись(e.RowIndex)
                Else
                    MsgBox("Ошибки в введенных объектах ЛУ, не могу перейти к вводу и редактированию площади", MsgBoxStyle.Exclamation, "Ошибки")
                    Return
                End If


            End If
        Catch ex As Exception
            ' Every exception from the branches above, including those raised while opening a
            ' child form, ends in this one message.
            MsgBox("Ошибки в введенных объектах ЛУ, не могу перейти к вводу и редактированию площадь", MsgBoxStyle.Exclamation, "Ошибки")
        End Try

    End Sub

    Private Sub cmb_Лесничество_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Лесничество.SelectedIndexChanged
        ' Добавляем фильтр
        m_Фильтры()
    End Sub

    ''' <summary>
    ''' Builds the filter from the second field of the selected combo item. A code of "05" gives
    ''' КодЛесничества='05'; a code of "00" or an empty list leaves the filter empty, so every row
    ''' shows.
    ''' </summary>
    Sub m_Фильтры(Optional ByVal mode As Integer = 0)
        Try
            Dim strFilter As String = ""

            If cmb_Лесничество.ComboBox.Items.Count > 0 Then
                If cmb_Лесничество.ComboBox.SelectedItem(1).ToString <> "00" Then
                    strFilter = "КодЛесничества='" & cmb_Лесничество.ComboBox.SelectedItem(1).ToString & "'"
                End If
            End If
            ' An empty string removes any filter from bsGrid.
            bsGrid.Filter = strFilter
        Catch ex As Exception
            MsgBox("Ошибка при настройке фильтров: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Ошибка")
        End Try
    End Sub
End Class
