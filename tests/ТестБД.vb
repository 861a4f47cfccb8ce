<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Чистая база данных для каждого теста и чтение ее напрямую
''' </summary>
Module ТестБД

    Public Sub НоваяБД()
        ' Each call gets a unique temp folder holding only the .sql script, so the OleDbConnection
        ' of this program builds the .accdb from it on first open.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "18GLR_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "БД", "БД_18ГЛР.sql"), Path.Combine(folder, "БД_18ГЛР.sql"))
        Параметры.strBD = Path.Combine(folder, "БД_18ГЛР.accdb")
        Параметры.ds = New DataSet
        Параметры.cdLes_Tools = ""
        ' The main form is dropped so that the next access builds one that reads the new database.
        My.MyProject.Forms.frmГлавная = Nothing
        ' Settings and dictionaries are reloaded into the new DataSet, as at program start.
        m_взятьВходНастройки()
        m_ВзятьСловари()
    End Sub

    ''' <summary>Задать настройки и загрузить их, как при запуске программы</summary>
    Public Sub Настройки(codeSub As String, codeLes As String, Optional period As String = "1", Optional year As String = "2025")
        Запрос("UPDATE Настройки SET КодСубъектаРФ=?, КодЛесничества=?, Период=?, Год=?", codeSub, codeLes, period, year)
        ' The UPDATE has no WHERE, so every row of Настройки gets these values, which are then
        ' loaded as at startup.
        m_взятьВходНастройки()
    End Sub

    Public Function Запрос(sql As String, ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using conn As New SqliteConnection("Data Source=" & Параметры.strBD)
            conn.Open()
            Using comm As New SqliteCommand(sql, conn)
                For Each value In values
                    ' Parameters are added without names, so they bind to the ? markers by
                    ' position, the same way the program's AddWithValue does.
                    comm.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                Using reader = comm.ExecuteReader()
                    ' Load also returns an empty table for INSERT, UPDATE and DELETE, so one
                    ' helper serves both reads and writes.
                    dt.Load(reader)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Выполнить действие, нажимая в его окнах сообщений "Yes" или "OK"; возвращает тексты сообщений</summary>
    Public Function Ответить(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' Окно сообщения модально: таймер тикает внутри его цикла
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Message boxes are found by type name, their text is read from
                                   ' the private msgbox_text field, and "Yes" or "OK" is clicked;
                                   ' First throws if neither button is present.
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList
                                       texts.Add(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                       box.Controls.OfType(Of Button).First(Function(b) {"Yes", "OK"}.Contains(b.Text)).PerformClick()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' The timer is disposed even when action throws, so it cannot click in boxes opened by
            ' later tests.
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Column order is subject, forestry, district forestry, plot, flag 0, year 2020, documentation
    ''' date 2021-03-01 and area last; area may be Nothing for a null area.
    ''' </summary>
    Public Sub Объект(cdLes As String, cdUcLes As String, lesUc As String, area As Object, Optional codeSub As String = "29")
        Запрос("INSERT INTO Данные_18ГЛР_2_ОбъектыЛУ VALUES (?, ?, ?, ?, 0, 2020, '2021-03-01 00:00:00', ?)", codeSub, cdLes, cdUcLes, lesUc, area)
    End Sub
End Module
