''' <summary>
''' Ввод площади объекта ЛУ
''' </summary>
Public Class frmВводТаксации
    ''' <summary>
    ''' Edits the area of one ЛУ object, identified by four key properties the caller sets before
    ''' showing, plus Параметры.codeSub. Load reads the current area and save writes the parsed
    ''' number, both through the shared strWhere condition. Closing, whether or not anything was
    ''' saved, reloads and shows GlobalVariables.frmTax_, so that form must already exist.
    ''' </summary>
    Public Property cdLes_ As String = ""
    Public Property cdUcLes_ As String = ""
    Public Property LesUc_ As String = ""
    Public Property PrLesUc As Boolean = False

    ' Условие на объект ЛУ; значения - Параметры.codeSub, cdLes_, cdUcLes_, LesUc_, PrLesUc
    Private Const strWhere As String = " WHERE КодСубъектаРФ=? AND КодЛесничества=? AND КодУчЛесничества=? AND ЛеснойУчасток=? AND ПризнакЛесногоУчастка=?;"

    Private Sub frmВводТаксации_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = Параметры.appProject & Параметры.Version & " - Площадь объекта ЛУ"
        lbl_Объект.Text = "Лесной участок № " & LesUc_ & " (лесничество " & cdLes_ & ", участковое лесничество " & cdUcLes_ & ")"
        Dim dt As DataTable = m_ВзятьТаблицу("SELECT Площадь FROM Данные_18ГЛР_2_ОбъектыЛУ" & strWhere, Параметры.codeSub, cdLes_, cdUcLes_, LesUc_, PrLesUc)
        ' When no row matches, or the area is DBNull, the text box stays empty.
        If dt.Rows.Count > 0 Then txt_Площадь.Text = dt.Rows(0)("Площадь").ToString
    End Sub

    ''' <summary>
    ''' Сохранить площадь; "" или текст ошибки
    ''' </summary>
    Public Function m_Сохранить() As String
        Dim area As Double
        ' Accepts a comma or a point: "3,75" is stored as 3.75.
        If Not m_Functions.m_ВзятьЧисло(txt_Площадь.Text, area) Then
            Return "Площадь должна быть числом!"
        End If
        Try
            ' Parameters are positional, so area must come first because its marker precedes the
            ' five in strWhere. If no row matches, nothing changes and "" is still returned.
            m_ВыполнитьЗапрос("UPDATE Данные_18ГЛР_2_ОбъектыЛУ SET Площадь=?" & strWhere, area, Параметры.codeSub, cdLes_, cdUcLes_, LesUc_, PrLesUc)
            Return ""
        Catch ex As Exception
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

    Private Sub frmВводТаксации_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Список изученности обновляется и показывается снова
        If Not GlobalVariables.frmTax_.m_ДаннВТаблицу() Then MsgBox("Ошибки в данных! Попробуйте очистить бд и снова ввести информацию", MsgBoxStyle.Exclamation, "Ошибка")
        GlobalVariables.frmTax_.Show()
    End Sub
End Class
