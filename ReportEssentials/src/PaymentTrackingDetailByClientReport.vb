''' <summary>
''' Lists each insurance charge in the date range with the payments allocated to it, grouped by
''' client. The insurance and provider versions read the same SQL (ParentSQL and ChildSQL here).
''' </summary>
Partial Public Class PaymentTrackingDetailByClientReport
    Inherits Report

    ''' <summary>
    ''' Only the basic tab is shown, so client, provider and action choices never reach these
    ''' queries; the date range and the internal name alone decide the rows.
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
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ParentSQLStatement = ParentSQL(Me)
    End Sub

    Public Overrides Sub GenerateChildSQL()
        ChildSQLStatement = ChildSQL(Me)
    End Sub

    ''' <summary>
    ''' One row per charge dated @DateFrom to @DateTo with its insurer's share: the primary policy
    ''' when the report's internal name contains "primary", else the secondary one.
    ''' </summary>
    Friend Shared Function ParentSQL(ByVal rpt As Report) As String
        ' Secondary is the default; ToLower makes the test ignore case, so an internal name such
        ' as "InsPrimaryTracking" becomes "insprimarytracking", matches, and switches both the
        ' policy type and the filed-date column.
        Dim policyType As String = "S"
        Dim filedDate As String = "CtrnInsrFiled2ndDate"
        If rpt.ReportInternalName.ToLower.Contains("primary") Then
            policyType = "P"
            filedDate = "CtrnInsrFiledPrimeDate"
        End If
        ' CDate turns the report's date strings into dates, so text that is not a date throws here
        ' before any SQL is built.
        rpt.SQLParameters("DateFrom") = CDate(rpt.DateFrom)
        rpt.SQLParameters("DateTo") = CDate(rpt.DateTo)
        rpt.SQLParameters("PolicyType") = policyType

        Dim sql As String = ""
        sql &= "SELECT Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, InsuranceCompanies.InsrId, InsrName AS InsrPriName, InsrPhone AS InsrPriPhone, "
        sql &= "ProvLastName + ', ' + ProvFirstName AS ProvName, TranName, ClientTransactions.CtrnId, ClientTransactions.CtrnAmount AS CtrnAmountCharge, "
        sql &= "ClientTransactions.CtrnDate AS CtrnDateCharge, ClientTransactions.CtrnNotes, CCDiAmountDue, CCDiNetDue, CCDiAdjustment, ClntNotes, "
        ' The column name is one of the two fixed names chosen above, and the [Filed Date] alias
        ' gives the layout one column name whichever policy is read.
        sql &= "ClientTransactions." & filedDate & " AS [Filed Date] "
        sql &= "FROM (((((CtrnChargeDistributions INNER JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
        sql &= "INNER JOIN ClientTransactions ON ClientTransactions.CtrnId = CtrnChargeDistributions.CtrnId) "
        sql &= "INNER JOIN Clients ON Clients.ClntId = ClientTransactions.ClntId) "
        ' These LEFT JOINs keep a charge whose provider or insurer row is missing, with those
        ' columns null.
        sql &= "LEFT JOIN Providers ON ClientTransactions.ProvId = Providers.ProvId) "
        sql &= "LEFT JOIN InsuranceCompanies ON InsuranceCompanies.InsrId = ClientInsurancePolicies.InsrId) "
        sql &= "INNER JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
        sql &= "WHERE CCDiType = 1 AND CPolType = @PolicyType AND TranType = 'C' AND ClientTransactions.CtrnStatus <> 'S' "
        sql &= "AND ClientTransactions.CtrnDate >= @DateFrom AND ClientTransactions.CtrnDate <= @DateTo "
        sql &= "ORDER BY ClntLastName, ClntFirstName, ClientTransactions.CtrnDate"
        Return sql
    End Function

    ''' <summary>
    ''' The payment allocations made to the insurer's share of those charges, keyed by the charge's
    ''' CtrnId.
    ''' </summary>
    Friend Shared Function ChildSQL(ByVal rpt As Report) As String
        Dim sql As String = ""
        sql &= "SELECT CtrnChargeDistributions.CtrnId, Payments.CtrnDate AS PaymentDate, PallAmount, PallAmountToDeductible, Payments.CtrnReferenceNumber, PMetName "
        ' ClientTransactions is joined twice, under the Payments and Charges aliases: once for the
        ' payment and once for the charge it was allocated to.
        sql &= "FROM ((((PaymentAllocations INNER JOIN ClientTransactions AS Payments ON Payments.CtrnId = PaymentAllocations.CtrnId) "
        sql &= "INNER JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCDiId = PaymentAllocations.CCDiId) "
        sql &= "INNER JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
        sql &= "INNER JOIN ClientTransactions AS Charges ON Charges.CtrnId = CtrnChargeDistributions.CtrnId) "
        sql &= "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId = Payments.PMetId "
        ' The range tests the charge's date, not the payment's, so a payment dated after @DateTo
        ' still appears when its charge falls inside the range.
        sql &= "WHERE CCDiType = 1 AND CPolType = @PolicyType AND Charges.CtrnDate >= @DateFrom AND Charges.CtrnDate <= @DateTo "
        sql &= "ORDER BY Payments.CtrnDate"
        Return sql
    End Function

End Class
