Imports DevExpress.XtraEditors
Imports DTIcore.ReportEssentials
Imports DevExpress.XtraReports.UI

Partial Public Class AccountDetailsByProviderReport
    Inherits Report

    ''' <summary>
    ''' Prints a landscape charge ledger that groups charges by provider and then by client, and
    ''' lists each charge's payments beneath it. Each charge row lists its fee, reduction,
    ''' adjustment, net charge, paid and amount due. Payments come from the Charges_Payments
    ''' relation through a nested detail band. Client and provider footers print sums that reset for
    ''' each group. The report footer prints sums running over the whole report. The labels whose
    ''' summary function is Custom get no value from this designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Report must exist before InitializeComponent adds bands, calculated fields and
        ' the data source to it.
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccountDetailsByProviderReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellChargeDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellChargeType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellProviderFee = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFeeReduction = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellChargeAdjustment = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalCharged = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalPaidAdjusted = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalAmountDue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblHeaderChargeDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblGroupTotalPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGroupTotalAdj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGroupPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGroupWO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGroupAdjustments = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateRangeHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblProvTotalPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProvTotalAdj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProvPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProvWO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProvAdj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblReportTotalAmtPd = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReportTotalAdj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReportPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReportWO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReportAdj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPaymentDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMemo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHeaderPaymentDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderMemo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderPaymentAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter4 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.AccountDetailsDS1 = New AccountDetailsDS()
        Me.ChargesTableAdapter = New ReportEssentials.AccountDetailsDSTableAdapters.ChargesTableAdapter()
        Me.calcAdjustments = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountDetailsDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 17
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CtrnDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.BorderWidth = 1
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(1000, 17)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseBorderWidth = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellChargeDate, Me.cellChargeType, Me.cellProviderFee, Me.cellFeeReduction, Me.cellChargeAdjustment, Me.cellTotalCharged, Me.cellTotalPaidAdjusted, Me.cellTotalAmountDue})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1000, 17)
        Me.XrTableRow4.StylePriority.UseBackColor = False
        '
        'cellChargeDate
        '
        Me.cellChargeDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellChargeDate.CanShrink = True
        Me.cellChargeDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnDate", "{0:MM/dd/yyyy}")})
        Me.cellChargeDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellChargeDate.Location = New System.Drawing.Point(0, 0)
        Me.cellChargeDate.Multiline = True
        Me.cellChargeDate.Name = "cellChargeDate"
        Me.cellChargeDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChargeDate.Size = New System.Drawing.Size(84, 17)
        Me.cellChargeDate.StylePriority.UseBorders = False
        Me.cellChargeDate.StylePriority.UseFont = False
        Me.cellChargeDate.StylePriority.UseTextAlignment = False
        Me.cellChargeDate.Text = "cellChargeDate"
        Me.cellChargeDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellChargeType
        '
        Me.cellChargeType.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellChargeType.CanShrink = True
        Me.cellChargeType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.TranName", "")})
        Me.cellChargeType.Location = New System.Drawing.Point(84, 0)
        Me.cellChargeType.Multiline = True
        Me.cellChargeType.Name = "cellChargeType"
        Me.cellChargeType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChargeType.Size = New System.Drawing.Size(116, 17)
        Me.cellChargeType.StylePriority.UseBorders = False
        Me.cellChargeType.StylePriority.UseTextAlignment = False
        Me.cellChargeType.Text = "cellChargeType"
        Me.cellChargeType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellProviderFee
        '
        Me.cellProviderFee.CanShrink = True
        Me.cellProviderFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnAmtCharge", "{0:#,0.00;(#,0.00)}")})
        Me.cellProviderFee.Location = New System.Drawing.Point(200, 0)
        Me.cellProviderFee.Multiline = True
        Me.cellProviderFee.Name = "cellProviderFee"
        Me.cellProviderFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProviderFee.Size = New System.Drawing.Size(125, 17)
        Me.cellProviderFee.StylePriority.UseTextAlignment = False
        Me.cellProviderFee.Text = "cellProviderFee"
        Me.cellProviderFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellFeeReduction
        '
        Me.cellFeeReduction.BackColor = System.Drawing.Color.Transparent
        Me.cellFeeReduction.CanShrink = True
        Me.cellFeeReduction.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnFeeAdj", "{0:#,0.00;(#,0.00)}")})
        Me.cellFeeReduction.Location = New System.Drawing.Point(325, 0)
        Me.cellFeeReduction.Multiline = True
        Me.cellFeeReduction.Name = "cellFeeReduction"
        Me.cellFeeReduction.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFeeReduction.Size = New System.Drawing.Size(125, 17)
        Me.cellFeeReduction.StylePriority.UseBackColor = False
        Me.cellFeeReduction.StylePriority.UseTextAlignment = False
        Me.cellFeeReduction.Text = "cellFeeReduction"
        Me.cellFeeReduction.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellChargeAdjustment
        '
        Me.cellChargeAdjustment.CanShrink = True
        Me.cellChargeAdjustment.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAdj", "{0:#,0.00;(#,0.00)}")})
        Me.cellChargeAdjustment.Location = New System.Drawing.Point(450, 0)
        Me.cellChargeAdjustment.Multiline = True
        Me.cellChargeAdjustment.Name = "cellChargeAdjustment"
        Me.cellChargeAdjustment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChargeAdjustment.Size = New System.Drawing.Size(133, 17)
        Me.cellChargeAdjustment.StylePriority.UseTextAlignment = False
        Me.cellChargeAdjustment.Text = "cellChargeAdjustment"
        Me.cellChargeAdjustment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalCharged
        '
        Me.cellTotalCharged.CanShrink = True
        Me.cellTotalCharged.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDINetDue", "{0:#,0.00;(#,0.00)}")})
        Me.cellTotalCharged.Location = New System.Drawing.Point(583, 0)
        Me.cellTotalCharged.Multiline = True
        Me.cellTotalCharged.Name = "cellTotalCharged"
        Me.cellTotalCharged.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalCharged.Size = New System.Drawing.Size(142, 17)
        Me.cellTotalCharged.StylePriority.UseTextAlignment = False
        Me.cellTotalCharged.Text = "cellTotalCharged"
        Me.cellTotalCharged.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalPaidAdjusted
        '
        Me.cellTotalPaidAdjusted.CanShrink = True
        Me.cellTotalPaidAdjusted.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtPaid", "{0:#,0.00;(#,0.00)}")})
        Me.cellTotalPaidAdjusted.Location = New System.Drawing.Point(725, 0)
        Me.cellTotalPaidAdjusted.Multiline = True
        Me.cellTotalPaidAdjusted.Name = "cellTotalPaidAdjusted"
        Me.cellTotalPaidAdjusted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalPaidAdjusted.Size = New System.Drawing.Size(142, 17)
        Me.cellTotalPaidAdjusted.StylePriority.UseTextAlignment = False
        Me.cellTotalPaidAdjusted.Text = "cellTotalPaidAdjusted"
        Me.cellTotalPaidAdjusted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalAmountDue
        '
        Me.cellTotalAmountDue.CanShrink = True
        Me.cellTotalAmountDue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtDue", "{0:#,0.00;(#,0.00)}")})
        Me.cellTotalAmountDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellTotalAmountDue.Location = New System.Drawing.Point(867, 0)
        Me.cellTotalAmountDue.Multiline = True
        Me.cellTotalAmountDue.Name = "cellTotalAmountDue"
        Me.cellTotalAmountDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmountDue.Size = New System.Drawing.Size(133, 17)
        Me.cellTotalAmountDue.StylePriority.UseFont = False
        Me.cellTotalAmountDue.StylePriority.UseTextAlignment = False
        Me.cellTotalAmountDue.Text = "cellTotalAmountDue"
        Me.cellTotalAmountDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine14, Me.XrPageInfo2, Me.XrPageInfo1})
        Me.PageFooter.Height = 32
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine14
        '
        Me.XrLine14.Location = New System.Drawing.Point(0, 0)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.Size = New System.Drawing.Size(1000, 8)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrPageInfo2.Format = "Page {0} of {1}"
        Me.XrPageInfo2.Location = New System.Drawing.Point(550, 17)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.Size = New System.Drawing.Size(450, 15)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 17)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.Size = New System.Drawing.Size(442, 15)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'XrTable3
        '
        Me.XrTable3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable3.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.BorderWidth = 1
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(1000, 23)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblHeaderChargeDate, Me.XrTableCell11, Me.XrTableCell19, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4})
        Me.XrTableRow3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1000, 23)
        Me.XrTableRow3.StylePriority.UseBackColor = False
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseForeColor = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblHeaderChargeDate
        '
        Me.lblHeaderChargeDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblHeaderChargeDate.CanGrow = False
        Me.lblHeaderChargeDate.Location = New System.Drawing.Point(0, 0)
        Me.lblHeaderChargeDate.Multiline = True
        Me.lblHeaderChargeDate.Name = "lblHeaderChargeDate"
        Me.lblHeaderChargeDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeaderChargeDate.Size = New System.Drawing.Size(83, 23)
        Me.lblHeaderChargeDate.StylePriority.UseBorderColor = False
        Me.lblHeaderChargeDate.StylePriority.UseBorders = False
        Me.lblHeaderChargeDate.StylePriority.UseTextAlignment = False
        Me.lblHeaderChargeDate.Text = "Date"
        Me.lblHeaderChargeDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(83, 0)
        Me.XrTableCell11.Multiline = True
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(117, 23)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Charge Type"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.CanGrow = False
        Me.XrTableCell19.Location = New System.Drawing.Point(200, 0)
        Me.XrTableCell19.Multiline = True
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(125, 23)
        Me.XrTableCell19.StylePriority.UseBorderColor = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Provider Fee"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.CanGrow = False
        Me.XrTableCell12.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(125, 23)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Fee Reduction"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.CanGrow = False
        Me.XrTableCell13.Location = New System.Drawing.Point(450, 0)
        Me.XrTableCell13.Multiline = True
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(133, 23)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Charge Adjustment"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanGrow = False
        Me.XrTableCell2.Location = New System.Drawing.Point(583, 0)
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(142, 23)
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Total Charged"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.CanGrow = False
        Me.XrTableCell3.Location = New System.Drawing.Point(725, 0)
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(142, 23)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Total Paid/Adjusted"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Location = New System.Drawing.Point(867, 0)
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(133, 23)
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Total Amount Due"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel44, Me.XrLabel43})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ClntName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.Height = 41
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrLabel44
        '
        Me.XrLabel44.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel44.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel44.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel44.CanShrink = True
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.ClntName", "")})
        Me.XrLabel44.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel44.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel44.Location = New System.Drawing.Point(92, 0)
        Me.XrLabel44.Multiline = True
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.Size = New System.Drawing.Size(908, 25)
        Me.XrLabel44.StylePriority.UseBackColor = False
        Me.XrLabel44.StylePriority.UseBorderColor = False
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseForeColor = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "XrLabel1"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel43
        '
        Me.XrLabel43.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel43.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel43.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel43.CanShrink = True
        Me.XrLabel43.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel43.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel43.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel43.Multiline = True
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel43.StylePriority.UseBackColor = False
        Me.XrLabel43.StylePriority.UseBorderColor = False
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseForeColor = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "Client:"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrPanel1})
        Me.GroupFooter2.Height = 333
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrLine2
        '
        Me.XrLine2.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.Location = New System.Drawing.Point(0, 317)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(1000, 3)
        Me.XrLine2.StylePriority.UseForeColor = False
        '
        'XrPanel1
        '
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGroupTotalPaid, Me.lblGroupTotalAdj, Me.lblGroupPaid, Me.lblGroupWO, Me.lblGroupAdjustments, Me.XrLabel2, Me.XrLabel1, Me.XrLabel11, Me.XrLabel25, Me.XrLabel24, Me.XrLabel22, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel12, Me.XrLabel28, Me.XrLabel10})
        Me.XrPanel1.Location = New System.Drawing.Point(0, 17)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Size = New System.Drawing.Size(1000, 292)
        '
        'lblGroupTotalPaid
        '
        Me.lblGroupTotalPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGroupTotalPaid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroupTotalPaid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGroupTotalPaid.Location = New System.Drawing.Point(733, 225)
        Me.lblGroupTotalPaid.Name = "lblGroupTotalPaid"
        Me.lblGroupTotalPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupTotalPaid.Size = New System.Drawing.Size(267, 25)
        Me.lblGroupTotalPaid.StylePriority.UseBackColor = False
        Me.lblGroupTotalPaid.StylePriority.UseFont = False
        Me.lblGroupTotalPaid.StylePriority.UseForeColor = False
        Me.lblGroupTotalPaid.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c2}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupTotalPaid.Summary = XrSummary1
        Me.lblGroupTotalPaid.Text = "lblGroupTotalPaid"
        Me.lblGroupTotalPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupTotalAdj
        '
        Me.lblGroupTotalAdj.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGroupTotalAdj.CanShrink = True
        Me.lblGroupTotalAdj.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroupTotalAdj.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblGroupTotalAdj.Location = New System.Drawing.Point(733, 158)
        Me.lblGroupTotalAdj.Multiline = True
        Me.lblGroupTotalAdj.Name = "lblGroupTotalAdj"
        Me.lblGroupTotalAdj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupTotalAdj.Size = New System.Drawing.Size(267, 25)
        Me.lblGroupTotalAdj.StylePriority.UseBackColor = False
        Me.lblGroupTotalAdj.StylePriority.UseFont = False
        Me.lblGroupTotalAdj.StylePriority.UseForeColor = False
        XrSummary2.FormatString = "{0:c2}"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupTotalAdj.Summary = XrSummary2
        Me.lblGroupTotalAdj.Text = "lblGroupTotalAdj"
        Me.lblGroupTotalAdj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupPaid
        '
        Me.lblGroupPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtPaid", "")})
        Me.lblGroupPaid.Location = New System.Drawing.Point(683, 33)
        Me.lblGroupPaid.Name = "lblGroupPaid"
        Me.lblGroupPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupPaid.Size = New System.Drawing.Size(100, 17)
        XrSummary3.FormatString = "{0:c2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupPaid.Summary = XrSummary3
        Me.lblGroupPaid.Text = "lblGroupPaid"
        Me.lblGroupPaid.Visible = False
        '
        'lblGroupWO
        '
        Me.lblGroupWO.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.calcAdjustments", "")})
        Me.lblGroupWO.Location = New System.Drawing.Point(567, 33)
        Me.lblGroupWO.Name = "lblGroupWO"
        Me.lblGroupWO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupWO.Size = New System.Drawing.Size(100, 17)
        XrSummary4.FormatString = "{0:c2}"
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupWO.Summary = XrSummary4
        Me.lblGroupWO.Text = "lblGroupWO"
        Me.lblGroupWO.Visible = False
        '
        'lblGroupAdjustments
        '
        Me.lblGroupAdjustments.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAdj", "")})
        Me.lblGroupAdjustments.Location = New System.Drawing.Point(450, 33)
        Me.lblGroupAdjustments.Name = "lblGroupAdjustments"
        Me.lblGroupAdjustments.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupAdjustments.Size = New System.Drawing.Size(100, 17)
        XrSummary5.FormatString = "{0:$0.00}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupAdjustments.Summary = XrSummary5
        Me.lblGroupAdjustments.Text = "lblGroupAdjustments"
        Me.lblGroupAdjustments.Visible = False
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel2.CanShrink = True
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDINetDue", "")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel2.Location = New System.Drawing.Point(733, 192)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        XrSummary6.FormatString = "{0:c2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary6
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.CanShrink = True
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel1.Location = New System.Drawing.Point(0, 192)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.Text = "Total Charged:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel11.CanShrink = True
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel11.Location = New System.Drawing.Point(0, 92)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.Text = "Total Provider Fees:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel25.CanShrink = True
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtDue", "")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel25.Location = New System.Drawing.Point(733, 258)
        Me.XrLabel25.Multiline = True
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        XrSummary7.FormatString = "{0:c2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel25.Summary = XrSummary7
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel24
        '
        Me.XrLabel24.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel24.CanShrink = True
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel24.Location = New System.Drawing.Point(0, 258)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel24.StylePriority.UseBackColor = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.Text = "Total Amount Due:"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel22.CanShrink = True
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel22.Location = New System.Drawing.Point(0, 225)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel22.StylePriority.UseBackColor = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.Text = "Total Paid:"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel16.CanShrink = True
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel16.Location = New System.Drawing.Point(0, 158)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.Text = "Total Adjustments:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel15.CanShrink = True
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnFeeAdj", "")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel15.Location = New System.Drawing.Point(733, 125)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        XrSummary8.FormatString = "{0:c2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary8
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.CanShrink = True
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel14.Location = New System.Drawing.Point(0, 125)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.Text = "Total Fee Reductions:"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel12.CanShrink = True
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnAmtCharge", "")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel12.Location = New System.Drawing.Point(733, 92)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        XrSummary9.FormatString = "{0:c2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary9
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel28.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel28.CanShrink = True
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.ClntName", "")})
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel28.Location = New System.Drawing.Point(0, 50)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(1000, 25)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseBorderColor = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel10.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.CanShrink = True
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel10.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Client Summary"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.lblDateRangeHeader, Me.XrLabel13})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ProvName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.Height = 109
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'lblTitle
        '
        Me.lblTitle.CanShrink = True
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.Size = New System.Drawing.Size(1000, 33)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseForeColor = False
        Me.lblTitle.Text = "Account Detail By Provider"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDateRangeHeader
        '
        Me.lblDateRangeHeader.BorderColor = System.Drawing.Color.SteelBlue
        Me.lblDateRangeHeader.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDateRangeHeader.CanShrink = True
        Me.lblDateRangeHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateRangeHeader.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDateRangeHeader.Location = New System.Drawing.Point(0, 33)
        Me.lblDateRangeHeader.Multiline = True
        Me.lblDateRangeHeader.Name = "lblDateRangeHeader"
        Me.lblDateRangeHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateRangeHeader.Size = New System.Drawing.Size(1000, 17)
        Me.lblDateRangeHeader.StylePriority.UseBorderColor = False
        Me.lblDateRangeHeader.StylePriority.UseBorders = False
        Me.lblDateRangeHeader.StylePriority.UseFont = False
        Me.lblDateRangeHeader.StylePriority.UseForeColor = False
        Me.lblDateRangeHeader.Text = "From 07/04/1986 Through 07/15/2008"
        Me.lblDateRangeHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel13.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel13.CanShrink = True
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.ProvName", "")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel13.Location = New System.Drawing.Point(0, 67)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(1000, 25)
        Me.XrLabel13.StylePriority.UseBackColor = False
        Me.XrLabel13.StylePriority.UseBorderColor = False
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageBreak1, Me.XrPanel2})
        Me.GroupFooter3.Height = 302
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Location = New System.Drawing.Point(0, 300)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'XrPanel2
        '
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblProvTotalPaid, Me.lblProvTotalAdj, Me.lblProvPaid, Me.lblProvWO, Me.lblProvAdj, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel9, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.XrLabel26, Me.XrLabel27, Me.XrLabel29})
        Me.XrPanel2.Location = New System.Drawing.Point(0, 0)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Size = New System.Drawing.Size(1000, 292)
        '
        'lblProvTotalPaid
        '
        Me.lblProvTotalPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProvTotalPaid.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvTotalPaid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProvTotalPaid.Location = New System.Drawing.Point(733, 225)
        Me.lblProvTotalPaid.Name = "lblProvTotalPaid"
        Me.lblProvTotalPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvTotalPaid.Size = New System.Drawing.Size(267, 25)
        Me.lblProvTotalPaid.StylePriority.UseBackColor = False
        Me.lblProvTotalPaid.StylePriority.UseFont = False
        Me.lblProvTotalPaid.StylePriority.UseForeColor = False
        Me.lblProvTotalPaid.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:c2}"
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary10.IgnoreNullValues = True
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblProvTotalPaid.Summary = XrSummary10
        Me.lblProvTotalPaid.Text = "lblProvTotalPaid"
        Me.lblProvTotalPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblProvTotalAdj
        '
        Me.lblProvTotalAdj.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProvTotalAdj.CanShrink = True
        Me.lblProvTotalAdj.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvTotalAdj.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProvTotalAdj.Location = New System.Drawing.Point(733, 158)
        Me.lblProvTotalAdj.Multiline = True
        Me.lblProvTotalAdj.Name = "lblProvTotalAdj"
        Me.lblProvTotalAdj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvTotalAdj.Size = New System.Drawing.Size(267, 25)
        Me.lblProvTotalAdj.StylePriority.UseBackColor = False
        Me.lblProvTotalAdj.StylePriority.UseFont = False
        Me.lblProvTotalAdj.StylePriority.UseForeColor = False
        XrSummary11.FormatString = "{0:c2}"
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary11.IgnoreNullValues = True
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblProvTotalAdj.Summary = XrSummary11
        Me.lblProvTotalAdj.Text = "lblProvTotalAdj"
        Me.lblProvTotalAdj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblProvPaid
        '
        Me.lblProvPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtPaid", "")})
        Me.lblProvPaid.Location = New System.Drawing.Point(650, 75)
        Me.lblProvPaid.Name = "lblProvPaid"
        Me.lblProvPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvPaid.Size = New System.Drawing.Size(100, 17)
        XrSummary12.FormatString = "{0:c2}"
        XrSummary12.IgnoreNullValues = True
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblProvPaid.Summary = XrSummary12
        Me.lblProvPaid.Text = "lblProvPaid"
        Me.lblProvPaid.Visible = False
        '
        'lblProvWO
        '
        Me.lblProvWO.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.calcAdjustments", "")})
        Me.lblProvWO.Location = New System.Drawing.Point(533, 75)
        Me.lblProvWO.Name = "lblProvWO"
        Me.lblProvWO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvWO.Size = New System.Drawing.Size(100, 17)
        XrSummary13.FormatString = "{0:c2}"
        XrSummary13.IgnoreNullValues = True
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblProvWO.Summary = XrSummary13
        Me.lblProvWO.Text = "lblProvWO"
        Me.lblProvWO.Visible = False
        '
        'lblProvAdj
        '
        Me.lblProvAdj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAdj", "")})
        Me.lblProvAdj.Location = New System.Drawing.Point(417, 75)
        Me.lblProvAdj.Name = "lblProvAdj"
        Me.lblProvAdj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvAdj.Size = New System.Drawing.Size(100, 17)
        XrSummary14.FormatString = "{0:$0.00}"
        XrSummary14.IgnoreNullValues = True
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblProvAdj.Summary = XrSummary14
        Me.lblProvAdj.Text = "lblProvAdj"
        Me.lblProvAdj.Visible = False
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel3.CanShrink = True
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDINetDue", "")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel3.Location = New System.Drawing.Point(733, 192)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        XrSummary15.FormatString = "{0:c2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary15
        Me.XrLabel3.Text = "XrLabel2"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel4.CanShrink = True
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel4.Location = New System.Drawing.Point(0, 192)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.Text = "Total Charged:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.CanShrink = True
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel5.Location = New System.Drawing.Point(0, 92)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.Text = "Total Provider Fees:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel6.CanShrink = True
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtDue", "")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel6.Location = New System.Drawing.Point(733, 258)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        XrSummary16.FormatString = "{0:c2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary16
        Me.XrLabel6.Text = "XrLabel25"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.CanShrink = True
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel7.Location = New System.Drawing.Point(0, 258)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.Text = "Total Amount Due:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.CanShrink = True
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel9.Location = New System.Drawing.Point(0, 225)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.Text = "Total Paid:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel19.CanShrink = True
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel19.Location = New System.Drawing.Point(0, 158)
        Me.XrLabel19.Multiline = True
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.Text = "Total Adjustments:"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel20.CanShrink = True
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnFeeAdj", "")})
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel20.Location = New System.Drawing.Point(733, 125)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel20.StylePriority.UseBackColor = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        XrSummary17.FormatString = "{0:c2}"
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary17
        Me.XrLabel20.Text = "XrLabel15"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel21.CanShrink = True
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel21.Location = New System.Drawing.Point(0, 125)
        Me.XrLabel21.Multiline = True
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel21.StylePriority.UseBackColor = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.Text = "Total Fee Reductions:"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel26.CanShrink = True
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnAmtCharge", "")})
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel26.Location = New System.Drawing.Point(733, 92)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel26.StylePriority.UseBackColor = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        XrSummary18.FormatString = "{0:c2}"
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel26.Summary = XrSummary18
        Me.XrLabel26.Text = "XrLabel12"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel27.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel27.CanShrink = True
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.ProvName", "")})
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel27.Location = New System.Drawing.Point(0, 50)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(1000, 25)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseBorderColor = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel29.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel29.CanShrink = True
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel29.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel29.Multiline = True
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "Provider Summary"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.ReportFooter.Height = 279
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrPanel3
        '
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblReportTotalAmtPd, Me.lblReportTotalAdj, Me.lblReportPaid, Me.lblReportWO, Me.lblReportAdj, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrLabel33, Me.XrLabel34, Me.XrLabel36, Me.XrLabel38, Me.XrLabel39, Me.XrLabel40, Me.XrLabel41, Me.XrLabel42})
        Me.XrPanel3.Location = New System.Drawing.Point(0, 0)
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Size = New System.Drawing.Size(1000, 275)
        '
        'lblReportTotalAmtPd
        '
        Me.lblReportTotalAmtPd.BackColor = System.Drawing.Color.Gainsboro
        Me.lblReportTotalAmtPd.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportTotalAmtPd.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblReportTotalAmtPd.Location = New System.Drawing.Point(733, 183)
        Me.lblReportTotalAmtPd.Name = "lblReportTotalAmtPd"
        Me.lblReportTotalAmtPd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportTotalAmtPd.Size = New System.Drawing.Size(267, 25)
        Me.lblReportTotalAmtPd.StylePriority.UseBackColor = False
        Me.lblReportTotalAmtPd.StylePriority.UseFont = False
        Me.lblReportTotalAmtPd.StylePriority.UseForeColor = False
        Me.lblReportTotalAmtPd.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:c2}"
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary19.IgnoreNullValues = True
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportTotalAmtPd.Summary = XrSummary19
        Me.lblReportTotalAmtPd.Text = "lblReportTotalAmtPd"
        Me.lblReportTotalAmtPd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportTotalAdj
        '
        Me.lblReportTotalAdj.BackColor = System.Drawing.Color.Gainsboro
        Me.lblReportTotalAdj.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportTotalAdj.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblReportTotalAdj.Location = New System.Drawing.Point(733, 117)
        Me.lblReportTotalAdj.Name = "lblReportTotalAdj"
        Me.lblReportTotalAdj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportTotalAdj.Size = New System.Drawing.Size(267, 25)
        Me.lblReportTotalAdj.StylePriority.UseBackColor = False
        Me.lblReportTotalAdj.StylePriority.UseFont = False
        Me.lblReportTotalAdj.StylePriority.UseForeColor = False
        Me.lblReportTotalAdj.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:c2}"
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary20.IgnoreNullValues = True
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportTotalAdj.Summary = XrSummary20
        Me.lblReportTotalAdj.Text = "lblReportTotalAdj"
        Me.lblReportTotalAdj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportPaid
        '
        Me.lblReportPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtPaid", "")})
        Me.lblReportPaid.Location = New System.Drawing.Point(875, 250)
        Me.lblReportPaid.Name = "lblReportPaid"
        Me.lblReportPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportPaid.Size = New System.Drawing.Size(100, 17)
        XrSummary21.FormatString = "{0:c2}"
        XrSummary21.IgnoreNullValues = True
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportPaid.Summary = XrSummary21
        Me.lblReportPaid.Text = "lblReportPaid"
        Me.lblReportPaid.Visible = False
        '
        'lblReportWO
        '
        Me.lblReportWO.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.calcAdjustments", "")})
        Me.lblReportWO.Location = New System.Drawing.Point(758, 250)
        Me.lblReportWO.Name = "lblReportWO"
        Me.lblReportWO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportWO.Size = New System.Drawing.Size(100, 17)
        XrSummary22.FormatString = "{0:c2}"
        XrSummary22.IgnoreNullValues = True
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportWO.Summary = XrSummary22
        Me.lblReportWO.Text = "lblReportWO"
        Me.lblReportWO.Visible = False
        '
        'lblReportAdj
        '
        Me.lblReportAdj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAdj", "")})
        Me.lblReportAdj.Location = New System.Drawing.Point(642, 250)
        Me.lblReportAdj.Name = "lblReportAdj"
        Me.lblReportAdj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportAdj.Size = New System.Drawing.Size(100, 17)
        XrSummary23.FormatString = "{0:c2}"
        XrSummary23.IgnoreNullValues = True
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportAdj.Summary = XrSummary23
        Me.lblReportAdj.Text = "lblReportAdj"
        Me.lblReportAdj.Visible = False
        '
        'XrLabel30
        '
        Me.XrLabel30.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel30.CanShrink = True
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDINetDue", "")})
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel30.Location = New System.Drawing.Point(733, 150)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel30.StylePriority.UseBackColor = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseForeColor = False
        XrSummary24.FormatString = "{0:c2}"
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel30.Summary = XrSummary24
        Me.XrLabel30.Text = "XrLabel3"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel31.CanShrink = True
        Me.XrLabel31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel31.Location = New System.Drawing.Point(0, 150)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel31.StylePriority.UseBackColor = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.Text = "Total Charged:"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel32.CanShrink = True
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel32.Location = New System.Drawing.Point(0, 50)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel32.StylePriority.UseBackColor = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseForeColor = False
        Me.XrLabel32.Text = "Total Provider Fees:"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel33.CanShrink = True
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnCCDIAmtDue", "")})
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel33.Location = New System.Drawing.Point(733, 217)
        Me.XrLabel33.Multiline = True
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel33.StylePriority.UseBackColor = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseForeColor = False
        XrSummary25.FormatString = "{0:c2}"
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel33.Summary = XrSummary25
        Me.XrLabel33.Text = "XrLabel8"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel34
        '
        Me.XrLabel34.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel34.CanShrink = True
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel34.Location = New System.Drawing.Point(0, 217)
        Me.XrLabel34.Multiline = True
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel34.StylePriority.UseBackColor = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseForeColor = False
        Me.XrLabel34.Text = "Total Amount Due:"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel36.CanShrink = True
        Me.XrLabel36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel36.Location = New System.Drawing.Point(0, 183)
        Me.XrLabel36.Multiline = True
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel36.StylePriority.UseBackColor = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseForeColor = False
        Me.XrLabel36.Text = "Total Paid:"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel38.CanShrink = True
        Me.XrLabel38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel38.Location = New System.Drawing.Point(0, 117)
        Me.XrLabel38.Multiline = True
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel38.StylePriority.UseBackColor = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.Text = "Total Adjustments:"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel39
        '
        Me.XrLabel39.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel39.CanShrink = True
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnFeeAdj", "")})
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel39.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel39.Location = New System.Drawing.Point(733, 83)
        Me.XrLabel39.Multiline = True
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel39.StylePriority.UseBackColor = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseForeColor = False
        XrSummary26.FormatString = "{0:c2}"
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel39.Summary = XrSummary26
        Me.XrLabel39.Text = "XrLabel29"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel40
        '
        Me.XrLabel40.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel40.CanShrink = True
        Me.XrLabel40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel40.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel40.Location = New System.Drawing.Point(0, 83)
        Me.XrLabel40.Multiline = True
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.Size = New System.Drawing.Size(725, 25)
        Me.XrLabel40.StylePriority.UseBackColor = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseForeColor = False
        Me.XrLabel40.Text = "Total Fee Reductions:"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel41
        '
        Me.XrLabel41.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel41.CanShrink = True
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.CtrnAmtCharge", "")})
        Me.XrLabel41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel41.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel41.Location = New System.Drawing.Point(733, 50)
        Me.XrLabel41.Multiline = True
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel41.StylePriority.UseBackColor = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseForeColor = False
        XrSummary27.FormatString = "{0:c2}"
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel41.Summary = XrSummary27
        Me.XrLabel41.Text = "XrLabel31"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel42
        '
        Me.XrLabel42.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel42.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel42.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel42.CanShrink = True
        Me.XrLabel42.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel42.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel42.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel42.Multiline = True
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.Text = "Report Summary"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader4, Me.GroupFooter4})
        Me.DetailReport.DataMember = "Charges.Charges_Payments"
        Me.DetailReport.DataSource = Me.AccountDetailsDS1
        Me.DetailReport.Name = "DetailReport"
        Me.DetailReport.PrintOnEmptyDataSource = False
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail1.Height = 19
        Me.Detail1.Name = "Detail1"
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PaymentDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.BorderWidth = 1
        Me.XrTable2.Location = New System.Drawing.Point(83, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(784, 17)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseBorderWidth = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPaymentDate, Me.cellDescription, Me.cellMemo, Me.cellType, Me.cellPaymentAmount})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(784, 17)
        Me.XrTableRow2.StylePriority.UseBackColor = False
        '
        'cellPaymentDate
        '
        Me.cellPaymentDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPaymentDate.CanShrink = True
        Me.cellPaymentDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.PaymentDate", "{0:MM/dd/yyyy}")})
        Me.cellPaymentDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPaymentDate.Location = New System.Drawing.Point(0, 0)
        Me.cellPaymentDate.Multiline = True
        Me.cellPaymentDate.Name = "cellPaymentDate"
        Me.cellPaymentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentDate.Size = New System.Drawing.Size(115, 17)
        Me.cellPaymentDate.StylePriority.UseBorders = False
        Me.cellPaymentDate.StylePriority.UseFont = False
        Me.cellPaymentDate.StylePriority.UseTextAlignment = False
        Me.cellPaymentDate.Text = "cellPaymentDate"
        Me.cellPaymentDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellDescription
        '
        Me.cellDescription.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDescription.CanShrink = True
        Me.cellDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.TransacName", "")})
        Me.cellDescription.Location = New System.Drawing.Point(115, 0)
        Me.cellDescription.Multiline = True
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDescription.Size = New System.Drawing.Size(252, 17)
        Me.cellDescription.StylePriority.UseBorders = False
        Me.cellDescription.StylePriority.UseTextAlignment = False
        Me.cellDescription.Text = "cellDescription"
        Me.cellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellMemo
        '
        Me.cellMemo.CanShrink = True
        Me.cellMemo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.CtrnReferenceNumber", "")})
        Me.cellMemo.Location = New System.Drawing.Point(367, 0)
        Me.cellMemo.Multiline = True
        Me.cellMemo.Name = "cellMemo"
        Me.cellMemo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMemo.Size = New System.Drawing.Size(133, 17)
        Me.cellMemo.StylePriority.UseTextAlignment = False
        Me.cellMemo.Text = "cellMemo"
        Me.cellMemo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellType
        '
        Me.cellType.BackColor = System.Drawing.Color.Transparent
        Me.cellType.CanShrink = True
        Me.cellType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.PMetName", "")})
        Me.cellType.Location = New System.Drawing.Point(500, 0)
        Me.cellType.Multiline = True
        Me.cellType.Name = "cellType"
        Me.cellType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellType.Size = New System.Drawing.Size(141, 17)
        Me.cellType.StylePriority.UseBackColor = False
        Me.cellType.StylePriority.UseTextAlignment = False
        Me.cellType.Text = "cellType"
        Me.cellType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellPaymentAmount
        '
        Me.cellPaymentAmount.CanShrink = True
        Me.cellPaymentAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Charges.Charges_Payments.PallAmount", "{0:#,0.00;(#,0.00)}")})
        Me.cellPaymentAmount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPaymentAmount.Location = New System.Drawing.Point(641, 0)
        Me.cellPaymentAmount.Multiline = True
        Me.cellPaymentAmount.Name = "cellPaymentAmount"
        Me.cellPaymentAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentAmount.Size = New System.Drawing.Size(143, 17)
        Me.cellPaymentAmount.StylePriority.UseFont = False
        Me.cellPaymentAmount.StylePriority.UseTextAlignment = False
        Me.cellPaymentAmount.Text = "cellPaymentAmount"
        Me.cellPaymentAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader4.Height = 23
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrTable1
        '
        Me.XrTable1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable1.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.BorderWidth = 1
        Me.XrTable1.Location = New System.Drawing.Point(83, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(784, 23)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseBorderWidth = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHeaderPaymentDate, Me.cellHeaderDescription, Me.cellHeaderMemo, Me.cellHeaderType, Me.cellHeaderPaymentAmount})
        Me.XrTableRow1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(784, 23)
        Me.XrTableRow1.StylePriority.UseBackColor = False
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.StylePriority.UseForeColor = False
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellHeaderPaymentDate
        '
        Me.cellHeaderPaymentDate.BackColor = System.Drawing.Color.Transparent
        Me.cellHeaderPaymentDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderPaymentDate.CanGrow = False
        Me.cellHeaderPaymentDate.Location = New System.Drawing.Point(0, 0)
        Me.cellHeaderPaymentDate.Multiline = True
        Me.cellHeaderPaymentDate.Name = "cellHeaderPaymentDate"
        Me.cellHeaderPaymentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentDate.Size = New System.Drawing.Size(116, 23)
        Me.cellHeaderPaymentDate.StylePriority.UseBackColor = False
        Me.cellHeaderPaymentDate.StylePriority.UseBorderColor = False
        Me.cellHeaderPaymentDate.StylePriority.UseBorders = False
        Me.cellHeaderPaymentDate.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentDate.Text = "Transaction Date"
        Me.cellHeaderPaymentDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderDescription
        '
        Me.cellHeaderDescription.BackColor = System.Drawing.Color.Transparent
        Me.cellHeaderDescription.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderDescription.CanGrow = False
        Me.cellHeaderDescription.Location = New System.Drawing.Point(116, 0)
        Me.cellHeaderDescription.Multiline = True
        Me.cellHeaderDescription.Name = "cellHeaderDescription"
        Me.cellHeaderDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderDescription.Size = New System.Drawing.Size(251, 23)
        Me.cellHeaderDescription.StylePriority.UseBackColor = False
        Me.cellHeaderDescription.StylePriority.UseBorderColor = False
        Me.cellHeaderDescription.StylePriority.UseBorders = False
        Me.cellHeaderDescription.StylePriority.UseTextAlignment = False
        Me.cellHeaderDescription.Text = "Description"
        Me.cellHeaderDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderMemo
        '
        Me.cellHeaderMemo.BackColor = System.Drawing.Color.Transparent
        Me.cellHeaderMemo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderMemo.CanGrow = False
        Me.cellHeaderMemo.Location = New System.Drawing.Point(367, 0)
        Me.cellHeaderMemo.Multiline = True
        Me.cellHeaderMemo.Name = "cellHeaderMemo"
        Me.cellHeaderMemo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderMemo.Size = New System.Drawing.Size(133, 23)
        Me.cellHeaderMemo.StylePriority.UseBackColor = False
        Me.cellHeaderMemo.StylePriority.UseBorderColor = False
        Me.cellHeaderMemo.StylePriority.UseBorders = False
        Me.cellHeaderMemo.StylePriority.UseTextAlignment = False
        Me.cellHeaderMemo.Text = "Memo"
        Me.cellHeaderMemo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderType
        '
        Me.cellHeaderType.BackColor = System.Drawing.Color.Transparent
        Me.cellHeaderType.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderType.CanGrow = False
        Me.cellHeaderType.Location = New System.Drawing.Point(500, 0)
        Me.cellHeaderType.Multiline = True
        Me.cellHeaderType.Name = "cellHeaderType"
        Me.cellHeaderType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderType.Size = New System.Drawing.Size(141, 23)
        Me.cellHeaderType.StylePriority.UseBackColor = False
        Me.cellHeaderType.StylePriority.UseBorderColor = False
        Me.cellHeaderType.StylePriority.UseBorders = False
        Me.cellHeaderType.StylePriority.UseTextAlignment = False
        Me.cellHeaderType.Text = "Type"
        Me.cellHeaderType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderPaymentAmount
        '
        Me.cellHeaderPaymentAmount.BackColor = System.Drawing.Color.Transparent
        Me.cellHeaderPaymentAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderPaymentAmount.CanGrow = False
        Me.cellHeaderPaymentAmount.Location = New System.Drawing.Point(641, 0)
        Me.cellHeaderPaymentAmount.Multiline = True
        Me.cellHeaderPaymentAmount.Name = "cellHeaderPaymentAmount"
        Me.cellHeaderPaymentAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentAmount.Size = New System.Drawing.Size(143, 23)
        Me.cellHeaderPaymentAmount.StylePriority.UseBackColor = False
        Me.cellHeaderPaymentAmount.StylePriority.UseBorderColor = False
        Me.cellHeaderPaymentAmount.StylePriority.UseBorders = False
        Me.cellHeaderPaymentAmount.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentAmount.Text = "Transaction Amount"
        Me.cellHeaderPaymentAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'AccountDetailsDS1
        '
        Me.AccountDetailsDS1.DataSetName = "AccountDetailsDS"
        Me.AccountDetailsDS1.EnforceConstraints = False
        Me.AccountDetailsDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChargesTableAdapter
        '
        Me.ChargesTableAdapter.ClearBeforeFill = True
        '
        'calcAdjustments
        '
        Me.calcAdjustments.DataMember = "Charges.Charges_Payments"
        Me.calcAdjustments.DataSource = Me.AccountDetailsDS1
        Me.calcAdjustments.Expression = "Iif([PTranType]='A',[PallAmount] ,0 )"
        Me.calcAdjustments.Name = "calcAdjustments"
        '
        'AccountDetailsByProviderReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.GroupHeader2, Me.GroupFooter2, Me.GroupHeader3, Me.GroupFooter3, Me.ReportFooter, Me.DetailReport})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.calcAdjustments})
        Me.DataAdapter = Me.ChargesTableAdapter
        Me.DataMember = "Charges"
        Me.DataSource = Me.AccountDetailsDS1
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.3"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountDetailsDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' Prints one row per Charges record, sorted ascending by CtrnDate within each client group.
    ''' Amounts use "#,0.00;(#,0.00)", so -12.5 prints as (12.50).
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    ''' <summary>
    ''' Has no group field, so it only holds column headings. WithFirstDetail keeps the headings on
    ''' the same page as the first charge row, and RepeatEveryPage reprints them after each page
    ''' break.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblHeaderChargeDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    ''' <summary>
    ''' Level 1 groups by ClntName ascending, inside the provider grouping.
    ''' </summary>
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Holds the client summary. Summaries with no Func set use the default Sum and reset with
    ''' Running = Group. The hidden labels also sum paid amounts, calcAdjustments and CtrnCCDIAdj,
    ''' but never print.
    ''' </summary>
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblGroupTotalPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupTotalAdj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Level 2 is the outermost group, ordering by ProvName ascending. lblDateRangeHeader shows
    ''' only its designer text unless it is set at run time.
    ''' </summary>
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateRangeHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The page break at y=300 sits below the provider summary panel, so each new provider starts
    ''' on a fresh page.
    ''' </summary>
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblProvTotalPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProvTotalAdj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Its summaries run over the whole report rather than per group, giving grand totals.
    ''' </summary>
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblReportTotalAmtPd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportTotalAdj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Binds to Charges.Charges_Payments, so only the current charge's payments print.
    ''' PrintOnEmptyDataSource = False suppresses the payment header for charges that have no
    ''' payments.
    ''' </summary>
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Starts at x=83 so the payment rows sit indented under the charge date column.
    ''' </summary>
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents GroupHeader4 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents GroupFooter4 As DevExpress.XtraReports.UI.GroupFooterBand
    ''' <summary>
    ''' Constraints are not enforced, so rows that break the schema's keys or relations still load.
    ''' </summary>
    Friend WithEvents AccountDetailsDS1 As AccountDetailsDS
    ''' <summary>
    ''' ClearBeforeFill empties the Charges table before each fill, so rerunning the report does not
    ''' duplicate rows.
    ''' </summary>
    Friend WithEvents ChargesTableAdapter As ReportEssentials.AccountDetailsDSTableAdapters.ChargesTableAdapter
    ''' <summary>
    ''' Evaluated per payment row as Iif([PTranType]='A', [PallAmount], 0). A row with type 'A' and
    ''' amount 25.00 yields 25.00, and any other type yields 0.
    ''' </summary>
    Friend WithEvents calcAdjustments As DevExpress.XtraReports.UI.CalculatedField
End Class
