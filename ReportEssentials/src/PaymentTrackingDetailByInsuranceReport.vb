' Builds the payment tracking detail report by insurance on the shared Report base, overriding its
' hooks to set flags, fill the title and date range labels, and supply the parent and child SQL.
' The SQL comes from shared methods on PaymentTrackingDetailByClientReport. At print time, one
' header cell's BeforePrint handler colours the whole payment table from showChildColor.
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class PaymentTrackingDetailByInsuranceReport
    Inherits ReportEssentials.Report

    Private showChildColor As Boolean 'self reference to toggle between the colour schemes of primary and secondary subreports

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
    ''' All ten header and detail cells are coloured from this one header cell's event. The detail
    ''' cells therefore keep whichever scheme was set when the header last printed.
    ''' </summary>
    Private Sub cellHeaderPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderPaymentDate.BeforePrint
        ' While showChildColor is False, its Boolean default, the Else branch resets every cell to
        ' Transparent.
        If Me.showChildColor = True Then
            Me.cellHeaderPaymentDate.BackColor = Color.AntiqueWhite
            Me.cellHeaderPaymentType.BackColor = Color.AntiqueWhite
            Me.cellHeaderPaymentNote.BackColor = Color.AntiqueWhite
            Me.cellHeaderPaymentAmount.BackColor = Color.AntiqueWhite
            Me.cellHeaderDeductible.BackColor = Color.AntiqueWhite
            Me.cellPaymentDate.BackColor = Color.AntiqueWhite
            Me.cellPaymentType.BackColor = Color.AntiqueWhite
            Me.cellPaymentNote.BackColor = Color.AntiqueWhite
            Me.cellPaymentAmount.BackColor = Color.AntiqueWhite
            Me.cellDeductible.BackColor = Color.AntiqueWhite
        Else
            Me.cellHeaderPaymentDate.BackColor = Color.Transparent
            Me.cellHeaderPaymentType.BackColor = Color.Transparent
            Me.cellHeaderPaymentNote.BackColor = Color.Transparent
            Me.cellHeaderPaymentAmount.BackColor = Color.Transparent
            Me.cellHeaderDeductible.BackColor = Color.Transparent
            Me.cellPaymentDate.BackColor = Color.Transparent
            Me.cellPaymentType.BackColor = Color.Transparent
            Me.cellPaymentNote.BackColor = Color.Transparent
            Me.cellPaymentAmount.BackColor = Color.Transparent
            Me.cellDeductible.BackColor = Color.Transparent

        End If
    End Sub
    ''' <summary>
    ''' Only sets three base-class flags to True, turning on the basic tab, the report title group
    ''' and the date range selection group.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        ShowBasicTab = True
        ShowGrpReportTitle = True
        ShowGrpDateRangeSelection = True
    End Sub

    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub SetDateRangeHeader()
        ' Plain string concatenation gives "From " & DateFrom & " Through " & DateTo, with each
        ' date in its default string form.
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ' Passing Me lets the client report's shared builder read this report's settings, so both
        ' reports use the same parent query logic.
        ParentSQLStatement = PaymentTrackingDetailByClientReport.ParentSQL(Me)
    End Sub

    Public Overrides Sub GenerateChildSQL()
        ' The child query is built the same way, so changes there affect both reports.
        ChildSQLStatement = PaymentTrackingDetailByClientReport.ChildSQL(Me)
    End Sub
End Class
