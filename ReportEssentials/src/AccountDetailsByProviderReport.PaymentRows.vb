' Builds the provider version of the account details report: it sets the title and date range
' text, takes the charge-row SQL from the client report, and builds SQL for the payment
' allocations applied to those charges. It then styles and totals the printed rows. Print-time
' handlers share three Boolean fields. One gives a charge row a top border after payment rows have
' printed. The other two alternate the shading of charge rows and carry each shade to that
' charge's payment cells. Summary handlers combine paid, write-off and adjustment sums at group,
' provider and report level.
Option Explicit On
Option Strict On

Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class AccountDetailsByProviderReport
    Inherits Report

#Region "Declarations"

    ''' <summary>
    ''' Set by the payment-date cell's print. Cleared after every Detail row and when the
    ''' charge-date header label prints. Detail_BeforePrint reads it to decide whether the charge
    ''' cells get a top border.
    ''' </summary>
    Private printBorder As Boolean
    ''' <summary>
    ''' Mirrors the shade of the most recent charge row: True when that row was AntiqueWhite.
    ''' cellHeaderPaymentDate_BeforePrint copies the shade to the payment cells.
    ''' </summary>
    Private showChildColor As Boolean
    ''' <summary>
    ''' Flipped on every charge-date cell print. When True, the next charge row is shaded. Both
    ''' colour flags start False, so charge rows print transparent, shaded, transparent and so on,
    ''' starting with the first.
    ''' </summary>
    Private showParentColor As Boolean
    '    set the print each row for child flag to true to show border
