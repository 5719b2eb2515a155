' Test helper: a fresh practice database on the SQL stand-in, built from empty by the migration runner.
' Link it with <Compile Include="..\Shared\TestDatabase.vb" /> and ProjectReference stubs\SqlServer, stubs\Migrator and
' OTScripts (default ReferenceOutputAssembly), so SqlServer.exe, Migrator.exe and OTScripts.dll land in the test's bin; mono must be on PATH.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts "mono SqlServer.exe port folder" on a free local port with a fresh data folder holding the
''' database at the latest version, and stops the server on Dispose. The first instance of a test run
''' builds that database with the migration runner; later ones start from a copy of its files.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Private Shared ReadOnly _templateLock As New Object
    Private Shared _templateFolder As String

    Private _process As Process
    Private ReadOnly _folder As String
    Private ReadOnly _isTemplate As Boolean
    Private ReadOnly _log As New Text.StringBuilder

    Public ReadOnly Property Port As Integer
    Public ReadOnly Property Server As String
    Public ReadOnly Property Database As String = "Practice"
    Public ReadOnly Property ConnectionString As String

    Public Sub New()
        SyncLock _templateLock
            If _templateFolder Is Nothing Then
                Dim strTemplate As String = NewFolder()
                Using db As New TestDatabase(strTemplate)
                    db.Migrate(Nothing)
                End Using
                _templateFolder = strTemplate
                AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() DeleteFolder(strTemplate)
            End If
        End SyncLock
        _folder = NewFolder()
        For Each strFile As String In Directory.GetFiles(_templateFolder)
            File.Copy(strFile, Path.Combine(_folder, Path.GetFileName(strFile)))
        Next
        Port = StartServer()
        Server = "localhost," & Port
        ConnectionString = "Data Source=" & Server & ";Initial Catalog=" & Database & ";User ID=x;Password=y;MultipleActiveResultSets=True"
    End Sub

    Private Sub New(ByVal folder As String)
        _folder = folder
        _isTemplate = True
        Port = StartServer()
        Server = "localhost," & Port
        ConnectionString = "Data Source=" & Server & ";Initial Catalog=" & Database & ";User ID=x;Password=y;MultipleActiveResultSets=True"
    End Sub

    Private Shared Function NewFolder() As String
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "testdb-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Return strFolder
    End Function

    Private Function StartServer() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim iPort As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe") & """ " & iPort & " """ & _folder & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        _process = Process.Start(psi)
        AddHandler _process.OutputDataReceived, AddressOf OnOutput
        AddHandler _process.ErrorDataReceived, AddressOf OnOutput
        _process.BeginOutputReadLine()
        _process.BeginErrorReadLine()
        WaitForServer(iPort)
        Return iPort
    End Function

    ''' <summary>
    ''' Runs the migration runner against this database: to the last migration, or up or down to the given version.
    ''' </summary>
    Public Sub Migrate(ByVal version As Long?)
        Global.Migrator.Runner.Migrate(ConnectionString, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OTScripts.dll"), version)
    End Sub

    Private Sub OnOutput(ByVal sender As Object, ByVal e As DataReceivedEventArgs)
        SyncLock _log
            _log.AppendLine(e.Data)
        End SyncLock
    End Sub

    Private Sub WaitForServer(ByVal iPort As Integer)
        Dim dtLimit As Date = Date.Now.AddSeconds(30)
        Do
            If _process.HasExited Then Throw New InvalidOperationException("SqlServer.exe exited: " & _log.ToString())
            Try
                Using client As New TcpClient()
                    client.Connect(IPAddress.Loopback, iPort)
                    Return
                End Using
            Catch ex As SocketException
                If Date.Now > dtLimit Then Throw New TimeoutException("SqlServer.exe did not listen on port " & iPort & ": " & _log.ToString())
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Try
            If Not _process.HasExited Then _process.Kill()
            _process.WaitForExit(5000)
        Catch ex As InvalidOperationException
        End Try
        _process.Dispose()
        If Not _isTemplate Then DeleteFolder(_folder)
    End Sub

    Private Shared Sub DeleteFolder(ByVal folder As String)
        Try
            Directory.Delete(folder, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
