' Builds an insurance payment tracking report grouped by client, with a parent query of payments
' and a child query of the charges each payment was allocated to, written in Access or SQL Server
' dialect depending on Common.DBType. LoadProperties turns on the option tabs, and the SQL
' generators read the chosen dates, clients and insurers and store their text in
' ParentSQLStatement and ChildSQLStatement. Primary or secondary policies are chosen by whether
' ReportInternalName contains "primary". At print time two BeforePrint handlers share three fields
' to alternate shading between payment groups and to box a payment row printed after a charge
' header.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class InsPaymentTrackingByClient
    Inherits ReportEssentials.Report
    ''' <summary>
    ''' Set True when a charge header prints and cleared once the next payment row has printed with
    ''' all four borders; starts False.
    ''' </summary>
    Dim printBorder As Boolean
    ''' <summary>
    ''' Decides whether the charge header and charge cells are shaded; the payment row handler sets
    ''' it to match the shading it just used.
    ''' </summary>
    Dim showChildColor As Boolean = True
    ''' <summary>
    ''' Flipped by every payment row print, so payment rows alternate shaded and transparent,
    ''' starting shaded.
    ''' </summary>
    Dim showParentColor As Boolean = True
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Enables the basic, client and insurance company tabs plus the title and date range groups,
    ''' which supply the values the SQL generators read.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        With Me
            .ShowBasicTab = True
            .ShowClientsTab = True
            .ShowInsuranceCompanyTab = True
            .ShowGrpReportTitle = True
            .ShowGrpDateRangeSelection = True
        End With
    End Sub
    Public Overrides Sub SetReportTitle()
        lblTitle.Text = Me.ReportTitle
    End Sub
    ''' <summary>
    ''' The base runs first and this line then replaces its label text, so the header reads "From
    ''' &lt;DateFrom&gt; Through &lt;DateTo&gt;" in whatever string form those properties hold.
    ''' </summary>
    Public Overrides Sub SetDateRangeHeader()
        MyBase.SetDateRangeHeader()
        lblDateRangeHeader.Text = "From " & Me.DateFrom & " Through " & Me.DateTo
    End Sub
    ''' <summary>
    ''' DISTINCT applies to the whole row, not just the parenthesised first column, so a payment
    ''' allocated to several distributions gives one row per distinct insurer and the same values
    ''' otherwise.
    ''' </summary>
    Public Overrides Sub GenerateParentSQL()
        MyBase.GenerateParentSQL()
        Dim SQLStr As String = ""
        ' Access needs & for concatenation, IIF, #-delimited dates and each nested join wrapped in
        ' its own parentheses.
        If Common.DBType = DBTypes.Access Then
            SQLStr &= "SELECT DISTINCT (ClientTransactions.CtrnID) AS PaymentID, Clients.ClntId, ClntLastName & ', ' & ClntFirstName AS ClntName, "
            SQLStr &= "InsuranceCompanies.InsrId, InsuranceCompanies.InsrName, InsuranceCompanies.InsrPhone, "
            ' Abs makes the payment amount positive whatever sign it is stored with.
            SQLStr &= "PaymentMethods.PMetName, ClientTransactions.CtrnReferenceNumber, ClientTransactions.CtrnDate AS PaymentDate, Abs(ClientTransactions.CtrnAmount) AS PaymentAmount, "
            SQLStr &= "IIF(CtrnAmountUnallocated IS NULL, 0, CtrnAmountUnallocated) As PaymentUnallocated, TransactionCodes.TranType "
            ' The inner joins to PaymentAllocations and CtrnChargeDistributions drop any payment
            ' that has no allocation.
            SQLStr &= "FROM ((((((ClientTransactions INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) INNER JOIN CtrnChargeDistributions ON PaymentAllocations.CCDiId = CtrnChargeDistributions.CCDiId) "
            SQLStr &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
            SQLStr &= "LEFT JOIN InsuranceCompanies ON ClientInsurancePolicies.InsrId = InsuranceCompanies.InsrId) "
            SQLStr &= "INNER JOIN Clients ON ClientTransactions.ClntId = Clients.ClntId) "
            SQLStr &= "LEFT JOIN PaymentMethods ON ClientTransactions.PMetId = PaymentMethods.PMetId) "
            SQLStr &= "LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            SQLStr &= "WHERE "
            ' Both bounds are inclusive and keep their time of day; the invariant culture keeps
            ' the month-first format Access expects regardless of the user's locale.
            SQLStr &= "(((ClientTransactions.CtrnDate)>=#" & CDate(Me.DateFrom).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# And (ClientTransactions.CtrnDate)<=#" & CDate(Me.DateTo).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#) "
            ' Filtering on the left-joined TransactionCodes makes that join act like an inner
            ' join: rows with no transaction code are excluded.
            SQLStr &= "AND ((CtrnChargeDistributions.CCDiType)=1) AND ((TransactionCodes.TranType) = 'P') "
            ' The closing parenthesis in both branches ends the group opened by the date
            ' condition, so the client and insurer filters appended next stay outside it.
            If Me.ReportInternalName.ToLower.Contains("primary") Then
                SQLStr &= "AND ((ClientInsurancePolicies.CPolType)='P')) "
            Else
                SQLStr &= "AND ((ClientInsurancePolicies.CPolType)='S')) "
            End If
            Select Case Me.SelectedClients
                Case ClientOptions.ActiveClients
                    SQLStr &= "AND ClntActiveInd = 1 "
                Case ClientOptions.InActiveClients
                    SQLStr &= "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                    'all clients is already populated
                Case ClientOptions.SelectedClients
                    ' Appends the IN list that GenerateInClause builds from ColClientID.
                    SQLStr &= "AND Clients.ClntId " & Me.GenerateInClause(Me.ColClientID)
            End Select
            Select Case Me.SelectedInsCompanies
                Case InsCompanyOptions.AllInsCompanies
                    'all insurance companies is already populated
                Case InsCompanyOptions.SelectedInsCompanies
                    ' Appends the IN list built from ColInsuranceCompanyID; InsuranceCompanies is
                    ' left-joined, so this also drops rows with no insurer.
                    SQLStr &= "AND InsuranceCompanies.InsrId " & Me.GenerateInClause(Me.ColInsuranceCompanyID)
            End Select
        Else
            ' SQL Server uses + for concatenation and CASE instead of IIF; its joins need less
            ' nesting, so only the first five are parenthesised.
            SQLStr &= "SELECT DISTINCT (ClientTransactions.CtrnID) AS PaymentID, Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, "
            SQLStr &= "InsuranceCompanies.InsrId, InsuranceCompanies.InsrName, InsuranceCompanies.InsrPhone, "
            SQLStr &= "PaymentMethods.PMetName, ClientTransactions.CtrnReferenceNumber, ClientTransactions.CtrnDate AS PaymentDate, Abs(ClientTransactions.CtrnAmount) AS PaymentAmount, "
            SQLStr &= "(CASE WHEN CtrnAmountUnallocated IS NULL THEN 0 ELSE CtrnAmountUnallocated END) As PaymentUnallocated, TransactionCodes.TranType "
            SQLStr &= "FROM (((((ClientTransactions INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) INNER JOIN CtrnChargeDistributions ON PaymentAllocations.CCDiId = CtrnChargeDistributions.CCDiId) "
            SQLStr &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CPolId) "
            SQLStr &= "LEFT JOIN InsuranceCompanies ON ClientInsurancePolicies.InsrId = InsuranceCompanies.InsrId) "
            SQLStr &= "INNER JOIN Clients ON ClientTransactions.ClntId = Clients.ClntId) "
            SQLStr &= "LEFT JOIN PaymentMethods ON ClientTransactions.PMetId = PaymentMethods.PMetId "
            SQLStr &= "LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            SQLStr &= "WHERE "
            ' A yyyyMMdd literal is read by SQL Server as midnight of that day, so any time of day
            ' on DateFrom and DateTo is dropped from the bounds.
            SQLStr &= "(((ClientTransactions.CtrnDate)>='" & CDate(Me.DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And (ClientTransactions.CtrnDate)<='" & CDate(Me.DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "') "
            SQLStr &= "AND ((CtrnChargeDistributions.CCDiType)=1) AND (TransactionCodes.TranType = 'P') "
            If Me.ReportInternalName.ToLower.Contains("primary") Then
                SQLStr &= "AND ((ClientInsurancePolicies.CPolType)='P')) "
            Else
                SQLStr &= "AND ((ClientInsurancePolicies.CPolType)='S')) "
            End If
            Select Case Me.SelectedClients
                Case ClientOptions.ActiveClients
                    SQLStr &= "AND ClntActiveInd = 1 "
                Case ClientOptions.InActiveClients
                    SQLStr &= "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                    'all clients is already populated
                Case ClientOptions.SelectedClients
                    SQLStr &= "AND Clients.ClntId " & Me.GenerateInClause(Me.ColClientID)
            End Select
            Select Case Me.SelectedInsCompanies
                Case InsCompanyOptions.AllInsCompanies
                    'all insurance companies is already populated
                Case InsCompanyOptions.SelectedInsCompanies
                    SQLStr &= "AND InsuranceCompanies.InsrId " & Me.GenerateInClause(Me.ColInsuranceCompanyID)
            End Select
        End If
        ' The base class takes the statement from this property; nothing here runs it.
        Me.ParentSQLStatement = SQLStr
    End Sub
    ''' <summary>
    ''' Returns one row per allocation of a payment, joining ClientTransactions twice, as Payments
    ''' and as Charges, to put the payment beside the charge it was applied to. It filters only by
    ''' policy type and payment date, not by the client or insurer selections the parent query
    ''' applies.
    ''' </summary>
    Public Overrides Sub GenerateChildSQL()
        Dim SqlStr As String = ""
        If Common.DBType = DBTypes.Access Then
            SqlStr &= "SELECT Payments.CtrnID AS PaymentID, Charges.CtrnID as ChargeID, Charges.CtrnDate as ChargeDate, "
            SqlStr &= "Payments.CtrnDate As PaymentDate, ChargeCodes.TranName, CCdiNetDue, CCdiAmountPaid, PallAmount, PallAmountToDeductible "
            SqlStr &= "FROM ((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            SqlStr &= "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            SqlStr &= "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            SqlStr &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            SqlStr &= "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId) "
            SqlStr &= "LEFT JOIN TransactionCodes AS ChargeCodes ON Charges.TranId =ChargeCodes.TranId) "
            ' CpolType comes from a left-joined table, so allocations whose distribution has no
            ' policy are excluded here too.
            If Me.ReportInternalName.ToLower.Contains("primary") Then
                SqlStr &= "WHERE CpolType='P' "
            Else
                SqlStr &= "WHERE CpolType='S' "
            End If
            ' Uses the same date bounds as the parent query, so the payments covered match on
            ' date.
            SqlStr &= "And Payments.CtrnDate >= #" & CDate(Me.DateFrom).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# and Payments.CtrnDate <= #" & CDate(Me.DateTo).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# "
        Else
            SqlStr &= "SELECT Payments.CtrnID AS PaymentID, Charges.CtrnID as ChargeID, Charges.CtrnDate as ChargeDate, "
            ' Only this branch turns a null PallAmount into 0; the Access branch returns it as
            ' stored.
            SqlStr &= "Payments.CtrnDate As PaymentDate, ChargeCodes.TranName, CCdiNetDue, CCdiAmountPaid, (CASE WHEN PallAmount IS NOT NULL THEN PallAmount ELSE 0 END) AS PallAmount, PallAmountToDeductible "
            SqlStr &= "FROM ((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            SqlStr &= "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            SqlStr &= "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            SqlStr &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            SqlStr &= "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId) "
            SqlStr &= "LEFT JOIN TransactionCodes AS ChargeCodes ON Charges.TranId =ChargeCodes.TranId) "
            If Me.ReportInternalName.ToLower.Contains("primary") Then
                SqlStr &= "WHERE CpolType='P' "
            Else
                SqlStr &= "WHERE CpolType='S' "
            End If
            SqlStr &= "And Payments.CtrnDate >= '" & CDate(Me.DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and Payments.CtrnDate <= '" & CDate(Me.DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' "
        End If
        Me.ChildSQLStatement = SqlStr
    End Sub
   
    ''' <summary>
    ''' Sets printBorder so the next payment row is fully boxed, then shades the charge header and
    ''' charge cells or clears them according to showChildColor.
    ''' </summary>
    Private Sub cellHeaderChargeDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderChargeDate.BeforePrint
        printBorder = True
        If showChildColor Then
            cellHeaderChargeDate.BackColor = Color.AntiqueWhite
            cellHeaderAction.BackColor = Color.AntiqueWhite
            cellHeaderResponsibleFor.BackColor = Color.AntiqueWhite
            cellHeaderDeductibleApplied.BackColor = Color.AntiqueWhite
            cellHeaderAmountAllocated.BackColor = Color.AntiqueWhite
            cellChargeDate.BackColor = Color.AntiqueWhite
            cellAction.BackColor = Color.AntiqueWhite
            cellResponsibleFor.BackColor = Color.AntiqueWhite
            cellDeductibleApplied.BackColor = Color.AntiqueWhite
            cellAmountAllocated.BackColor = Color.AntiqueWhite
        Else
            cellHeaderChargeDate.BackColor = Color.Transparent
            cellHeaderAction.BackColor = Color.Transparent
            cellHeaderResponsibleFor.BackColor = Color.Transparent
            cellHeaderDeductibleApplied.BackColor = Color.Transparent
            cellHeaderAmountAllocated.BackColor = Color.Transparent
            cellChargeDate.BackColor = Color.Transparent
            cellAction.BackColor = Color.Transparent
            cellResponsibleFor.BackColor = Color.Transparent
            cellDeductibleApplied.BackColor = Color.Transparent
            cellAmountAllocated.BackColor = Color.Transparent
        End If
    End Sub
    Private Sub cellPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPaymentDate.BeforePrint
        ' After a charge header the payment row gets every border; otherwise its top is left off
        ' to share the border of the row above, and only the first cell draws a left edge.
        If printBorder Then
            cellPaymentDate.Borders = DevExpress.XtraPrinting.BorderSide.All
            cellInsuranceName.Borders = DevExpress.XtraPrinting.BorderSide.All
            cellPaymentType.Borders = DevExpress.XtraPrinting.BorderSide.All
            cellPaymentNote.Borders = DevExpress.XtraPrinting.BorderSide.All
            cellUnallocatedPayment.Borders = DevExpress.XtraPrinting.BorderSide.All
            cellPaymentAmount.Borders = DevExpress.XtraPrinting.BorderSide.All
            printBorder = False
        Else
            cellPaymentDate.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom Or _
                DevExpress.XtraPrinting.BorderSide.Left
            cellInsuranceName.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            cellPaymentType.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            cellPaymentNote.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            cellUnallocatedPayment.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            cellPaymentAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        End If

        ' Trace from the start: the first payment is shaded and sets showChildColor True, so its
        ' charges are shaded; the second is transparent and sets showChildColor False, so its
        ' charges are plain; the third is shaded again.
        If showParentColor Then
            cellPaymentDate.BackColor = Color.AntiqueWhite
            cellInsuranceName.BackColor = Color.AntiqueWhite
            cellPaymentType.BackColor = Color.AntiqueWhite
            cellPaymentNote.BackColor = Color.AntiqueWhite
            cellUnallocatedPayment.BackColor = Color.AntiqueWhite
            cellPaymentAmount.BackColor = Color.AntiqueWhite
            showChildColor = True
            showParentColor = False
        Else
            cellPaymentDate.BackColor = Color.Transparent
            cellInsuranceName.BackColor = Color.Transparent
            cellPaymentType.BackColor = Color.Transparent
            cellPaymentNote.BackColor = Color.Transparent
            cellUnallocatedPayment.BackColor = Color.Transparent
            cellPaymentAmount.BackColor = Color.Transparent
            showParentColor = True
            showChildColor = False
        End If

    End Sub
End Class
