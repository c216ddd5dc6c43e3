' Stand-in for Microsoft SQL Server: listens on 127.0.0.1 and serves each client in its own thread.
' Arguments: --port N (default 1433), --db FILE (SQLite file), --schema FILE (T-SQL script that
' creates a missing database; batches separated by GO lines).
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading

Module Program

    Function Main(args As String()) As Integer
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Dim port = 1433
        Dim db = "ContactNet.db"
        Dim schema As String = Nothing
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--db" : db = args(i + 1)
                Case "--schema" : schema = args(i + 1)
            End Select
        Next
        Database.FilePath = Path.GetFullPath(db)
        If Not File.Exists(Database.FilePath) Then
            Try
                CreateDatabase(schema)
            Catch ex As Exception
                Console.Error.WriteLine("cannot create " & Database.FilePath & ": " & ex.Message)
                Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
                For Each f In {"", "-wal", "-shm"}
                    File.Delete(Database.FilePath & f)
                Next
                Return 1
            End Try
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim s As New Session(client)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    ' A new database runs the schema script: GO-separated batches of T-SQL statements.
    Private Sub CreateDatabase(schema As String)
        Using c = Database.Open(), cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA journal_mode = WAL"
            cmd.ExecuteNonQuery()
            If schema Is Nothing Then Return
            ' The whole script is one SQLite transaction, so an error in any batch undoes earlier
            ' batches too, where SQL Server keeps the statements already run.
            cmd.CommandText = "BEGIN"
            cmd.ExecuteNonQuery()
            For Each batch In Regex.Split(File.ReadAllText(schema), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                For Each toks In SqlText.Split(batch)
                    Dim st = SqlText.Translate(toks)
                    ' SET, USE and PRINT statements in the schema script are skipped, where SQL
                    ' Server would run them.
                    If {"SET", "USE", "PRINT", "GO"}.Contains(st.Verb) Then Continue For
                    cmd.CommandText = st.Sql
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As Microsoft.Data.Sqlite.SqliteException
                        Throw New Exception(ex.Message & " in: " & st.Sql, ex)
                    End Try
                Next
            Next
            cmd.CommandText = "COMMIT"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