#End Region

    ''' <summary>
    ''' Cells from cellChargeDate to cellTotalAmountDue form the charge row, which gets borders and
    ''' shading. The cellHeader* cells and the payment cells after them take only shading.
    ''' </summary>
    Friend WithEvents cellChargeDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellChargeType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProviderFee As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFeeReduction As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellChargeAdjustment As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalCharged As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalPaidAdjusted As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmountDue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderMemo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMemo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Each of these labels holds a Summary read by the SummaryGetResult handlers below. There are
    ''' Paid, WO and adjustment sums for the group, report and provider (Prov) levels.
    ''' </summary>
    Friend WithEvents lblGroupPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupWO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupAdjustments As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportWO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportAdj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProvPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProvWO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProvAdj As DevExpress.XtraReports.UI.XRLabel

    Public Overrides Sub LoadProperties()
        ShowBasicTab = True
        ShowGrpReportTitle = True
        ShowGrpDateRangeSelection = True
    End Sub

    ''' <summary>
    ''' Copies the title kept by the base class into the title label unchanged.
    ''' </summary>
    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    ''' <summary>
    ''' DateFrom and DateTo are inserted as they stand, unlike GenerateChildSQL, which parses them
    ''' with CDate and reformats them.
    ''' </summary>
    Public Overrides Sub SetDateRangeHeader()
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    ''' <summary>
    ''' The charge rows reuse the client report's SQL builder, which is given this report instance.
    ''' </summary>
    Public Overrides Sub GenerateParentSQL()
        Me.ParentSQLStatement = AccountDetailsByClientReport.ChargesSQL(Me)
    End Sub

    Public Overrides Sub GenerateChildSQL()
        ' Both branches build the same query and differ only in SQL dialect. A change to the
        ' selected columns, joins or filter has to be made in both branches.
        Dim strSQL As String = ""
        If Common.DBType = DBTypes.Access Then
            ' PallAmount is negated, so a stored allocation of -50 is returned as 50. TranType is
            ' aliased PTranType so it can be told apart from any charge-side type column.
            strSQL &= "SELECT Charges.CtrnID ,Payments.CtrnDate As PaymentDate, Payments.CtrnRoleType,PaymentMethods.PMetName,PallAmount * -1 AS PallAmount, Payments.CtrnReferenceNumber, TranType as PTranType, "
            ' TransacName appends the payer to the description when TranType is 'P' or 'A'. Role
            ' type 0 uses the client's first and last name, 2 the party name and 1 the insurer
            ' name. Any other combination falls back to TranName.
            strSQL &= "IIF(TranType = 'P' And Payments.CtrnRoleType=0 , TranDescription &'- ' & ClntFirstName & ' ' & ClntLastName  , IIF(TranType = 'P' And Payments.CtrnRoleType=2 , TranDescription & '- ' & PartName, IIF(TranType = 'P' And Payments.CtrnRoleType=1 , TranDescription & '- ' & InsrName ,IIF(TranType = 'A' And Payments.CtrnRoleType=0 , TranDescription & '- ' & ClntFirstName & ' ' & ClntLastName, IIF(TranType = 'A' And Payments.CtrnRoleType=2 , TranDescription & '- ' & PartName, IIF(TranType = 'A' And Payments.CtrnRoleType=1 , TranDescription & '- ' & InsrName ,TranName)))))) AS TransacName "
            ' The INNER JOIN keeps only payments that have an allocation. The LEFT JOINs keep the
            ' row when the party, policy, insurer, client or method is absent. Access needs the
            ' nested parentheses to chain more than two joins.
            strSQL &= "FROM ((((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            strSQL &= "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            strSQL &= "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            strSQL &= "LEFT JOIN TransactionCodes AS ChargeCodes ON Payments.TranId =ChargeCodes.TranId) "
            strSQL &= "LEFT JOIN ClientParties AS ClntPart ON ClntPart.PartId=Payments.PartId) "
            strSQL &= "LEFT JOIN ClientInsurancePolicies AS CPols ON Cpols.CpolId=Payments.CpolId) "
            strSQL &= "LEFT JOIN InsuranceCompanies AS Insr ON Insr.Insrid=Cpols.InsrId) "
            strSQL &= "LEFT JOIN Clients ON Clients.ClntID=Payments.ClntId) "
            strSQL &= "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId "
            strSQL &= "WHERE "
            ' The filter is on the charge's date, not the payment's, and both bounds are
            ' inclusive. Access needs #MM/dd/yyyy# literals, written with the invariant culture so
            ' local settings cannot swap day and month. Allocations with no matching charge have a
            ' NULL Charges.CtrnDate and drop out here. CDate throws if either bound is not a valid
            ' date.
            strSQL &= "(Charges.CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# And Charges.CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#) "
            ' Drops allocations whose charge has status 'S', which matches the same condition in
            ' the Access branch.
            strSQL &= "and Charges.CtrnStatus <> 'S' "

        Else
            ' Same columns and joins as the Access branch, written with CASE and + concatenation
            ' instead of IIF and &.
            strSQL &= "SELECT Charges.CtrnID ,Payments.CtrnDate As PaymentDate, Payments.CtrnRoleType,PaymentMethods.PMetName,PallAmount * -1 AS PallAmount, Payments.CtrnReferenceNumber, TranType as PTranType, "
            strSQL &= "(CASE WHEN TranType = 'P' And Payments.CtrnRoleType=0 THEN TranDescription + '- ' + ClntFirstName + ' ' + ClntLastName ELSE (CASE WHEN TranType = 'P' And Payments.CtrnRoleType=2 THEN TranDescription + '- ' + PartName ELSE (CASE WHEN TranType = 'P' And Payments.CtrnRoleType=1 THEN TranDescription + '- ' + InsrName ELSE (CASE WHEN TranType = 'A' And Payments.CtrnRoleType=0 THEN TranDescription + '- ' + ClntFirstName + ' ' + ClntLastName ELSE (CASE WHEN TranType = 'A' And Payments.CtrnRoleType=2 THEN TranDescription + '- ' + PartName ELSE (CASE WHEN TranType = 'A' And Payments.CtrnRoleType=1 THEN TranDescription + '- ' + InsrName ELSE TranName END)END)END)END)END)END) AS TransacName "
            strSQL &= "FROM ((((((((ClientTransactions As Payments INNER JOIN PaymentAllocations ON Payments.CtrnId=PaymentAllocations.CtrnId) "
            strSQL &= "LEFT JOIN CtrnChargeDistributions ON CtrnChargeDistributions.CCdiId= PaymentAllocations.CCdiId) "
            strSQL &= "LEFT JOIN ClientTransactions AS Charges ON Charges.CtrnID= CtrnChargeDistributions.ctrnid) "
            strSQL &= "LEFT JOIN TransactionCodes AS ChargeCodes ON Payments.TranId =ChargeCodes.TranId) "
            strSQL &= "LEFT JOIN ClientParties AS ClntPart ON ClntPart.PartId=Payments.PartId) "
            strSQL &= "LEFT JOIN ClientInsurancePolicies AS CPols ON Cpols.CpolId=Payments.CpolId) "
            strSQL &= "LEFT JOIN InsuranceCompanies AS Insr ON Insr.Insrid=Cpols.InsrId) "
            strSQL &= "LEFT JOIN Clients ON Clients.ClntID=Payments.ClntId) "
            strSQL &= "LEFT JOIN PaymentMethods ON PaymentMethods.PMetId=Payments.PMetId "
            strSQL &= "WHERE "
            ' Dates are passed as unseparated yyyyMMdd strings, which do not depend on day/month
            ' order. The bounds are inclusive, as in the Access branch.
            strSQL &= "(Charges.CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And Charges.CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "') "
            strSQL &= "and Charges.CtrnStatus <> 'S' "

        End If

        ' Only stores the text; nothing is run here.
        Me.ChildSQLStatement = strSQL
    End Sub

    ''' <summary>
    ''' Marks that a payment row has printed, so the next charge row's Detail_BeforePrint adds a top
    ''' border to separate it from those payment rows.
    ''' </summary>
    Private Sub cellPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPaymentDate.BeforePrint
        printBorder = True
    End Sub

    ''' <summary>
    ''' A charge row always draws bottom and right borders, plus a left border on the first cell. It
    ''' draws a top border only when payment rows have printed since the last charge row. Rows
    ''' printed directly under another charge row reuse that row's bottom line instead of drawing a
    ''' second one.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        If printBorder Then
            cellChargeDate.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
            cellChargeType.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellProviderFee.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellFeeReduction.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellChargeAdjustment.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalCharged.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalPaidAdjusted.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalAmountDue.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalAmountDue.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
        Else
            cellChargeDate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
            cellChargeType.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellProviderFee.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellFeeReduction.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellChargeAdjustment.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalCharged.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalPaidAdjusted.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalAmountDue.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            cellTotalAmountDue.Borders = DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
        End If
        ' Cleared here so only the first charge row after a run of payment rows gets the top
        ' border.
        printBorder = False
    End Sub

    ''' <summary>
    ''' Without this reset, payment rows printed before a new header would leave the flag set and
    ''' give the first row under the header a top border as well.
    ''' </summary>
    Private Sub lblHeaderChargeDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblHeaderChargeDate.BeforePrint
        ' set off again as first row is covered by the above print event
        printBorder = False
    End Sub

    ''' <summary>
    ''' Shades or clears every charge cell and flips showParentColor for the next row. Example: row
    ''' 1 finds showParentColor False, prints transparent, and sets showParentColor True and
    ''' showChildColor False. Row 2 prints AntiqueWhite and sets showChildColor True. Row 3 is
    ''' transparent again.
    ''' </summary>
    Private Sub cellChargeDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellChargeDate.BeforePrint
        If showParentColor Then
            cellChargeDate.BackColor = Color.AntiqueWhite
            cellChargeType.BackColor = Color.AntiqueWhite
            cellProviderFee.BackColor = Color.AntiqueWhite
            cellFeeReduction.BackColor = Color.AntiqueWhite
            cellChargeAdjustment.BackColor = Color.AntiqueWhite
            cellTotalCharged.BackColor = Color.AntiqueWhite
            cellTotalPaidAdjusted.BackColor = Color.AntiqueWhite
            cellTotalAmountDue.BackColor = Color.AntiqueWhite
            showChildColor = True
            showParentColor = False
        Else
            cellChargeDate.BackColor = Color.Transparent
            cellChargeType.BackColor = Color.Transparent
            cellProviderFee.BackColor = Color.Transparent
            cellFeeReduction.BackColor = Color.Transparent
            cellChargeAdjustment.BackColor = Color.Transparent
            cellTotalCharged.BackColor = Color.Transparent
            cellTotalPaidAdjusted.BackColor = Color.Transparent
            cellTotalAmountDue.BackColor = Color.Transparent
            showParentColor = True
            showChildColor = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the payment header prints and colours both the header cells and the payment row
    ''' cells. Every payment row under that header keeps the shade of the charge row above it until
    ''' the next header print.
    ''' </summary>
    Private Sub cellHeaderPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderPaymentDate.BeforePrint
        If showChildColor Then
            cellHeaderPaymentDate.BackColor = Color.AntiqueWhite
            cellHeaderDescription.BackColor = Color.AntiqueWhite
            cellHeaderMemo.BackColor = Color.AntiqueWhite
            cellHeaderType.BackColor = Color.AntiqueWhite
            cellHeaderPaymentAmount.BackColor = Color.AntiqueWhite
            cellPaymentDate.BackColor = Color.AntiqueWhite
            cellDescription.BackColor = Color.AntiqueWhite
            cellMemo.BackColor = Color.AntiqueWhite
            cellType.BackColor = Color.AntiqueWhite
            cellPaymentAmount.BackColor = Color.AntiqueWhite
        Else
            cellHeaderPaymentDate.BackColor = Color.Transparent
            cellHeaderDescription.BackColor = Color.Transparent
            cellHeaderMemo.BackColor = Color.Transparent
            cellHeaderType.BackColor = Color.Transparent
            cellHeaderPaymentAmount.BackColor = Color.Transparent
            cellPaymentDate.BackColor = Color.Transparent
            cellDescription.BackColor = Color.Transparent
            cellMemo.BackColor = Color.Transparent
            cellType.BackColor = Color.Transparent
            cellPaymentAmount.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Group paid total is paid minus write-offs: paid 150 and WO 20 give 130. Setting Handled
    ''' makes the label show e.Result instead of its own summary value. A Nothing summary result
    ''' converts to 0.
    ''' </summary>
    Private Sub lblGroupTotalPaid_SummaryGetResult1(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblGroupTotalPaid.SummaryGetResult
        e.Result = Convert.ToDecimal(lblGroupPaid.Summary.GetResult()) - Convert.ToDecimal(lblGroupWO.Summary.GetResult())
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Report adjustment total is write-offs plus adjustments: WO 20 and Adj 5 give 25.
    ''' </summary>
    Private Sub lblReportTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblReportTotalAdj.SummaryGetResult
        e.Result = Convert.ToDecimal(lblReportWO.Summary.GetResult()) + Convert.ToDecimal(lblReportAdj.Summary.GetResult())
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Report paid total follows the same rule as the group total: paid minus write-offs.
    ''' </summary>
    Private Sub lblReportTotalAmtPd_SummaryGetResult1(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblReportTotalAmtPd.SummaryGetResult
        e.Result = Convert.ToDecimal(lblReportPaid.Summary.GetResult()) - Convert.ToDecimal(lblReportWO.Summary.GetResult())
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Group adjustment total is write-offs plus adjustments, matching the report and provider
    ''' levels.
    ''' </summary>
    Private Sub lblGroupTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblGroupTotalAdj.SummaryGetResult
        e.Result = Convert.ToDecimal(lblGroupWO.Summary.GetResult()) + Convert.ToDecimal(lblGroupAdjustments.Summary.GetResult())
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Provider adjustment total: lblProvWO plus lblProvAdj, for example 20 + 5 = 25.
    ''' </summary>
    Private Sub lblProvTotalAdj_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblProvTotalAdj.SummaryGetResult
        e.Result = Convert.ToDecimal(lblProvWO.Summary.GetResult()) + Convert.ToDecimal(lblProvAdj.Summary.GetResult())
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Provider paid total: lblProvPaid minus lblProvWO, for example 150 - 20 = 130.
    ''' </summary>
    Private Sub lblProvTotalPaid_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblProvTotalPaid.SummaryGetResult
        e.Result = Convert.ToDecimal(lblProvPaid.Summary.GetResult()) - Convert.ToDecimal(lblProvWO.Summary.GetResult())
        e.Handled = True
    End Sub

End Class
