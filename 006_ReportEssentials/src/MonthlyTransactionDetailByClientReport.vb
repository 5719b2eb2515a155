''' <summary>
''' The transactions in the date range by month, then client. The rows are those of the
''' transaction detail report, whose query yields every column this layout reads.
''' </summary>
Partial Public Class MonthlyTransactionDetailByClientReport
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
        Dim detail As New TransactionDetailByProviderReport
        detail.DateFrom = DateFrom
        detail.DateTo = DateTo
        detail.ExcludeBilledCharges = ExcludeBilledCharges
        detail.SelectedClients = SelectedClients
        detail.ColClientID = ColClientID
        detail.SelectedProviders = SelectedProviders
        detail.ColProviderID = ColProviderID
        detail.SelectedActions = SelectedActions
        detail.ColActionsID = ColActionsID
        detail.GenerateParentSQL()
        ParentSQLStatement = detail.ParentSQLStatement
    End Sub

End Class
