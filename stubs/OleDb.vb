' Заглушка System.Data.OleDb: в Mono нет OLE DB (поставщика Microsoft Access). Эти классы с теми же
' полными именами компилируются в программу и передают работу SQLite через Mono.Data.Sqlite.
' Файл базы данных из строки подключения (Data Source=...) создается при первом открытии из
' SQL-скрипта с тем же именем и расширением .sql, лежащего рядом с ним.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Inner As SqliteConnection
        Private ReadOnly fileBD As String

        Public Sub New(connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim.Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    ' Native SQLite does not see MONO_IOMAP: Windows separators are turned here.
                    fileBD = pair(1).Trim.Replace("\", "/")
                End If
            Next
            Inner = New SqliteConnection("Data Source=" & fileBD)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Dim isNew As Boolean = Not IO.File.Exists(fileBD)
            Inner.Open()
            If isNew Then
                Using comm As New SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(fileBD, ".sql")), Inner)
                    comm.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly comm As SqliteCommand

        Friend Sub New(comm As SqliteCommand)
            Me.comm = comm
        End Sub

        ' OLE DB binds ? markers by position; SQLite does so only for parameters with no name.
        Public Function AddWithValue(parameterName As String, value As Object) As SqliteParameter
            Dim param As New SqliteParameter With {.Value = If(value, DBNull.Value)}
            comm.Parameters.Add(param)
            Return param
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Friend ReadOnly Inner As SqliteCommand
        Friend ReadOnly Connection As OleDbConnection

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.Connection = connection
            Inner = New SqliteCommand(commandText, connection.Inner)
            Parameters = New OleDbParameterCollection(Inner)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly conn As OleDbConnection
        Private ReadOnly Inner As SqliteDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            conn = selectCommand.Connection
            Inner = New SqliteDataAdapter(selectCommand.Inner)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            If conn.State <> ConnectionState.Open Then conn.Open()
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If conn.State <> ConnectionState.Open Then conn.Open()
            Return Inner.Fill(dataTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If Inner IsNot Nothing Then Inner.Dispose()
        End Sub
    End Class

    ' Объявлен в списке изученности, но ни одна команда через него не строится.
    Public Class OleDbCommandBuilder
    End Class
End Namespace
