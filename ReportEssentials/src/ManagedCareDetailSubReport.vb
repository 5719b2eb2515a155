' Builds the queries for a subreport that lists a client's charges within one managed-care period,
' each followed by the payments allocated to it, and styles rows as they print. GenerateParentSQL
' reads the current record through MasterRow, so MasterRow must be set before it runs.
' GenerateChildSQL selects payment rows carrying CtrnChargeDistributions.CtrnId, which matches the
' parent's CtrnId column. The BeforePrint handlers share printBorder, which lets payment rows give
' the next charge row a top border, and two flags that alternate shading between successive
' charges and their payment blocks.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Public Class ManagedCareDetailSubReport
    Inherits ReportEssentials.Report

    ''' <summary>
    ''' Set True when a payment date cell prints, and cleared by lblDate_BeforePrint and after each
    ''' use in Detail_BeforePrint.
    ''' </summary>
    Private printBorder As Boolean
    Private _masterRow As Object
    ''' <summary>
    ''' Both flags start True, so the first charge and its payment block are shaded. After that,
    ''' each flag flips once per charge.
    ''' </summary>
    Private showChildColor As Boolean = True
    Private showParentColor As Boolean = True

    Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must hold a DataRowView whose Row is a ManagedCareDetailRow. GenerateParentSQL casts it with
    ''' no checks, so Nothing or any other type fails there.
    ''' </summary>
    Public Property MasterRow() As Object
        Get
            Return _masterRow
        End Get
        Set(ByVal Value As Object)
            _masterRow = Value
        End Set
    End Property

    Public Overrides Sub GenerateParentSQL()
        MyBase.GenerateParentSQL()

        Dim sql As String = ""

        Dim curRow As ManagedCareDetailDS.ManagedCareDetailRow

        curRow = CType(CType(_masterRow, DataRowView).Row, ManagedCareDetailDS.ManagedCareDetailRow)

        If Common.DBType = DBTypes.Access Then
            sql &= "SELECT "
            ' TOP uses CareVisitsUsed, so at most that many charges are listed. With the ORDER BY
            ' at the end, a value of 5 keeps the five earliest charges in the period.
            sql &= "TOP " & curRow.CareVisitsUsed.ToString & " CtrnId, CtrnDate, TransactionCodes.TranId, TranName, CtrnAmount , CtrnNotes, TranDaysOrUnits, ProvID, "
            ' "P" picks the primary filed date, and any other value picks the secondary one. Both
            ' are aliased FiledDate, so the layout binds to a single name.
            If curRow.CPolicyType = "P" Then
                sql &= "CtrnInsrFiledPrimeDate As FiledDate "
            Else
                sql &= "CtrnInsrFiled2ndDate As FiledDate "
            End If
            sql &= "FROM ClientTransactions LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            sql &= "WHERE "
            sql &= "ClntId = " & curRow.clntid & " "
            ' JET needs # date delimiters. The dates are written month-first, as JET reads them.
            sql &= "AND CtrnDate >= #" & curRow.CareFromDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#  And CtrnDate<=#" & curRow.CareToDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# "
            ' & is the JET string concatenation; the SQL Server branch uses + for the same test.
            sql &= "AND CtrnStatus <> 'S'   AND TranType & '' = 'C'  AND TranPrintChargesInd= 1 "
            ' The ids are pipe-separated with a trailing pipe. For example, "3|7|" becomes "3,7,"
            ' after Replace, and Remove then drops the last character, leaving "3,7". Using the
            ' original length is correct because Replace swaps one character for one.
            If curRow.CareCommaDelimProvIds.Length > 0 Then
                sql &= "and ProvID in (" & curRow.CareCommaDelimProvIds.Replace("|", ",").Remove(curRow.CareCommaDelimProvIds.Length - 1) & ") "
            End If

            ' Unless CareIncludeAllProcInd is 1, only transaction codes whose regular procedure
            ' appears in this CareId's contract procedures are kept.
            If curRow.CareIncludeAllProcInd <> 1 Then
                sql &= "and ClientTransactions.TranId IN ( "
                sql &= "Select TranID "
                sql &= "FROM (ContractProcedures Left Join TransactionCodes on TransactionCodes.ProcIdRegular=ContractProcedures.ProcID) "
                sql &= "WHERE CareId = " & curRow.CareId.ToString & ") "
            End If
        Else
            ' Mirrors the JET branch except for the date literals and the concatenation operator.
            sql &= "SELECT "
            sql &= "TOP " & curRow.CareVisitsUsed.ToString & " CtrnId, CtrnDate, TransactionCodes.TranId, TranName, CtrnAmount , CtrnNotes, TranDaysOrUnits, ProvID, "
            If curRow.CPolicyType = "P" Then
                sql &= "CtrnInsrFiledPrimeDate As FiledDate "
            Else
                sql &= "CtrnInsrFiled2ndDate As FiledDate "
            End If
            sql &= "FROM ClientTransactions LEFT JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId "
            sql &= "WHERE "
            sql &= "ClntId = " & curRow.clntid & " "
            ' Dates are sent as quoted yyyyMMdd strings, a form SQL Server reads the same way
            ' whatever its date-format settings.
            sql &= "AND CtrnDate >= '" & curRow.CareFromDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'  And CtrnDate<='" & curRow.CareToDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' "
            sql &= "AND CtrnStatus <> 'S'   AND TranType + '' = 'C'  AND TranPrintChargesInd= 1 "
            If curRow.CareCommaDelimProvIds.Length > 0 Then
                sql &= "and ProvID in (" & curRow.CareCommaDelimProvIds.Replace("|", ",").Remove(curRow.CareCommaDelimProvIds.Length - 1) & ") "
            End If

            If curRow.CareIncludeAllProcInd <> 1 Then
                sql &= "and ClientTransactions.TranId IN ( "
                sql &= "Select TranID "
                sql &= "FROM (ContractProcedures Left Join TransactionCodes on TransactionCodes.ProcIdRegular=ContractProcedures.ProcID) "
                sql &= "WHERE CareId = " & curRow.CareId.ToString & ") "
            End If
        End If

        ' Shared by both branches. It also decides which rows TOP keeps.
        sql &= "ORDER BY CtrnDate, CtrnId "

        Me.ParentSQLStatement = sql

    End Sub

    ''' <summary>
    ''' No WHERE clause is added here. The payment date is the date of the paying transaction, and
    ''' the inner joins drop allocations that lack a policy or a charge distribution.
    ''' </summary>
    Public Overrides Sub GenerateChildSQL()

        Dim sql As String = ""

        If Common.DBType = DBTypes.Access Then
            sql &= "SELECT CtrnChargeDistributions.CtrnId, ClientTransactions.CtrnDate AS PaymentDate, PallAmount, PallAmountToDeductible, CtrnReferenceNumber, PMetName "
            sql &= "FROM (CtrnChargeDistributions INNER JOIN ((ClientInsurancePolicies INNER JOIN ClientTransactions ON ClientInsurancePolicies.CPolId = ClientTransactions.CPolId) INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) ON CtrnChargeDistributions.CCDiId = PaymentAllocations.CCDiId) "
            ' A LEFT JOIN, so payments with no payment method still appear, with an empty
            ' PMetName.
            sql &= "LEFT JOIN PaymentMethods on PaymentMethods.PMetId=ClientTransactions.PMetId "
        Else
            ' Only the SQL Server text turns a null PallAmount into 0; the JET text passes it
            ' through unchanged.
            sql &= "SELECT CtrnChargeDistributions.CtrnId, ClientTransactions.CtrnDate AS PaymentDate, (CASE WHEN PallAmount IS NOT NULL THEN PallAmount ELSE 0 END) AS PallAmount, PallAmountToDeductible, CtrnReferenceNumber, PMetName "
            sql &= "FROM (CtrnChargeDistributions INNER JOIN ((ClientInsurancePolicies INNER JOIN ClientTransactions ON ClientInsurancePolicies.CPolId = ClientTransactions.CPolId) INNER JOIN PaymentAllocations ON ClientTransactions.CtrnId = PaymentAllocations.CtrnId) ON CtrnChargeDistributions.CCDiId = PaymentAllocations.CCDiId) "
            sql &= "LEFT JOIN PaymentMethods on PaymentMethods.PMetId=ClientTransactions.PMetId "
        End If

        Me.ChildSQLStatement = sql

    End Sub

    ''' <summary>
    ''' Records that a payment row printed, so the next charge row can close off the payment block
    ''' above it.
    ''' </summary>
    Private Sub cellPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPaymentDate.BeforePrint
        Me.printBorder = True
    End Sub

    ''' <summary>
    ''' After payments, the charge row gets a top border as well. Otherwise it relies on the bottom
    ''' border of the row above. cellAction never gets side borders. The flag is reset so the
    ''' following charge falls back to the plain style.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        If Me.printBorder = True Then
            cellCtrnDate.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Top Or BorderSide.Bottom
            cellAction.Borders = BorderSide.Bottom Or BorderSide.Top
            cellMemo.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Top Or BorderSide.Bottom
            cellDateFiled.Borders = BorderSide.Right Or BorderSide.Top Or BorderSide.Bottom
            cellChargeAmount.Borders = BorderSide.Right Or BorderSide.Top Or BorderSide.Bottom
        Else
            cellCtrnDate.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            cellAction.Borders = BorderSide.Bottom
            cellMemo.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            cellDateFiled.Borders = BorderSide.Right Or BorderSide.Bottom
            cellChargeAmount.Borders = BorderSide.Right Or BorderSide.Bottom
        End If
        Me.printBorder = False
    End Sub

    ''' <summary>
    ''' When lblDate prints, the flag is cleared, so the next charge row draws no top border even if
    ''' payments printed before the label.
    ''' </summary>
    Private Sub lblDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblDate.BeforePrint
        Me.printBorder = False
    End Sub

    ''' <summary>
    ''' Alternates shading per charge: a shaded charge sets showChildColor True so its payments
    ''' match, and the next charge goes transparent.
    ''' </summary>
    Private Sub cellCtrnDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellCtrnDate.BeforePrint
        If showParentColor = True Then
            cellCtrnDate.BackColor = Color.AntiqueWhite
            cellAction.BackColor = Color.AntiqueWhite
            cellMemo.BackColor = Color.AntiqueWhite
            cellChargeAmount.BackColor = Color.AntiqueWhite
            cellDateFiled.BackColor = Color.AntiqueWhite
            showChildColor = True
            showParentColor = False
        Else
            cellCtrnDate.BackColor = Color.Transparent
            cellAction.BackColor = Color.Transparent
            cellMemo.BackColor = Color.Transparent
            cellChargeAmount.BackColor = Color.Transparent
            cellDateFiled.BackColor = Color.Transparent
            showParentColor = True
            showChildColor = False
        End If
    End Sub

    ''' <summary>
    ''' The payment detail cells are colored only here, so every payment row under one header takes
    ''' that header's shade. This relies on the charge's cellCtrnDate handler having already set
    ''' showChildColor.
    ''' </summary>
    Private Sub cellHeaderPaymentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellHeaderPaymentDate.BeforePrint
        If showChildColor = True Then
            cellHeaderPaymentDate.BackColor = Color.AntiqueWhite
            cellHeaderPaymentType.BackColor = Color.AntiqueWhite
            cellHeaderPaymentNote.BackColor = Color.AntiqueWhite
            cellHeaderPaymentAmount.BackColor = Color.AntiqueWhite
            cellHeaderDeductible.BackColor = Color.AntiqueWhite
            cellPaymentDate.BackColor = Color.AntiqueWhite
            cellPaymentType.BackColor = Color.AntiqueWhite
            cellPaymentNote.BackColor = Color.AntiqueWhite
            cellPaymentAmount.BackColor = Color.AntiqueWhite
            cellDeductible.BackColor = Color.AntiqueWhite
        Else
            cellHeaderPaymentDate.BackColor = Color.Transparent
            cellHeaderPaymentType.BackColor = Color.Transparent
            cellHeaderPaymentNote.BackColor = Color.Transparent
            cellHeaderPaymentAmount.BackColor = Color.Transparent
            cellHeaderDeductible.BackColor = Color.Transparent
            cellPaymentDate.BackColor = Color.Transparent
            cellPaymentType.BackColor = Color.Transparent
            cellPaymentNote.BackColor = Color.Transparent
            cellPaymentAmount.BackColor = Color.Transparent
            cellDeductible.BackColor = Color.Transparent
        End If
    End Sub

End Class
