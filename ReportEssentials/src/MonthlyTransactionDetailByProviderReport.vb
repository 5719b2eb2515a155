''' <summary>
''' The transactions in the date range by month within provider, then client. The rows are those of the
''' transaction detail report, whose query yields every column this layout reads.
''' </summary>
Partial Public Class MonthlyTransactionDetailByProviderReport
    Inherits Report

    Public Overrides Sub LoadProperties()
        ShowBasicTab = True
        ShowAdvancedTab = True
        ShowClientsTab = True
        ShowProvidersTab = True
        ShowActionsTab = True
        ShowGrpReportTitle = True
        ShowGrpDateRangeSelection = True
        ShowExcludeBilledChargesField = True
    End Sub

    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub SetDateRangeHeader()
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ParentSQLStatement = MonthlyTransactionDetailByClientReport.DetailSQL(Me)
    End Sub

End Class
