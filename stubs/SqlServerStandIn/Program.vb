' Stand-in for SQL Server, for development and tests only. PelleTec and PelleTecConfig reach it
' through System.Data.SqlClient as they would a real server; each database it serves is a SQLite
' file, made from a schema file (SQL Server column types) when it is missing.
'   SqlServerStandIn [--port 1433] --data <folder> --user <login> --password <password>
'                    --database <name>=<schema.sql> [--database ...]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Public LoginName As String = "sa"
    Public LoginPassword As String = ""
    ' Database name (case-insensitive, as in SQL Server) -> SQLite connection string.
    Public ReadOnly Databases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Function Main(args As String()) As Integer
        Dim port As Integer = 1433
        Dim dataFolder As String = "."
        Dim schemas As New List(Of String())
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : dataFolder = args(i + 1)
                Case "--user" : LoginName = args(i + 1)
                Case "--password" : LoginPassword = args(i + 1)
                Case "--database" : schemas.Add(args(i + 1).Split("="c, 2))
                Case Else
                    Console.Error.WriteLine("Unknown option " & args(i))
                    Return 2
            End Select
        Next
        Directory.CreateDirectory(dataFolder)
        For Each schema In schemas
            Dim file As String = Path.Combine(dataFolder, schema(0) & ".sqlite")
            Dim connectionString As String = "Data Source=" & file
            If Not IO.File.Exists(file) Then CreateDatabase(connectionString, schema(1))
            Databases(schema(0)) = connectionString
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServerStandIn listening on 127.0.0.1:" & port & " (databases: " & String.Join(", ", Databases.Keys) & ")")
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient())
            Dim thread As New Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Function

    ' Runs the schema, then gives every timestamp (rowversion) column a new 8-byte value on each
    ' insert and update of its row, as SQL Server does.
    Private Sub CreateDatabase(connectionString As String, schemaFile As String)
        Using conn As New SqliteConnection(connectionString)
            conn.Open()
            Dim cmd As SqliteCommand = conn.CreateCommand()
            cmd.CommandText = IO.File.ReadAllText(schemaFile)
            cmd.ExecuteNonQuery()
            Dim timestamps As New List(Of String)
            cmd.CommandText = "SELECT m.name, c.name FROM sqlite_master m, pragma_table_info(m.name) c " &
                              "WHERE m.type = 'table' AND lower(c.type) = 'timestamp'"
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim table As String = reader.GetString(0), column As String = reader.GetString(1)
                    Dim renew As String = $" ON [{table}] BEGIN UPDATE [{table}] SET [{column}] = randomblob(8) WHERE rowid = NEW.rowid; END;"
                    timestamps.Add($"CREATE TRIGGER [{table}_{column}_insert] AFTER INSERT{renew}" &
                                   $"CREATE TRIGGER [{table}_{column}_update] AFTER UPDATE{renew}" &
                                   $"UPDATE [{table}] SET [{column}] = randomblob(8);")
                End While
            End Using
            For Each sql In timestamps
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

End Module
