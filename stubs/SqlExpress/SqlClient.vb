' Stand-in for SQL Server Express, for machines that have none: a small working replacement for
' the SqlClient members that PCFEA's ProductLog calls, handing the work to SQLite through
' Mono.Data.Sqlite. Each database is one SQLite file; the stand-in's own master file, under the
' user's local application data folder, records the name and file of each database.
Namespace Global.SqlClient

    Public Class SqlConnection
        Implements IDisposable

        Friend Inner As SqliteConnection

        Public Property ConnectionString As String

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ' "database=X" opens X's file, its name matched without regard to case.
        Public Sub Open()
            Dim name As String = Regex.Match(ConnectionString, "database\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim file As String = MasterFile()
            If Not name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                Using master As New SqliteConnection("Data Source=" & file)
                    master.Open()
                    Dim find As New SqliteCommand("SELECT path FROM databases WHERE name = @name COLLATE NOCASE;", master)
                    find.Parameters.AddWithValue("@name", name)
                    file = CStr(find.ExecuteScalar())
                End Using
                If file Is Nothing Then Throw New InvalidOperationException("Cannot open database """ & name & """ requested by the login.")
            End If
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private Shared Function MasterFile() As String
            Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SqlExpress")
            Directory.CreateDirectory(folder)
            Dim file As String = Path.Combine(folder, "master.db")
            Using master As New SqliteConnection("Data Source=" & file)
                master.Open()
                Call New SqliteCommand("CREATE TABLE IF NOT EXISTS databases(name TEXT PRIMARY KEY, path TEXT);", master).ExecuteNonQuery()
            End Using
            Return file
        End Function

    End Class

    Public Class SqlCommand

        Private ReadOnly Inner As SqliteCommand

        Public Property Connection As SqlConnection

        Public Sub New(ByVal sql As String, ByVal connection As SqlConnection)
            ' SQLite has no TOP n: it takes LIMIT n at the end.
            Dim top As Match = Regex.Match(sql, "^(\s*SELECT\s+)TOP\s+(\d+)\s+(.*?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If top.Success Then sql = top.Groups(1).Value & top.Groups(3).Value & " LIMIT " & top.Groups(2).Value & ";"
            Inner = New SqliteCommand(sql)
            Parameters = New SqlParameterCollection(Inner)
            Me.Connection = connection
        End Sub

        Public ReadOnly Parameters As SqlParameterCollection

        Public Function ExecuteNonQuery() As Integer
            ' CREATE DATABASE name ON PRIMARY (... FILENAME='path' ...) makes the file at that path
            ' and records it in the master file.
            Dim create As Match = Regex.Match(Inner.CommandText, "^\s*CREATE\s+DATABASE\s+(\w+).*FILENAME\s*=\s*'([^']*)'", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If create.Success Then
                Dim file As String = create.Groups(2).Value.Replace("\"c, Path.DirectorySeparatorChar)
                SqliteConnection.CreateFile(file)
                Dim record As New SqliteCommand("INSERT INTO databases(name, path) VALUES(@name, @path);", Connection.Inner)
                record.Parameters.AddWithValue("@name", create.Groups(1).Value)
                record.Parameters.AddWithValue("@path", file)
                record.ExecuteNonQuery()
                Return -1
            End If
            Inner.Connection = Connection.Inner
            Return Inner.ExecuteNonQuery()
        End Function

        ' Gives Nothing when there is no row.
        Public Function ExecuteScalar() As Object
            Inner.Connection = Connection.Inner
            Return Inner.ExecuteScalar()
        End Function

    End Class

    Public Class SqlParameterCollection

        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Command.Parameters.AddWithValue(parameterName, value)
        End Sub

    End Class

    ' ProductLog only declares readers.
    Public Class SqlDataReader
    End Class

End Namespace
