' Stands in for Microsoft SQL Server (wire protocol TDS 7.4 on loopback, SQL run on SQLite).
' Usage: dotnet SqlServer.dll <dbfile> <schema.sql> [address] [port]   (default 127.0.0.1 1433; port 0 takes a free one)
' A database file that does not exist is made from the schema script (T-SQL, batches split by lines holding only GO).
' Prints "listening on ADDRESS:PORT" once it takes connections, then serves each connection on its own thread.

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer <dbfile> <schema.sql> [address] [port]")
            Return 2
        End If
        Dim connection = New SqliteConnectionStringBuilder With {.DataSource = args(0)}.ToString()
        Using first As New Session(connection)
            If New FileInfo(args(0)).Length = 0 Then
                Try
                    first.Execute("PRAGMA journal_mode = WAL")
                    For Each batch In Regex.Split(File.ReadAllText(args(1)), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                        first.Run(batch, New Dictionary(Of String, Object), New List(Of Result))
                    Next
                Catch ex As ServerError
                    first.Dispose()
                    SqliteConnection.ClearAllPools()
                    File.Delete(args(0))
                    Console.Error.WriteLine("schema: " & ex.Message)
                    Return 1
                End Try
            End If
            first.LoadSchema()
        End Using
        Dim listener As New TcpListener(IPAddress.Parse(If(args.Length > 2, args(2), "127.0.0.1")), If(args.Length > 3, CInt(args(3)), 1433))
        listener.Start()
        Console.WriteLine("listening on " & listener.LocalEndpoint.ToString())
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(AddressOf New TdsConnection(client, New Session(connection)).Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function
End Module
