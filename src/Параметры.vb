''' <summary>
''' Общие параметры программы
''' </summary>
Module Параметры
    Public appProject As String = "Форма 18-ГЛР «Изученность лесов», версия "
    Public Version As String = "1.0"

    ' Входные настройки (таблица Настройки); codeLes = "00" - весь субъект
    Public codeSub As String = ""
    Public codeLes As String = ""
    Public codePeriod As String = ""
    Public codeYear As String = ""
    ' Наименования для дочерних форм
    Public nameSub As String = ""
    Public nameLes As String = ""
    ' Лесничество, выбранное в списке изученности, пока список скрыт
    Public cdLes_Tools As String = ""

    ' Строка подключения: String.Format(strConnBD, strBD)
    Public strConnBD As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source={0};"
    Public strBD As String = Application.StartupPath & "\БД\БД_18ГЛР.accdb"
    ' Общие таблицы (словари и данные)
    Public ds As New DataSet
    ' Имя столбца грида, который список изученности тоже принимает
    Public nameColumnCheck As String = ""

    Public tmp_Год As Integer = 0
    Public ratio1 As Double = 0
    Public ratio2 As Double = 0
    ' Временный файл данных, который пишет экспорт
    Public Const nameFileData As String = "Данные_18ГЛР.xml"
    Public fileEmptyData As String = Application.StartupPath & "\" & nameFileData

    ''' <summary>
    ''' Надпись об организации: текст из конструктора с номером версии вместо "XXX"
    ''' </summary>
    Public ReadOnly Property strНадписьОбОрганизации As String
        Get
            Return frmГлавная.lbl_InfoTech.Text.Replace("XXX", Version)
        End Get
    End Property
End Module
