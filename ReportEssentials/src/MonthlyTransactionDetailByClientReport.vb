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
        ParentSQLStatement = DetailSQL(Me)
    End Sub

    ''' <summary>
    ''' The transaction detail report's query for the report's dates and choices; the provider
    ''' version reads it too.
    ''' </summary>
    Friend Shared Function DetailSQL(ByVal rpt As Report) As String
        Dim detail As New TransactionDetailByProviderReport
        detail.DateFrom = rpt.DateFrom
        detail.DateTo = rpt.DateTo
        detail.ExcludeBilledCharges = rpt.ExcludeBilledCharges
        detail.SelectedClients = rpt.SelectedClients
        detail.ColClientID = rpt.ColClientID
        detail.SelectedProviders = rpt.SelectedProviders
        detail.ColProviderID = rpt.ColProviderID
        detail.SelectedActions = rpt.SelectedActions
        detail.ColActionsID = rpt.ColActionsID
        detail.GenerateParentSQL()
        Return detail.ParentSQLStatement
    End Function

End Class
