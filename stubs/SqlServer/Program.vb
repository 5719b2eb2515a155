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
        Dim browser As New Thread(Sub() Browse(CInt(args(0)))) With {.IsBackground = True}
        browser.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", data in " & SqlSession.DataFolder)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client)
            Dim th As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>Answers SQL Server Browser requests (CLNT_BCAST_EX 2, CLNT_UCAST_EX 3) on UDP 1434 with this instance; skipped where 1434 is taken.</summary>
    Private Sub Browse(port As Integer)
        Dim udp As New UdpClient(AddressFamily.InterNetwork)
        Try
            udp.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, False)
            udp.Client.Bind(New IPEndPoint(IPAddress.Loopback, 1434))
        Catch ex As SocketException
            udp.Close()
            Return
        End Try
        Dim text = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;MSSQLSERVER;IsClustered;No;Version;10.0.1600.0;tcp;" & port & ";;")
        ' SVR_RESP: 0x05, USHORT length, the text
        Dim reply(text.Length + 2) As Byte
        reply(0) = 5 : reply(1) = CByte(text.Length And &HFF) : reply(2) = CByte(text.Length >> 8)
        text.CopyTo(reply, 3)
        Do
            Try
                Dim remote As New IPEndPoint(IPAddress.Any, 0)
                Dim req = udp.Receive(remote)
                If req.Length > 0 AndAlso (req(0) = 2 OrElse req(0) = 3) Then udp.Send(reply, reply.Length, remote)
            Catch ex As SocketException
            End Try
        Loop
    End Sub
End Module
