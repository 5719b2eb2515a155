Imports DALC
Imports DALC.Documents
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class AccountDetailsByClientReport
	Inherits Report

	Private Sub lblGroupTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs)
		' Sums the group's write-off and adjustment totals; a Nothing result converts to zero.
		e.Result = (Convert.ToDecimal(Me.lblGroupWO.Summary.GetResult()) + Convert.ToDecimal(Me.lblGroupAdjustments.Summary.GetResult()))
		' Otherwise the label's built-in summary overrides this sum.
		e.Handled = True
	End Sub

	Friend WithEvents lblGroupWO As DevExpress.XtraReports.UI.XRLabel

	Friend WithEvents lblGroupAdjustments As DevExpress.XtraReports.UI.XRLabel

End Class
