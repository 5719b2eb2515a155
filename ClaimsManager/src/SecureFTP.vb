Imports WeOnlyDo.Client
Imports WeOnlyDo.API

''' <summary>
''' A wrapper for the sftp application
''' </summary>
Public Class SecureFTP

    ''' <summary>
    ''' Instantiate a SFTP wrapper object for use
    ''' </summary>
    ''' <param name="hostname">Hostname of ftp site</param>
    ''' <param name="login">Login of ftp site</param>
    ''' <param name="password">Password of ftp site</param>
    ''' <param name="port">Port of ftp server</param>
    ''' <remarks>Register the component as a sftp object</remarks>
    Public Sub New(ByVal hostname As String, ByVal login As String, ByVal password As String, ByVal port As String)
        ' Register component on new call
        sftp = New WeOnlyDo.Client.SFTP
        ' Licensing key for the sftp component
        sftp.LicenseKey = "YOUR-LICENSE-KEY"
        sftp.Hostname = hostname
        sftp.Login = login
        sftp.Password = password
        ' Comparing a String with Nothing treats Nothing as empty, so a Nothing or empty port
        ' keeps the component's default port.
        If port <> Nothing Then
            If port.Length > 0 Then
                ' A non-numeric port makes CType throw, so the constructor fails.
                sftp.Port = CType(port, Integer)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The instance of the sftp component
    ''' </summary>
    Private WithEvents sftp As WeOnlyDo.Client.SFTP
    ''' <summary>
    ''' These fields carry the request from the upload call to the event handlers; only one upload
    ''' is tracked at a time, and a new call overwrites them.
    ''' </summary>
    Private _action As String
    Private _localfile As String
    Private _remotefile As String

    Public Event InformMessage(ByVal messagetext As String)

    ''' <summary>
    ''' Checks that the FTP credentials are setup for connection to an FTP site
    ''' </summary>
    ''' <returns>A boolean to determine whether to proceed with the procedure or not</returns>
    ''' <remarks>Shows an error message if credentials are not setup.</remarks>
    Private Function CheckCredentials() As Boolean
        ' All three values are required; any empty one stops the upload before a connection is
        ' attempted.
        If String.IsNullOrEmpty(sftp.Hostname) Or String.IsNullOrEmpty(sftp.Login) Or String.IsNullOrEmpty(sftp.Password) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please setup your ftp credentials in SelvaNo under File > Maintain Electronic Filing Information." & vbCrLf & "If you do not have this information, please contact your clearinghouse to obtain it.", "FTP Credentials Not Setup")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Uploads a file directory to the remote path via sftp
    ''' </summary>
    ''' <param name="localdirpath">Directory to be uploaded</param>
    ''' <param name="remotefilepath">File save path on remote server</param>
    Public Sub UploadDir(ByVal localdirpath As String, ByVal remotefilepath As String)
        ' The transfer itself starts in sftp_ConnectedEvent, so the fields must be set before
        ' Connect is called. A SocketException from Connect is not caught here, unlike in
        ' UploadFile.
        If Not CheckCredentials() Then Exit Sub
        _action = "UPLOADDIR"
        _localfile = localdirpath
        _remotefile = remotefilepath
        RaiseEvent InformMessage("Connecting to server...")
        sftp.Connect()
    End Sub

    ''' <summary>
    ''' Uploads a file via sftp to a remote path specified
    ''' </summary>
    ''' <param name="localfilepath">File to be uploaded</param>
    ''' <param name="remotefilepath">File save path on remote server</param>
    Public Sub UploadFile(ByVal localfilepath As String, ByVal remotefilepath As String)

        Try
            If Not CheckCredentials() Then Exit Sub
            _action = "UPLOADFILE"
            _localfile = localfilepath
            _remotefile = remotefilepath
            RaiseEvent InformMessage("Connecting to server...")
            sftp.Connect()
        Catch ex As System.Net.Sockets.SocketException
            RaiseEvent InformMessage("The ftp site specified does not exist.  Please verify the host name.")
            MessageBox.Show("The ftp site specified does not exist.  Please verify the host name.")
        End Try
    End Sub

    Private Sub sftp_ConnectedEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SFTP.ConnectedArgs) Handles sftp.ConnectedEvent
        ' On a connect error nothing is transferred and no disconnect is issued here; the message
        ' is the only report.
        If Args.Error Is Nothing Then
            RaiseEvent InformMessage("Connected...")
            If _action = "UPLOADFILE" Then
                RaiseEvent InformMessage("Beginning file upload...")
                sftp.PutFile(_localfile, _remotefile)
            ElseIf _action = "UPLOADDIR" Then
                RaiseEvent InformMessage("Beginning directory upload...")
                sftp.PutFiles(_localfile, _remotefile, 1)
            End If
        Else
            RaiseEvent InformMessage("Error: " & Args.Error.Message)
        End If
    End Sub

    Private Sub sftp_DisconnectedEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SFTP.ConnectedArgs) Handles sftp.DisconnectedEvent
        If Args.Error Is Nothing Then
            RaiseEvent InformMessage("Disconnected...")

            ' Reports zero length and position after a clean disconnect; skipped when the
            ' disconnect carried an error.
            If Not ProgressHandler Is Nothing Then
                ProgressHandler(0, 0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' UploadComplete is raised only on success, after Disconnect is requested; for a directory
    ''' upload it carries the local directory path.
    ''' </summary>
    Private Sub sftp_DoneEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SFTP.DoneArgs) Handles sftp.DoneEvent
        If _action = "UPLOADFILE" Then
            If Args.Error Is Nothing Then
                RaiseEvent InformMessage("File upload complete...")
                RaiseEvent InformMessage("Disconnecting..")
                sftp.Disconnect()
                RaiseEvent UploadComplete(_localfile)
            Else
                RaiseEvent InformMessage("File upload Error: " & Args.Error.Message)
                RaiseEvent InformMessage("Disconnecting..")
                sftp.Disconnect()
            End If
        ElseIf _action = "UPLOADDIR" Then
            If Args.Error Is Nothing Then
                RaiseEvent InformMessage("Directory upload complete...")
                RaiseEvent InformMessage("Disconnecting..")
                sftp.Disconnect()
                RaiseEvent UploadComplete(_localfile)
            Else
                RaiseEvent InformMessage("Directory upload Error: " & Args.Error.Message)
                RaiseEvent InformMessage("Disconnecting..")
                sftp.Disconnect()
            End If
        End If
    End Sub

    Private Sub sftp_LoopItemEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SFTP.LoopArgs) Handles sftp.LoopItemEvent
        ' During a directory upload only files ending in ".837" are sent; the match is
        ' case-sensitive, so other names are skipped.
        If Args.LocalFile.EndsWith(".837") Then
            RaiseEvent InformMessage("Uploading file " & Args.LocalFile)
            Args.Skip = False
        Else
            Args.Skip = True
        End If
    End Sub

    Public Delegate Sub ProgressDelegate(ByVal Length As Long, ByVal Position As Long)
    Public Event UploadComplete(ByVal filepath As String)

    Private Sub sftp_ProgressEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SFTP.ProgressArgs) Handles sftp.ProgressEvent
        If Not ProgressHandler Is Nothing Then
            ProgressHandler(Args.Length, Args.Position)
        End If
    End Sub

    ''' <summary>
    ''' Public field; when Nothing, progress events are ignored.
    ''' </summary>
    Public ProgressHandler As ProgressDelegate

End Class
