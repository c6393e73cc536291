' Stand-in for SQL Server: listens on 127.0.0.1 and answers Mono's System.Data.SqlClient over TDS 7.4,
' running each statement in the login's catalog, one SQLite database per catalog (Mono.Data.Sqlite).
'   mono SqlServerStandIn.exe [--port N] [--data DIR] [--schema DIR] [file.sql ...]
' --data: folder of the databases, <catalog lower-cased>.db (default ./data). --schema: folder of T-SQL
' scripts <catalog>.sql; a catalog with a script and no database yet is created from it at start.
' Further .sql files are run at start (a line USE <catalog> switches catalog).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

Module Program
    Function Main(args As String()) As Integer
        Dim port = 1433
        Dim dataDir = "data"
        Dim schemaDir As String = Nothing
        Dim scripts As New List(Of String)
        Dim i = 0
        While i < args.Length
            Select Case args(i)
                Case "--port"
                    i += 1
                    port = CInt(args(i))
                Case "--data"
                    i += 1
                    dataDir = args(i)
                Case "--schema"
                    i += 1
                    schemaDir = args(i)
                Case Else
                    scripts.Add(args(i))
            End Select
            i += 1
        End While

        SqliteFunction.RegisterFunction(GetType(SqlServerCollation))
        SqliteFunction.RegisterFunction(GetType(TsqlDateFunction))
        SqliteFunction.RegisterFunction(GetType(DateNameFunction))
        SqliteFunction.RegisterFunction(GetType(DateAddFunction))

        Dim store As New CatalogStore(dataDir, schemaDir)
        store.CreateMissingDatabases()
        For Each f In scripts
            store.RunScriptFile(f)
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client, store)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
