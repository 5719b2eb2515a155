' Builds a DevExpress report of client transactions grouped by provider, together with the SQL
' that feeds it. LoadProperties sets the base-class flags named for the tabs, the title group, the
' date-range group and the billed-charges option. SetReportTitle and SetDateRangeHeader copy the
' base-class values into the two labels. GenerateParentSQL reads the date range, client, provider
' and action selections and the ExcludeBilledCharges flag, and writes one SELECT into
' ParentSQLStatement. It writes either an Access or a SQL Server form of that statement, and the
' two forms return the same columns.
Imports Common
Imports DevExpress.XtraReports.UI

Partial Public Class TransactionDetailByProviderReport
    Inherits Report

    Friend WithEvents lblTitle As XRLabel
    Friend WithEvents lblDateRangeHeader As XRLabel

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
        ' The base version runs before DateFrom and DateTo are read, and the label shows both
        ' values joined as they stand, with no reformatting.
        MyBase.SetDateRangeHeader()
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ' The string is built only after the base call, and it is stored in ParentSQLStatement at
        ' the end, which replaces whatever was there before.
        MyBase.GenerateParentSQL()
        Dim strSQL As New String("")

        ' Only Access gets this branch. Every other DBType value falls into the SQL Server form
        ' below.
        If (Common.DBType = DBTypes.Access) Then  'MS Access
            strSQL &= "SELECT "
            ' ProvName is built as first name then last name, while ClntName is built as last name
            ' then first name.
            strSQL &= "Providers.ProvId, ProvFirstName & ', ' & ProvLastName As ProvName, Clients.ClntId, ClntLastName & ', ' & ClntFirstName as ClntName, ClntBalanceForward, CtrnDate, "
            ' The nested IIFs are tested in order. For example, TranType 'P' with CtrnRoleType 2
            ' gives 'Payment-' & PartName. Any TranType other than P or A, or a role other than 0
            ' to 2, falls through to TranName.
            strSQL &= "IIF(TranType = 'P' And CtrnRoleType=0 , 'Payment-' & ClntFirstName & ' ' & ClntLastName, IIF(TranType = 'P' And CtrnRoleType=2 , 'Payment-' & PartName, IIF(TranType = 'P' And CtrnRoleType=1 , 'Payment-' & InsrName ,IIF(TranType = 'A' And CtrnRoleType=0 , 'Adj-' & ClntFirstName & ' ' & ClntLastName, IIF(TranType = 'A' And CtrnRoleType=2 , 'Adj-' & PartName, IIF(TranType = 'A' And CtrnRoleType=1 , 'Adj-' & InsrName ,TranName)))))) as TransacName, "

            ' Each amount column keeps a value only for its own TranType and turns NULL into 0, so
            ' a payment row shows 0 in every charge column.
            strSQL &= "IIF(TranType = 'C' and CtrnAmount IS NOT NULL ,CtrnAmount,0) As CtrnAmtCharge, "
            strSQL &= "IIF(TranType = 'C' and CtrnFeeAdjustment IS NOT NULL , CtrnFeeAdjustment,0) as CtrnFeeAdj, "
            ' This column takes a charge's CCDI adjustment sum, or an adjustment row's CtrnAmount.
            ' So an 'A' row with CtrnAmount 25 shows 25 here and also in CtrnAmtAdjustment.
            strSQL &= "IIF(TranType = 'C' and CtrnSumOfCCDIAdjustment IS NOT NULL, CtrnSumOfCCDIAdjustment,IIF(TranType = 'A' And CtrnAmount IS NOT NULL, CtrnAmount,0) ) as CtrnCCDIAdjSum, "
            strSQL &= "IIF(TranType = 'C' and CtrnSumOfCCDIAmountPaid IS NOT NULL, CtrnSumOfCCDIAmountPaid,0) as CtrnCCDiAmtPaid, "

            strSQL &= "IIF(TranType = 'A' And CtrnAmount IS NOT NULL, CtrnAmount,0) As CtrnAmtAdjustment, "
            strSQL &= "IIF(TranType = 'P' And CtrnAmount IS NOT NULL, CtrnAmount,0) As CtrnAmtPayment, "
            strSQL &= "IIF(TranType = 'P' And  CtrnAmountunallocated IS NOT NULL, CtrnAmountunallocated,0) As CtrnAmtUnalloc, "
            ' In Access, MonthYear and MonthYearDisplay are the same text (full month name, comma,
            ' four-digit year), and MonthCtrnDate and YearCtrnDate are text as well.
            strSQL &= "IIF(TranType = 'R' And CtrnAmount IS NOT NULL, CtrnAmount,0) As CtrnAmtRefund, Format(CtrnDate, 'MMMM, YYYY') as MonthYear, Format(CtrnDate, 'MMMM, YYYY') as MonthYearDisplay, Format(CtrnDate, 'MM') as MonthCtrnDate, Format(CtrnDate, 'YYYY') as YearCtrnDate "
            strSQL &= "FROM "
            ' The inner join keeps only transactions that have a client row. The left joins keep a
            ' transaction even when it has no code, party, policy, insurer or provider, leaving
            ' those columns NULL. The nested parentheses are the form Access needs when several
            ' joins are chained.
            strSQL &= "(((((clients INNER JOIN ClientTransactions As Ctrn ON Clients.ClntId = Ctrn.ClntId) "
            strSQL &= "LEFT Join TransactionCodes On Ctrn.TranId = TransactionCodes.TranId) "
            strSQL &= "LEFT JOIN ClientParties as ClntPart on ClntPart.PartId=Ctrn.PartId) "
            strSQL &= "LEFT JOIN ClientInsurancePolicies as CPols on Cpols.CpolId=Ctrn.CpolId) "
            strSQL &= "LEFT JOIN InsuranceCompanies as Insr on Insr.Insrid=Cpols.InsrId) "
            strSQL &= "LEFT Join Providers On Ctrn.ProvId = Providers.ProvId "
            strSQL &= "WHERE "
            ' CDate reads DateFrom and DateTo in the current culture. They are then written as
            ' invariant MM/dd/yyyy inside # delimiters, which is how Access reads date literals,
            ' and both ends of the range are inclusive.
            strSQL &= "(CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# And CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#) "
            ' Rows with status 'S' are dropped for every TranType, whether or not billed charges
            ' are excluded.
            strSQL &= "and CtrnStatus <> 'S' "
            ' Together with the <> 'S' test, this keeps charges only when their status is 'C';
            ' rows of other TranTypes are not filtered by status here.
            If ExcludeBilledCharges Then strSQL &= "and (TranType <> 'C' Or TranType Is Null Or CtrnStatus='C') "
            ' Case 2 adds no filter, and any value outside 0 to 3 also adds none.
            Select Case SelectedClients
                Case 0  'ONLY ACTIVE
                    strSQL &= "AND ClntActiveInd = 1 "
                Case 1  'ONLY INACTIVE
                    strSQL &= "AND ClntActiveInd = 0 "
                Case 2  'ALL CLIENTS
                Case 3  'SELECTED ONLY
                    ' The text from GenerateInClause follows the column name directly and must
                    ' supply the comparison. It also has to end with a separator, because the next
                    ' fragment starts without a space.
                    strSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            Select Case SelectedProviders
                Case 0  'ALL PROVIDERS
                Case 1  'SELECTED ONLY
                    ' Providers is left-joined, so filtering on Providers.ProvId also drops every
                    ' transaction that has no provider row.
                    strSQL &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedActions
                Case 0 'ALL Actions
                Case 1  'SELECTED ONLY
                    ' Filtering on the left-joined TransactionCodes drops transactions with no
                    ' code row in the same way.
                    strSQL &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select
            ' Rows are sorted by provider and client last names, not by ID, so providers who share
            ' a last name end up sorted together.
            strSQL &= "ORDER BY ProvLastName, ClntLastName, CtrnDate "

        Else  'MS SQL
            ' In SQL Server, + yields NULL when any part is NULL under the default settings,
            ' whereas Access & treats NULL as empty. So a missing first or last name blanks the
            ' whole ProvName or ClntName here.
            strSQL &= "SELECT "
            strSQL &= "Providers.ProvId, ProvFirstName + ', ' + ProvLastName As ProvName, Clients.ClntId, ClntLastName + ', ' + ClntFirstName as ClntName, ClntBalanceForward, CtrnDate, "
            strSQL &= "(CASE WHEN TranType = 'P' And CtrnRoleType=0 THEN 'Payment-' + ClntFirstName + ' ' + ClntLastName ELSE (CASE WHEN TranType = 'P' And CtrnRoleType=2 THEN 'Payment-' + PartName ELSE (CASE WHEN TranType = 'P' And CtrnRoleType=1 THEN 'Payment-' + InsrName ELSE (CASE WHEN TranType = 'A' And CtrnRoleType=0 THEN 'Adj-' + ClntFirstName + ' ' + ClntLastName ELSE (CASE WHEN TranType = 'A' And CtrnRoleType=2 THEN 'Adj-' + PartName ELSE (CASE WHEN TranType = 'A' And CtrnRoleType=1 THEN 'Adj-' + InsrName ELSE TranName END) END) END) END) END) END) as TransacName, "

            strSQL &= "(CASE WHEN TranType = 'C' and CtrnAmount IS NOT NULL THEN CtrnAmount ELSE 0 END) As CtrnAmtCharge, "
            strSQL &= "(CASE WHEN TranType = 'C' and CtrnFeeAdjustment IS NOT NULL THEN CtrnFeeAdjustment ELSE 0 END) as CtrnFeeAdj, "
            strSQL &= "(CASE WHEN TranType = 'C' and CtrnSumOfCCDIAdjustment IS NOT NULL THEN CtrnSumOfCCDIAdjustment ELSE (CASE WHEN TranType = 'A' And CtrnAmount IS NOT NULL THEN CtrnAmount ELSE 0 END) END) as CtrnCCDIAdjSum, "
            strSQL &= "(CASE WHEN TranType = 'C' and CtrnSumOfCCDIAmountPaid IS NOT NULL THEN CtrnSumOfCCDIAmountPaid ELSE 0 END) as CtrnCCDiAmtPaid, "

            strSQL &= "(CASE WHEN TranType = 'A' And CtrnAmount IS NOT NULL THEN CtrnAmount ELSE 0 END) As CtrnAmtAdjustment, "
            strSQL &= "(CASE WHEN TranType = 'P' And CtrnAmount IS NOT NULL THEN CtrnAmount ELSE 0 END) As CtrnAmtPayment, "
            strSQL &= "(CASE WHEN TranType = 'P' And  CtrnAmountunallocated IS NOT NULL THEN CtrnAmountunallocated ELSE 0 END) As CtrnAmtUnalloc, "
            ' Unlike the Access branch, MonthYear here is the raw CtrnDate, and the month and year
            ' columns are numbers. DATENAME gives the month name in the session language.
            strSQL &= "(CASE WHEN TranType = 'R' And CtrnAmount IS NOT NULL THEN CtrnAmount ELSE 0 END) As CtrnAmtRefund, CtrnDate as MonthYear, DATENAME(MM, CtrnDate) + ', ' + CAST(YEAR(CtrnDate) AS VARCHAR(4)) AS MonthYearDisplay, MONTH(CtrnDate) as MonthCtrnDate, YEAR(CtrnDate) as YearCtrnDate "
            strSQL &= "FROM "
            strSQL &= "(((((clients INNER JOIN ClientTransactions As Ctrn ON Clients.ClntId = Ctrn.ClntId) "
            strSQL &= "LEFT Join TransactionCodes On Ctrn.TranId = TransactionCodes.TranId) "
            strSQL &= "LEFT JOIN ClientParties as ClntPart on ClntPart.PartId=Ctrn.PartId) "
            strSQL &= "LEFT JOIN ClientInsurancePolicies as CPols on Cpols.CpolId=Ctrn.CpolId) "
            strSQL &= "LEFT JOIN InsuranceCompanies as Insr on Insr.Insrid=Cpols.InsrId) "
            strSQL &= "LEFT Join Providers On Ctrn.ProvId = Providers.ProvId "
            strSQL &= "WHERE "
            ' The unseparated yyyyMMdd literal is read by SQL Server the same way whatever its
            ' language or date-format setting.
            strSQL &= "(CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "') "
            strSQL &= "and CtrnStatus <> 'S' "
            If ExcludeBilledCharges Then strSQL &= "and (TranType <> 'C' Or TranType Is Null Or CtrnStatus='C') "
            Select Case SelectedClients
                Case 0  'ONLY ACTIVE
                    strSQL &= "AND ClntActiveInd = 1 "
                Case 1  'ONLY INACTIVE
                    strSQL &= "AND ClntActiveInd = 0 "
                Case 2  'ALL CLIENTS
                Case 3  'SELECTED ONLY
                    strSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            Select Case SelectedProviders
                Case 0  'ALL PROVIDERS
                Case 1  'SELECTED ONLY
                    strSQL &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedActions
                Case 0 'ALL Actions
                Case 1  'SELECTED ONLY
                    strSQL &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select
            strSQL &= "ORDER BY ProvLastName, ClntLastName, CtrnDate "
        End If

        ' Both branches end here, so ParentSQLStatement always gets one complete statement, with
        ' any filters added only by the cases shown above.
        ParentSQLStatement = strSQL
    End Sub

End Class
