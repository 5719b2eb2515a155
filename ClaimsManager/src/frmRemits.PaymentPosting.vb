Imports DevExpress.XtraEditors
Imports TorteDex

Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Lists the remit's service lines that are not yet posted (ProcessedOn empty), one row per
    ''' line with its claim's patient, payer and rendering provider, and attaches the check marks.
    ''' </summary>
    Private Sub PopulateGrid(ByVal headerKey As Integer)
        ' Lines are read once into a list, ordered by patient last name and then line key, before
        ' any per-line stored procedure call; already posted lines are left out, so a posted line
        ' disappears from this grid and shows in the history grid instead.
        Dim lines As List(Of RemitServiceLineDetail) = (From l In Remitdata.RemitServiceLineDetails
                                                        Where l.RemitClaimDetail.RemitClaimHeader.HeaderKey = headerKey AndAlso l.ProcessedOn Is Nothing
                                                        Order By l.RemitClaimDetail.PatLastName_2100_NM103, l.ServiceLineKey
                                                        Select l).ToList
        ' A new list replaces the previous one on each call; the payment button and the View
        ' Charges link both read rows from it.
        Selectdata = New List(Of RemitInformation)
        For Each line As RemitServiceLineDetail In lines
            Dim claim As RemitClaimDetail = line.RemitClaimDetail
            Dim remitheader As RemitHeader = claim.RemitClaimHeader.RemitHeader
            Dim info As New RemitInformation
            With info
                ' ChargeId and ServiceLineKey both hold the line key as text; the View Charges
                ' link matches ChargeId against a grid cell.
                .ChargeId = CStr(line.ServiceLineKey)
                .ServiceLineKey = CStr(line.ServiceLineKey)
                .PatLastName = claim.PatLastName_2100_NM103
                .PatFirstName = claim.PatFirstName_2100_NM104
                ' The nested If takes the first date present: line single date, then line start
                ' date, then claim start date.
                .ServiceDate = CStr(If(line.ServiceSingleDate_2110_DTM02, If(line.ServiceStartDate_2110_DTM02, claim.ClaimStartDate_2100_DTM02)))
                ' A missing amount formats as "0.00" and 12.5 as "12.50".
                .ChargeAmt = Format(line.LineChargeAmount_2110_SVC02.GetValueOrDefault, "0.00")
                .PmtAmt = Format(line.LinePaymentAmount_2110_SVC03.GetValueOrDefault, "0.00")
                ' ControlID must parse as an integer: posting converts it with CInt and uses it to
                ' look up the charge distribution.
                .ControlID = line.LineItemControlNum_2110_REF02
                .Payer = remitheader.PayerName_1000A_N102
                .RendProviderFName = claim.RendProvFirstName_2100_NM104
                .RendProviderLName = claim.RendProvLastName_2100_NM103
                .ReferenceNo = remitheader.PmtRefNum_TRN02
                .InsClaimOrder = claim.ClmStatusCode_2100_CLP02
                ' The line entity is kept, both as the source of the adjustment child rows and so
                ' posting can update it directly.
                .Reasons = line
                ' Only the first validity row is used, and ClientID and ReasonCodes stay empty
                ' unless it has a CtrnID.
                Dim check = (From c In Paymentdata.sp_835ValidityChecks(line.ServiceLineKey)).FirstOrDefault
                If check IsNot Nothing AndAlso check.CtrnID.HasValue Then
                    .ClientID = CStr(check.ClntID)
                    .ReasonCodes = check.LineItemControlNum
                End If
            End With
            Selectdata.Add(info)
        Next
        ' The check-mark selection is attached only after the data source is set.
        bsResults.DataSource = Selectdata
        _checkselection.View = grdvClaims
    End Sub

    ''' <summary>
    ''' The adjustment rows under each line: group code (CO/PR/OA/PI), reason code and amount.
    ''' </summary>
    Private Sub grdvReasons_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvReasons.CustomUnboundColumnData
        ' The list source index is turned into a row handle before the adjustment row is fetched.
        Dim adjustment As RemitServiceLineAdjustment = sender.GetRow(sender.GetRowHandle(e.ListSourceRowIndex))
        If adjustment IsNot Nothing AndAlso e.IsGetData Then
            ' Columns are matched by FieldName here, not by Name as in the claims view.
            Select Case e.Column.FieldName
                Case "AdjustmentCode"
                    e.Value = adjustment.AdjCode_2110_CAS01
                Case "AdjustmentReason"
                    e.Value = adjustment.AdjReasonCode_2110_CAS02
                Case "ReasonAmt"
                    ' A missing CAS amount is shown as 0.
                    e.Value = adjustment.AdjAmount_2110_CAS03.GetValueOrDefault
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Posts each checked ERA line: a payment transaction with the chosen payment method, its
    ''' allocation to the charge's distribution, the distribution's paid and adjusted amounts (the
    ''' patient responsibility moves to the secondary insurer or the client), and the line marked
    ''' processed. Lines whose validity check gives an Alert are reported and skipped.
    ''' </summary>
    Private Sub cmdProcessPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProcessPayment.Click
        ' The list is only used to tell whether anything is checked; the loop below reads the
        ' checked rows again.
        Dim ids As ArrayList = GetCheckedIDs()
        If ids.Count = 0 Then
            XtraMessageBox.Show("Please select the payments to process.", "ERA Payment Processing")
            Exit Sub
        End If
        ' Cleared first, so the message at the end reports only this run.
        Common.AlertError = ""
        Dim clients As New List(Of Integer)
        Try
            For i As Integer = 0 To _checkselection.SelectedCount - 1
                Dim info As RemitInformation = Selectdata(_checkselection.GetSelectedRowHandle(i))
                Dim status As Common.strucValidityCheck = RemitCalcs.ClaimValidityCheck(CInt(info.ServiceLineKey))
                ' A line with a non-numeric ControlID is skipped as well, even when its status is
                ' not Alert.
                If status.sStatus = "Alert" OrElse Not IsNumeric(info.ControlID) Then
                    RemitCalcs.SetAlert(info.ChargeId, info.PatFirstName, info.PatLastName, status.sError)
                    Continue For
                End If
                Dim line As RemitServiceLineDetail = info.Reasons
                Dim remitheader As RemitHeader = line.RemitClaimDetail.RemitClaimHeader.RemitHeader
                ' First throws when the procedure returns no row; the Catch then skips both saves,
                ' the archive and the grid reloads.
                Dim check = Paymentdata.sp_835ValidityChecks(line.ServiceLineKey).First
                Dim ccdiId As Integer = CInt(info.ControlID)
                ' ControlID is taken as the charge distribution id; First throws if none matches.
                Dim dist As CtrnChargeDistribution = (From d In Paymentdata.CtrnChargeDistributions Where d.CCDiId = ccdiId).First
                Dim charge As ClientTransaction = dist.ClientTransaction
                Dim paid As Decimal = line.LinePaymentAmount_2110_SVC03.GetValueOrDefault
                ' only what the charge does not hold yet: the patient responsibility beyond the client's
                ' portion, and the allowed fee beyond the ERA's allowed amount (else the other CAS amounts)
                Dim patResp As Decimal = Math.Max(0, check.AdjAmount.GetValueOrDefault - check.CCDiIDNetDue.GetValueOrDefault)
                ' Example: CAS rows CO 40, PR 20 and OA 5 give 45. When the ERA allowed amount is
                ' present it replaces this: OTAllowedAmt 100 and AllowedAmt835 80 give 20.
                Dim otherAdj As Decimal = (From a In line.RemitServiceLineAdjustments Where a.AdjCode_2110_CAS01 <> "PR" Select a.AdjAmount_2110_CAS03.GetValueOrDefault).Sum
                If check.AllowedAmt835.HasValue Then otherAdj = Math.Max(0, check.OTAllowedAmt.GetValueOrDefault - check.AllowedAmt835.Value)

                ' The payment is fully allocated: its amount equals the ERA paid amount, nothing
                ' is left unallocated, and one allocation of that amount goes to the distribution.
                Dim payment As New ClientTransaction
                With payment
                    .ClntId = charge.ClntId
                    .CPolId = dist.CPolId
                    .ProvId = charge.ProvId
                    .TranId = check.TranID
                    ' The transaction date is the ERA payment date, not the posting time.
                    .CtrnDate = remitheader.PmtDate_BPR16
                    .CtrnAmount = paid
                    .CtrnAmountPaid = paid
                    .CtrnAmountUnallocated = 0
                    .PMetId = lstPaymentMethod.SelectedValue
                    .CtrnReferenceNumber = remitheader.PmtRefNum_TRN02
                    .UserIdCreated = OTUser
                    .DateCreated = Now
                End With
                Dim allocation As New PaymentAllocation
                allocation.CCDiId = ccdiId
                allocation.PallAmount = paid
                allocation.UserIdCreated = OTUser
                allocation.DateCreated = Now
                payment.PaymentAllocations.Add(allocation)
                Paymentdata.AddToClientTransactions(payment)

                ' the insurer's share shrinks by its contractual and patient-responsibility
                ' adjustments; the latter is owed by the secondary insurer or else the client
                dist.CCDiAmountPaid = dist.CCDiAmountPaid.GetValueOrDefault + paid
                ' Example: NetDue 100, paid 60, otherAdj 20, patResp 20 give NetDue 60 and
                ' AmountDue 60 - 60 = 0, with Adjustment falling by 40.
                dist.CCDiAdjustment = dist.CCDiAdjustment.GetValueOrDefault - otherAdj - patResp
                dist.CCDiNetDue = dist.CCDiNetDue.GetValueOrDefault - otherAdj - patResp
                ' AmountDue is recomputed from the two values just set rather than adjusted, so
                ' any earlier AmountDue value is discarded.
                dist.CCDiAmountDue = dist.CCDiNetDue - dist.CCDiAmountPaid
                dist.ServiceLineKey = line.ServiceLineKey
                dist.UserIdLastModified = OTUser
                dist.LastModifiedDate = Now
                ' The secondary distribution is found among this charge's own distributions, else
                ' the first one of type 0; if neither exists, only the insurer's side is reduced.
                If patResp <> 0 Then
                    Dim secondaryId As Integer = RemitCalcs.FindSecondaryIns(ccdiId)
                    Dim owner As CtrnChargeDistribution
                    If secondaryId > 0 Then
                        owner = (From d In charge.CtrnChargeDistributions Where d.CCDiId = secondaryId).FirstOrDefault
                    Else
                        owner = (From d In charge.CtrnChargeDistributions Where d.CCDiType = 0).FirstOrDefault
                    End If
                    If owner IsNot Nothing Then
                        owner.CCDiFixedAmount = owner.CCDiFixedAmount.GetValueOrDefault + patResp
                        owner.CCDiNetDue = owner.CCDiNetDue.GetValueOrDefault + patResp
                        owner.CCDiAmountDue = owner.CCDiAmountDue.GetValueOrDefault + patResp
                        owner.UserIdLastModified = OTUser
                        owner.LastModifiedDate = Now
                    End If
                End If
                ' Charge totals are summed over all its distributions after both the insurer and
                ' owner changes, so they include both.
                charge.CtrnSumOfCCDIAmountPaid = charge.CtrnChargeDistributions.Sum(Function(d) d.CCDiAmountPaid.GetValueOrDefault)
                charge.CtrnSumOfCCDIAdjustment = charge.CtrnChargeDistributions.Sum(Function(d) d.CCDiAdjustment.GetValueOrDefault)
                charge.CtrnSumOfCCDINetDue = charge.CtrnChargeDistributions.Sum(Function(d) d.CCDiNetDue.GetValueOrDefault)
                charge.CtrnSumOfCCDIAmountDue = charge.CtrnChargeDistributions.Sum(Function(d) d.CCDiAmountDue.GetValueOrDefault)

                ' Setting ProcessedOn is what moves the line from PopulateGrid's list into
                ' PopulateHistoryGrid's.
                line.ProcessedOn = Now
                line.ProcessedBy = OTUser
                ' Each client is kept once, so balances are recalculated once per client however
                ' many of its lines were posted.
                If Not clients.Contains(charge.ClntId) Then clients.Add(charge.ClntId)
            Next
            ' Both contexts are saved only after every checked line is handled; the balance
            ' recalculation runs only after both saves succeed.
            Paymentdata.SaveChanges()
            Remitdata.SaveChanges()
            For Each clntId As Integer In clients
                OTData.CalcPartyBalances(clntId, OTUser)
            Next
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "ERA Payment Processing")
            Exit Sub
        End Try

        If Common.AlertError.Length > 0 Then
            XtraMessageBox.Show(Common.AlertError, "ERA Payment Processing")
        End If
        ' Archiving runs even when some lines were skipped with alerts, and it removes the source
        ' file from its folder.
        ArchiveFile()
        PopulateGrid(RemitHeaderKey)
        PopulateHistoryGrid()
    End Sub

End Class
