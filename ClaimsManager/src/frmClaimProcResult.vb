' Shows the outcome of a claim-production run and lets the user act on it. The constructor takes
' the electronic, 1500 and 1500 02/12 paper claims out of a ClaimProcessResult and decides which
' label, link and button rows are visible. The buttons then work on those same three stored
' claims: printing the paper forms, uploading the electronic file over secure FTP, stamping the
' related client transactions as filed through the form's entity context, and previewing claim log
' and error reports. The upload raises events that archive the sent file and post progress text,
' which is marshalled to the UI thread before it touches any control.
Option Explicit On
Option Strict Off
Imports OTSecurity
Imports EDIdEv.FtpClient
Public Class frmClaimProcResult

    Dim pprClaim As PaperClaim
    Dim pprClaim0212 As PaperClaim0212
    Dim elecclaim As EClaim
    ''' <summary>
    ''' Entity context that lives as long as the form. The upload reads the company's FTP settings
    ''' from it, and the mark-as-filed step edits client transactions through it and saves them.
    ''' </summary>
    Dim otdata As FenneTor.OTEntities = New FenneTor.OTEntities(Common.GetOTEntityConnection)
    ''' <summary>
    ''' Set by the caller before printing. It is copied onto the 02/12 claim only when the print
    ''' button is pressed, so it never changes how the 1500 claim is ordered.
    ''' </summary>
    Friend sortByInsuranceCompany As Boolean = False

    ''' <summary>
    ''' Stores the three claims from the result and then sets up the rows. InitializeComponent must
    ''' run before any row is shown or hidden, because the layout items and labels do not exist
    ''' until it has run.
    ''' </summary>
    Public Sub New(ByVal result As ClaimProcessResult, ByVal isReproduced As Boolean)
        pprClaim = result.PaperClaim
        pprClaim0212 = result.PaperClaim0212
        elecclaim = result.ElectClaim

        InitializeComponent()
        ' Running total of paper charges across both paper claim types. It starts at 0 and only
        ' the two count branches raise it, so it stays 0 when neither paper claim lists any
        ' distributions.
        Dim noOfPClms As Int32
        ' A reproduced run hides the mark-as-filed and claims-log rows, so charges cannot be
        ' stamped a second time from this form.
        If isReproduced Then
            lciMarkCharges.ContentVisible = False
            lciShowClaimsLog.ContentVisible = False
        End If

        'E-claims
        If elecclaim Is Nothing Then
            lcEClaimLabel.ContentVisible = False
            lcEClaimPAth.ContentVisible = False
            lcUploadbtn.ContentVisible = False
        Else
            ' The electronic rows are shown only when a file path exists. With no distributions
            ' the label only says the claim was produced or reproduced. With distributions it
            ' shows the charge count instead, for example 4 gives "No. of charges filed
            ' electronically=4".
            If (elecclaim.DistributionList.Count = 0) And (Not String.IsNullOrEmpty(elecclaim.FilePath)) Then

                If isReproduced Then
                    lblEClaim.Text = "Electronic claim reproduced"
                Else
                    lblEClaim.Text = "Electronic claim produced"
                End If

                lblEClaimPath.Text = elecclaim.FilePath
                lcEClaimLabel.ContentVisible = True
                lcEClaimPAth.ContentVisible = True
                lcUploadbtn.ContentVisible = True
            ElseIf (elecclaim.DistributionList.Count > 0) And (Not String.IsNullOrEmpty(elecclaim.FilePath)) Then

                lblEClaim.Text = "No. of charges filed electronically=" & elecclaim.DistributionList.Count
                lblEClaimPath.Text = elecclaim.FilePath
                lcEClaimLabel.ContentVisible = True
                lcEClaimPAth.ContentVisible = True
                lcUploadbtn.ContentVisible = True
            Else
                ' Reached when the file path is empty, whatever the count is, so no link or upload
                ' button appears without a file to open or send.
                lcEClaimLabel.ContentVisible = False
                lcEClaimPAth.ContentVisible = False
                lcUploadbtn.ContentVisible = False
            End If
        End If

        'Paper claims
        If pprClaim Is Nothing Then
            lcPClaimLabel.ContentVisible = False
            lcPClaimPrint.ContentVisible = False
        Else

            ' A 1500 claim with no distributions but a positive ClaimRootID still counts as
            ' produced. With no distributions and a root ID of 0 or less, the rows are hidden by
            ' the Else branch.
            If (pprClaim.DistributionList.Count = 0) And (pprClaim.ClaimRootID > 0) Then
                If isReproduced Then
                    lblPClaim.Text = "Paper claims reproduced"
                Else
                    lblPClaim.Text = "Paper claims produced"
                End If
                lcPClaimLabel.ContentVisible = True
                lcPClaimPrint.ContentVisible = True

            ElseIf pprClaim.DistributionList.Count > 0 Then
                ' Adds the 1500 charges to the shared total so the 02/12 block and the final step
                ' can report a combined figure.
                noOfPClms = noOfPClms + pprClaim.DistributionList.Count
                lblPClaim.Text = "No. of charges produced on form paper= " & pprClaim.DistributionList.Count
                lcPClaimLabel.ContentVisible = True
                lcPClaimPrint.ContentVisible = True
            Else
                lcPClaimLabel.ContentVisible = False
                lcPClaimPrint.ContentVisible = False
            End If
        End If

        ' The 02/12 checks run after the 1500 checks, so when a 02/12 claim is present its
        ' visibility settings override the 1500 block. Only the noOfPClms step below turns the paper row back on.
        If pprClaim0212 Is Nothing Then
            ' With no 02/12 claim, the rows are hidden only when the 1500 claim is also missing.
            ' Otherwise the 1500 block's settings are left as they are.
            If pprClaim Is Nothing Then
                lcPClaimLabel.ContentVisible = False
                lcPClaimPrint.ContentVisible = False
            End If
        Else
            If (pprClaim0212.DistributionList.Count = 0) And (pprClaim0212.ClaimRootID > 0) Then
                If isReproduced Then
                    lblPClaim.Text = "Paper claims reproduced"
                Else
                    lblPClaim.Text = "Paper claims produced"
                End If
                lcPClaimLabel.ContentVisible = True
                lcPClaimPrint.ContentVisible = True

            ElseIf pprClaim0212.DistributionList.Count > 0 Then
                noOfPClms = noOfPClms + pprClaim0212.DistributionList.Count
                lblPClaim.Text += "No. of charges produced on form paper= " & noOfPClms
                lcPClaimLabel.ContentVisible = True
                lcPClaimPrint.ContentVisible = True
            Else
                lcPClaimLabel.ContentVisible = False
                lcPClaimPrint.ContentVisible = False
            End If
        End If

        ' Replaces whatever label the two paper blocks built with one combined count. For example,
        ' 3 charges on the 1500 form and 2 on the 02/12 form give "No. of charges produced on form
        ' paper= 5" and force both paper rows visible.
        If (noOfPClms > 0) Then
            lblPClaim.Text = "No. of charges produced on form paper= " & noOfPClms
            lcPClaimLabel.ContentVisible = True
            lcPClaimPrint.ContentVisible = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub lblEClaimPath_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEClaimPath.LinkClicked
        ' Opens the claim file in Notepad; Notepad is Windows-only, so elsewhere the X11 viewer xedit opens it.
        System.Diagnostics.Process.Start(If(Environment.OSVersion.Platform = PlatformID.Win32NT, "notepad", "xedit"), lblEClaimPath.Text)
    End Sub

    Private Sub btnUploadEClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadEClaims.Click

        ' Sends the electronic claim file using the FTP settings of the first company record. The
        ' stored password is passed through Crypt.DecryptData before use.
        Dim company As FenneTor.Company
        Dim cryptor As Crypt = New Crypt
        company = (From c In otdata.Companies).First
        Dim ftpuser As String = company.CompFTPUser
        Dim passw As String = cryptor.DecryptData(company.CompFTPPass)
        Dim host As String = company.CompFTPHost
        Dim port As String = company.CompFTPPort
        Dim uploadPath As String = company.CompFTPFldrPath
        ' With no folder configured, files go to "/Claims" on the server.
        If String.IsNullOrEmpty(uploadPath) Then
            uploadPath = "/Claims"
        End If

        ' Host, user and decrypted password are all required. The port and folder are not checked
        ' here, and the user is told where to enter the missing details.
        If (String.IsNullOrEmpty(host) Or String.IsNullOrEmpty(ftpuser) Or String.IsNullOrEmpty(passw)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please setup your ftp credentials in SelvaNo under File > Maintain Electronic Filing Information." + ControlChars.CrLf _
                                                       + "If you do not have this information, please contact your clearinghouse to obtain it." + ControlChars.CrLf _
                                                       + "Else you could continue submitting claims to your clearinghouse/payers just like you did with 4010.", "FTP Credentials Not Setup")
            Return
        End If


        ' Both handlers are attached before UploadFile runs, so the completion and progress events
        ' it raises reach this form. The marquee row is shown here and is hidden later by
        ' WriteMessage when a "Disconnected" message arrives.
        Dim ftp As New SecureFTP(host, ftpuser, passw, port)
        lcMarquee.ContentVisible = True
        AddHandler ftp.UploadComplete, AddressOf ArchiveFile
        AddHandler ftp.InformMessage, AddressOf WriteMessage
        ftp.UploadFile(elecclaim.FilePath, uploadPath)
    End Sub

    ''' <summary>
    ''' Runs when the upload reports completion. It moves what was uploaded into an "Archive"
    ''' subfolder beside it, and any failure is reported as a message instead of being thrown back
    ''' to the FTP code.
    ''' </summary>
    Private Sub ArchiveFile(ByVal fpath As String)
        '// Move file to Archive directory
        Dim rootdir As String
        Dim archivedir As String
        Try
            ' A directory path means a batch upload. Every *.837 file in it is copied into
            ' Archive, overwriting any file of the same name, and then deleted from the root
            ' folder.
            If (IO.File.GetAttributes(fpath) And IO.FileAttributes.Directory) = IO.FileAttributes.Directory Then
                rootdir = fpath
                archivedir = rootdir & "\Archive"
                IO.Directory.CreateDirectory(archivedir)
                Dim Files As String() = IO.Directory.GetFiles(rootdir, "*.837")
                For Each str As String In Files
                    Dim fname As String = IO.Path.GetFileName(str)
                    IO.File.Copy(IO.Path.Combine(rootdir, fname), IO.Path.Combine(archivedir, fname), True)
                    IO.File.Delete(IO.Path.Combine(rootdir, fname))
                Next
                WriteMessage("All uploaded filed to Archive folder")
            Else
                rootdir = IO.Path.GetDirectoryName(fpath)
                archivedir = rootdir & "\Archive"
                Dim fname As String = IO.Path.GetFileName(fpath)
                IO.Directory.CreateDirectory(archivedir)
                ' This copy does not overwrite. If Archive already holds a file of that name, Copy
                ' throws before Delete runs, so the original stays in place and the Catch reports
                ' the error.
                IO.File.Copy(IO.Path.Combine(rootdir, fname), IO.Path.Combine(archivedir, fname))
                IO.File.Delete(IO.Path.Combine(rootdir, fname))
                WriteMessage("File moved to Archive folder")
            End If
        Catch ex As Exception
            WriteMessage("Error moving files to Archive folder." + ex.Message)
        End Try

    End Sub

    Public Delegate Sub WriteMessageCallback(ByVal [text] As String)
    ''' <summary>
    ''' Upload events may arrive on a worker thread, so the method re-invokes itself through the
    ''' delegate on the form's thread before touching any control. Each message is added above the
    ''' earlier ones, so the newest text stays on top.
    ''' </summary>
    Private Sub WriteMessage(ByVal Text As String)
        If Me.InvokeRequired Then
            Dim d As New WriteMessageCallback(AddressOf WriteMessage)
            Me.Invoke(d, New Object() {Text})
        Else
            Me.txtMessage.Text = Text + ControlChars.CrLf + Me.txtMessage.Text
            pbMarquee.Text = Text
            ' A "Disconnected" message is the only thing that hides the progress marquee again.
            If Text.Contains("Disconnected") Then lcMarquee.ContentVisible = False
        End If
    End Sub

    Private Sub pbMarquee_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMarquee.EditValueChanged

    End Sub

    Private Sub btnViewPrintPClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPrintPClaims.Click
        ' Prints whichever paper claims exist. Only the 02/12 claim takes the
        ' sort-by-insurance-company choice.
        If Not IsNothing(pprClaim) Then pprClaim.Print()
        If Not IsNothing(pprClaim0212) Then
            pprClaim0212.sortByDestinationPayer = sortByInsuranceCompany
            pprClaim0212.Print()
        End If
    End Sub

    ''' <summary>
    ''' For each distribution of all three claims, looks up its client transaction by CtrnId. It
    ''' sets the primary-filed or secondary-filed date to now according to the policy type "P" or
    ''' "S", and any other type only gets its status changed. Everything is saved in one SaveChanges
    ''' call at the end.
    ''' </summary>
    Private Sub btnMarkAsFiled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkAsFiled.Click
        If Not IsNothing(pprClaim) Then
            For Each icd As FenneTor.InsuranceDistribution In pprClaim.DistributionList
                Dim t = (From c In otdata.ClientTransactions Where c.CtrnId = icd.ClientTransaction.CtrnId).FirstOrDefault
                If icd.ClientInsurancePolicy.CPolType = "P" Then
                    t.CtrnInsrFiledPrimeDate = Now
                ElseIf icd.ClientInsurancePolicy.CPolType = "S" Then
                    t.CtrnInsrFiled2ndDate = Now
                End If
                ' Paper claims leave their transactions with ePaperStatus.Printed.
                t.ClaimSubmStatus = ePaperStatus.Printed
            Next
        End If


        If Not IsNothing(pprClaim0212) Then
            For Each icd As FenneTor.InsuranceDistribution In pprClaim0212.DistributionList
                Dim t = (From c In otdata.ClientTransactions Where c.CtrnId = icd.ClientTransaction.CtrnId).FirstOrDefault
                If icd.ClientInsurancePolicy.CPolType = "P" Then
                    t.CtrnInsrFiledPrimeDate = Now
                ElseIf icd.ClientInsurancePolicy.CPolType = "S" Then
                    t.CtrnInsrFiled2ndDate = Now
                End If
                t.ClaimSubmStatus = ePaperStatus.Printed
            Next
        End If

        If Not IsNothing(elecclaim) Then
            For Each icd As FenneTor.InsuranceDistribution In elecclaim.DistributionList
                Dim t = (From c In otdata.ClientTransactions Where c.CtrnId = icd.ClientTransaction.CtrnId).FirstOrDefault
                If icd.ClientInsurancePolicy.CPolType = "P" Then
                    t.CtrnInsrFiledPrimeDate = Now
                ElseIf icd.ClientInsurancePolicy.CPolType = "S" Then
                    t.CtrnInsrFiled2ndDate = Now
                End If
                ' Electronic claims set ePaperStatus.UnPrinted, unlike the two paper blocks above.
                t.ClaimSubmStatus = ePaperStatus.UnPrinted
            Next
        End If
        ' Makes the context scan the edited transactions for changes before SaveChanges writes
        ' them.
        otdata.DetectChanges()
        otdata.SaveChanges()
        DevExpress.XtraEditors.XtraMessageBox.Show("All charges for which these claims were produced are now marked as filed.")
    End Sub


    ''' <summary>
    ''' Builds one log report per claim type, always calling CreateDocument, then merges the pages
    ''' of the non-empty ones into a single preview.
    ''' </summary>
    Private Sub btnShowClaimsLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowClaimsLog.Click
        Dim ppclaimreport As ClaimLogReport = Nothing
        Dim ppclaim0212report As ClaimLogReport = Nothing
        Dim epclaimreport As ClaimLogReport = Nothing
        Dim ppclaimexists As Boolean = False
        Dim ppclaim0212exists As Boolean = False
        Dim epclaimexists As Boolean = False
        Dim preview As frmPreview = New frmPreview

        'Electronic claims
        If elecclaim Is Nothing OrElse elecclaim.DistributionList.Count = 0 Then
            ' An absent or empty claim still gets a report, built with a Nothing list, so a
            ' preview can open even when nothing was produced.
            epclaimreport = New ClaimLogReport("Electronic Claims", Nothing)
        Else
            epclaimreport = New ClaimLogReport("Electronic Claims", elecclaim.DistributionList)
            epclaimreport.FilePath = elecclaim.FilePath
            epclaimreport.ClaimRefNum = elecclaim.ClaimRefNumb
            epclaimreport.AckRefNum = elecclaim.AckRefNumb
            epclaimexists = True
        End If
        epclaimreport.CreateDocument()


        'Paper claims 1500
        If pprClaim Is Nothing OrElse pprClaim.DistributionList.Count = 0 Then
            ppclaimreport = New ClaimLogReport("Paper Claims 1500", Nothing)
        Else
            ppclaimreport = New ClaimLogReport("Paper Claims 1500", pprClaim.DistributionList)
            ppclaimexists = True
        End If
        ppclaimreport.CreateDocument()

        'Paper claims 1500 02/12
        If pprClaim0212 Is Nothing OrElse pprClaim0212.DistributionList.Count = 0 Then
            ppclaim0212report = New ClaimLogReport("Paper Claims 1500 02/12", Nothing)
        Else
            ppclaim0212report = New ClaimLogReport("Paper Claims 1500 02/12", pprClaim0212.DistributionList)
            ppclaim0212exists = True
        End If
        ppclaim0212report.CreateDocument()


        'Combine the reports into a single report
        If epclaimexists Then
            ' The electronic report becomes the host when it has data. The 1500 pages and then the
            ' 02/12 pages are appended to it, and page numbering runs on across them.
            If ppclaimexists Then epclaimreport.Pages.AddRange(ppclaimreport.Pages)
            If ppclaim0212exists Then epclaimreport.Pages.AddRange(ppclaim0212report.Pages)
            epclaimreport.PrintingSystem.ContinuousPageNumbering = True
            epclaimreport.PrintingSystem.ShowMarginsWarning = False
            preview.PrintControl1.PrintingSystem = epclaimreport.PrintingSystem
            preview.Show()
        Else
            ' Without electronic data the 1500 report hosts the 02/12 pages.
            If ppclaimexists Then
                ppclaimreport.PrintingSystem.ContinuousPageNumbering = True
                ppclaimreport.PrintingSystem.ShowMarginsWarning = False
                If ppclaim0212exists Then ppclaimreport.Pages.AddRange(ppclaim0212report.Pages)
                preview.PrintControl1.PrintingSystem = ppclaimreport.PrintingSystem
                preview.Show()
            Else
                ' When neither the electronic nor the 1500 report has data, the 02/12 report is
                ' shown alone, even if it is empty too.
                ppclaim0212report.PrintingSystem.ContinuousPageNumbering = True
                ppclaim0212report.PrintingSystem.ShowMarginsWarning = False
                preview.PrintControl1.PrintingSystem = ppclaim0212report.PrintingSystem
                preview.Show()
            End If
        End If

    End Sub

    Private Sub btnShowErrorRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowErrorRpt.Click
        Dim errMsg As String = ""
        ' When there is no error text, or it has zero length, the report prints "There were no
        ' errors." Otherwise the stored error text is shown as it is.
        If Common.ElectronicErrors <> Nothing Then
            If Common.ElectronicErrors.Length = 0 Then
                errMsg = "There were no errors."
            Else
                errMsg = Common.ElectronicErrors
            End If
        Else
            errMsg = "There were no errors."
        End If

        Dim report As EFileErrorRpt = Nothing

        Dim preview As frmPreview = New frmPreview
        report = New EFileErrorRpt(errMsg)
        report.CreateDocument()
        preview.PrintControl1.PrintingSystem = report.PrintingSystem
        preview.Show()
    End Sub

    Private Sub btnShowErrorRpt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
