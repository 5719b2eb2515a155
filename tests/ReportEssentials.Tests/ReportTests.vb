Imports ReportEssentials
Imports Xunit

''' <summary>
''' Each report class as the main window runs it: internal name and title from its catalogue entry,
''' LoadProperties, the filter dialog's OK, then GetReportData over the March 2026 practice.
''' </summary>
<Collection("Practice")>
Public Class ReportTests

    ''' <summary>
    ''' The range covers every seeded March 2026 transaction and claim.
    ''' </summary>
    Private Shared ReadOnly dtFrom As Date = #3/1/2026#
    Private Shared ReadOnly dtTo As Date = #3/31/2026#

    ''' <summary>
    ''' Taking the fixture as a parameter makes xUnit seed the database and set Common before any
    ''' report runs.
    ''' </summary>
    Public Sub New(ByVal practice As PracticeDatabase)
    End Sub

    ''' <summary>
    ''' Run mimics the main window. It sets the name and title, lets Filter.Apply call
    ''' LoadProperties and press OK, then calls GetReportData and hands back the report's
    ''' DataSource.
    ''' </summary>
    Private Shared Function Run(ByVal rpt As Report, ByVal internalName As String, Optional ByVal choose As Action(Of frmReportFilter) = Nothing) As DataSet
        ' Filter.Apply calls LoadProperties, so the internal name must be set before it. One class
        ' can serve several entries, such as the primary and secondary payment tracking names.
        rpt.ReportInternalName = internalName
        rpt.ReportTitle = internalName
        Using frm As frmReportFilter = Filter.Apply(rpt, dtFrom, dtTo, choose)
            ' The test fails here if the dialog rejected the chosen options, before GetReportData
            ' runs with no filter values.
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        rpt.GetReportData()
        ' CType throws InvalidCastException if the report's DataSource is not a DataSet.
        Return CType(rpt.DataSource, DataSet)
    End Function

    ''' <summary>
    ''' An empty filter makes Select return every row, and null cells count as 0. For example,
    ''' amounts of 60, null and 100 total 160.
    ''' </summary>
    Private Shared Function Total(ByVal table As DataTable, ByVal column As String, Optional ByVal filter As String = "") As Decimal
        Return table.Select(filter).Sum(Function(r) If(r.IsNull(column), 0D, CDec(r(column))))
    End Function

    <Fact>
    Public Sub ElectronicInsuranceListHasOnlyElectronicInsurers()
        Dim ds As DataSet = Run(New GatewayEDIInsuranceListReport, "ElectronicInsuranceList")
        Dim rows As DataRowCollection = ds.Tables("GatewayEDIInsuranceListDT").Rows
        ' Only Acme has the electronic billing flag set, so one row is expected.
        Assert.Equal(1, rows.Count)
        Assert.Equal("Acme Health", rows(0)("Name"))
    End Sub

    <Fact>
    Public Sub FilingHistoryListsElectronicAndPaperClaims()
        Dim ds As DataSet = Run(New InsHistory5010Report, "InsuranceFilingHistory")
        Dim table As DataTable = ds.Tables("InsHistory5010")
        ' There is one electronic claim (charge 1, 100) and one paper claim (charge 3, 150), so
        ' 100 + 150 = 250.
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(1, table.Select("FilingType = '5010 Paper'").Length)
        Assert.Equal(250D, Total(table, "ServiceAmount"))
    End Sub

    <Fact>
    Public Sub ManagedCareByClientListsActiveContracts()
        Dim rpt As New ManagedCareDetailByClient
        Dim ds As DataSet = Run(rpt, "ManagedCareDetailByClient")
        Dim table As DataTable = ds.Tables("ManagedCareDetail")
        Assert.Equal(1, table.Rows.Count)
        Assert.Equal("Carter, Cathy", table.Rows(0)("ClntName"))
        ' The value is 20 authorized less 2 used.
        Assert.Equal(18.0, CDbl(table.Rows(0)("CareVisitsRemaining")))
        ' The sub-report lists the visits used under each contract.
        rpt.CreateDocument()
        Dim usage As ManagedCareUsageDS = CType(rpt.ManagedCareDetailSubReport.ReportSource.DataSource, ManagedCareUsageDS)
        Assert.Equal({#3/2/2026#, #3/9/2026#}, usage.CareUsage.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("CtrnDate"))).OrderBy(Function(d) d).ToArray())
    End Sub

    <Fact>
    Public Sub ManagedCareByInsuranceListsActiveContracts()
        Dim ds As DataSet = Run(New ManagedCareDetailByInsurance, "ManagedCareDetailByInsurance")
        Dim table As DataTable = ds.Tables("ManagedCareDetail")
        Assert.Equal(1, table.Rows.Count)
        ' The only contract is on policy 1, whose insurer is Acme.
        Assert.Equal("Acme Health", table.Rows(0)("InsrName"))
    End Sub

    <Fact>
    Public Sub ManagedCareByProviderListsActiveContracts()
        Dim ds As DataSet = Run(New ManagedCareDetailByProvider, "ManagedCareDetailByProvider")
        Dim table As DataTable = ds.Tables("ManagedCareDetail")
        Assert.Equal(1, table.Rows.Count)
        ' The contract's client, Carter, is under provider 1, Adams.
        Assert.Equal("Adams, Alice", table.Rows(0)("ProvName"))
    End Sub

    <Fact>
    Public Sub ClientNotesListActiveClientsWithNotes()
        Dim ds As DataSet = Run(New ClientNotesByClientReport, "ClientNotesByClient")
        Dim table As DataTable = ds.Tables("ClientNotes")
        ' Evans is left out: she is inactive and has no notes.
        Assert.Equal({"Carter, Cathy", "Dunn, David"}, table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ClntName"))).ToArray())
    End Sub

    <Fact>
    Public Sub PrimaryPaymentsByClientWithTheirCharges()
        Dim ds As DataSet = Run(New InsPaymentTrackingByClient, "PrimaryInsPaymentTrackingByClient")
        ' The two rows are payments 4 and 5. Only payment 4, the 60, is Carter's.
        Assert.Equal(2, ds.Tables("Payments").Rows.Count)
        Assert.Equal(60D, Total(ds.Tables("Payments"), "PaymentAmount", "ClntName = 'Carter, Cathy'"))
        ' The Payments_Charges relation leads from payment 4 to its allocation, 60 against
        ' distribution 1.
        Dim charges As DataRow() = ds.Tables("Payments").Select("PaymentID = 4")(0).GetChildRows("Payments_Charges")
        Assert.Equal(60D, charges.Sum(Function(r) CDec(r("PallAmount"))))
    End Sub

    <Fact>
    Public Sub PrimaryPaymentsByInsuranceTotalPerInsurer()
        Dim ds As DataSet = Run(New InsPaymentTrackingByInsurance, "PrimaryInsPaymentTrackingByInsurance")
        Assert.Equal(100D, Total(ds.Tables("Payments"), "PaymentAmount", "InsrName = 'Blue Mutual'"))
        ' The total is 60 from Acme plus 100 from Blue Mutual.
        Assert.Equal(160D, Total(ds.Tables("Payments"), "PaymentAmount"))
    End Sub

    <Fact>
    Public Sub TransactionDetailByProviderTotalsCharges()
        ' Client option 2 is chosen here. With it, all five transactions come back: three charges
        ' and two payments.
        Dim ds As DataSet = Run(New TransactionDetailByProviderReport, "TransactionDetailByProvider", Sub(f) f.radClientsIncluded.SelectedIndex = 2)
        Dim table As DataTable = ds.Tables("TransactionDetail")
        ' Carter's charges are 100 + 100, and the payments are 60 + 100.
        Assert.Equal(5, table.Rows.Count)
        Assert.Equal(200D, Total(table, "CtrnAmtCharge", "ClntName = 'Carter, Cathy'"))
        Assert.Equal(160D, Total(table, "CtrnAmtPayment"))
    End Sub

    <Fact>
    Public Sub TransactionSummaryByProviderSumsPerClient()
        Dim ds As DataSet = Run(New TransactionSummaryByProviderReport, "TransactionSummaryByProvider")
        Dim table As DataTable = ds.Tables("AccountActivitiySummaryByProvider")
        Assert.Equal(200D, Total(table, "SumCtrnAmtCharge", "ClntName = 'Carter, Cathy'"))
        ' RowCount counts Carter's two charges, 1 and 2.
        Assert.Equal(2, CInt(table.Select("ClntName = 'Carter, Cathy' AND TranType = 'C'")(0)("RowCount")))
    End Sub

    <Fact>
    Public Sub ExcludingBilledChargesKeepsPayments()
        ' Charge 2 becomes 'B', so excluding billed charges drops it. Payment 4 is given a non-'C'
        ' status as well, and the asserts still expect it counted.
        Using cn As New SqlClient.SqlConnection(Common.ConnectionString), cmd As New SqlClient.SqlCommand("UPDATE ClientTransactions SET CtrnStatus = 'B' WHERE CtrnId = 2; UPDATE ClientTransactions SET CtrnStatus = 'P' WHERE CtrnId = 4", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
            Try
                Dim table As DataTable = Run(New TransactionDetailByProviderReport, "TransactionDetailByProvider", Sub(f) f.chkExcludeBilledCharges.Checked = True).Tables("TransactionDetail")
                Assert.Equal(100D, Total(table, "CtrnAmtCharge", "ClntName = 'Carter, Cathy'"))
                Assert.Equal(160D, Total(table, "CtrnAmtPayment"))
            Finally
                ' The database is shared by the whole collection, so the statuses are restored in
                ' Finally even when an assert fails.
                cmd.CommandText = "UPDATE ClientTransactions SET CtrnStatus = 'C' WHERE CtrnId IN (2, 4)"
                cmd.ExecuteNonQuery()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TransactionSummaryFooterTotalsEveryPage()
        Dim rpt As New TransactionSummaryByProviderReport
        Dim table As DataTable = Run(rpt, "TransactionSummaryByProvider").Tables("AccountActivitiySummaryByProvider")
        ' Sixty copies of a payment row make the document run past one page. The footer must still
        ' total every row, not just the last page.
        For i As Integer = 1 To 60 : table.ImportRow(table.Select("TranType = 'P'")(0)) : Next
        rpt.CreateDocument()
        Assert.True(rpt.Pages.Count > 1)
        ' "c2" formats with the thread culture, which is en-US as the fixture set it, matching the
        ' label's currency text.
        Assert.Equal(Total(table, "SumCtrnAmtPayment").ToString("c2"), rpt.XrLabel5.Text)
    End Sub

    <Fact>
    Public Sub MonthlyDetailByClientHasTheMonthsTransactions()
        Dim ds As DataSet = Run(New MonthlyTransactionDetailByClientReport, "MonthlyTransactionDetailByClient")
        Dim table As DataTable = ds.Tables("TransactionDetail")
        Assert.Equal(5, table.Rows.Count)
        ' MonthCtrnDate is compared as the text '3'. All three charges fall in March: 100 + 100 +
        ' 150 = 350.
        Assert.Equal(350D, Total(table, "CtrnAmtCharge", "MonthCtrnDate = '3'"))
    End Sub

    <Fact>
    Public Sub MonthlyDetailByProviderTotalsPerProvider()
        Dim ds As DataSet = Run(New MonthlyTransactionDetailByProviderReport, "MonthlyTransactionDetailByProvider", Sub(f) f.radProvidersIncluded.SelectedIndex = 0)
        ' Baker's only charge is charge 3, 150.
        Assert.Equal(150D, Total(ds.Tables("TransactionDetail"), "CtrnAmtCharge", "ProvId = 2"))
    End Sub

    <Fact>
    Public Sub PaymentTrackingDetailByClientShowsChargesAndPayments()
        Dim ds As DataSet = Run(New PaymentTrackingDetailByClientReport, "PrimaryPaymentTrackingDetailByClient")
        ' There are three primary distributions: 1 (80), 3 (100) and 4 (150). Carter's are 80 +
        ' 100 = 180, and the allocations on the child side are 60 + 100 = 160.
        Assert.Equal(3, ds.Tables("PaymentTrackingDetailParent").Rows.Count)
        Assert.Equal(180D, Total(ds.Tables("PaymentTrackingDetailParent"), "CCdiNetDue", "ClntName = 'Carter, Cathy'"))
        Assert.Equal(160D, Total(ds.Tables("PaymentTrackingDetailChild"), "PallAmount"))
    End Sub

    <Fact>
    Public Sub PaymentTrackingDetailByInsuranceTotalsPerInsurer()
        Dim ds As DataSet = Run(New PaymentTrackingDetailByInsuranceReport, "PrimaryPaymentTrackingDetailByInsurance")
        ' Blue Mutual is primary only on Dunn's policy 3, so distribution 4 gives 150.
        Assert.Equal(150D, Total(ds.Tables("PaymentTrackingDetailParent"), "CCdiNetDue", "InsrPriName = 'Blue Mutual'"))
    End Sub

    <Fact>
    Public Sub SecondaryPaymentTrackingDetailByProviderTakesSecondaryShares()
        Dim ds As DataSet = Run(New PaymentTrackingDetailByProviderReport, "SecondaryPaymentTrackingDetailByProvider")
        Dim parent As DataTable = ds.Tables("PaymentTrackingDetailParent")
        Assert.Equal(1, parent.Rows.Count)
        ' The only secondary distribution is 2: 20 on Carter's charge 1 under Adams.
        Assert.Equal(20D, Total(parent, "CCdiNetDue", "ProvName = 'Adams, Alice'"))
    End Sub

    <Fact>
    Public Sub AccountDetailsByClientComputesItsCustomTotals()
        Dim rpt As New AccountDetailsByClientReport
        Dim ds As DataSet = Run(rpt, "AccountDetailByClient")
        Assert.Equal(200D, Total(ds.Tables("Charges"), "CtrnAmtCharge", "ClntName = 'Carter, Cathy'"))
        ' Payment allocations come back negative in this table: −60 + −100 = −160.
        Assert.Equal(-160D, Total(ds.Tables("Payments"), "PallAmount"))
        Dim results As New List(Of Object)
        ' The handler is added after Run but before CreateDocument, which computes the custom
        ' summaries. The last result recorded is the report total.
        AddHandler rpt.lblReportTotalAmtPd.SummaryGetResult, Sub(s, e) results.Add(e.Result)
        rpt.CreateDocument()
        ' Paid 60 + 0 + 100, less no write-offs.
        Assert.Equal(160D, CDec(results.Last()))
    End Sub

    <Fact>
    Public Sub AccountDetailsByProviderComputesItsCustomTotals()
        Dim rpt As New AccountDetailsByProviderReport
        Dim ds As DataSet = Run(rpt, "AccountDetailByProvider")
        Assert.Equal(150D, Total(ds.Tables("Charges"), "CtrnAmtCharge", "ProvName = 'Baker, Bob'"))
        Dim results As New List(Of Object)
        ' This handler records the paid total of each provider group, so duplicates are removed
        ' before the values are compared.
        AddHandler rpt.lblProvTotalPaid.SummaryGetResult, Sub(s, e) results.Add(e.Result)
        rpt.CreateDocument()
        ' Adams is paid 60 on two charges, Baker 100 on one.
        Assert.Equal({60D, 100D}, results.Select(Function(r) CDec(r)).Distinct().ToArray())
    End Sub

    <Fact>
    Public Sub InsuranceChargeDetailByInsuranceTotalsResponsibleFor()
        ' Option 2 lets all three primary distributions through. Acme holds distributions 1 (80)
        ' and 3 (100), 180 in total.
        Dim ds As DataSet = Run(New InsChargeDetailByInsurance, "PrimaryInsChargeDetailByInsurance", Sub(f) f.radClientsIncluded.SelectedIndex = 2)
        Dim table As DataTable = ds.Tables("InsChargeDetail")
        Assert.Equal(3, table.Rows.Count)
        Assert.Equal(180D, Total(table, "CcdiResponsibleFor", "Insrname = 'Acme Health'"))
    End Sub

    <Fact>
    Public Sub FiledInsuranceChargeDetailByProviderLeavesOutUnfiled()
        ' Option 1 keeps only filed charges. Charges 1 and 3 have a filing date, so two rows
        ' remain, and Adams has 80 from distribution 1.
        Dim ds As DataSet = Run(New InsChargeDetailByProviderRep, "PrimaryInsChargeDetailByProvider", Sub(f) f.radGrpFiledChargesOptions.SelectedIndex = 1)
        Dim table As DataTable = ds.Tables("InsChargeDetail")
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(80D, Total(table, "CcdiResponsibleFor", "ProvName = 'Adams, Alice'"))
    End Sub

End Class
