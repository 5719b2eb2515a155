' Lists each client's charges over a date range, built from two queries. ChargesSQL builds the
' charge rows and stores the dates as query parameters on the report it is given. GenerateChildSQL
' takes its payment query from a provider report that is given the same dates. The summary
' handlers work out combined totals from the values of other labels' summaries, at group and at
' report level.
Imports DALC
Imports DALC.Documents
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class AccountDetailsByClientReport
	Inherits Report

	Public Overrides Sub LoadProperties()
		ShowBasicTab = True
		ShowGrpReportTitle = True
		ShowGrpDateRangeSelection = True
	End Sub

	Public Overrides Sub SetReportTitle()
		lblTitle.Text = ReportTitle
	End Sub

	Public Overrides Sub SetDateRangeHeader()
		' DateFrom and DateTo go into the header as they stand, with no date formatting.
		lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
	End Sub

	Public Overrides Sub GenerateParentSQL()
		ParentSQLStatement = ChargesSQL(Me)
	End Sub

	''' <summary>
	''' The payment rows are those of the provider version, whose child query this report shares.
	''' </summary>
	Public Overrides Sub GenerateChildSQL()
		' The helper must get both dates before its GenerateChildSQL runs; otherwise its query
		' would not use this report's range.
		Dim byProvider As New AccountDetailsByProviderReport
		byProvider.DateFrom = DateFrom
		byProvider.DateTo = DateTo
		byProvider.GenerateChildSQL()
		ChildSQLStatement = byProvider.ChildSQLStatement
	End Sub

	''' <summary>
	''' One row per charge dated @DateFrom to @DateTo (status 'S' left out, as in the payment rows),
	''' with the totals of its distributions.
	''' </summary>
	Friend Shared Function ChargesSQL(ByVal rpt As Report) As String
		' The parameters are set on rpt, not returned, so rpt must be the report that runs the
		' returned SQL. CDate throws if either value can't be converted to a date.
		rpt.SQLParameters("DateFrom") = CDate(rpt.DateFrom)
		rpt.SQLParameters("DateTo") = CDate(rpt.DateTo)

		Dim sql As String = ""
		sql &= "SELECT ClntLastName + ', ' + ClntFirstName AS ClntName, ProvLastName + ', ' + ProvFirstName AS ProvName, Charges.CtrnId AS CtrnID, Charges.CtrnDate, TranName, "
		sql &= "ISNULL(Charges.CtrnAmount, 0) AS CtrnAmtCharge, ISNULL(CtrnFeeAdjustment, 0) AS CtrnFeeAdj, ISNULL(CtrnSumOfCCDIAdjustment, 0) AS CtrnCCDIAdj, "
		sql &= "ISNULL(CtrnSumOfCCDINetDue, 0) AS CtrnCCDINetDue, ISNULL(CtrnSumOfCCDIAmountPaid, 0) AS CtrnCCDIAmtPaid, ISNULL(CtrnSumOfCCDIAmountDue, 0) AS CtrnCCDIAmtDue "
		sql &= "FROM ((ClientTransactions AS Charges INNER JOIN Clients ON Clients.ClntId = Charges.ClntId) "
		' The left join keeps charges with no provider; their ProvName comes out null.
		sql &= "LEFT JOIN Providers ON Providers.ProvId = Charges.ProvId) "
		sql &= "INNER JOIN TransactionCodes ON TransactionCodes.TranId = Charges.TranId "
		' Both date bounds are inclusive.
		sql &= "WHERE TranType = 'C' AND Charges.CtrnStatus <> 'S' AND Charges.CtrnDate >= @DateFrom AND Charges.CtrnDate <= @DateTo "
		' Sorting by client name first keeps each client's charges together for grouping, with
		' dates ascending inside each client.
		sql &= "ORDER BY ClntLastName, ClntFirstName, Charges.CtrnDate"
		Return sql
	End Function

	Private Sub lblGroupTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles lblGroupTotalAdj.SummaryGetResult
		' Setting e.Handled keeps this sum in place of the label's own summary. For example,
		' write-offs 20 and adjustments 5 give 25.
		e.Result = (Convert.ToDecimal(Me.lblGroupWO.Summary.GetResult()) + Convert.ToDecimal(Me.lblGroupAdjustments.Summary.GetResult()))
		e.Handled = True
	End Sub

	Private Sub lblGroupTotalPaid_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles lblGroupTotalPaid.SummaryGetResult
		' Net group payment is paid minus write-offs, as in the provider report.
		e.Result = (Convert.ToDecimal(Me.lblGroupPaid.Summary.GetResult()) - Convert.ToDecimal(Me.lblGroupWO.Summary.GetResult()))
		e.Handled = True
	End Sub

	Private Sub lblReportTotalAmtPd_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles lblReportTotalAmtPd.SummaryGetResult
		' Same rule over the whole report: paid minus write-offs.
		e.Result = (Convert.ToDecimal(Me.lblReportPaid.Summary.GetResult()) - Convert.ToDecimal(Me.lblReportWO.Summary.GetResult()))
		e.Handled = True
	End Sub

	Private Sub lblReportTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles lblReportTotalAdj.SummaryGetResult
		' Report-wide write-offs plus adjustments, like the group total.
		e.Result = (Convert.ToDecimal(Me.lblReportWO.Summary.GetResult()) + Convert.ToDecimal(Me.lblReportAdj.Summary.GetResult()))
		e.Handled = True
	End Sub

	Friend WithEvents lblGroupWO As DevExpress.XtraReports.UI.XRLabel

	Friend WithEvents lblGroupAdjustments As DevExpress.XtraReports.UI.XRLabel

End Class
