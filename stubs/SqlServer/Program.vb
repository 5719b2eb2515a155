' Stands in for SQL Server: a TDS server on 127.0.0.1 that keeps each database in a SQLite file.

Module Program
    ''' <summary>SqlServer.exe port dataFolder: serves each client on its own thread until stopped.</summary>
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe <port> <data folder>")
            Return 1
        End If
        SqlSession.DataFolder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(SqlSession.DataFolder)
        SqliteFunction.RegisterFunction(GetType(TsqlFunction))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", data in " & SqlSession.DataFolder)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client)
            Dim th As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function
End Module
