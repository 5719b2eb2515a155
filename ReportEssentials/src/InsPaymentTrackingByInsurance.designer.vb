<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsPaymentTrackingByInsurance
    Inherits ReportEssentials.Report

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InsPaymentTrackingByInsurance))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPaymentDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInsuranceName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentNote = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnallocatedPayment = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateRangeHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak2 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellChargeDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAction = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellResponsibleFor = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDeductibleApplied = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAmountAllocated = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHeaderChargeDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderAction = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderResponsibleFor = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderDeductibleApplied = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderAmountAllocated = New DevExpress.XtraReports.UI.XRTableCell()
        Me.InsPaymentTrackingDS1 = New ReportEssentials.InsPaymentTrackingDS()
        Me.PaymentsTableAdapter = New ReportEssentials.InsPaymentTrackingDSTableAdapters.PaymentsTableAdapter()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsPaymentTrackingDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 17
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PaymentDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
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
        Me.XrTableRow4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPaymentDate, Me.cellInsuranceName, Me.cellPaymentType, Me.cellPaymentNote, Me.cellUnallocatedPayment, Me.cellPaymentAmount})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1000, 17)
        Me.XrTableRow4.StylePriority.UseBackColor = False
        '
        'cellPaymentDate
        '
        Me.cellPaymentDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPaymentDate.CanShrink = True
        Me.cellPaymentDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentDate", "{0:MM/dd/yyyy}")})
        Me.cellPaymentDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPaymentDate.Location = New System.Drawing.Point(0, 0)
        Me.cellPaymentDate.Multiline = True
        Me.cellPaymentDate.Name = "cellPaymentDate"
        Me.cellPaymentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentDate.Size = New System.Drawing.Size(109, 17)
        Me.cellPaymentDate.StylePriority.UseBorders = False
        Me.cellPaymentDate.StylePriority.UseFont = False
        Me.cellPaymentDate.Text = "cellPaymentDate"
        '
        'cellInsuranceName
        '
        Me.cellInsuranceName.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellInsuranceName.CanShrink = True
        Me.cellInsuranceName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.InsrName", "")})
        Me.cellInsuranceName.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellInsuranceName.Location = New System.Drawing.Point(109, 0)
        Me.cellInsuranceName.Multiline = True
        Me.cellInsuranceName.Name = "cellInsuranceName"
        Me.cellInsuranceName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInsuranceName.Size = New System.Drawing.Size(275, 17)
        Me.cellInsuranceName.StylePriority.UseBorders = False
        Me.cellInsuranceName.StylePriority.UseFont = False
        Me.cellInsuranceName.Text = "cellInsuranceName"
        '
        'cellPaymentType
        '
        Me.cellPaymentType.CanShrink = True
        Me.cellPaymentType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PMetName", "")})
        Me.cellPaymentType.Location = New System.Drawing.Point(384, 0)
        Me.cellPaymentType.Multiline = True
        Me.cellPaymentType.Name = "cellPaymentType"
        Me.cellPaymentType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentType.Size = New System.Drawing.Size(166, 17)
        Me.cellPaymentType.Text = "cellPaymentType"
        '
        'cellPaymentNote
        '
        Me.cellPaymentNote.CanShrink = True
        Me.cellPaymentNote.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.CtrnReferenceNumber", "")})
        Me.cellPaymentNote.Location = New System.Drawing.Point(550, 0)
        Me.cellPaymentNote.Multiline = True
        Me.cellPaymentNote.Name = "cellPaymentNote"
        Me.cellPaymentNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentNote.Size = New System.Drawing.Size(158, 17)
        Me.cellPaymentNote.Text = "cellPaymentNote"
        '
        'cellUnallocatedPayment
        '
        Me.cellUnallocatedPayment.CanShrink = True
        Me.cellUnallocatedPayment.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentUnallocated", "{0:#,0.00;(#,0.00)}")})
        Me.cellUnallocatedPayment.Location = New System.Drawing.Point(708, 0)
        Me.cellUnallocatedPayment.Multiline = True
        Me.cellUnallocatedPayment.Name = "cellUnallocatedPayment"
        Me.cellUnallocatedPayment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnallocatedPayment.Size = New System.Drawing.Size(150, 17)
        Me.cellUnallocatedPayment.StylePriority.UseTextAlignment = False
        Me.cellUnallocatedPayment.Text = "cellUnallocatedPayment"
        Me.cellUnallocatedPayment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellPaymentAmount
        '
        Me.cellPaymentAmount.CanShrink = True
        Me.cellPaymentAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentAmount", "{0:#,0.00;(#,0.00)}")})
        Me.cellPaymentAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellPaymentAmount.Location = New System.Drawing.Point(858, 0)
        Me.cellPaymentAmount.Multiline = True
        Me.cellPaymentAmount.Name = "cellPaymentAmount"
        Me.cellPaymentAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentAmount.Size = New System.Drawing.Size(142, 17)
        Me.cellPaymentAmount.StylePriority.UseFont = False
        Me.cellPaymentAmount.StylePriority.UseTextAlignment = False
        Me.cellPaymentAmount.Text = "cellPaymentAmount"
        Me.cellPaymentAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.XrPageInfo2.Location = New System.Drawing.Point(633, 17)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.Size = New System.Drawing.Size(367, 15)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 17)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.Size = New System.Drawing.Size(367, 15)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 25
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
        Me.XrTable3.Size = New System.Drawing.Size(1000, 25)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDate, Me.XrTableCell17, Me.XrTableCell11, Me.XrTableCell19, Me.XrTableCell1, Me.XrTableCell12})
        Me.XrTableRow3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1000, 25)
        Me.XrTableRow3.StylePriority.UseBackColor = False
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseForeColor = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDate
        '
        Me.lblDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDate.CanGrow = False
        Me.lblDate.Location = New System.Drawing.Point(0, 0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(109, 25)
        Me.lblDate.StylePriority.UseBorderColor = False
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Payment Date"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.CanGrow = False
        Me.XrTableCell17.Location = New System.Drawing.Point(109, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(274, 25)
        Me.XrTableCell17.StylePriority.UseBorderColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Insurance Name"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(383, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(167, 25)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Payment Type"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.CanGrow = False
        Me.XrTableCell19.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(158, 25)
        Me.XrTableCell19.StylePriority.UseBorderColor = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Payment Note"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Location = New System.Drawing.Point(708, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Amt. Unallocated"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.CanGrow = False
        Me.XrTableCell12.Location = New System.Drawing.Point(858, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(142, 25)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Payment Amt."
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel5, Me.XrLabel13, Me.lblDateRangeHeader, Me.lblTitle})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ClntName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.Height = 150
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel6.CanShrink = True
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel6.Location = New System.Drawing.Point(0, 108)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(108, 25)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.Text = "Client:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.CanShrink = True
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.ClntName", "")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel5.Location = New System.Drawing.Point(117, 108)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(883, 25)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel13.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel13.CanShrink = True
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.InsrName", "")})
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
        Me.lblTitle.Text = "Insurance Payment Tracking For Primary By Insurance"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel3, Me.XrLabel1, Me.XrPageBreak1})
        Me.GroupFooter2.Height = 169
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel10.CanShrink = True
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentUnallocated", "")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel10.Location = New System.Drawing.Point(867, 133)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel10.StylePriority.UseBackColor = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary1
        Me.XrLabel10.Text = "XrLabel4"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.CanShrink = True
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel9.Location = New System.Drawing.Point(0, 133)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.Text = "Total Unallocated:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel8.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel8.CanShrink = True
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.ClntName", "")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel8.Location = New System.Drawing.Point(0, 58)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(1000, 25)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseBorderColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.Text = "XrLabel15"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.CanShrink = True
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentAmount", "")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel7.Location = New System.Drawing.Point(867, 100)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel7.Summary = XrSummary2
        Me.XrLabel7.Text = "XrLabel1"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel3.CanShrink = True
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel3.Location = New System.Drawing.Point(0, 100)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Text = "Total Payments:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.CanShrink = True
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel1.Location = New System.Drawing.Point(0, 17)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Client Summary"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Location = New System.Drawing.Point(0, 167)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("InsrName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.Height = 0
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel11, Me.XrLabel4, Me.XrLabel2, Me.XrLabel15, Me.XrLabel14, Me.XrPageBreak2})
        Me.GroupFooter3.Height = 152
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel12.CanShrink = True
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentUnallocated", "")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel12.Location = New System.Drawing.Point(867, 117)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:c2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary3
        Me.XrLabel12.Text = "XrLabel4"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel11.CanShrink = True
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel11.Location = New System.Drawing.Point(0, 117)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.Text = "Total Unallocated:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel4.CanShrink = True
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentAmount", "")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel4.Location = New System.Drawing.Point(867, 83)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:c2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel4.Summary = XrSummary4
        Me.XrLabel4.Text = "XrLabel1"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel2.CanShrink = True
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel2.Location = New System.Drawing.Point(0, 83)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.Text = "Total Payments:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel15.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel15.CanShrink = True
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.InsrName", "")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel15.Location = New System.Drawing.Point(0, 42)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(1000, 25)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseBorderColor = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.CanShrink = True
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel14.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "Insurance Company Summary"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPageBreak2
        '
        Me.XrPageBreak2.Location = New System.Drawing.Point(0, 150)
        Me.XrPageBreak2.Name = "XrPageBreak2"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel17, Me.XrLabel16, Me.XrLabel28, Me.XrLabel34, Me.XrLabel27})
        Me.ReportFooter.Height = 115
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel17
        '
        Me.XrLabel17.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel17.CanShrink = True
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentUnallocated", "")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel17.Location = New System.Drawing.Point(867, 83)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel17.StylePriority.UseBackColor = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        XrSummary5.FormatString = "{0:c2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel17.Summary = XrSummary5
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel16.CanShrink = True
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel16.Location = New System.Drawing.Point(0, 83)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.Text = "Total Unallocated:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel28.CanShrink = True
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.PaymentAmount", "")})
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel28.Location = New System.Drawing.Point(867, 50)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        XrSummary6.FormatString = "{0:c2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel28.Summary = XrSummary6
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel34
        '
        Me.XrLabel34.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel34.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel34.CanShrink = True
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel34.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel34.Multiline = True
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.Size = New System.Drawing.Size(1000, 33)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "Report Summary"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel27.CanShrink = True
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel27.Location = New System.Drawing.Point(0, 50)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(858, 25)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.Text = "Total Payments:"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader4})
        Me.DetailReport.DataMember = "Payments.Payments_Charges"
        Me.DetailReport.DataSource = Me.InsPaymentTrackingDS1
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail1.Height = 17
        Me.Detail1.Name = "Detail1"
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.BorderWidth = 1
        Me.XrTable2.Location = New System.Drawing.Point(108, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(750, 17)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseBorderWidth = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellChargeDate, Me.cellAction, Me.cellResponsibleFor, Me.cellDeductibleApplied, Me.cellAmountAllocated})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(750, 17)
        Me.XrTableRow2.StylePriority.UseBackColor = False
        '
        'cellChargeDate
        '
        Me.cellChargeDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellChargeDate.CanShrink = True
        Me.cellChargeDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.Payments_Charges.ChargeDate", "{0:MM/dd/yyyy}")})
        Me.cellChargeDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellChargeDate.Location = New System.Drawing.Point(0, 0)
        Me.cellChargeDate.Multiline = True
        Me.cellChargeDate.Name = "cellChargeDate"
        Me.cellChargeDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChargeDate.Size = New System.Drawing.Size(125, 17)
        Me.cellChargeDate.StylePriority.UseBorders = False
        Me.cellChargeDate.StylePriority.UseFont = False
        Me.cellChargeDate.StylePriority.UseTextAlignment = False
        Me.cellChargeDate.Text = "cellChargeDate"
        Me.cellChargeDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellAction
        '
        Me.cellAction.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellAction.CanShrink = True
        Me.cellAction.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.Payments_Charges.TranName", "")})
        Me.cellAction.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAction.Location = New System.Drawing.Point(125, 0)
        Me.cellAction.Multiline = True
        Me.cellAction.Name = "cellAction"
        Me.cellAction.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAction.Size = New System.Drawing.Size(150, 17)
        Me.cellAction.StylePriority.UseBorders = False
        Me.cellAction.StylePriority.UseFont = False
        Me.cellAction.Text = "cellAction"
        '
        'cellResponsibleFor
        '
        Me.cellResponsibleFor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellResponsibleFor.CanShrink = True
        Me.cellResponsibleFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.Payments_Charges.CCdiNetDue", "{0:#,0.00;(#,0.00)}")})
        Me.cellResponsibleFor.Location = New System.Drawing.Point(275, 0)
        Me.cellResponsibleFor.Multiline = True
        Me.cellResponsibleFor.Name = "cellResponsibleFor"
        Me.cellResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellResponsibleFor.Size = New System.Drawing.Size(167, 17)
        Me.cellResponsibleFor.StylePriority.UseBorders = False
        Me.cellResponsibleFor.StylePriority.UseTextAlignment = False
        Me.cellResponsibleFor.Text = "cellResponsibleFor"
        Me.cellResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellDeductibleApplied
        '
        Me.cellDeductibleApplied.CanShrink = True
        Me.cellDeductibleApplied.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.Payments_Charges.PallAmountToDeductible", "{0:#,0.00;(#,0.00)}")})
        Me.cellDeductibleApplied.Location = New System.Drawing.Point(442, 0)
        Me.cellDeductibleApplied.Multiline = True
        Me.cellDeductibleApplied.Name = "cellDeductibleApplied"
        Me.cellDeductibleApplied.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDeductibleApplied.Size = New System.Drawing.Size(158, 17)
        Me.cellDeductibleApplied.StylePriority.UseTextAlignment = False
        Me.cellDeductibleApplied.Text = "cellDeductibleApplied"
        Me.cellDeductibleApplied.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellAmountAllocated
        '
        Me.cellAmountAllocated.CanShrink = True
        Me.cellAmountAllocated.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Payments.Payments_Charges.PallAmount", "{0:#,0.00;(#,0.00)}")})
        Me.cellAmountAllocated.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAmountAllocated.Location = New System.Drawing.Point(600, 0)
        Me.cellAmountAllocated.Multiline = True
        Me.cellAmountAllocated.Name = "cellAmountAllocated"
        Me.cellAmountAllocated.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmountAllocated.Size = New System.Drawing.Size(150, 17)
        Me.cellAmountAllocated.StylePriority.UseFont = False
        Me.cellAmountAllocated.StylePriority.UseTextAlignment = False
        Me.cellAmountAllocated.Text = "cellAmountAllocated"
        Me.cellAmountAllocated.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader4.Height = 25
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
        Me.XrTable1.Location = New System.Drawing.Point(108, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(750, 25)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseBorderWidth = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.XrTableRow1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHeaderChargeDate, Me.cellHeaderAction, Me.cellHeaderResponsibleFor, Me.cellHeaderDeductibleApplied, Me.cellHeaderAmountAllocated})
        Me.XrTableRow1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(750, 25)
        Me.XrTableRow1.StylePriority.UseBackColor = False
        Me.XrTableRow1.StylePriority.UseBorders = False
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.StylePriority.UseForeColor = False
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellHeaderChargeDate
        '
        Me.cellHeaderChargeDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeaderChargeDate.CanGrow = False
        Me.cellHeaderChargeDate.Location = New System.Drawing.Point(0, 0)
        Me.cellHeaderChargeDate.Name = "cellHeaderChargeDate"
        Me.cellHeaderChargeDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderChargeDate.Size = New System.Drawing.Size(125, 25)
        Me.cellHeaderChargeDate.StylePriority.UseBorderColor = False
        Me.cellHeaderChargeDate.StylePriority.UseBorders = False
        Me.cellHeaderChargeDate.StylePriority.UseTextAlignment = False
        Me.cellHeaderChargeDate.Text = "Date"
        Me.cellHeaderChargeDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderAction
        '
        Me.cellHeaderAction.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellHeaderAction.CanGrow = False
        Me.cellHeaderAction.Location = New System.Drawing.Point(125, 0)
        Me.cellHeaderAction.Name = "cellHeaderAction"
        Me.cellHeaderAction.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderAction.Size = New System.Drawing.Size(150, 25)
        Me.cellHeaderAction.StylePriority.UseBorderColor = False
        Me.cellHeaderAction.StylePriority.UseBorders = False
        Me.cellHeaderAction.StylePriority.UseTextAlignment = False
        Me.cellHeaderAction.Text = "Charge Type"
        Me.cellHeaderAction.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderResponsibleFor
        '
        Me.cellHeaderResponsibleFor.CanGrow = False
        Me.cellHeaderResponsibleFor.Location = New System.Drawing.Point(275, 0)
        Me.cellHeaderResponsibleFor.Name = "cellHeaderResponsibleFor"
        Me.cellHeaderResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderResponsibleFor.Size = New System.Drawing.Size(167, 25)
        Me.cellHeaderResponsibleFor.StylePriority.UseBorderColor = False
        Me.cellHeaderResponsibleFor.StylePriority.UseTextAlignment = False
        Me.cellHeaderResponsibleFor.Text = "Total Charged"
        Me.cellHeaderResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderDeductibleApplied
        '
        Me.cellHeaderDeductibleApplied.CanGrow = False
        Me.cellHeaderDeductibleApplied.Location = New System.Drawing.Point(442, 0)
        Me.cellHeaderDeductibleApplied.Name = "cellHeaderDeductibleApplied"
        Me.cellHeaderDeductibleApplied.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderDeductibleApplied.Size = New System.Drawing.Size(158, 25)
        Me.cellHeaderDeductibleApplied.StylePriority.UseBorderColor = False
        Me.cellHeaderDeductibleApplied.StylePriority.UseTextAlignment = False
        Me.cellHeaderDeductibleApplied.Text = "Deductible Applied"
        Me.cellHeaderDeductibleApplied.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderAmountAllocated
        '
        Me.cellHeaderAmountAllocated.CanGrow = False
        Me.cellHeaderAmountAllocated.Location = New System.Drawing.Point(600, 0)
        Me.cellHeaderAmountAllocated.Name = "cellHeaderAmountAllocated"
        Me.cellHeaderAmountAllocated.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderAmountAllocated.Size = New System.Drawing.Size(150, 25)
        Me.cellHeaderAmountAllocated.StylePriority.UseBorderColor = False
        Me.cellHeaderAmountAllocated.StylePriority.UseTextAlignment = False
        Me.cellHeaderAmountAllocated.Text = "Amt. Allocated"
        Me.cellHeaderAmountAllocated.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'InsPaymentTrackingDS1
        '
        Me.InsPaymentTrackingDS1.DataSetName = "InsPaymentTrackingDS"
        Me.InsPaymentTrackingDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PaymentsTableAdapter
        '
        Me.PaymentsTableAdapter.ClearBeforeFill = True
        '
        'InsPaymentTrackingByInsurance
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.GroupHeader2, Me.GroupFooter2, Me.GroupHeader3, Me.GroupFooter3, Me.ReportFooter, Me.DetailReport})
        Me.DataAdapter = Me.PaymentsTableAdapter
        Me.DataMember = "Payments"
        Me.DataSource = Me.InsPaymentTrackingDS1
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsPaymentTrackingDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateRangeHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader4 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrPageBreak2 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInsuranceName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnallocatedPayment As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellHeaderChargeDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderAction As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderResponsibleFor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderDeductibleApplied As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderAmountAllocated As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellChargeDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAction As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellResponsibleFor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDeductibleApplied As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmountAllocated As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents InsPaymentTrackingDS1 As ReportEssentials.InsPaymentTrackingDS
    Friend WithEvents PaymentsTableAdapter As ReportEssentials.InsPaymentTrackingDSTableAdapters.PaymentsTableAdapter
End Class
