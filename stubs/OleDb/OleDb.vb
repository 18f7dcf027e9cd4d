' Stand-in for System.Data.OleDb, which Mono does not implement: the Access database is a SQLite
' file here, opened through Mono.Data.Sqlite. It takes Access SQL as the callers write it: "?"
' parameters bind by position, whatever their names, and SELECT TOP n runs as LIMIT n. Own code.
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Friend ReadOnly Connection As SqliteConnection
    ''' <summary>Commands made on this connection: Mono.Data.Sqlite keeps the file open until they are disposed, where closing an OleDb connection releases it.</summary>
    Friend ReadOnly Commands As New List(Of SqliteCommand)

    Public Sub New(connectionString As String)
        Connection = New SqliteConnection("Data Source=" & DataSourcePath(connectionString) & ";FailIfMissing=True")
    End Sub

    Public Sub Open()
        Connection.Open()
    End Sub

    Public Sub Close()
        Commands.ForEach(Sub(command) command.Dispose())
        Connection.Close()
    End Sub

    ''' <summary>The connection string's Data Source, with |DataDirectory| the AppDomain's DataDirectory, else the application's folder.</summary>
    Private Shared Function DataSourcePath(connectionString As String) As String
        Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
        Dim path = CStr(builder("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
        If Not path.StartsWith("|DataDirectory|") Then Return path
        Dim dataDirectory = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
        Return IO.Path.Combine(dataDirectory, path.Substring("|DataDirectory|".Length).TrimStart(IO.Path.DirectorySeparatorChar))
    End Function
End Class

Public Class OleDbCommand
    Friend ReadOnly Command As SqliteCommand
    Public ReadOnly Property Parameters As OleDbParameterCollection

    Public Sub New(cmdText As String, connection As OleDbConnection)
        Command = New SqliteCommand(ToSqlite(cmdText), connection.Connection)
        connection.Commands.Add(Command)
        Parameters = New OleDbParameterCollection(Command)
    End Sub

    Private Shared Function ToSqlite(sql As String) As String
        Dim top = Text.RegularExpressions.Regex.Match(sql, "^\s*SELECT\s+TOP\s+(\d+)\s+(.*)$", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
        Return If(top.Success, "SELECT " & top.Groups(2).Value & " LIMIT " & top.Groups(1).Value, sql)
    End Function

    Public Function ExecuteScalar() As Object
        Return Command.ExecuteScalar()
    End Function

    Public Function ExecuteNonQuery() As Integer
        Return Command.ExecuteNonQuery()
    End Function

    Public Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
        Return New OleDbDataReader(Command.ExecuteReader(behavior))
    End Function
End Class

Public Class OleDbParameterCollection
    Private ReadOnly command As SqliteCommand

    Public Sub New(command As SqliteCommand)
        Me.command = command
    End Sub

    ''' <summary>Adds an unnamed parameter, so that it binds to the next "?".</summary>
    Public Sub AddWithValue(parameterName As String, value As Object)
        command.Parameters.Add(New SqliteParameter() With {.Value = value})
    End Sub
End Class

Public Class OleDbDataReader
    Private ReadOnly reader As SqliteDataReader

    Public Sub New(reader As SqliteDataReader)
        Me.reader = reader
    End Sub

    Public ReadOnly Property HasRows As Boolean
        Get
            Return reader.HasRows
        End Get
    End Property

    Default Public ReadOnly Property Item(ordinal As Integer) As Object
        Get
            Return reader(ordinal)
        End Get
    End Property

    Public Function Read() As Boolean
        Return reader.Read()
    End Function

    Public Sub Close()
        reader.Close()
    End Sub
End Class

Public Class OleDbDataAdapter
    Private ReadOnly selectCommand As OleDbCommand

    Public Sub New(selectCommand As OleDbCommand)
        Me.selectCommand = selectCommand
    End Sub

    Public Function Fill(dataTable As DataTable) As Integer
        Using adapter As New SqliteDataAdapter(selectCommand.Command)
            Return adapter.Fill(dataTable)
        End Using
    End Function
End Class
