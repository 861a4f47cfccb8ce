''' <summary>
''' Импорт транспортных файлов из папки "Загрузка"
''' </summary>
Public Class frmИмпорт
    ''' <summary>
    ''' Imports zip transport files from the "Загрузка" folder beside the executable. Load lists the
    ''' *.zip names in sorted order. m_Загрузить opens each checked archive and reads the entry
    ''' named Параметры.nameFileData as XML with its schema. For each subject/forestry pair in the
    ''' file, it deletes that forestry's rows in both data tables, then inserts the file's rows. The
    ''' click handler shows the object count and closes; an exception stops the run, leaving files
    ''' already processed written.
    ''' </summary>
    Private ReadOnly folder As String = Application.StartupPath & "\Загрузка"

    Private Sub frmИмпорт_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = Параметры.appProject & Параметры.Version & " - Импорт"
        If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
        For Each fileZip In Directory.GetFiles(folder, "*.zip").OrderBy(Function(f) f)
            lst_Файлы.Items.Add(Path.GetFileName(fileZip))
        Next
    End Sub

    ''' <summary>
    ''' Загрузить отмеченные файлы: по каждому лесничеству файла его строки в обеих таблицах
    ''' заменяются строками файла. Возвращает количество загруженных объектов ЛУ.
    ''' </summary>
    Public Function m_Загрузить() As Integer
        Dim count As Integer = 0
        For Each nameFile As String In lst_Файлы.CheckedItems
            Dim dsImport As New DataSet
            Using zip = ZipFile.OpenRead(folder & "\" & nameFile)
                Using stream = zip.GetEntry(Параметры.nameFileData).Open()
                    dsImport.ReadXml(stream, XmlReadMode.ReadSchema)
                End Using
            End Using
            Dim dtSqr As DataTable = dsImport.Tables("Данные_18ГЛР_1_ПлощадьЛесничеств")
            Dim dtObj As DataTable = dsImport.Tables("Данные_18ГЛР_2_ОбъектыЛУ")
            ' Pairs come from both tables, and Distinct compares the Key fields by value. If a
            ' file has an area for forestry 01 and objects in 01 and 02, then 01 and 02 are each
            ' cleared once, including a forestry present in only one table.
            For Each les In dtSqr.Rows.Cast(Of DataRow).Concat(dtObj.Rows.Cast(Of DataRow)).
                            Select(Function(r) New With {Key .codeSub = r("КодСубъектаРФ").ToString, Key .codeLes = r("КодЛесничества").ToString}).Distinct
                m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_1_ПлощадьЛесничеств WHERE КодСубъектаРФ=? AND КодЛесничества=?;", les.codeSub, les.codeLes)
                m_ВыполнитьЗапрос("DELETE FROM Данные_18ГЛР_2_ОбъектыЛУ WHERE КодСубъектаРФ=? AND КодЛесничества=?;", les.codeSub, les.codeLes)
            Next
            For Each row As DataRow In dtSqr.Rows
                ' ItemArray is passed in column order, so the file's columns must follow the order
                ' of the insert list.
                m_ВыполнитьЗапрос("INSERT INTO Данные_18ГЛР_1_ПлощадьЛесничеств (КодСубъектаРФ, КодЛесничества, Площадь) VALUES (?, ?, ?);", row.ItemArray)
            Next
            For Each row As DataRow In dtObj.Rows
                m_ВыполнитьЗапрос("INSERT INTO Данные_18ГЛР_2_ОбъектыЛУ (КодСубъектаРФ, КодЛесничества, КодУчЛесничества, ЛеснойУчасток, " &
                                  "ПризнакЛесногоУчастка, ГодТаксации, ДатаДокументации, Площадь) VALUES (?, ?, ?, ?, ?, ?, ?, ?);", row.ItemArray)
            Next
            ' Only object rows are counted; area rows are not part of the reported total.
            count += dtObj.Rows.Count
        Next
        Return count
    End Function

    Private Sub btn_Импорт_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Импорт.Click
        If lst_Файлы.CheckedItems.Count = 0 Then
            MsgBox("Отметьте файлы для загрузки!", MsgBoxStyle.Information, "Импорт")
            Return
        End If
        Try
            MsgBox("Загружено объектов ЛУ: " & m_Загрузить(), MsgBoxStyle.Information, "Импорт")
            Me.Close()
        Catch ex As Exception
            MsgBox("Ошибка при загрузке: " & ex.Message, MsgBoxStyle.Exclamation, "Ошибки")
        End Try
    End Sub
End Class
