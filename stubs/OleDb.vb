' Stand-in for System.Data.OleDb: Mono's only throws NotImplementedException, and the Access engine
' behind it can't be had here. Only the members the forms call, each handed on to SQLite through
' Mono.Data.Sqlite. As in OLE DB, parameters bind by position and their names are ignored.
Namespace System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly file As String
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteConnection

        ''' <summary>
        ''' Data Source names the database file, beside the program unless the path is full.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, CStr(settings("Data Source")))
            Inner = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
        End Sub

        ''' <summary>
        ''' A database file that does not exist yet is made from the schema of the same name, .sql.
        ''' </summary>
        Public Sub Open()
            Dim created As Boolean = Not IO.File.Exists(file)
            Inner.Open()
            If created Then
                Using schema As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(file, ".sql")), Inner)
                    schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Private ReadOnly sql As String
        Friend ReadOnly Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Me.sql = sql
            Me.Connection = connection
        End Sub

        Friend Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim command As New Mono.Data.Sqlite.SqliteCommand(sql, Connection.Inner)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
        End Sub

        ''' <summary>
        ''' Opens a closed connection and closes it again, as ADO.NET adapters do.
        ''' </summary>
        Public Function Fill(ByVal table As DataTable) As Integer
            Dim closed As Boolean = SelectCommand.Connection.Inner.State = ConnectionState.Closed
            If closed Then SelectCommand.Connection.Open()
            Try
                Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ToSqlite())
                    Return adapter.Fill(table)
                End Using
            Finally
                If closed Then SelectCommand.Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
