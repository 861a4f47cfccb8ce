''' <summary>
''' Площадь лесничеств в пределах настроек
''' </summary>
Public Class frmSqrLesn
    ' Лесничества с площадью, введенной текстом
    Private dtSqr As New DataTable

    ''' <summary>
    ''' Lets the user enter the area of each forestry within the settings. Load copies the rows of
    ''' m_ПлощадиЛесничеств into dtSqr with the area held as text and binds the grid, with the code
    ''' column hidden and names read-only. Save first checks every non-blank cell with m_ВзятьЧисло,
    ''' then replaces each forestry's stored area under the configured subject; a blank cell only
    ''' deletes it. Closing clears GlobalVariables.frmSqr_ and shows the main form again.
    ''' </summary>
    Private Sub frmSqrLesn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = Параметры.appProject & Параметры.Version & " - Площадь лесничества"
        dtSqr.Columns.Add("КодЛесничества", GetType(String))
        dtSqr.Columns.Add("НаименованиеЛесничества", GetType(String))
        dtSqr.Columns.Add("Площадь", GetType(String))
        For Each row As DataRow In m_Functions.m_ПлощадиЛесничеств().Rows
            ' A DBNull area becomes "", meaning "not entered". The String column lets invalid text
            ' stay in the grid until m_Сохранить reports it.
            dtSqr.Rows.Add(row("КодЛесничества"), row("НаименованиеЛесничества"), row("Площадь").ToString)
        Next
        dtGrid.DataSource = dtSqr
        dtGrid.Columns("КодЛесничества").Visible = False
        dtGrid.Columns("НаименованиеЛесничества").HeaderText = "Наименование лесничества"
        dtGrid.Columns("НаименованиеЛесничества").ReadOnly = True
        dtGrid.Columns("Площадь").HeaderText = "Площадь, га"
    End Sub

    ''' <summary>
    ''' Сохранить площади (пустая - не введена); "" или текст ошибки
    ''' </summary>
    Public Function m_Сохранить() As String
        Dim area As Double
        For Each row As DataRow In dtSqr.Rows
            ' This validation pass finishes before any write, so one bad cell leaves the database
            ' unchanged. "12,5" parses as 12.5; "abc" returns the message naming the forestry.
            If row("Площадь").ToString.Trim <> "" And Not m_Functions.m_ВзятьЧисло(row("Площадь").ToString, area) Then
                Return "Площадь лесничества «" & row("НаименованиеЛесничества").ToString & "» должна быть числом!"
            End If
        Next
        Try
            For Each row As DataRow In dtSqr.Rows
                ' Delete followed by an optional insert acts as a replace. A database error stops
                ' the loop and its message is returned, with earlier forestries already written.
                m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_1_ПлощадьЛесничеств WHERE КодСубъектаРФ=? AND КодЛесничества=?;", Параметры.codeSub, row("КодЛесничества"))
                If m_Functions.m_ВзятьЧисло(row("Площадь").ToString, area) Then
                    m_ВыполнитьЗапрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств (КодСубъектаРФ, КодЛесничества, Площадь) VALUES (?, ?, ?);", Параметры.codeSub, row("КодЛесничества"), area)
                End If
            Next
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub btn_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Save.Click
        ' Commits the cell still being edited into dtSqr; without this, the last typed value would
        ' not reach m_Сохранить.
        dtGrid.EndEdit()
        Dim strResult As String = m_Сохранить()
        If strResult <> "" Then
            MsgBox(strResult, MsgBoxStyle.Exclamation, "Ошибки")
        Else
            MsgBox("Площадь лесничеств сохранена.", MsgBoxStyle.Information, "Сохранение")
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub frmSqrLesn_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        GlobalVariables.frmSqr_ = Nothing
        frmГлавная.Show()
    End Sub
End Class
