' Lets a user upload either one local file or every file in a folder over SFTP, using connection
' settings loaded from the first Company record. The upload button builds a SecureFTP object and
' wires three callbacks into it: progress goes to ShowProgress, status text goes to WriteMessage,
' and completion goes to ArchiveFile. ArchiveFile then moves the uploaded files into an Archive
' subfolder beside them. Both UI callbacks marshal onto the form's thread, so SecureFTP may raise
' them from another thread.
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.Controls
Imports WeOnlyDo.Client

Public Class frmUpload
    Dim otdata As New FenneTor.OTEntities(GetOTEntityConnection())

    Public Delegate Sub showProgressCallback(ByVal length As Long, ByVal position As Long)
    Public Delegate Sub WriteMessageCallback(ByVal text As String)

    Friend WithEvents Sftp1 As SFTP

    Private Sub frmUpload_Load() Handles MyBase.Load
        Sftp1 = New SFTP

        Dim comp As FenneTor.Company
        Dim crypt As New Crypt
        ' First throws when the Companies table has no rows, so the form's load fails unless at
        ' least one company exists.
        comp = (From c As FenneTor.Company In otdata.Companies).First

        txtLogin.Text = comp.CompFTPUser
        ' The stored password passes through Crypt.DecryptData before it is shown.
        txtPassword.Text = crypt.DecryptData(comp.CompFTPPass)
        txtHostName.Text = comp.CompFTPHost
        txtPort.Text = comp.CompFTPPort
        txtRemoteDir.Text = comp.CompFTPFldrPath
    End Sub

    Private Sub ShowProgress(ByVal length As Long, ByVal position As Long)
        ' txtHostName.InvokeRequired serves as the check for the form's own thread. When the call
        ' comes from another thread, the method re-invokes itself through the delegate and the
        ' Else branch runs on the UI thread.
        If (txtHostName.InvokeRequired) Then
            Dim d As New showProgressCallback(AddressOf ShowProgress)
            Me.Invoke(d, New Object() {length, position})
        Else
            pbProgress.Minimum = 0
            ' The bar is rescaled on every call, so each report carries both the total length and
            ' the current position.
            pbProgress.Maximum = length
            pbProgress.Value = position
        End If

    End Sub

    Private Sub WriteMessage(ByVal Text As String)
        If txtHostName.InvokeRequired Then
            Dim d As New WriteMessageCallback(AddressOf WriteMessage)
            Me.Invoke(d, New Object() {Text})
        Else
            ' Appends one line per message; the upload button clears the box before each run.
            txtMessage.Text = txtMessage.Text & Text & vbCrLf
        End If

    End Sub

    Private Sub rdbtnLocalDir_CheckedChanged(sender As Object, e As EventArgs) Handles rdbtnLocalDir.CheckedChanged
        txtLocalDir.Enabled = rdbtnLocalDir.Checked
    End Sub

    Private Sub rdbtnLocalFile_CheckedChanged(sender As Object, e As EventArgs) Handles rdbtnLocalFile.CheckedChanged
        txtLocalFile.Enabled = rdbtnLocalFile.Checked
    End Sub

    Private Sub txtLocalDir_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtLocalDir.ButtonClick
        If dlgFolder.ShowDialog() = System.Windows.Forms.DialogResult.OK Then txtLocalDir.Text = dlgFolder.SelectedPath

    End Sub

    Private Sub txtLocalFile_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtLocalFile.ButtonClick
        If dlgFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then txtLocalFile.Text = dlgFile.FileName
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        ' Or evaluates all three checks, which is harmless here because none of them has side
        ' effects.
        If String.IsNullOrEmpty(txtHostName.Text) Or _
            String.IsNullOrEmpty(txtLogin.Text) Or _
            String.IsNullOrEmpty(txtPassword.Text) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please enter your correct ftp credentials.", "FTP Credentials Not Setup")
        ElseIf String.IsNullOrEmpty(txtRemoteDir.Text) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("There must be a remote path specified.  If the uploaded file is being sent to the top level directory (instead of a specific folder), place a forward slash (/) in the field.", "FTP Remote Path")
        Else
            Dim sftpUpload As SecureFTP

            ' A new SecureFTP object and new handler wiring are created on every click, so each
            ' run reports only to its own callbacks.
            sftpUpload = New SecureFTP(txtHostName.Text, txtLogin.Text, txtPassword.Text, txtPort.Text)

            lciProgress.ContentVisible = True
            AddHandler sftpUpload.UploadComplete, AddressOf ArchiveFile
            AddHandler sftpUpload.InformMessage, AddressOf WriteMessage
            sftpUpload.ProgressHandler = New SecureFTP.ProgressDelegate(AddressOf ShowProgress)
            txtMessage.Clear()

            ' If the selected path box is empty, nothing is uploaded, but the progress bar has
            ' still been shown and the message box cleared.
            If rdbtnLocalDir.Checked = True Then

                If Not String.IsNullOrEmpty(txtLocalDir.Text) Then
                    sftpUpload.UploadDir(txtLocalDir.Text, txtRemoteDir.Text)
                End If

            ElseIf rdbtnLocalFile.Checked = True Then
                If Not String.IsNullOrEmpty(txtLocalFile.Text) Then
                    sftpUpload.UploadFile(txtLocalFile.Text, txtRemoteDir.Text)
                End If

            End If
        End If

    End Sub

    Private Sub ArchiveFile(ByVal fpath As String)
        Try

            ' GetAttributes combined with And Directory gives Directory only when fpath is a
            ' folder. That selects the whole-folder branch; any other value falls to the
            ' single-file branch.
            Select Case (System.IO.File.GetAttributes(fpath) And IO.FileAttributes.Directory)

                Case = IO.FileAttributes.Directory
                    Dim fdir As String = fpath
                    ' For fpath "C:\out" this gives "C:\out\Archive". CreateDirectory does nothing
                    ' if the folder already exists.
                    Dim newdir As String = fdir & "\Archive"
                    System.IO.Directory.CreateDirectory(newdir)
                    Dim files As String() = System.IO.Directory.GetFiles(fdir, _
                                     "*.837")
                    For Each f In files
                        Dim fname As String = System.IO.Path.GetFileName(f)
                        ' Copy overwrites an existing archived copy here, then deletes the
                        ' original, so a rerun replaces older archives.
                        System.IO.File.Copy(System.IO.Path.Combine(fdir, fname), _
                                            System.IO.Path.Combine(newdir, fname), True)
                        System.IO.File.Delete(System.IO.Path.Combine(fdir, fname))

                    Next
                    WriteMessage("All uploaded filed to Archive folder")
                Case Else
                    ' For "C:\out\a.837", fdir is "C:\out" and the file is moved to
                    ' "C:\out\Archive\a.837".
                    Dim fdir As String = System.IO.Path.GetDirectoryName(fpath)
                    Dim newdir As String = fdir & "\Archive"
                    Dim fname As String = System.IO.Path.GetFileName(fpath)

                    System.IO.Directory.CreateDirectory(newdir)


                    ' This Copy does not overwrite, so an existing archived file with the same
                    ' name throws. The catch then reports it, and the original is left in place
                    ' because Delete is skipped.
                    System.IO.File.Copy(System.IO.Path.Combine(fdir, fname), _
                                            System.IO.Path.Combine(newdir, fname))
                    System.IO.File.Delete(System.IO.Path.Combine(fdir, fname))

                    WriteMessage("File moved to Archive folder")
            End Select

        Catch ex As Exception
            WriteMessage("Error moving files to Archive folder." & ex.Message)
        End Try
    End Sub


End Class
