' Builds an insurance payment tracking report with a parent query of insurance payments in a date
' range and a child query of the charge allocations behind each payment, each written for Access
' or for a second SQL dialect. The overrides set the tabs, title and date header, and the two
' Generate methods store their SQL in ParentSQLStatement and ChildSQLStatement. Whether primary or
' secondary policies are reported depends on whether ReportInternalName contains "primary". The
' two BeforePrint handlers share printBorder and the color flags, so payment rows alternate
' shading and each detail block matches the payment above it.
Imports System.Drawing.Printing

Public Class InsPaymentTrackingByInsurance

    ''' <summary>
    ''' Set True by the charge header handler and cleared by the next payment row, so only the first
    ''' payment row printed after a detail header gets all four borders; it starts False, so the
    ''' very first payment row does not.
    ''' </summary>
    Private printBorder As Boolean

    ''' <summary>
    ''' Read by the detail header handler to shade the detail block the same as the payment row just
    ''' printed; the payment handler sets it each time.
    ''' </summary>
    Private showChildColor As Boolean = True
    ''' <summary>
    ''' Both flags start True, so the first payment row is shaded; after that the payment handler
    ''' flips them. Trace: payment 1 is shaded and sets child=True, parent=False; its detail is
    ''' shaded; payment 2 is transparent and sets parent=True, child=False; its detail is
    ''' transparent.
    ''' </summary>
    Private showParentColor As Boolean = True

    ''' <summary>
    ''' Set properties that control which tabs display
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub LoadProperties()
        ' Only these five options are set; every other tab or group option keeps whatever value it
        ' already had.
        With Me
            .ShowBasicTab = True
            .ShowClientsTab = True
            .ShowInsuranceCompanyTab = True
            .ShowGrpReportTitle = True
            .ShowGrpDateRangeSelection = True
        End With
    End Sub

    ''' <summary>
    ''' Set the Report title from the properties entered
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub SetReportTitle()
        ' Report Name
        lblTitle.Text = ReportTitle
    End Sub

    ''' <summary>
    ''' Set the Date Range SubTitle from the properties entered.
    ''' </summary>
    Public Overrides Sub SetDateRangeHeader()
        ' The base version runs first and the label is assigned afterwards, so this "From ...
        ' Through ..." text is what lblDateRangeHeader ends up showing.
        MyBase.SetDateRangeHeader()
        lblDateRangeHeader.Text = ("From " & DateFrom) + " Through " & DateTo
    End Sub

    ''' <summary>
    ''' Generates the SQL for the Master Query.
    ''' </summary>
    ''' <remarks>
    ''' Assigns the SQL to the ParentSQLStatement string.
    ''' </remarks>
    Public Overrides Sub GenerateParentSQL()

        ' The base version runs before the SQL is built, and ParentSQLStatement is overwritten at
        ' the end with this method's string.
        MyBase.GenerateParentSQL()

        Dim strSQL As String = ""

        ' The branches differ only in dialect. Access uses & for concatenation, IIF, #MM/dd/yyyy#
        ' date literals and nests every join in parentheses. The other branch uses +, CASE and
        ' quoted 'yyyyMMdd' strings. Both format dates with the invariant culture, so the
        ' machine's locale cannot change the literal.
        If Common.DBType = DBTypes.Access Then
            ' DISTINCT is needed because a payment split across several charge distributions comes
            ' back once per PaymentAllocations row, and those rows share the same selected
            ' columns. Abs makes PaymentAmount non-negative whatever sign CtrnAmount carries.
            strSQL += "SELECT DISTINCT (ClientTransactions.CtrnID) AS PaymentID, Clients.ClntId, ClntLastName & ', ' & ClntFirstName AS ClntName, "
            strSQL += "InsuranceCompanies.InsrId, InsuranceCompanies.InsrName, InsuranceCompanies.InsrPhone, "
            strSQL += "PaymentMethods.PMetName, ClientTransactions.CtrnReferenceNumber, ClientTransactions.CtrnDate AS PaymentDate, Abs(ClientTransactions.CtrnAmount) AS PaymentAmount, "
            ' A payment with no unallocated value reports 0 rather than NULL.
            strSQL += "IIF(CtrnAmountUnallocated IS NULL, 0, CtrnAmountUnallocated) As PaymentUnallocated, TransactionCodes.TranType "
            strSQL += "FROM ((((((ClientTransactions INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) INNER JOIN CtrnChargeDistributions ON PaymentAllocations.CCDiId = CtrnChargeDistributions.CCDiId) "
            strSQL += "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
            strSQL += "LEFT JOIN InsuranceCompanies ON ClientInsurancePolicies.InsrId = InsuranceCompanies.InsrId) "
            strSQL += "INNER JOIN Clients ON ClientTransactions.ClntId = Clients.ClntId) "
            strSQL += "LEFT JOIN PaymentMethods ON ClientTransactions.PMetId = PaymentMethods.PMetId) "
            strSQL += "LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            strSQL += "WHERE "
            ' Both date bounds are inclusive. The leading "(((" opens a group that stays open
            ' until the policy-type clause below closes it.
            strSQL += "(((ClientTransactions.CtrnDate)>=#" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# And (ClientTransactions.CtrnDate)<=#" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#) "
            ' No trailing space follows the last parenthesis; the next clause starts with "AND"
            ' right after ")", which still parses.
            strSQL += "AND ((CtrnChargeDistributions.CCDiType)=1) AND ((TransactionCodes.TranType) = 'P')"

            ' The test ignores case. Any name without "primary" gets secondary ('S') policies. The
            ' extra ")" closes the group opened at the start of the WHERE. Because CPolType is
            ' tested in WHERE, distributions with no policy are dropped even though the policy
            ' join is a LEFT JOIN.
            If ReportInternalName.ToLower.Contains("primary") Then
                strSQL += "AND ((ClientInsurancePolicies.CPolType)='P')) "
            Else
                strSQL += "AND ((ClientInsurancePolicies.CPolType)='S')) "
            End If

            ' ActiveOnly adds ClntActiveInd = 1, InactiveOnly adds 0, and All adds nothing.
            ' SelectedClients appends an IN list built by GenerateInClause from ColClientID. Any
            ' other value leaves clients unfiltered.
            Select Case SelectedClients
                Case ClientOptions.ActiveOnly
                    strSQL += "AND ClntActiveInd = 1 "
                Case ClientOptions.InactiveOnly
                    strSQL += "AND ClntActiveInd = 0 "
                Case ClientOptions.All
                    'do nothing
                Case ClientOptions.SelectedClients
                    strSQL += "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            ' Companies are filtered only when Selected is chosen, using the IDs in
            ' ColInsuranceCompanyID.
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.All
                    'Do nothing
                Case InsCompanyOptions.Selected
                    strSQL += "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

        Else
            ' Same columns and filters as the Access branch. Here the TransactionCodes join sits
            ' outside the parenthesised joins, one nesting level shallower.
            strSQL += "SELECT DISTINCT (ClientTransactions.CtrnID) AS PaymentID, Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, "
            strSQL += "InsuranceCompanies.InsrId, InsuranceCompanies.InsrName, InsuranceCompanies.InsrPhone, "
            strSQL += "PaymentMethods.PMetName, ClientTransactions.CtrnReferenceNumber, ClientTransactions.CtrnDate AS PaymentDate, Abs(ClientTransactions.CtrnAmount) AS PaymentAmount, "
            strSQL += "(CASE WHEN CtrnAmountUnallocated IS NULL THEN 0 ELSE CtrnAmountUnallocated END) As PaymentUnallocated, TransactionCodes.TranType "
            strSQL += "FROM (((((ClientTransactions INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) INNER JOIN CtrnChargeDistributions ON PaymentAllocations.CCDiId = CtrnChargeDistributions.CCDiId) "
            strSQL += "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
            strSQL += "LEFT JOIN InsuranceCompanies ON ClientInsurancePolicies.InsrId = InsuranceCompanies.InsrId) "
            strSQL += "INNER JOIN Clients ON ClientTransactions.ClntId = Clients.ClntId) "
            strSQL += "LEFT JOIN PaymentMethods ON ClientTransactions.PMetId = PaymentMethods.PMetId "
            strSQL += "LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            strSQL += "WHERE "
            ' Dates go in as quoted 'yyyyMMdd' strings, and the database converts them when
            ' comparing with CtrnDate.
            strSQL += "(((ClientTransactions.CtrnDate)>='" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And (ClientTransactions.CtrnDate)<='" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "') "
            strSQL += "AND ((CtrnChargeDistributions.CCDiType)=1)  AND (TransactionCodes.TranType = 'P')"

            If ReportInternalName.ToLower.Contains("primary") Then
                strSQL += "AND ((ClientInsurancePolicies.CPolType)='P')) "
            Else
                strSQL += "AND ((ClientInsurancePolicies.CPolType)='S')) "
            End If

            Select Case SelectedClients
                Case ClientOptions.ActiveOnly
                    strSQL += "AND ClntActiveInd = 1 "
                Case ClientOptions.InactiveOnly
                    strSQL += "AND ClntActiveInd = 0 "
                Case ClientOptions.All
                    'do nothing
                Case ClientOptions.SelectedClients
                    strSQL += "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            Select Case SelectedInsCompanies
                Case InsCompanyOptions.All
                    'Do nothing
                Case InsCompanyOptions.Selected
                    strSQL += "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

        End If

        ' The parent query's PaymentID column is the value the child query also returns, so the
        ' two result sets share that key.
        ParentSQLStatement = strSQL
    End Sub
    ''' <summary>
    ''' Generates the SQL for the Detail Query.
    ''' </summary>
    ''' <remarks>
    ''' Assigns the SQL to the ChildSQLStatement string.
    ''' </remarks>
    Public Overrides Sub GenerateChildSQL()

        ' Unlike GenerateParentSQL, no base call is made before the SQL is built.
        Dim strSQL As String = ""

        If Common.DBType = DBTypes.Access Then

            ' ClientTransactions is joined twice, as Payments and as Charges, through
            ' PaymentAllocations and CtrnChargeDistributions, giving one row per allocation. Only
            ' policy type and payment date filter this query. The client, company, CCDiType and
            ' TranType filters of the parent are not applied here.
            strSQL += "SELECT Payments.CtrnID AS PaymentID, Charges.CtrnID as ChargeID, Charges.CtrnDate as ChargeDate, "
            strSQL += "Payments.CtrnDate As PaymentDate, ChargeCodes.TranName, CCdiNetDue, CCdiAmountPaid, PallAmount, PallAmountToDeductible "
            strSQL += "FROM ((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            strSQL += "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            strSQL += "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            strSQL += "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            strSQL += "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId) "
            strSQL += "LEFT JOIN TransactionCodes AS ChargeCodes ON Charges.TranId =ChargeCodes.TranId) "

            ' The WHERE clause starts here, and the policy-type choice follows the same "primary"
            ' name test as the parent query.
            If ReportInternalName.ToLower.Contains("primary") Then
                strSQL += "WHERE CpolType='P' "
            Else
                strSQL += "WHERE CpolType='S' "
            End If

            ' Inclusive range on the payment's date, not the charge's date, so it matches the
            ' parent's date range.
            strSQL += "And Payments.CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and Payments.CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# "

        Else
            strSQL += "SELECT Payments.CtrnID AS PaymentID, Charges.CtrnID as ChargeID, Charges.CtrnDate as ChargeDate, "
            ' Only this branch replaces a NULL PallAmount with 0; the Access branch returns it
            ' unchanged.
            strSQL += "Payments.CtrnDate As PaymentDate, ChargeCodes.TranName, CCdiNetDue, CCdiAmountPaid, (CASE WHEN PallAmount IS NOT NULL THEN PallAmount ELSE 0 END) AS PallAmount, PallAmountToDeductible "
            strSQL += "FROM ((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            strSQL += "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            strSQL += "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            strSQL += "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            strSQL += "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId) "
            strSQL += "LEFT JOIN TransactionCodes AS ChargeCodes ON Charges.TranId =ChargeCodes.TranId) "

            If ReportInternalName.ToLower.Contains("primary") Then
                strSQL += "WHERE CpolType='P' "
            Else
                strSQL += "WHERE CpolType='S' "
            End If

            strSQL += "And Payments.CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and Payments.CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' "

        End If

        ' ChildSQLStatement is fully replaced on each call.
        ChildSQLStatement = strSQL

    End Sub

    ''' <summary>
    ''' Runs before each payment row's date cell prints and styles all six payment cells together.
    ''' With printBorder set, each cell gets a full box. Otherwise the first cell keeps left, right
    ''' and bottom and the rest keep right and bottom, so neighbouring cells share edges instead of
    ''' doubling them.
    ''' </summary>
    Private Sub cellPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPaymentDate.BeforePrint

        If printBorder Then
            Me.cellPaymentDate.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            Me.cellInsuranceName.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            Me.cellPaymentType.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            Me.cellPaymentNote.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            Me.cellUnallocatedPayment.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            Me.cellPaymentAmount.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)
            ' Clearing the flag here means later payment rows with no detail header between them
            ' fall back to the shared-edge borders.
            printBorder = False
        Else
            Me.cellPaymentDate.Borders = (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Me.cellInsuranceName.Borders = (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Me.cellPaymentType.Borders = (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Me.cellPaymentNote.Borders = (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Me.cellUnallocatedPayment.Borders = (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Me.cellPaymentAmount.Borders = (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
        End If

        ' The shading alternates per payment row. Setting showChildColor alongside lets the detail
        ' header that follows use the same color as this row.
        If showParentColor Then
            Me.cellPaymentDate.BackColor = Color.AntiqueWhite
            Me.cellInsuranceName.BackColor = Color.AntiqueWhite
            Me.cellPaymentType.BackColor = Color.AntiqueWhite
            Me.cellPaymentNote.BackColor = Color.AntiqueWhite
            Me.cellUnallocatedPayment.BackColor = Color.AntiqueWhite
            Me.cellPaymentAmount.BackColor = Color.AntiqueWhite

            showChildColor = True
            showParentColor = False
        Else
            Me.cellPaymentDate.BackColor = Color.Transparent
            Me.cellInsuranceName.BackColor = Color.Transparent
            Me.cellPaymentType.BackColor = Color.Transparent
            Me.cellPaymentNote.BackColor = Color.Transparent
            Me.cellUnallocatedPayment.BackColor = Color.Transparent
            Me.cellPaymentAmount.BackColor = Color.Transparent

            showParentColor = True
            showChildColor = False
        End If
    End Sub
    ''' <summary>
    ''' Runs before the detail header prints. It arms printBorder so the next payment row is boxed,
    ''' then shades the header cells and the detail cells from showChildColor. The detail cells take
    ''' their color here, once per block, not per detail row.
    ''' </summary>
    Private Sub cellHeaderChargeDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderChargeDate.BeforePrint
        printBorder = True

        If showChildColor Then
            Me.cellHeaderChargeDate.BackColor = Color.AntiqueWhite
            Me.cellHeaderAction.BackColor = Color.AntiqueWhite
            Me.cellHeaderResponsibleFor.BackColor = Color.AntiqueWhite
            Me.cellHeaderDeductibleApplied.BackColor = Color.AntiqueWhite
            Me.cellHeaderAmountAllocated.BackColor = Color.AntiqueWhite

            Me.cellChargeDate.BackColor = Color.AntiqueWhite
            Me.cellAction.BackColor = Color.AntiqueWhite
            Me.cellResponsibleFor.BackColor = Color.AntiqueWhite
            Me.cellDeductibleApplied.BackColor = Color.AntiqueWhite
            Me.cellAmountAllocated.BackColor = Color.AntiqueWhite
        Else
            Me.cellHeaderChargeDate.BackColor = Color.Transparent
            Me.cellHeaderAction.BackColor = Color.Transparent
            Me.cellHeaderResponsibleFor.BackColor = Color.Transparent
            Me.cellHeaderDeductibleApplied.BackColor = Color.Transparent
            Me.cellHeaderAmountAllocated.BackColor = Color.Transparent

            Me.cellChargeDate.BackColor = Color.Transparent
            Me.cellAction.BackColor = Color.Transparent
            Me.cellResponsibleFor.BackColor = Color.Transparent
            Me.cellDeductibleApplied.BackColor = Color.Transparent
            Me.cellAmountAllocated.BackColor = Color.Transparent
        End If
    End Sub

End Class
