' Lists insurance distributions that match a user-built filter, lets the user tick rows, and turns
' the ticked rows into claims on a background worker. ShowCharges validates the filter, and
' PopulateGrid fills distribdata and binds a projection of it to the grid with a check-mark
' selection. Produce Claims copies the control values into fields and then starts the worker.
' DoWork feeds the chosen distributions to one ClaimsProcessor for an electronic filing, a paper
' filing and a 0212 paper filing. RunWorkerCompleted shows the bundled claims in a dialog. The
' radio buttons write their choices into shared Common flags.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports FenneTor
Imports ClaimsModel
Partial Public Class frmSearch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Entity context behind the PopulateGrid queries; it lives as long as the form, so each search
    ''' reuses it.
    ''' </summary>
    Dim otdata As New OTEntities(Common.GetOTEntityConnection)
    ''' <summary>
    ''' -1 stands for no frequency type picked; DoWork then uses ClaimFreqTypeCode.Original.
    ''' </summary>
    Private _clmFreqIndex As Integer = -1
    ''' <summary>
    ''' This field and the next two hold control values taken on the UI thread before the worker
    ''' starts, so DoWork reads them and not the controls.
    ''' </summary>
    Private _clmFreqItem As Object
    Private _clmRefNumber As String
    Private _useCarriageReturn As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowCharges.Click
        ShowCharges()
    End Sub

#Region "Button Event Handlers"
    Private Sub btnProcessClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProduceClaims.Click
        ' RunWorkerAsync throws if the worker is already running, so a second click while claims
        ' are being produced is ignored.
        If ClaimProcessWorker.IsBusy Then Return
        _clmFreqIndex = cbxClmFreqTypeCode.SelectedIndex
        _clmFreqItem = cbxClmFreqTypeCode.SelectedItem
        _clmRefNumber = txtClmRefNumber.Text
        _useCarriageReturn = ckCarriageReturn.Checked
        ' Hidden again in RunWorkerCompleted, whether or not a result came back.
        barProgress.Visible = True
        ClaimProcessWorker.RunWorkerAsync()

    End Sub
#End Region

#Region "Background Worker Events"
    Private Sub ClaimProcessWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ClaimProcessWorker.DoWork
        'Make the services call
        Common.WriteLogEntry("Creating paper and electronic claims...")
        Try
            ' Reorders distribdata in place by transaction date.
            distribdata = (From d In distribdata
                    Order By d.ClientTransaction.CtrnDate
                    Select d).ToList
            Dim ids As ArrayList = GetCheckedIDs()
            Dim distribution As List(Of InsuranceDistribution)

            ' When every row is ticked, the whole list is used, and the selected IDs are not
            ' needed.
            If _checkselection.IsAllSelected Then

                distribution = (From d In distribdata
                 Order By d.ClientTransaction.CtrnDate
                    Select d).ToList
            Else

                ' GetCheckedIDs returns strings, so each key is compared as text; a ticked row
                ' whose CcdiID is 42 matches a distribution whose CCDiId.ToString is "42".
                distribution = (From d In distribdata
                Where ids.Contains(d.CCDiId.ToString)
                Order By d.ClientTransaction.CtrnDate
                  Select d).ToList
            End If

            ' With nothing selected, no claims are made and e.Result stays Nothing, so the
            ' completion handler opens no dialog.
            If distribution.Count > 0 Then


                ' The three filings below all go through this one processor and its
                ' DistributionList.
                Dim Processor As New ClaimsProcessor

                Processor.DistributionList = distribution

                Dim efiling As ElectronicFiling
                Dim filing As PaperFiling
                Dim eclaim As EClaim

                efiling = New ElectronicFiling
                efiling.Mode = Common.FilingMode
                efiling.Submissionno = Nothing
                ' Index -1 means the combo box had no selection.
                If _clmFreqIndex = -1 Then
                    efiling.ClaimFreqTypeCode = ClaimFreqTypeCode.Original
                Else
                    efiling.ClaimFreqTypeCode = CType(_clmFreqItem, ClaimFreqTypeCode)
                End If

                ' A blank reference box is sent as Nothing and not as an empty string.
                If String.IsNullOrEmpty(_clmRefNumber) Then
                    efiling.ClaimRefNumber = Nothing
                Else
                    efiling.ClaimRefNumber = _clmRefNumber
                End If
                ' ProcessBy returns a general result that is cast to the claim type matching the
                ' filing passed in.
                eclaim = CType(Processor.ProcessBy(efiling), EClaim)

                eclaim.bUseCarriageReturn = _useCarriageReturn
                ' The file path is set and Print runs only if the processor kept at least one
                ' distribution for electronic filing.
                If eclaim.DistributionList.Count > 0 Then
                    eclaim.FilePath = Common.GetEClaimFilePath()
                    eclaim.Print()
                End If

                filing = New PaperFiling
                Dim paperClaim As PaperClaim = CType(Processor.ProcessBy(filing), PaperClaim)

                Dim filing0212 As New PaperFiling0212
                Dim claim0212 As PaperClaim0212 = CType(Processor.ProcessBy(filing0212), PaperClaim0212)

                ' Only this line sets e.Result, so a result exists only when every filing above
                ' finished.
                e.Result = New ClaimProcessResult(paperClaim, eclaim, claim0212, False)


            End If
            Common.WriteLogEntry("Paper and electronic claims created.")

        Catch ex As Exception
            ' Any failure is shown here and leaves e.Result empty, so no result dialog follows.
            XtraMessageBox.Show(ex.ToString, "Error In Claims Process")
        End Try

    End Sub

    Private Sub ClaimProcessWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ClaimProcessWorker.RunWorkerCompleted
        barProgress.Visible = False
        ' Nothing here means either nothing was selected or DoWork caught an exception.
        If e.Result IsNot Nothing Then
            Dim frm As New frmClaimProcResult(CType(e.Result, ClaimProcessResult), False)

            frm.sortByInsuranceCompany = False
            frm.ShowDialog()
        End If

    End Sub
#End Region

    Private Sub GridView1_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor

        ' Every column except the check-mark column refuses its editor, so ticking rows is the
        ' only edit allowed in the grid.
        If Not GridView1.FocusedColumn.FieldName = "CheckMarkSelection" Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Walks the check selection by index, turns each position into a row handle, and reads that
    ''' row's CcdiID as a string for the matching in DoWork.
    ''' </summary>
    Private Function GetCheckedIDs() As ArrayList
        Dim ids As New ArrayList
        Dim id As String = ""
        Dim PCID As String = String.Empty
        For i As Integer = 0 To _checkselection.SelectedCount - 1
            Dim rowhandle As Integer = _checkselection.GetSelectedRowHandle(i)
            ids.Add(CStr(GridView1.GetListSourceRowCellValue(rowhandle, "CcdiID")))

        Next
        Return ids
    End Function

#Region "Step3Page Events"

    Private Sub frmSearch_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
#End Region

    Private Sub ShowCharges()
        Dim settings As New FilterSettings

        ' If the filter fails validation, the grid and the buttons keep their current state.
        If ValidateFilter() Then
            GenerateFilterSettings(settings)
        Else
            Return
        End If

        PopulateGrid(settings)

        ' Produce Claims is enabled here, once the grid holds the result of a valid filter.
        btnProduceClaims.Enabled = True
        lcgrpAdvElecClaims.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists the insurance distributions (of the payer type chosen: primary or secondary policy) of
    ''' the charges that match the filter, one row per distribution, and attaches the check marks.
    ''' Charges already marked as filed for that payer type are left out unless asked for.
    ''' </summary>
    Private Sub PopulateGrid(ByVal settings As FilterSettings)
        ' The value of the chosen payer option is compared with CPolType; "S" also picks the
        ' secondary filed date in the filed-charges test below.
        Dim payerType As String = rbPayerType.Properties.Items(rbPayerType.SelectedIndex).Value
        Dim query As IQueryable(Of InsuranceDistribution) = From d In otdata.Distributions.OfType(Of InsuranceDistribution)()
                                                            Where d.ClientInsurancePolicy.CPolType = payerType

        If settings.DatesChoice = FilterSettings.DateOptions.SelectedDates Then
            Dim fromDate As Date = settings.FromDate.Value
            ' A day is added so the end is exclusive and the last day counts in full; with ToDate
            ' on day N, the bound is midnight of day N+1, so a charge at 14:30 on day N passes.
            Dim toDate As Date = settings.ToDate.Value.AddDays(1)
            query = query.Where(Function(d) d.ClientTransaction.CtrnDate.Value >= fromDate AndAlso d.ClientTransaction.CtrnDate.Value < toDate)
        End If
        If settings.PriInsuranceChoice = FilterSettings.InsuranceOptions.SelectedInsuranceCompanies Then
            ' The selected IDs become an Integer list before the query, so Contains compares them
            ' with the integer key.
            Dim insrIds As List(Of Integer) = (From id In settings.SelInsrIDList Select CInt(id)).ToList
            query = query.Where(Function(d) insrIds.Contains(d.ClientInsurancePolicy.InsrId))
        End If
        If settings.ClientsChoice = FilterSettings.ClientOptions.ActiveClientsOnly Then
            query = query.Where(Function(d) d.ClientTransaction.Client.ClntActiveInd.Value = 1)
        ElseIf settings.ClientsChoice = FilterSettings.ClientOptions.SelectedClients Then
            Dim clntIds As List(Of Integer) = (From id In settings.SelClntIDList Select CInt(id)).ToList
            query = query.Where(Function(d) clntIds.Contains(d.ClientTransaction.ClntId.Value))
        End If
        If settings.ProvidersChoice = FilterSettings.ProviderOptions.SelectedProviders Then
            Dim provIds As List(Of Integer) = (From id In settings.SelProvIDList Select CInt(id)).ToList
            query = query.Where(Function(d) provIds.Contains(d.ClientTransaction.ProvId.Value))
        End If
        ' A charge counts as filed once the date for this payer type is set.
        If Not settings.IncludFiledCharges Then
            If payerType = "S" Then
                query = query.Where(Function(d) Not d.ClientTransaction.CtrnInsrFiled2ndDate.HasValue)
            Else
                query = query.Where(Function(d) Not d.ClientTransaction.CtrnInsrFiledPrimeDate.HasValue)
            End If
        End If
        If settings.ExcludeZeroDistrib Then
            ' Keeps only distributions that still have a positive amount due.
            query = query.Where(Function(d) d.CCDiAmountDue.Value > 0)
        End If
        If settings.IncludPolActiveFile Then
            query = query.Where(Function(d) d.ClientInsurancePolicy.CPolFileInd = 1 AndAlso d.ClientInsurancePolicy.CPolActiveInd.Value = 1)
        End If
        If settings.IncludeUnpaidOverdue Then
            ' Unpaid: nothing paid on the distribution yet; overdue: the service date is past.
            Dim today As Date = Now.Date
            query = query.Where(Function(d) (Not d.CCDiAmountPaid.HasValue OrElse d.CCDiAmountPaid.Value = 0) AndAlso d.ClientTransaction.CtrnDate.Value < today)
        End If

        ' The database query runs here; the policy-date check that follows is applied in memory to
        ' the loaded list.
        distribdata = query.ToList
        ' A missing begin or end date leaves that side of the policy open; a missing transaction
        ' date becomes the earliest Date, which fails any set begin date.
        If settings.IncludePolicyDateCheck Then
            distribdata = (From d In distribdata
                           Where (Not d.ClientInsurancePolicy.CPolPolicyBeginDate.HasValue OrElse d.ClientInsurancePolicy.CPolPolicyBeginDate.Value <= d.ClientTransaction.CtrnDate.GetValueOrDefault) AndAlso
                                 (Not d.ClientInsurancePolicy.CPolPolicyEndDate.HasValue OrElse d.ClientInsurancePolicy.CPolPolicyEndDate.Value >= d.ClientTransaction.CtrnDate.GetValueOrDefault)
                           Select d).ToList
        End If

        ' The rendering provider is OverrideProvider when set, otherwise the billing provider;
        ' each navigation is checked for Nothing so a missing link shows as blank. CcdiID is the
        ' column GetCheckedIDs reads back.
        bsResults.DataSource = (From d In distribdata
                                Let c = d.ClientTransaction
                                Let rend = If(c.OverrideProvider, c.BillRenderingProvider)
                                Select New With {.CtrnDate = c.CtrnDate,
                                                 .ClientName = c.Client.ClntLastName & ", " & c.Client.ClntFirstName,
                                                 .TransCode = If(c.TransactionCode Is Nothing OrElse c.TransactionCode.ProcedureCode Is Nothing, Nothing, c.TransactionCode.ProcedureCode.ProcCode),
                                                 .RendProv = If(rend Is Nothing, Nothing, rend.ProvLastName & ", " & rend.ProvFirstName),
                                                 .DestPayer = d.ClientInsurancePolicy.InsuranceCompany.InsrName,
                                                 .CtrnAmount = c.CtrnAmount,
                                                 .CcdiID = d.CCDiId,
                                                 .BillProv = If(c.BillRenderingProvider Is Nothing, Nothing, c.BillRenderingProvider.ProvLastName & ", " & c.BillRenderingProvider.ProvFirstName),
                                                 .isICDBlock12 = c.isICDBlock12}).ToList
        ' The check selection is attached after the data source is set, so the check marks belong
        ' to the new rows.
        _checkselection.View = GridView1
    End Sub

    Private Sub rbByProvider_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbByInsuranceCompany.CheckedChanged
        ' The insurance-company option's state is stored in Common.isPaperSortedByProvider as it
        ' stands.
        Common.isPaperSortedByProvider = rbByInsuranceCompany.Checked

    End Sub
    Private Sub rbByPatient_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbByPatient.CheckedChanged
        Common.isPaperSortedByPatient = rbByPatient.Checked
    End Sub
    Private Sub rbPrintICD9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPrintICD9.CheckedChanged
        ' Only the option that became checked writes the pair, so the two ICD flags never both end
        ' up True from these handlers.
        If rbPrintICD9.Checked = True Then
            Common.isProcessedUsingICD9 = rbPrintICD9.Checked
            Common.isProcessedUsingICD10 = False
        End If
    End Sub
    Private Sub rbPrintICD10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPrintICD10.CheckedChanged
        If rbPrintICD10.Checked = True Then
            Common.isProcessedUsingICD10 = rbPrintICD10.Checked
            Common.isProcessedUsingICD9 = False
        End If
    End Sub

    Private Sub bsResults_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsResults.CurrentChanged


    End Sub


End Class
