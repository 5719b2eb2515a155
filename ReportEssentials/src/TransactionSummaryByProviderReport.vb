' Builds the summary of client transactions grouped by provider, client and transaction code over
' a date range, and labels the report to match. LoadProperties turns on the option tabs and fields
' the user fills in. SetReportTitle and SetDateRangeHeader copy the chosen title and dates into
' the header labels. GenerateParentSQL turns the selections (dates, billed-charge exclusion,
' client, provider and action filters) into one grouped query, in Access or non-Access syntax, and
' leaves it in ParentSQLStatement.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Security.Permissions


Partial Public Class TransactionSummaryByProviderReport
    Inherits Report

    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    ''' <summary>
    ''' Header labels: lblTitle is filled by SetReportTitle and lblDateRangeHeader by
    ''' SetDateRangeHeader.
    ''' </summary>
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateRangeHeader As DevExpress.XtraReports.UI.XRLabel

#Region " Report Properties"

    '-------------------------------------------------------------
    '----------------  LOAD PROPERTIES  --------------------------
    '-------------------------------------------------------------
    Public Overrides Sub LoadProperties()

        ' Each flag only makes an option visible. The values the user picks there are read later
        ' in GenerateParentSQL: DateFrom, DateTo, ExcludeBilledCharges, SelectedClients,
        ' SelectedProviders and SelectedActions.
        With Me
            .ShowBasicTab = True
            .ShowAdvancedTab = True
            .ShowClientsTab = True
            .ShowProvidersTab = True
            .ShowActionsTab = True
            .ShowGrpReportTitle = True
            .ShowGrpDateRangeSelection = True
            .ShowExcludeBilledChargesField = True
        End With

    End Sub

#End Region

