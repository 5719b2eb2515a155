Imports System.ComponentModel
Imports System.IO
Imports ClaimsManager
Imports Xunit

<Collection("ClaimDatabase")>
Public Class ElectronicClaimTests
    ''' <summary>
    ''' Each test adds its own rows through this shared fixture, and the Produce Claims test expects
    ''' the written file to sit under the fixture's claim folder.
    ''' </summary>
    Private ReadOnly fx As ClaimDatabase

    ''' <summary>
    ''' xUnit passes in the collection fixture through this constructor, so every test in the class
    ''' works against the same database instance.
    ''' </summary>
    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    ''' <summary>
    ''' Show Charges, tick the charge, Produce Claims: the 837 holds the envelopes, loops and values
    ''' of the charge, and the results dialog shows the count and the file.
    ''' </summary>
    <Fact>
    Public Sub ProduceClaims_FromSearchScreen_WritesThe837()
        ' The argument becomes the rendering provider's NPI; the missing-NPI test below passes
        ' Nothing instead.
        Dim rows As ClaimRows = fx.AddClaim("1234567893")
        Dim frm As New frmSearch
        frm.Show()
        ' DoEvents processes the messages that Show queued, so the form's startup work runs before
        ' the test sets its controls.
        Application.DoEvents()
        frm.rbDate.SelectedIndex = 0
        frm.rbPatients.SelectedIndex = 3
        ' Only the row whose value is this test's client id is ticked; rows from other tests'
        ' clients in the shared database are left as they are.
        For i As Integer = 0 To frm.chkClients.ItemCount - 1
            If CInt(frm.chkClients.GetItemValue(i)) = rows.ClntId Then frm.chkClients.SetItemChecked(i, True)
        Next
        ' The private click handler is invoked directly with the form as sender, rather than
        ' through a simulated mouse click.
        CallPrivate(frm, "btnResults_Click", frm, EventArgs.Empty)
        ' The grid may not list charges in load order, so the row handle is found by matching
        ' CcdiID; it stays -1 when no row matches, which the next assertion reports.
        Dim handle As Integer = -1
        For h As Integer = 0 To frm.GridView1.DataRowCount - 1
            If CInt(frm.GridView1.GetRowCellValue(h, "CcdiID")) = rows.CCDiId Then handle = h
        Next
        Assert.True(handle >= 0, "the charge is listed")
        Assert.Equal("Carter, Sam", frm.GridView1.GetRowCellValue(handle, "ClientName"))
        Assert.Equal("90837", frm.GridView1.GetRowCellValue(handle, "TransCode"))
        frm.CheckSelection.SelectRow(handle, True)

        ' DoWork is called synchronously here, so the ClaimProcessResult it stores in Result can
        ' be read at once rather than through a BackgroundWorker's completed event.
        Dim work As New DoWorkEventArgs(Nothing)
        Dim captions As List(Of String) = CloseMessages(Sub() CallPrivate(frm, "ClaimProcessWorker_DoWork", frm, work))
        Assert.Empty(captions)
        Dim result As ClaimProcessResult = CType(work.Result, ClaimProcessResult)
        Dim path As String = result.ElectClaim.FilePath
        Assert.StartsWith(fx.ClaimFolder, path)
        Dim text As String = File.ReadAllText(path)

        ' ISA fields are fixed width: the authorization and security fields are ten spaces each,
        ' and the sender and receiver ids are padded to 15 characters, e.g. "SENDER01" plus seven
        ' spaces.
        Assert.StartsWith("ISA*00*          *00*          *ZZ*SENDER01       *ZZ*RECEIVER01     *", text)
        ' Segments are split on "~", and CR/LF is trimmed from each, so the checks hold with or
        ' without line breaks; the empty piece after the final "~" is dropped.
        Dim segs As List(Of String) = (From s In text.Split("~"c) Select s.Trim(ControlChars.Cr, ControlChars.Lf)).Where(Function(s) s.Length > 0).ToList
        ' ISA is a fixed-length segment of 105 characters before its terminator, so any padding
        ' error shows up here.
        Assert.Equal(105, segs(0).Length)
        Assert.StartsWith("GS*HC*SENDER01*RECEIVER01*", segs(1))
        Assert.StartsWith("ST*837*", segs(2))
        ' Contains on the list needs an exact whole-segment match; order is not checked. REF*6R
        ' carries the CCDiId, which the 835 later echoes back.
        For Each expected As String In {"NM1*41*2*Harbor Therapy Group*****46*SUB123", "PER*IC*Ann Biller*TE*5551234567",
                                        "NM1*40*2*CLEARINGHOUSE*****46*RCV01", "HL*1**20*1", "NM1*85*1*Reyes*Dana****XX*1234567893",
                                        "N4*Albany*NY*122071234", "REF*EI*123456789", "HL*2*1*22*0", "SBR*P*18*GRP9******FI",
                                        "NM1*IL*1*Carter*Sam****MI*MEM12345", "DMG*D8*19800502*M", "NM1*PR*2*Blue Harbor Health*****PI*BHH01",
                                        "CLM*" & rows.ClntId & "*150.00***11:B:1*Y*A*Y*Y", "HI*ABK:F411", "LX*1",
                                        "SV1*HC:90837*150.00*UN*1***1", "DTP*472*D8*20240304", "REF*6R*" & rows.CCDiId}
            Assert.Contains(expected, segs)
        Next
        ' SE01 counts the segments from ST through SE inclusive: for example, ST at index 2 and SE
        ' at index 30 gives 29. SE02 must repeat ST02.
        Dim st As Integer = segs.FindIndex(Function(s) s.StartsWith("ST*"))
        Dim se As Integer = segs.FindIndex(Function(s) s.StartsWith("SE*"))
        Assert.Equal("SE*" & (se - st + 1) & "*" & segs(st).Split("*"c)(2), segs(se))
        ' GE01 is 1 because only one transaction set is written, and GE02 must equal GS06, the
        ' seventh "*" field of the GS segment.
        Assert.Equal("GE*1*" & segs(1).Split("*"c)(6), segs(se + 1))
        ' IEA02 must equal ISA13. Because GE and IEA directly follow SE, the interchange holds
        ' exactly one group and one transaction set.
        Assert.Equal("IEA*1*" & segs(0).Split("*"c)(13), segs(se + 2))

        Dim dlg As New frmClaimProcResult(result, False)
        Assert.Equal("No. of charges filed electronically=1", dlg.lblEClaim.Text)
        Assert.Equal(path, dlg.lblEClaimPath.Text)
        ' Under a WithEvents declaration, VB stores the control in an underscore-prefixed field,
        ' which is why the label is read as "_XrLabel11".
        Dim log As New ClaimLogReport("Electronic Claims", result.ElectClaim.DistributionList)
        log.CreateDocument()
        Assert.Equal("Carter, Sam", CType(GetPrivate(log, "_XrLabel11"), DevExpress.XtraReports.UI.XRLabel).Text)
    End Sub

    ''' <summary>
    ''' A rendering provider without an NPI: the claim is still written, and the NPI warning is shown
    ''' and listed with the client in the error report text.
    ''' </summary>
    <Fact>
    Public Sub ProduceClaims_ProviderWithoutNpi_ShowsTheNpiWarning()
        ' With Nothing, the rendering provider is stored without an NPI.
        Dim rows As ClaimRows = fx.AddClaim(Nothing)
        Dim processor As New ClaimsProcessor With {.DistributionList = ClaimRows.Distributions(rows.CCDiId)}
        Dim eclaim As EClaim = Nothing
        ' eclaim is captured by the lambda, so it can be assigned inside CloseMessages and read
        ' afterwards.
        Dim captions As List(Of String) = CloseMessages(Sub() eclaim = CType(processor.ProcessBy(New ElectronicFiling), EClaim))
        ' The missing NPI is reported twice: as a message box with this caption, and as text in
        ' Common.ElectronicErrors naming the client.
        Assert.Contains("Missing NPI", captions)
        Assert.Contains("The rendering provider NPI is required.", Common.ElectronicErrors)
        Assert.Contains("Carter, Sam", Common.ElectronicErrors)
        ' Despite the warning, the claim is still built with its one distribution and saved with a
        ' positive root id.
        Assert.Equal(1, eclaim.DistributionList.Count)
        Assert.True(eclaim.ClaimRootID > 0)
    End Sub

    ''' <summary>
    ''' Mark As Filed sets the primary filed date and the electronic claim status of the charge.
    ''' </summary>
    <Fact>
    Public Sub MarkAsFiled_SetsTheFiledDateAndStatus()
        Dim rows As ClaimRows = fx.AddClaim("1234567893")
        Dim processor As New ClaimsProcessor With {.DistributionList = ClaimRows.Distributions(rows.CCDiId)}
        Dim eclaim As EClaim = CType(processor.ProcessBy(New ElectronicFiling), EClaim)
        ' The result carries only the electronic claim; its other two parts are Nothing.
        Dim dlg As New frmClaimProcResult(New ClaimProcessResult(Nothing, eclaim, Nothing), False)
        Dim captions As List(Of String) = CloseMessages(Sub() CallPrivate(dlg, "btnMarkAsFiled_Click", dlg, EventArgs.Empty))
        Assert.Single(captions)
        ' The outcome is read back through the entity model, so the assertions see what was stored
        ' rather than what the form shows.
        Using ot As New FenneTor.OTEntities(Common.GetOTEntityConnection)
            Dim t As FenneTor.ClientTransaction = ot.ClientTransactions.Where(Function(c) c.CtrnId = rows.CtrnId).First
            Assert.True(t.CtrnInsrFiledPrimeDate.HasValue)
            Assert.Equal(CShort(ePaperStatus.UnPrinted), t.ClaimSubmStatus)
        End Using
    End Sub

    ''' <summary>
    ''' The "Do NOT include a carriage return" option ends each segment with "~" alone; without it
    ''' each segment ends with "~" and a line break.
    ''' </summary>
    <Fact>
    Public Sub Print_CarriageReturnOption_DecidesTheLineBreaks()
        Dim rows As ClaimRows = fx.AddClaim("1234567893")
        Dim processor As New ClaimsProcessor With {.DistributionList = ClaimRows.Distributions(rows.CCDiId)}
        Dim eclaim As EClaim = CType(processor.ProcessBy(New ElectronicFiling), EClaim)
        ' Each value gets a fresh file path, so the second check cannot read the first run's file.
        ' Setting bUseCarriageReturn True is the case expected to have no line feed.
        For Each noCarriageReturn As Boolean In {True, False}
            eclaim.bUseCarriageReturn = noCarriageReturn
            eclaim.FilePath = Common.GetEClaimFilePath()
            eclaim.Print()
            Assert.Equal(Not noCarriageReturn, File.ReadAllText(eclaim.FilePath).Contains(vbLf))
        Next
    End Sub

    ''' <summary>
    ''' The grid lists the charges by date, not in the order they were loaded; the ticked row's
    ''' charge is the one produced.
    ''' </summary>
    <Fact>
    Public Sub ProduceClaims_SortedGrid_TakesTheTickedCharge()
        ' Both charges start on the same service date; only "later" is then moved a day forward,
        ' so it sorts after "earlier" even though it was added first.
        Dim later As ClaimRows = fx.AddClaim("1234567893")
        Dim earlier As ClaimRows = fx.AddClaim("1234567893")
        Using conn As New Data.SqlClient.SqlConnection(fx.Db.ConnectionString)
            conn.Open()
            ClaimRows.Exec(conn, "UPDATE ClientTransactions SET CtrnDate = @p0 WHERE CtrnId = @p1", New Date(2024, 3, 5), later.CtrnId)
        End Using
        Dim frm As New frmSearch
        frm.Show()
        Application.DoEvents()
        frm.rbDate.SelectedIndex = 0
        frm.rbPatients.SelectedIndex = 3
        For i As Integer = 0 To frm.chkClients.ItemCount - 1
            If {later.ClntId, earlier.ClntId}.Contains(CInt(frm.chkClients.GetItemValue(i))) Then frm.chkClients.SetItemChecked(i, True)
        Next
        CallPrivate(frm, "btnResults_Click", frm, EventArgs.Empty)
        ' Grid row 0 holds the earlier-dated charge.
        Assert.Equal(earlier.CCDiId, CInt(frm.GridView1.GetRowCellValue(0, "CcdiID")))
        ' A non-zero data source index at row 0 shows the view order differs from the load order,
        ' so the test really exercises a sorted grid.
        Assert.NotEqual(0, frm.GridView1.GetDataSourceRowIndex(0))
        frm.CheckSelection.SelectRow(0, True)
        ' GetCheckedIDs must map the ticked view row to its own charge, returning that CCDiId as a
        ' string.
        Assert.Equal({CStr(earlier.CCDiId)}, CType(CallPrivate(frm, "GetCheckedIDs"), ArrayList).Cast(Of String))
        frm.Close()
    End Sub

    ''' <summary>
    ''' A city, state and zip line padded with spaces, as from a fixed-width column, keeps the
    ''' five-digit zip.
    ''' </summary>
    <Fact>
    Public Sub Parse4LineAddress_PaddedZipLine_KeepsTheZip()
        ' The trailing spaces after the zip imitate a fixed-width column; the parsed zip must
        ' still be exactly the five digits.
        Dim addr As Filing.NameAddressInfo = CType(CallPrivate(New ElectronicFiling, "Parse4LineAddress", "Harbor Clinic", "5 Bay Rd", "", "Albany, NY 12208  "), Filing.NameAddressInfo)
        Assert.Equal("12208", addr.Zip)
    End Sub
End Class
