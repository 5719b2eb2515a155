' Stand-in for the WeOnlyDo SFTP client component (WeOnlyDo.Client.SFTP): the members and events that
' ClaimsManager calls, raised from a worker thread as the component does. SSH.NET does the transfers.
' The licence key is kept but not checked.
Imports System.IO
Imports System.Threading
Imports Renci.SshNet

Namespace Client

    ''' <summary>
    ''' Each public method hands its work to Run, which starts a new background thread and returns
    ''' at once, so results come only through the events, raised on that thread. Connect keeps the
    ''' SSH.NET client in _client, which Disconnect disposes and clears. PutFile and PutFiles go
    ''' through Done, which fails with InvalidOperationException unless a connected client exists
    ''' and reports any error in DoneArgs instead of throwing. PutFolder raises LoopItemEvent for
    ''' each file before its upload and descends into subfolders while level exceeds 1.
    ''' </summary>
    Public Class SFTP

        Public Class ConnectedArgs
            Inherits EventArgs
            Public Property [Error] As Exception
        End Class

        Public Class DoneArgs
            Inherits EventArgs
            Public Property [Error] As Exception
        End Class

        Public Class LoopArgs
            Inherits EventArgs
            Public Property LocalFile As String
            Public Property Skip As Boolean
        End Class

        Public Class ProgressArgs
            Inherits EventArgs
            Public Property Length As Long
            Public Property Position As Long
        End Class

        Public Event ConnectedEvent(ByVal Sender As Object, ByVal Args As ConnectedArgs)
        Public Event DisconnectedEvent(ByVal Sender As Object, ByVal Args As ConnectedArgs)
        Public Event DoneEvent(ByVal Sender As Object, ByVal Args As DoneArgs)
        Public Event LoopItemEvent(ByVal Sender As Object, ByVal Args As LoopArgs)
        Public Event ProgressEvent(ByVal Sender As Object, ByVal Args As ProgressArgs)

        Public Property LicenseKey As String
        Public Property Hostname As String
        Public Property Login As String
        Public Property Password As String
        Public Property Port As Integer = 22

        Private _client As SftpClient

        ''' <summary>
        ''' Connects in the background; the result comes in ConnectedEvent.
        ''' </summary>
        Public Sub Connect()
            Run(Sub()
                    Dim args As New ConnectedArgs
                    Try
                        _client = New SftpClient(Hostname, Port, Login, Password)
                        _client.Connect()
                    Catch ex As Exception
                        args.Error = ex
                    End Try
                    RaiseEvent ConnectedEvent(Me, args)
                End Sub)
        End Sub

        Public Sub Disconnect()
            Run(Sub()
                    Dim args As New ConnectedArgs
                    Try
                        If _client IsNot Nothing Then _client.Disconnect() : _client.Dispose()
                    Catch ex As Exception
                        args.Error = ex
                    End Try
                    _client = Nothing
                    RaiseEvent DisconnectedEvent(Me, args)
                End Sub)
        End Sub

        ''' <summary>
        ''' Sends one file into the remote folder under its own name; DoneEvent follows.
        ''' </summary>
        Public Sub PutFile(ByVal localFile As String, ByVal remotePath As String)
            Run(Sub() Done(Sub() Upload(localFile, RemoteName(remotePath, localFile))))
        End Sub

        ''' <summary>
        ''' Sends the files of a folder, and of its subfolders down to maxLevel levels (1 is the folder
        ''' alone); LoopItemEvent lets the caller skip a file. DoneEvent follows.
        ''' </summary>
        Public Sub PutFiles(ByVal localPath As String, ByVal remotePath As String, ByVal maxLevel As Integer)
            Run(Sub() Done(Sub() PutFolder(localPath, remotePath, maxLevel)))
        End Sub

        Private Sub PutFolder(ByVal localPath As String, ByVal remotePath As String, ByVal level As Integer)
            For Each f As String In Directory.GetFiles(localPath)
                Dim args As New LoopArgs With {.LocalFile = f}
                RaiseEvent LoopItemEvent(Me, args)
                If Not args.Skip Then Upload(f, RemoteName(remotePath, f))
            Next
            If level > 1 Then
                For Each d As String In Directory.GetDirectories(localPath)
                    Dim remoteDir As String = RemoteName(remotePath, d)
                    If Not _client.Exists(remoteDir) Then _client.CreateDirectory(remoteDir)
                    PutFolder(d, remoteDir, level - 1)
                Next
            End If
        End Sub

        Private Sub Upload(ByVal localFile As String, ByVal remoteFile As String)
            Using s As FileStream = File.OpenRead(localFile)
                Dim length As Long = s.Length
                _client.UploadFile(s, remoteFile, True, Sub(sent As ULong) RaiseEvent ProgressEvent(Me, New ProgressArgs With {.Length = length, .Position = CLng(sent)}))
            End Using
        End Sub

        Private Sub Done(ByVal work As Action)
            Dim args As New DoneArgs
            Try
                If _client Is Nothing OrElse Not _client.IsConnected Then Throw New InvalidOperationException("Not connected.")
                work()
            Catch ex As Exception
                args.Error = ex
            End Try
            RaiseEvent DoneEvent(Me, args)
        End Sub

        Private Shared Function RemoteName(ByVal remotePath As String, ByVal localName As String) As String
            Return remotePath.TrimEnd("/"c) & "/" & Path.GetFileName(localName)
        End Function

        Private Shared Sub Run(ByVal work As ThreadStart)
            Dim t As New Thread(work)
            t.IsBackground = True
            t.Start()
        End Sub

    End Class

End Namespace