#Region " Class Methods"

    '------------------------------------------------------------
    '-----------  SET REPORT TITLE METHOD   ---------------------
    '------------------------------------------------------------
    Public Overrides Sub SetReportTitle()
        ' The title is shown exactly as ReportTitle holds it, with no formatting added.
        lblTitle.Text = ReportTitle
    End Sub
    '------------------------------------------------------------
    '-----------  SET DATE RANGE HEADING METHOD   ---------------
    '------------------------------------------------------------
    Public Overrides Sub SetDateRangeHeader()

        'set the date range header:  This is built in the base class
        Call MyBase.SetDateRangeHeader()

        ' This runs after the base call, so the label shows this text whatever the base built.
        ' DateFrom and DateTo are joined as they are, without reformatting.
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo

    End Sub

    '------------------------------------------------------------
    '-----------  GENERATE PARENT  SQL-------------------------
    '------------------------------------------------------------
    Public Overrides Sub GenerateParentSQL()

        'overrides the selection method in the report object.
        'In this report, the sum function with group
        'by clause collect the amounts up into one record of amounts.

        Call MyBase.GenerateParentSQL()
        ' The query is built by appending fragments in order. Each fragment ends with a space so
        ' the next one does not run into it.
        Dim SQLStatement As String = ""

        ' Both branches build the same query in two dialects. Access uses & for joining text, IIF
        ' and #MM/dd/yyyy# dates; the other branch uses +, CASE WHEN, 'yyyyMMdd' strings and
        ' [RowCount]. A change to one branch must be copied to the other.
        If Common.DBType = DBTypes.Access Then
            SQLStatement = SQLStatement & "SELECT "
            SQLStatement = SQLStatement & "Providers.ProvId, ProvFirstName & ', ' & ProvLastName As ProvName, Clients.ClntId, ClntLastName & ', ' & ClntFirstName As ClntName,TranDescription, TranName, TranType, "
            ' TranType is in the GROUP BY, so each group has a single type and only the matching
            ' column gets a sum; the rest are 0. The IS NOT NULL test turns an all-null sum into
            ' 0. For example, a 'P' group with amounts 50 and 25 gives SumCtrnAmtPayment 75 and 0
            ' in the charge, refund and adjustment columns.
            SQLStatement = SQLStatement & "IIF(TranType = 'C' and Sum(CtrnAmount) IS NOT NULL ,Sum(CtrnAmount),0) As SumCtrnAmtCharge, "
            SQLStatement = SQLStatement & "IIF(TranType = 'C' and Sum(CtrnFeeAdjustment)IS NOT NULL , Sum(CtrnFeeAdjustment),0) as SumCtrnFeeAdj, "
            ' For charges this column is the CCDI adjustment sum. For 'A' rows it falls back to
            ' the amount sum, so adjustment amounts appear both here and in SumCtrnAmtAdjustment.
            ' A charge whose CCDI sum is null reaches the inner IIF and gets 0.
            SQLStatement = SQLStatement & "IIF(TranType = 'C' and Sum(CtrnSumOfCCDIAdjustment) IS NOT NULL, Sum(CtrnSumOfCCDIAdjustment),IIF(TranType = 'A' And Sum(CtrnAmount) IS NOT NULL, Sum(CtrnAmount),0) ) as SumCtrnCCDIAdjSum, "
            SQLStatement = SQLStatement & "IIF(TranType = 'C' and Sum(CtrnSumOfCCDIAmountPaid) IS NOT NULL, Sum(CtrnSumOfCCDIAmountPaid),0) as SumCtrnCCDiAmtPaid, "
            SQLStatement = SQLStatement & "IIF(TranType = 'P' And Sum(CtrnAmount) IS NOT NULL, Sum(CtrnAmount),0) As SumCtrnAmtPayment, "
            SQLStatement = SQLStatement & "IIF(TranType = 'R' And Sum(CtrnAmount) IS NOT NULL, Sum(CtrnAmount),0) As SumCtrnAmtRefund, "
            SQLStatement = SQLStatement & "IIF(TranType = 'A' And Sum(CtrnAmount) IS NOT NULL, Sum(CtrnAmount),0) As SumCtrnAmtAdjustment, "
            SQLStatement = SQLStatement & "IIF(TranType = 'P' And  Sum(CtrnAmountunallocated) IS NOT NULL, Sum(CtrnAmountunallocated),0) As SumCtrnAmtUnalloc, "
            ' Counts the transactions that were folded into each group.
            SQLStatement = SQLStatement & "Count(CtrnId) As RowCount "
            SQLStatement = SQLStatement & "FROM "
            ' The INNER JOIN drops transactions with no matching client. The LEFT JOINs keep
            ' transactions with no provider or transaction code, which then have null ProvId or
            ' TranType. The nested parentheses are the form Access requires for several joins.
            SQLStatement = SQLStatement & "(((clients INNER JOIN ClientTransactions As Ctrn ON Clients.ClntId = Ctrn.ClntId) "
            SQLStatement = SQLStatement & "LEFT Join Providers On Ctrn.ProvId = Providers.ProvId) "
            SQLStatement = SQLStatement & "LEFT Join TransactionCodes On Ctrn.TranId = TransactionCodes.TranId) "
            SQLStatement = SQLStatement & "WHERE "
            ' Dates are formatted with the invariant culture so the # literal is always read as
            ' month/day. Both ends of the range are inclusive. CDate fails if DateFrom or DateTo
            ' cannot be read as a date.
            SQLStatement = SQLStatement & "(CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# And CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#) "
            ' Status 'S' rows are always left out. When ExcludeBilledCharges is set, the next line
            ' keeps charges only when their status is 'C'; other TranTypes are not filtered by status.
            SQLStatement = SQLStatement & "and CtrnStatus <> 'S' "
            If ExcludeBilledCharges Then SQLStatement = SQLStatement & "and (TranType <> 'C' Or TranType Is Null Or CtrnStatus='C') "

            ' SelectedClients: 0 keeps active clients, 1 keeps inactive clients, 2 adds no filter,
            ' and 3 limits to the chosen IDs. Any other value adds nothing. The text from
            ' GenerateInClause follows the column name directly, so it must supply the rest of the
            ' condition.
            Select Case SelectedClients
                Case 0
                    SQLStatement = SQLStatement & "AND ClntActiveInd = 1 "
                Case 1
                    SQLStatement = SQLStatement & "AND ClntActiveInd = 0 "
                Case 2

                Case 3
                    SQLStatement = SQLStatement & "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            ' 0 means all providers. With 1, the test on the LEFT-joined Providers.ProvId also
            ' removes transactions that have no provider.
            Select Case SelectedProviders
                Case 0

                Case 1
                    SQLStatement = SQLStatement & "AND Providers.ProvId " & GenerateInClause(ColProviderID)

            End Select
            ' Same pattern for transaction codes: 0 adds nothing, and 1 limits to the chosen
            ' TranIds. With 1, transactions with no code drop out.
            Select Case SelectedActions
                Case 0

                Case 1
                    SQLStatement = SQLStatement & "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)


            End Select

            ' Every column selected without an aggregate must be listed here. The result is one
            ' row per provider, client, transaction type and code name/description.
            SQLStatement = SQLStatement & "GROUP BY ProvLastName, ProvFirstName, Providers.ProvId, Clients.ClntId, ClntFirstName, ClntLastName, TranType, TranDescription, TranName "

        Else
            SQLStatement = SQLStatement & "SELECT "
            SQLStatement = SQLStatement & "Providers.ProvId, ProvFirstName + ', ' + ProvLastName As ProvName, Clients.ClntId, ClntLastName + ', ' + ClntFirstName As ClntName,TranDescription, TranName, TranType, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'C' and Sum(CtrnAmount) IS NOT NULL THEN Sum(CtrnAmount) ELSE 0 END) As SumCtrnAmtCharge, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'C' and Sum(CtrnFeeAdjustment)IS NOT NULL THEN Sum(CtrnFeeAdjustment) ELSE 0 END) as SumCtrnFeeAdj, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'C' and Sum(CtrnSumOfCCDIAdjustment) IS NOT NULL THEN Sum(CtrnSumOfCCDIAdjustment) ELSE (CASE WHEN TranType = 'A' And Sum(CtrnAmount) IS NOT NULL THEN Sum(CtrnAmount) ELSE 0 END) END) as SumCtrnCCDIAdjSum, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'C' and Sum(CtrnSumOfCCDIAmountPaid) IS NOT NULL THEN Sum(CtrnSumOfCCDIAmountPaid) ELSE 0 END) as SumCtrnCCDiAmtPaid, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'P' And Sum(CtrnAmount) IS NOT NULL THEN Sum(CtrnAmount) ELSE 0 END) As SumCtrnAmtPayment, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'R' And Sum(CtrnAmount) IS NOT NULL THEN Sum(CtrnAmount) ELSE 0 END) As SumCtrnAmtRefund, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'A' And Sum(CtrnAmount) IS NOT NULL THEN Sum(CtrnAmount) ELSE 0 END) As SumCtrnAmtAdjustment, "
            SQLStatement = SQLStatement & "(CASE WHEN TranType = 'P' And Sum(CtrnAmountunallocated) IS NOT NULL THEN Sum(CtrnAmountunallocated) ELSE 0 END) As SumCtrnAmtUnalloc, "
            SQLStatement = SQLStatement & "Count(CtrnId) As [RowCount] "
            SQLStatement = SQLStatement & "FROM "
            SQLStatement = SQLStatement & "(((clients INNER JOIN ClientTransactions As Ctrn ON Clients.ClntId = Ctrn.ClntId) "
            SQLStatement = SQLStatement & "LEFT Join Providers On Ctrn.ProvId = Providers.ProvId) "
            SQLStatement = SQLStatement & "LEFT Join TransactionCodes On Ctrn.TranId = TransactionCodes.TranId) "
            SQLStatement = SQLStatement & "WHERE "
            ' The separator-free 'yyyyMMdd' form is read the same way by SQL Server whatever its
            ' language or date settings.
            SQLStatement = SQLStatement & "(CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "') "
            SQLStatement = SQLStatement & "and CtrnStatus <> 'S' "
            ' Same status and billed-charge rules as the Access branch.
            If ExcludeBilledCharges Then SQLStatement = SQLStatement & "and (TranType <> 'C' Or TranType Is Null Or CtrnStatus='C') "

            Select Case SelectedClients
                Case 0
                    SQLStatement = SQLStatement & "AND ClntActiveInd = 1 "
                Case 1
                    SQLStatement = SQLStatement & "AND ClntActiveInd = 0 "
                Case 2

                Case 3
                    SQLStatement = SQLStatement & "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            Select Case SelectedProviders
                Case 0

                Case 1
                    SQLStatement = SQLStatement & "AND Providers.ProvId " & GenerateInClause(ColProviderID)

            End Select
            Select Case SelectedActions
                Case 0

                Case 1
                    SQLStatement = SQLStatement & "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)


            End Select

            ' Must match the Access GROUP BY so both databases produce the same rows.
            SQLStatement = SQLStatement & "GROUP BY ProvLastName, ProvFirstName, Providers.ProvId, Clients.ClntId, ClntFirstName, ClntLastName, TranType, TranDescription, TranName "
        End If
        ' This assignment replaces any value ParentSQLStatement held before, including any set
        ' during the base call at the start of the method.
        ParentSQLStatement = SQLStatement

    End Sub
#End Region


End Class
