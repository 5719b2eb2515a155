Imports System.Data.SqlClient
Imports System.IO
Imports ClaimsManager
Imports Xunit

<Collection("ClaimDatabase")>
Public Class RemitsTests
    Private ReadOnly fx As ClaimDatabase

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    ''' <summary>
    ''' Each call opens its own connection and serves both queries and updates; for updates, the
    ''' returned value is simply ignored.
    ''' </summary>
    Private Function Scalar(ByVal sql As String) As Object
        Using conn As New SqlConnection(fx.Db.ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Two charges filed electronically, each with a client share, and the 835 that pays them: the
    ''' first in full, the second 110.00 of an allowed 130.00 (contractual reduction 20.00, patient
    ''' responsibility 20.00); a third line names no charge.
    ''' </summary>
    Private Function PaidCharges(ByRef full As ClaimRows, ByRef part As ClaimRows) As String
        full = fx.AddClaim("1234567893")
        part = fx.AddClaim("1234567893")
        ' The Payment code and EFT method are inserted only when missing, because every test
        ' sharing the database calls this helper. The Object result is compared to 0 late-bound.
        If Scalar("SELECT COUNT(*) FROM TransactionCodes WHERE TranName = 'Payment'") = 0 Then
            Scalar("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('Payment', 'P')")
            Scalar("INSERT INTO PaymentMethods (PMetName, PMetType) VALUES ('EFT', 2)")
        End If
        For Each rows As ClaimRows In {full, part}
            Scalar("UPDATE ClientTransactions SET CtrnStatus = 'C' WHERE CtrnId = " & rows.CtrnId)
            ' The insurance share is fixed at 150 with nothing paid or adjusted, matching the 150
            ' charged in each CLP below.
            Scalar("UPDATE CtrnChargeDistributions SET CCDiFixedAmount = 150, CCDiAdjustment = 0, CCDiAmountPaid = 0 WHERE CCDiId = " & rows.CCDiId)
            ' A type 0 row with all zeros is added as the client's share; posting later moves the
            ' patient responsibility onto it.
            Scalar("INSERT INTO CtrnChargeDistributions (CtrnId, CCDiType, CCDiFixedAmount, CCDiAdjustment, CCDiNetDue, CCDiAmountDue, CCDiAmountPaid) VALUES (" & rows.CtrnId & ", 0, 0, 0, 0, 0, 0)")
        Next
        Dim processor As New ClaimsProcessor
        processor.DistributionList = ClaimRows.Distributions(full.CCDiId, part.CCDiId)
        ' Both charges must go out in one 837, since the 835 answers both.
        Dim eclaim As EClaim = processor.ProcessBy(New ElectronicFiling With {.ClaimFreqTypeCode = ClaimFreqTypeCode.Original})
        Assert.Equal(2, eclaim.DistributionList.Count)

        ' The payer pays 150 plus 110, which is the BPR total of 260. The second claim's allowed
        ' amount is 130, i.e. 150 less the 20 contractual reduction; of that, 110 is paid and 20
        ' is the patient's. REF*6R echoes the CCDiId from the 837, and 999999 matches no charge.
        Dim segs As New List(Of String) From {
            "ISA*00*          *00*          *ZZ*BHH01          *ZZ*SENDER01       *240320*1200*^*00501*000000101*0*P*:",
            "GS*HP*BHH01*SENDER01*20240320*1200*101*X*005010X221A1", "ST*835*0001",
            "BPR*I*260*C*ACH*CCP*01*999999999*DA*123456*1512345678**01*888888888*DA*654321*20240320",
            "TRN*1*EFT7788*1512345678", "DTM*405*20240320", "N1*PR*Blue Harbor Health", "N3*PO Box 100", "N4*Albany*NY*12201",
            "N1*PE*Harbor Therapy Group*XX*1234567893", "LX*1",
            "CLP*" & full.ClntId & "*1*150*150*0*12*PAYER1*11*1", "NM1*QC*1*Carter*Sam****MI*MEM12345", "NM1*82*1*Reyes*Dana****XX*1234567893",
            "SVC*HC:90837*150*150**1", "DTM*472*20240304", "REF*6R*" & full.CCDiId, "AMT*B6*150",
            "CLP*" & part.ClntId & "*1*150*110*20*12*PAYER2*11*1", "NM1*QC*1*Carter*Sam****MI*MEM12345", "NM1*82*1*Reyes*Dana****XX*1234567893",
            "SVC*HC:90837*150*110**1", "DTM*472*20240304", "CAS*CO*45*20", "CAS*PR*2*20", "REF*6R*" & part.CCDiId, "AMT*B6*130",
            "CLP*999*1*90*0*0*12*PAYER3*11*1", "NM1*QC*1*Nobody*Ned****MI*X1",
            "SVC*HC:90837*90*0**1", "DTM*472*20240304", "REF*6R*999999", "AMT*B6*90"}
        ' Two segments, ISA and GS, come before ST, so the ST-to-SE count is Count minus 2 plus SE
        ' itself. For example, 40 entries give SE*39.
        segs.Add("SE*" & (segs.Count - 1) & "*0001")
        ' These trailers repeat the GS06 control number (101) and the ISA13 control number
        ' (000000101) written above.
        segs.AddRange({"GE*1*101", "IEA*1*000000101"})
        ' The file name includes the full charge's id, so each test writes and imports its own
        ' file.
        Dim path As String = IO.Path.Combine(fx.ClaimFolder, "era" & full.CCDiId & ".rmt")
        ' Segments are joined with "~" and a carriage return, and the file ends with one.
        File.WriteAllText(path, String.Join("~" & vbCr, segs) & "~" & vbCr)
        Return path
    End Function

    ''' <summary>
    ''' Opens frmRemits, gives it the file, and runs Show Claims, asserting that the import raised
    ''' no message box.
    ''' </summary>
    Private Function ShowClaims(ByVal path As String) As frmRemits
        Dim frm As New frmRemits
        frm.Show()
        Application.DoEvents()
        frm.btnFilePath.Text = path
        ' The path is given to the form twice: in the button text and in the private Remitfilepath
        ' field.
        frm.GetType().GetField("Remitfilepath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(frm, path)
        Assert.Empty(CloseMessages(Sub() CallPrivate(frm, "btnShowClaims_Click_1", frm, EventArgs.Empty)))
        Return frm
    End Function

    ''' <summary>
    ''' Rows are matched by ControlID text, not by position, so the lookup still works after the
    ''' grid is re-sorted; it returns Nothing when no row matches.
    ''' </summary>
    Private Shared Function Validity(ByVal frm As frmRemits, ByVal ccdiId As Integer) As String
        For h As Integer = 0 To frm.grdvClaims.DataRowCount - 1
            If CStr(frm.grdvClaims.GetRowCellValue(h, "ControlID")) = CStr(ccdiId) Then Return CStr(frm.grdvClaims.GetRowCellValue(h, "ValidityCheck"))
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Show Claims from File imports the 835 and lists its lines with their validity: the full
    ''' payment checks out, the patient responsibility the charge does not carry is a warning, and
    ''' the line with no charge is an alert.
    ''' </summary>
    <Fact>
    Public Sub ShowClaims_ImportsThe835AndChecksEachLine()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        ' RemitHeaderKey is the key of the header row the import wrote, used to query it directly.
        Dim headerKey As Integer = GetPrivate(frm, "RemitHeaderKey")

        Assert.Equal("Blue Harbor Health", Scalar("SELECT PayerName_1000A_N102 FROM RemitHeader WHERE HeaderKey = " & headerKey))
        Assert.Equal(3, frm.grdvClaims.DataRowCount)
        ' A full payment is OK; the partly paid line carries patient responsibility the charge's
        ' share does not, so it is a Warning; the unmatched id is an Alert.
        Assert.Equal("OK", Validity(frm, full.CCDiId))
        Assert.Equal("Warning", Validity(frm, part.CCDiId))
        Assert.Equal("Alert", Validity(frm, 999999))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Process Payments posts the checked lines: a payment with its allocation to each charge's
    ''' insurance share, reduced by the contractual and patient-responsibility amounts, the latter
    ''' moved to the client's share, and the lines
    ''' marked processed; the line with no charge is reported and left unposted.
    ''' </summary>
    <Fact>
    Public Sub ProcessPayments_PostsTheLinesAndReportsTheAlert()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        For h As Integer = 0 To frm.grdvClaims.DataRowCount - 1
            frm.CheckSelection.SelectRow(h, True)
        Next
        Dim captions As List(Of String) = CloseMessages(Sub() CallPrivate(frm, "cmdProcessPayment_Click", frm, EventArgs.Empty))

        Assert.Contains("ERA Payment Processing", captions)
        Assert.Contains("ID: ", Common.AlertError)
        Assert.Contains("Nobody", Common.AlertError)
        ' Full charge: 150 paid, nothing left due.
        Assert.Equal(150D, CDec(Scalar("SELECT CCDiAmountPaid FROM CtrnChargeDistributions WHERE CCDiId = " & full.CCDiId)))
        Assert.Equal(0D, CDec(Scalar("SELECT CCDiAmountDue FROM CtrnChargeDistributions WHERE CCDiId = " & full.CCDiId)))
        ' Partly paid charge: 110 paid, and the adjustment of -40 is the 20 contractual plus 20
        ' patient responsibility, leaving 150 - 110 - 40 = 0 due.
        Assert.Equal(110D, CDec(Scalar("SELECT CCDiAmountPaid FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        Assert.Equal(-40D, CDec(Scalar("SELECT CCDiAdjustment FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        Assert.Equal(0D, CDec(Scalar("SELECT CCDiAmountDue FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        ' The 20 patient responsibility now sits as amount due on the client's type 0 share.
        Assert.Equal(20D, CDec(Scalar("SELECT CCDiAmountDue FROM CtrnChargeDistributions WHERE CCDiType = 0 AND CtrnId = " & part.CtrnId)))
        Assert.Equal(110D, CDec(Scalar("SELECT SUM(PallAmount) FROM PaymentAllocations WHERE CCDiId = " & part.CCDiId)))
        ' Only the two matched lines are marked processed; the 999999 line is not.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM RemitServiceLineDetails WHERE ProcessedOn IS NOT NULL AND LineItemControlNum_2110_REF02 IN ('" & full.CCDiId & "', '" & part.CCDiId & "')")))
        ' only the unposted alert line is left in the list
        Assert.Equal(1, frm.grdvClaims.DataRowCount)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Sorted by control ID, the list still shows each line's own validity.
    ''' </summary>
    <Fact>
    Public Sub SortedClaims_ShowEachLinesOwnValidity()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        ' After the descending sort, the 999999 line is first, so row positions no longer match
        ' the import order checked below.
        frm.grdvClaims.SortInfo.Add(New DevExpress.XtraGrid.Columns.GridColumnSortInfo(frm.colControlID, DevExpress.Data.ColumnSortOrder.Descending))
        Assert.Equal("999999", CStr(frm.grdvClaims.GetRowCellValue(0, "ControlID")))
        Assert.Equal("OK", Validity(frm, full.CCDiId))
        Assert.Equal("Warning", Validity(frm, part.CCDiId))
        Assert.Equal("Alert", Validity(frm, 999999))
        frm.Close()
    End Sub

    ''' <summary>
    ''' View ERA Report opens the remit's report in the preview.
    ''' </summary>
    <Fact>
    Public Sub ViewEraReport_ShowsTheRemitInThePreview()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        ' The preview is taken to be the most recently opened frmPreview.
        CallPrivate(frm, "lnkReport_LinkClicked", frm, Nothing)
        Dim preview As frmPreview = Application.OpenForms.OfType(Of frmPreview)().Last
        Assert.True(preview.PrintControl1.PrintingSystem.Pages.Count > 0)
        preview.Close()
        frm.Close()
    End Sub

    ''' <summary>
    ''' Comparing the line shows the ERA beside the charge; its charge, opened in frmOTUpdate, takes a
    ''' new split of the allowed fee, and Save writes the shares and the charge's balance; the line
    ''' then posts without taking the ERA's adjustments a second time.
    ''' </summary>
    <Fact>
    Public Sub CompareAndCorrectCharge_SavesTheNewSplit()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        ' This is the imported service line whose REF02 is the partly paid charge's id.
        Dim lineKey As Integer = Scalar("SELECT MAX(ServiceLineKey) FROM RemitServiceLineDetails WHERE LineItemControlNum_2110_REF02 = '" & part.CCDiId & "'")

        ' The comparison puts the 835's 110 paid and 20 patient responsibility beside the charge's
        ' own 150 allowed fee and flags the mismatch.
        Dim compare As New frmRemitCompare(lineKey)
        Assert.Equal("110.00", compare.txt835PaymentAmt.Text)
        Assert.Equal("20.00", compare.txt835PatientResponse.Text)
        Assert.Equal("150.00", compare.txtOTAllowedFee.Text)
        Assert.Contains("patient responsibility", compare.lblShowAlerts.Text)

        Dim update As New frmOTUpdate(part.CCDiId)
        update.Show()
        Application.DoEvents()
        Assert.Equal("150.00", update.txtProviderFee.Text)
        Assert.Equal(2, update.GridView1.DataRowCount)
        ' The "Self" row is the client's share and gets 20; the other share gets 110, so the split
        ' totals the 130 typed as the allowed fee.
        For h As Integer = 0 To update.GridView1.DataRowCount - 1
            Dim isClient As Boolean = CStr(update.GridView1.GetRowCellValue(h, "Role")) = "Self"
            update.GridView1.SetRowCellValue(h, "FixedDue", If(isClient, 20D, 110D))
        Next
        update.txtAllowedFee.Text = "130.00"
        CallPrivate(update, "cmdSave_Click", update, EventArgs.Empty)

        Assert.Equal(110D, CDec(Scalar("SELECT CCDiFixedAmount FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        Assert.Equal(20D, CDec(Scalar("SELECT CCDiAmountDue FROM CtrnChargeDistributions WHERE CCDiType = 0 AND CtrnId = " & part.CtrnId)))
        ' The fee adjustment of -20 is 130 - 150, and the charge's total due of 130 is 110 + 20.
        Assert.Equal(-20D, CDec(Scalar("SELECT CtrnFeeAdjustment FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
        Assert.Equal(130D, CDec(Scalar("SELECT CtrnSumOfCCDIAmountDue FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
        compare.Close()

        For h As Integer = 0 To frm.grdvClaims.DataRowCount - 1
            If CStr(frm.grdvClaims.GetRowCellValue(h, "ControlID")) = CStr(part.CCDiId) Then frm.CheckSelection.SelectRow(h, True)
        Next
        CloseMessages(Sub() CallPrivate(frm, "cmdProcessPayment_Click", frm, EventArgs.Empty))
        ' The split already reflects the ERA, so posting leaves the adjustment at 0 and moves no
        ' second 20 to the client.
        Assert.Equal(0D, CDec(Scalar("SELECT CCDiAdjustment FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        Assert.Equal(0D, CDec(Scalar("SELECT CCDiAmountDue FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
        Assert.Equal(20D, CDec(Scalar("SELECT CCDiFixedAmount FROM CtrnChargeDistributions WHERE CCDiType = 0 AND CtrnId = " & part.CtrnId)))
        Assert.Equal(110D, CDec(Scalar("SELECT CtrnSumOfCCDIAmountPaid FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
        ' After the 110 payment, only the client's 20 remains due on the charge.
        Assert.Equal(20D, CDec(Scalar("SELECT CtrnSumOfCCDIAmountDue FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Amounts typed into frmOTUpdate's split grid are committed once each and move the footer sum;
    ''' Save refuses a sum other than the allowed fee and stores a matching split.
    ''' </summary>
    <Fact>
    Public Sub TypedSplit_MovesTheSumAndSavesWhenItMatchesTheAllowedFee()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        ' Only the rows are needed here; the returned file path is ignored.
        PaidCharges(full, part)
        Dim update As New frmOTUpdate(part.CCDiId)
        update.Show()
        Application.DoEvents()
        Dim changes As Integer
        ' Counting CellValueChanged shows that each typed amount commits exactly once.
        AddHandler update.GridView1.CellValueChanged, Sub() changes += 1
        ' Edits go through the inner DataGridView; the FixedDue column is found by its Tag, which
        ' refers to colFixedDue.
        Dim dgv As DataGridView = update.grdResults.Controls(0).Controls.OfType(Of DataGridView)().Single
        Dim col As Integer = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is update.colFixedDue).Index
        For h As Integer = 0 To 1
            dgv.CurrentCell = dgv(col, h)
            dgv.BeginEdit(True)
            dgv.EditingControl.Text = If(CStr(update.GridView1.GetRowCellValue(h, "Role")) = "Self", "20", "110")
            dgv.EndEdit()
        Next
        Assert.Equal(2, changes)
        Assert.Equal(130D, CDec(update.GridView1.Columns("FixedDue").SummaryItem.SummaryValue))

        ' The allowed fee has not yet been changed to 130, so the 130 sum does not match; Save
        ' shows only its "Save Changes" message and stores nothing.
        Assert.Equal({"Save Changes"}, CloseMessages(Sub() CallPrivate(update, "cmdSave_Click", update, EventArgs.Empty)))
        update.txtAllowedFee.Text = "130.00"
        CallPrivate(update, "cmdSave_Click", update, EventArgs.Empty)
        Assert.Equal(110D, CDec(Scalar("SELECT CCDiFixedAmount FROM CtrnChargeDistributions WHERE CCDiId = " & part.CCDiId)))
    End Sub

    ''' <summary>
    ''' Saved again after the ERA is posted, the split keeps the charge's balance the sum of its
    ''' shares' amounts due, the posted (negative) adjustments included.
    ''' </summary>
    <Fact>
    Public Sub SplitSavedAfterPosting_KeepsTheChargesBalance()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        For h As Integer = 0 To frm.grdvClaims.DataRowCount - 1
            If CStr(frm.grdvClaims.GetRowCellValue(h, "ControlID")) = CStr(part.CCDiId) Then frm.CheckSelection.SelectRow(h, True)
        Next
        ' Only the partly paid line is posted before the split is saved again.
        CloseMessages(Sub() CallPrivate(frm, "cmdProcessPayment_Click", frm, EventArgs.Empty))
        frm.Close()

        Dim update As New frmOTUpdate(part.CCDiId)
        update.Show()
        Application.DoEvents()
        update.txtAllowedFee.Text = "170.00"
        CallPrivate(update, "cmdSave_Click", update, EventArgs.Empty)
        ' The charge's balance stays the sum of its shares' amounts due: 0 on the insurance share
        ' plus 20 on the client's.
        Assert.Equal(20D, CDec(Scalar("SELECT CtrnSumOfCCDIAmountDue FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
        Assert.Equal(130D, CDec(Scalar("SELECT CtrnSumOfCCDINetDue FROM ClientTransactions WHERE CtrnId = " & part.CtrnId)))
    End Sub

    ''' <summary>
    ''' View Unprocessed Payments finds the imported remit by its import date and payer, and Show
    ''' Payments lists its lines again.
    ''' </summary>
    <Fact>
    Public Sub UnprocessedPayments_FindsTheImportedRemitByDateAndPayer()
        Dim full As ClaimRows = Nothing, part As ClaimRows = Nothing
        Dim frm As frmRemits = ShowClaims(PaidCharges(full, part))
        ' The header key is kept so the search on a fresh form can be checked to find this very
        ' remit.
        Dim headerKey As Integer = GetPrivate(frm, "RemitHeaderKey")
        frm.Close()

        frm = New frmRemits
        frm.Show()
        Application.DoEvents()
        frm.lstInsuranceCompany.Text = "Blue Harbor Health"
        CallPrivate(frm, "btnSearchERA_Click", frm, EventArgs.Empty)
        ' HeaderKey is read late-bound from each list item, whatever its type.
        Dim found = (From f In frm.lstSelectFile.Items Where CInt(CallByName(f, "HeaderKey", CallType.Get)) = headerKey).ToList
        Assert.Single(found)
        frm.lstSelectFile.SelectedItem = found(0)
        CallPrivate(frm, "cmdShowPayments_Click_1", frm, EventArgs.Empty)
        ' All three lines are listed again, since none were posted.
        Assert.Equal(3, frm.grdvClaims.DataRowCount)
        frm.Close()
    End Sub

End Class
