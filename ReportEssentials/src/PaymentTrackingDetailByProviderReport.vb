' Prints payment tracking detail rows for a provider, reusing the query builders from
' PaymentTrackingDetailByClientReport and passing this report to them for the parent and child
' SQL. The base Report calls the overridden hooks to choose which option groups appear, to fill
' the title and date-range labels, and to build the queries. One private flag decides whether the
' payment header and detail cells print tinted or transparent.
Partial Public Class PaymentTrackingDetailByProviderReport

    Inherits Report

    ''' <summary>
    ''' When True, all ten payment header and detail cells print AntiqueWhite; when False, they
    ''' print Transparent.
    ''' </summary>
    Private showChildColor As Boolean

    Friend WithEvents cellHeaderPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderDeductible As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDeductible As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Only the header date cell's BeforePrint fires this handler, yet it recolors every header and
    ''' detail cell at once. Each branch sets all ten cells, so no tint from an earlier pass is left
    ''' behind.
    ''' </summary>
    Private Sub cellHeaderPaymentDate_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderPaymentDate.BeforePrint

        If showChildColor Then
            cellHeaderPaymentDate.BackColor = System.Drawing.Color.AntiqueWhite
            cellHeaderPaymentType.BackColor = System.Drawing.Color.AntiqueWhite
            cellHeaderPaymentNote.BackColor = System.Drawing.Color.AntiqueWhite
            cellHeaderPaymentAmount.BackColor = System.Drawing.Color.AntiqueWhite
            cellHeaderDeductible.BackColor = System.Drawing.Color.AntiqueWhite
            cellPaymentDate.BackColor = System.Drawing.Color.AntiqueWhite
            cellPaymentType.BackColor = System.Drawing.Color.AntiqueWhite
            cellPaymentNote.BackColor = System.Drawing.Color.AntiqueWhite
            cellPaymentAmount.BackColor = System.Drawing.Color.AntiqueWhite
            cellDeductible.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            cellHeaderPaymentDate.BackColor = System.Drawing.Color.Transparent
            cellHeaderPaymentType.BackColor = System.Drawing.Color.Transparent
            cellHeaderPaymentNote.BackColor = System.Drawing.Color.Transparent
            cellHeaderPaymentAmount.BackColor = System.Drawing.Color.Transparent
            cellHeaderDeductible.BackColor = System.Drawing.Color.Transparent
            cellPaymentDate.BackColor = System.Drawing.Color.Transparent
            cellPaymentType.BackColor = System.Drawing.Color.Transparent
            cellPaymentNote.BackColor = System.Drawing.Color.Transparent
            cellPaymentAmount.BackColor = System.Drawing.Color.Transparent
            cellDeductible.BackColor = System.Drawing.Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' Only these three display flags are set here.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        ShowBasicTab = True
        ShowGrpReportTitle = True
        ShowGrpDateRangeSelection = True
    End Sub

    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    ''' <summary>
    ''' DateFrom and DateTo are joined as they stand, with no formatting, for example "From 1/1/2020
    ''' Through 1/31/2020".
    ''' </summary>
    Public Overrides Sub SetDateRangeHeader()
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ParentSQLStatement = PaymentTrackingDetailByClientReport.ParentSQL(Me)
    End Sub

    ''' <summary>
    ''' The child query also comes from the client report's shared builder, with this report passed
    ''' in.
    ''' </summary>
    Public Overrides Sub GenerateChildSQL()
        ChildSQLStatement = PaymentTrackingDetailByClientReport.ChildSQL(Me)
    End Sub
End Class
