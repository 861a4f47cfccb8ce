' Main window of the forest-survey form application. On load it reads stored settings and
' dictionaries, fills the subject, forestry, period and year lists, and enables the other forms
' only when all four codes are set. Save buttons either store the current selection or clear it,
' depending on their Tag, and then refresh the lists and availability. Other buttons run checks,
' build reports or the transfer archive, or open a child form. Child forms are opened after the
' combo texts are copied into the shared nameSub and nameLes, and then this window hides itself.
Imports ADODB
Imports System.Environment
Imports System.IO
Public Class frmГлавная



    Private Sub frmГлавная_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both failure paths end in a message box. Anything after the failing step, including the
        ' list filling and the coefficient lookup, is skipped, so the form stays open only partly
        ' set up.
        Try
            lblNameApp.Text = "Форма 18-ГЛР"
            lblCaptionApp.Text = "Изученность лесов"
            'Взять настройки
            If Not m_взятьВходНастройки() Then
                Throw New MyException("Не получается взять входные параметры из бд!")
            End If
            ' Словари
            If Not m_ВзятьСловари() Then
                Throw New MyException("Не удается взять словари из бд!")
            End If

            'комбобоксы субъекты
            m_обновитьСпискиСубЛесн(cmbox_Субъект, cmbox_Лесничество, 0, 4)

            'Подставить период
            m_ОбновитьСписокПериод(cmbox_ПериодR)
            'Подставить год
            m_ОбновитьСписокГод(cmbox_ГодR)
            'Доступна всех форм после выбора или нет
            m_ДоступнФормы(codeSub <> "" And codeLes <> "", codePeriod <> "" And codeYear <> "")
            'Название от выбранного значения
            m_кнопкаСохрВход(btn_SaveSettings, codeSub)
            m_кнопкаСохрВход(btn_SavePeriodR, codePeriod)
            m_кнопкаСохрВход(btn_SaveYear, codeYear)
            'Инормация о полячателе
            lbl_InfoTech.Text = strНадписьОбОрганизации
            Me.Text = appProject & Version & " - Главная"
            'Очистить таблицу
            m_ПочиститьОбновить("ЧистПустАукц")
            ' The current year is cached in tmp_Год here. The year save handler refreshes it
            ' again.
            tmp_Год = m_Год()

            m_ВзятьКоэффициенты()
        Catch ex As MyException
            MsgBox("Ошибка: " & ex.Message)
        Catch ex As Exception
            MsgBox("Ошибка: " & ex.Message)
        End Try
    End Sub

    Private Sub btn_SaveSettings_Click(sender As Object, e As EventArgs) Handles btn_SaveSettings.Click
        'Сохранить настройки
        If btn_SaveSettings.Tag = 1 Then
            ' Tag = 1 puts the button in clearing mode. If clearing the stored input fails, the
            ' handler stops before any data is wiped or the lists are refreshed.
            If Not m_ОчиститьВход(False) Then : Exit Sub : End If
            m_ОчиститьВсеДанные()
        Else
            ИзменитьВход(True, cmbox_Субъект.SelectedValue.ToString, cmbox_Лесничество.SelectedValue.ToString)
        End If
        'Проверить на пустые
        m_взятьВходНастройки()
        ' This runs after the settings are re-read, so the availability check sees the stored
        ' codes rather than the combo selection.
        m_ДоступнФормы(codeSub <> "" And codeLes <> "", codePeriod <> "" And codeYear <> "")
        'Обновить субъект и лесничество
        m_обновитьСпискиСубЛесн(cmbox_Субъект, cmbox_Лесничество, 0, 4)
        'Год и период
        m_ОбновитьСписокПериод(cmbox_ПериодR)
        m_ОбновитьСписокГод(cmbox_ГодR)
        'Оформление
        m_кнопкаСохрВход(btn_SaveSettings, codeSub)
        m_кнопкаСохрВход(btn_SavePeriodR, codePeriod)
        m_кнопкаСохрВход(btn_SaveYear, codeYear)

    End Sub

    Private Sub cmbox_Субъект_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbox_Субъект.SelectedIndexChanged
        'обновить субъект и лесничество
        m_обновитьСпискиСубЛесн(cmbox_Субъект, cmbox_Лесничество, 1, 4)
    End Sub

    Private Sub btn_Договоры_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Договоры.Click
        Cursor.Current = Cursors.WaitCursor
        ' The visible combo texts are stored in the shared name variables before the child form is
        ' created.
        nameSub = cmbox_Субъект.Text
        nameLes = cmbox_Лесничество.Text
        m_ПочиститьОбновить("")

        frmAuk_ = New frmАукционы
        frmAuk_.Show()
        ' The main form is hidden, not closed, so its state and the shared variables stay alive
        ' while the child form is shown.
        Me.Hide()          'Сделать невидимой
    End Sub

    Private Sub btn_ВыходныеДокументы_Click(sender As Object, e As EventArgs) Handles btn_ВыходныеДокументы.Click
        'Контроль
        Dim strResult As String = m_ЗаполнитьКонтроль(True)
        ' A control failure is shown and stops report output before any file is written.
        If strResult <> "" Then
            MsgBox(strResult, MsgBoxStyle.Exclamation, "Ошибки")
            Exit Sub
        End If
        'Выходные документы
        If codeLes = "00" Then
            L_Аналитика.L_Отчёт_лесн()
            L_Аналитика.L_Отчёт_суб()
        Else
            L_Аналитика.L_Отчёт_лесн()
            L_Аналитика.L_Отчёт_уч_лесн()
        End If
    End Sub

    Private Sub btn_Импорт_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Импорт.Click
        Dim frm As New frmИмпорт
        ' The import form is modal, so this window waits until the import form closes.
        frm.ShowDialog()

    End Sub

    Private Sub btn_Экспорт6ОИП_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btn_SavePeriodR_Click(sender As Object, e As EventArgs) Handles btn_SavePeriodR.Click
        ' IIf evaluates both arguments. SelectedValue.ToString is therefore called even in the
        ' clearing case, so a selection must exist. With Tag = 1 the stored period becomes the
        ' empty string.
        codePeriod = IIf(btn_SavePeriodR.Tag = 1, "", cmbox_ПериодR.SelectedValue.ToString)
        ИзменитьПериодИлиГод("Период", codePeriod)
        'Проверить на пустые
        m_взятьВходНастройки()
        m_кнопкаСохрВход(btn_SavePeriodR, codePeriod)
        m_ОбновитьСписокПериод(cmbox_ПериодR)
        m_ДоступнФормы(codeSub <> "" And codeLes <> "", codePeriod <> "" And codeYear <> "")
    End Sub

    Private Sub btn_SaveYear_Click(sender As Object, e As EventArgs) Handles btn_SaveYear.Click
        codeYear = IIf(btn_SaveYear.Tag = 1, "", cmbox_ГодR.SelectedValue.ToString)
        ИзменитьПериодИлиГод("Год", codeYear)
        'Проверить на пустые
        m_взятьВходНастройки()
        m_кнопкаСохрВход(btn_SaveYear, codeYear)
        m_ОбновитьСписокГод(cmbox_ГодR)
        m_ДоступнФормы(codeSub <> "" And codeLes <> "", codePeriod <> "" And codeYear <> "")
        'Текущий год
        tmp_Год = m_Год()
        ' The Tag is compared with the string "1" here but with the number 1 elsewhere. When it is
        ' not "1", both coefficients are reset to zero. Otherwise they are reloaded from storage.
        If btn_SaveYear.Tag <> "1" Then
            ratio1 = 0
            ratio2 = 0
        Else
            'Взять стоимость коэффициентов
            m_ВзятьКоэффициенты()
        End If
    End Sub
    Private Sub btn_Экспорт_Click(sender As Object, e As EventArgs) Handles btn_Экспорт.Click
        ' Zero-area rows are removed first, so the emptiness check and the archive see data
        ' without them.
        m_УдалитьНулеваяПлощадь()
        ' The output folder under the program directory is created on demand, so the archive step
        ' always has a target folder.
        If Not Directory.Exists(Application.StartupPath & "\АрхивыДляПересылки") Then Directory.CreateDirectory(Application.StartupPath & "\АрхивыДляПересылки")
        'Проверка на пустую базу данных
        If m_ПроверкаНаДанные() Then
            СоздатьПересФайл(cmbox_Субъект.Text, cmbox_Лесничество.Text, cmbox_ПериодR.Text)
            'Удаляем файл с пустыми базами данных
            If File.Exists(fileEmptyData) Then File.Delete(fileEmptyData)
            'Открываем проводник
            Process.Start(Application.StartupPath & "\АрхивыДляПересылки")
        Else
            MsgBox("Нет данных для получения транспорного файла!", MsgBoxStyle.Information, "Нет данных")
        End If
    End Sub

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub btn_OpenFolder_Click(sender As Object, e As EventArgs) Handles btn_OpenFolderImport.Click, btn_OpenFolderExport.Click
        ' The import and export folder buttons share this handler. The folder is chosen by the
        ' clicked button's Tag, and a non-empty result is an error text.
        Dim strResult As String = m_OpenFolder(sender.Tag)
        If strResult <> "" Then MsgBox(strResult, MsgBoxStyle.Exclamation, "Ошибки")
    End Sub

    Private Sub frmГлавная_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub btn_Контроль_Click(sender As Object, e As EventArgs) Handles btn_Контроль.Click
        Try
            Dim message = m_ЗаполнитьКонтроль(True)
            If message <> "" Then
                Throw New MyException(message)
            End If
        Catch ex As Exception
            ' ex.ToString is shown rather than the message, so the dialog includes the exception
            ' type and stack trace along with the control errors.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Ошибки")
        End Try
    End Sub

    Private Sub btn_OpenFolderDocuments_Click(sender As Object, e As EventArgs) Handles btn_OpenFolderDocuments.Click
        Dim strResult As String = m_OpenFolder(sender.Tag)
        If strResult <> "" Then MsgBox(strResult, MsgBoxStyle.Exclamation, "Ошибки")
    End Sub

    Private Sub btn_SqrLesn_Click(sender As Object, e As EventArgs) Handles btn_SqrLesn.Click
        Cursor.Current = Cursors.WaitCursor
        nameSub = cmbox_Субъект.Text
        nameLes = cmbox_Лесничество.Text
        ' The same hand-off as the contracts button, but no table refresh is done before the area
        ' form opens.
        frmSqr_ = New frmSqrLesn
        frmSqr_.Show()
        Me.Hide()          'Сделать невидимой
    End Sub

    Private Sub btn_Tacs_Click(sender As Object, e As EventArgs) Handles btn_Tacs.Click
        Cursor.Current = Cursors.WaitCursor
        nameSub = cmbox_Субъект.Text
        nameLes = cmbox_Лесничество.Text
        ' The taxation form opens with the same hand-off of subject and forestry names, and then
        ' the main window is hidden.
        frmTax_ = New frmTaxation
        frmTax_.Show()
        Me.Hide()          'Сделать невидимой
    End Sub

End Class
