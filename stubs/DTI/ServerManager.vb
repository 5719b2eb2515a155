' Stands in for the maker's DTI.Database.SQL.ServerManager: finds SQL Servers through the SQL Server
' Resolution Protocol (UDP 1434) and lists a server's databases from its catalog over SqlClient.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Namespace DTI.Database.SQL

    Public Class ServerManager

        Private Const BrowserPort As Integer = 1434
        Private _connectionString As String = ""

        ''' <summary>
        ''' Asks the SQL Server Browser of this machine (and, unless localOnly, of the local network by
        ''' broadcast) for its instances and returns each as a Data Source name ("host,port" for TCP).
        ''' </summary>
        Public Function GetServerList(ByVal localOnly As Boolean) As List(Of String)
            Dim servers As New List(Of String)
            Using udp As New UdpClient()
                udp.EnableBroadcast = True
                udp.Client.ReceiveTimeout = 1500
                ' CLNT_BCAST_EX (0x02) to the network, CLNT_UCAST_EX (0x03) to this machine.
                udp.Send(New Byte() {3}, 1, New IPEndPoint(IPAddress.Loopback, BrowserPort))
                If Not localOnly Then
                    udp.Send(New Byte() {2}, 1, New IPEndPoint(IPAddress.Broadcast, BrowserPort))
                End If
                Dim remote As New IPEndPoint(IPAddress.Any, 0)
                Try
                    Do
                        Dim answer As Byte() = udp.Receive(remote)
                        ' SVR_RESP: 0x05, USHORT length, then "key;value;...;;" per instance.
                        If answer.Length > 3 AndAlso answer(0) = 5 Then
                            For Each instance As String In Encoding.ASCII.GetString(answer, 3, answer.Length - 3).Split(New String() {";;"}, StringSplitOptions.RemoveEmptyEntries)
                                Dim name As String = ParseInstance(instance)
                                If name <> "" AndAlso Not servers.Contains(name) Then servers.Add(name)
                            Next
                        End If
                    Loop
                Catch ex As SocketException
                    ' Receive timed out: no more answers.
                End Try
            End Using
            Return servers
        End Function

        Private Shared Function ParseInstance(ByVal instance As String) As String
            Dim parts As String() = instance.Split(";"c)
            Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To parts.Length - 2 Step 2
                values(parts(i)) = parts(i + 1)
            Next
            If Not values.ContainsKey("ServerName") Then Return ""
            If values.ContainsKey("tcp") Then Return values("ServerName") & "," & values("tcp")
            If values.ContainsKey("InstanceName") AndAlso values("InstanceName") <> "MSSQLSERVER" Then
                Return values("ServerName") & "\" & values("InstanceName")
            End If
            Return values("ServerName")
        End Function

        ''' <summary>
        ''' Points the manager at a server, with Windows authentication or with the given login.
        ''' </summary>
        Public Sub ResetConnection(ByVal integratedSecurity As Boolean, ByVal userName As String, ByVal password As String, ByVal serverName As String)
            Dim csb As New SqlConnectionStringBuilder()
            csb.DataSource = serverName
            csb.InitialCatalog = "master"
            csb.IntegratedSecurity = integratedSecurity
            If Not integratedSecurity Then
                csb.UserID = userName
                csb.Password = password
            End If
            _connectionString = csb.ConnectionString
        End Sub

        ''' <summary>
        ''' The databases of the server that the login can open, read from the server's catalog.
        ''' </summary>
        Public Function GetDatabaseListByLogin() As List(Of String)
            Dim databases As New List(Of String)
            Using cn As New SqlConnection(_connectionString)
                cn.Open()
                Using cmd As New SqlCommand("SELECT name FROM sys.databases WHERE HAS_DBACCESS(name) = 1 ORDER BY name", cn)
                    Using rdr As SqlDataReader = cmd.ExecuteReader()
                        While rdr.Read()
                            databases.Add(rdr.GetString(0))
                        End While
                    End Using
                End Using
            End Using
            Return databases
        End Function

    End Class

End Namespace
