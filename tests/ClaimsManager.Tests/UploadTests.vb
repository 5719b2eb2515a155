Imports System.Data.SqlClient
Imports System.IO
Imports ClaimsManager
Imports Xunit

''' <summary>
''' Upload Claims (frmUpload through SecureFTP) to the local SFTP server that SFTP_TEST_PORT,
''' SFTP_TEST_USER and SFTP_TEST_PASSWORD name on localhost; uploads land in the account's home.
''' </summary>
<Collection("ClaimDatabase")>
Public Class UploadTests
    Implements IDisposable
    ''' <summary>
    ''' The shared database fixture, used for the connection to the Company table.
    ''' </summary>
    Private ReadOnly fx As ClaimDatabase
    ''' <summary>
    ''' The SFTP account name. It is written into the company row and is also used to find that
    ''' account's home folder.
    ''' </summary>
    Private ReadOnly _user As String = Environment.GetEnvironmentVariable("SFTP_TEST_USER")
    ''' <summary>
    ''' The account's home folder on this machine. Because the server runs on localhost, the tests
    ''' read uploaded files straight from here.
    ''' </summary>
    Private ReadOnly _home As String
    ''' <summary>
    ''' A temporary folder owned by one test instance. It holds the files to upload and the Archive
    ''' folder the form creates.
    ''' </summary>
    Private ReadOnly _local As String

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
        ' Splits each line of the account list on colons, matches the first field against the user
        ' and takes the sixth field as the home folder. Single throws if the user has no entry or
        ' more than one.
        _home = (From l In File.ReadAllLines("/etc/passwd") Let f = l.Split(":"c) Where f(0) = _user Select f(5)).Single
        ' The "N" format gives 32 hex digits with no hyphens, so every test instance gets its own
        ' folder name.
        _local = Path.Combine(Path.GetTempPath(), "upload-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(_local)
    End Sub

    ''' <summary>
    ''' Removes the local folder and a company row the test added, so the other tests find theirs first.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete also removes the Archive subfolder and any files still inside it.
        Directory.Delete(_local, True)
        Using conn As New SqlConnection(fx.Db.ConnectionString)
            conn.Open()
            ' Only the row that SetCompanyFtp inserted, named 'Upload Test', is removed. Rows it
            ' updated keep the test server settings.
            Using cmd As New SqlCommand("DELETE FROM Company WHERE CompName = 'Upload Test'", conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Points every company row (or a new one) at the test server, the password encrypted as the
    ''' practice program stores it.
    ''' </summary>
    Private Sub SetCompanyFtp(ByVal password As String)
        Using conn As New SqlConnection(fx.Db.ConnectionString)
            conn.Open()
            ' The UPDATE runs first. If it changes at least one row the loop exits and the INSERT
            ' never runs. Only when the Company table is empty does the INSERT add a row.
            For Each sql As String In {"UPDATE Company SET CompFTPHost=@p0, CompFTPUser=@p1, CompFTPPass=@p2, CompFTPPort=@p3, CompFTPFldrPath=@p4",
                                       "INSERT INTO Company (CompFTPHost, CompFTPUser, CompFTPPass, CompFTPPort, CompFTPFldrPath, CompName) VALUES (@p0, @p1, @p2, @p3, @p4, 'Upload Test')"}
                Using cmd As New SqlCommand(sql, conn)
                    cmd.Parameters.AddWithValue("@p0", "localhost")
                    cmd.Parameters.AddWithValue("@p1", _user)
                    cmd.Parameters.AddWithValue("@p2", New Crypt().EncryptData(password))
                    ' The port is passed exactly as the environment variable's string.
                    cmd.Parameters.AddWithValue("@p3", Environment.GetEnvironmentVariable("SFTP_TEST_PORT"))
                    ' The folder path is the account's home, so uploaded files land where the
                    ' assertions look for them.
                    cmd.Parameters.AddWithValue("@p4", _home)
                    If cmd.ExecuteNonQuery() > 0 Then Exit For
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Opens Upload Claims, lets setup pick the file or folder, clicks Upload and pumps the form's
    ''' messages until the message box shows the final line; returns the messages.
    ''' </summary>
    Private Function Upload(ByVal setup As Action(Of frmUpload), ByVal lastLine As String) As String
        Dim frm As New frmUpload
        frm.Show()
        Application.DoEvents()
        setup(frm)
        ' Calls the private Upload click handler directly instead of clicking the button.
        CallPrivate(frm, "btnUpload_Click", frm, EventArgs.Empty)
        ' The wait ends when the message text contains lastLine or after 30 seconds. On a timeout
        ' the text is still returned, and the caller's assertions then fail on its content.
        Dim dtLimit As Date = Date.Now.AddSeconds(30)
        While Not frm.txtMessage.Text.Contains(lastLine) AndAlso Date.Now < dtLimit
            Application.DoEvents()
            ' Sleeping 50 ms between message pumps keeps the loop from spinning while the upload
            ' runs.
            Threading.Thread.Sleep(50)
        End While
        Dim text As String = frm.txtMessage.Text
        frm.Close()
        Return text
    End Function

    Private Function Write837(ByVal name As String) As String
        Dim strPath As String = Path.Combine(_local, name)
        ' The content carries the file name, so every file is unique and the server copy can be
        ' compared with it exactly.
        File.WriteAllText(strPath, "ISA*00*" & name & "~")
        Return strPath
    End Function

    <Fact>
    Public Sub UploadFile_SendsTheFileAndMovesItToArchive()
        SetCompanyFtp(Environment.GetEnvironmentVariable("SFTP_TEST_PASSWORD"))
        Dim name As String = Guid.NewGuid().ToString("N") & ".837"
        Dim strFile As String = Write837(name)

        Dim text As String = Upload(Sub(f)
                                        f.rdbtnLocalFile.Checked = True
                                        f.txtLocalFile.Text = strFile
                                    End Sub, "File moved to Archive folder")

        Assert.Contains("File upload complete...", text)
        ' Compares the copy in the server home with what Write837 wrote. The next two asserts
        ' check that the local file left its folder and sits in an Archive subfolder beside it.
        Assert.Equal("ISA*00*" & name & "~", File.ReadAllText(Path.Combine(_home, name)))
        Assert.False(File.Exists(strFile))
        Assert.True(File.Exists(Path.Combine(_local, "Archive", name)))
        ' Removes the uploaded copy, which Dispose does not clean up.
        File.Delete(Path.Combine(_home, name))
    End Sub

    <Fact>
    Public Sub UploadFolder_SendsOnlyThe837FilesAndArchivesThem()
        SetCompanyFtp(Environment.GetEnvironmentVariable("SFTP_TEST_PASSWORD"))
        Dim stem As String = Guid.NewGuid().ToString("N")
        Write837(stem & "a.837")
        Write837(stem & "b.837")
        ' A .txt file in the same folder, to show that a folder upload picks only .837 files.
        File.WriteAllText(Path.Combine(_local, stem & ".txt"), "not a claim")

        Dim text As String = Upload(Sub(f)
                                        f.rdbtnLocalDir.Checked = True
                                        f.txtLocalDir.Text = _local
                                    End Sub, "All uploaded filed to Archive folder")

        Assert.Contains("Directory upload complete...", text)
        For Each name As String In {stem & "a.837", stem & "b.837"}
            Assert.True(File.Exists(Path.Combine(_home, name)), name & " is on the server")
            Assert.True(File.Exists(Path.Combine(_local, "Archive", name)), name & " is archived")
            File.Delete(Path.Combine(_home, name))
        Next
        ' The .txt file was neither sent nor moved to Archive.
        Assert.False(File.Exists(Path.Combine(_home, stem & ".txt")))
        Assert.True(File.Exists(Path.Combine(_local, stem & ".txt")))
    End Sub

    <Fact>
    Public Sub UploadFile_WrongPassword_ReportsTheErrorAndKeepsTheFile()
        ' A wrong password is still encrypted and stored, so the failure comes from the server
        ' rejecting the login.
        SetCompanyFtp("not-the-password")
        Dim strFile As String = Write837(Guid.NewGuid().ToString("N") & ".837")

        Dim text As String = Upload(Sub(f)
                                        f.rdbtnLocalFile.Checked = True
                                        f.txtLocalFile.Text = strFile
                                    End Sub, "Error: ")

        Assert.Contains("Error: Permission denied (password).", text)
        Assert.True(File.Exists(strFile))
        ' No Archive folder was created, so a failed upload moved nothing.
        Assert.False(Directory.Exists(Path.Combine(_local, "Archive")))
    End Sub
End Class
