<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManagedCareDetailSubReport
    Inherits ReportEssentials.Report

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManagedCareDetailSubReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCtrnDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAction = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMemo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellChargeAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDateFiled = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPaymentDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentNote = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaymentAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDeductible = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHeaderPaymentDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderPaymentType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderPaymentNote = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderPaymentAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHeaderDeductible = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ManagedCareDetailDS1 = New ReportEssentials.ManagedCareDetailDS()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.ManagedCareUsageDS1 = New ReportEssentials.ManagedCareUsageDS()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManagedCareDetailDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManagedCareUsageDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 17
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PrintOnEmptyDataSource = False
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CtrnDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(750, 17)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCtrnDate, Me.cellAction, Me.cellMemo, Me.cellChargeAmount, Me.cellDateFiled})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(750, 17)
        '
        'cellCtrnDate
        '
        Me.cellCtrnDate.BorderColor = System.Drawing.Color.SteelBlue
        Me.cellCtrnDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCtrnDate.CanShrink = True
        Me.cellCtrnDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CtrnDate", "{0:MM/dd/yyyy}")})
        Me.cellCtrnDate.Location = New System.Drawing.Point(0, 0)
        Me.cellCtrnDate.Multiline = True
        Me.cellCtrnDate.Name = "cellCtrnDate"
        Me.cellCtrnDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCtrnDate.Size = New System.Drawing.Size(83, 17)
        Me.cellCtrnDate.StylePriority.UseBorderColor = False
        Me.cellCtrnDate.StylePriority.UseBorders = False
        Me.cellCtrnDate.Text = "cellCtrnDate"
        '
        'cellAction
        '
        Me.cellAction.BorderColor = System.Drawing.Color.SteelBlue
        Me.cellAction.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAction.CanShrink = True
        Me.cellAction.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.TranName", "")})
        Me.cellAction.Location = New System.Drawing.Point(83, 0)
        Me.cellAction.Multiline = True
        Me.cellAction.Name = "cellAction"
        Me.cellAction.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAction.Size = New System.Drawing.Size(92, 17)
        Me.cellAction.StylePriority.UseBorderColor = False
        Me.cellAction.StylePriority.UseBorders = False
        Me.cellAction.Text = "cellAction"
        '
        'cellMemo
        '
        Me.cellMemo.BorderColor = System.Drawing.Color.SteelBlue
        Me.cellMemo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMemo.CanShrink = True
        Me.cellMemo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CtrnNotes", "")})
        Me.cellMemo.Location = New System.Drawing.Point(175, 0)
        Me.cellMemo.Multiline = True
        Me.cellMemo.Name = "cellMemo"
        Me.cellMemo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMemo.Size = New System.Drawing.Size(342, 17)
        Me.cellMemo.StylePriority.UseBorderColor = False
        Me.cellMemo.StylePriority.UseBorders = False
        Me.cellMemo.Text = "cellMemo"
        '
        'cellChargeAmount
        '
        Me.cellChargeAmount.BorderColor = System.Drawing.Color.SteelBlue
        Me.cellChargeAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellChargeAmount.CanShrink = True
        Me.cellChargeAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CtrnAmount", "{0:#,0.00;(#,0.00)}")})
        Me.cellChargeAmount.Location = New System.Drawing.Point(517, 0)
        Me.cellChargeAmount.Multiline = True
        Me.cellChargeAmount.Name = "cellChargeAmount"
        Me.cellChargeAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChargeAmount.Size = New System.Drawing.Size(150, 17)
        Me.cellChargeAmount.StylePriority.UseBorderColor = False
        Me.cellChargeAmount.StylePriority.UseBorders = False
        Me.cellChargeAmount.StylePriority.UseTextAlignment = False
        Me.cellChargeAmount.Text = "cellChargeAmount"
        Me.cellChargeAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellDateFiled
        '
        Me.cellDateFiled.BorderColor = System.Drawing.Color.SteelBlue
        Me.cellDateFiled.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDateFiled.CanShrink = True
        Me.cellDateFiled.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.FiledDate", "{0:MM/dd/yyyy}")})
        Me.cellDateFiled.Location = New System.Drawing.Point(667, 0)
        Me.cellDateFiled.Multiline = True
        Me.cellDateFiled.Name = "cellDateFiled"
        Me.cellDateFiled.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDateFiled.Size = New System.Drawing.Size(83, 17)
        Me.cellDateFiled.StylePriority.UseBorderColor = False
        Me.cellDateFiled.StylePriority.UseBorders = False
        Me.cellDateFiled.StylePriority.UseTextAlignment = False
        Me.cellDateFiled.Text = "cellDateFiled"
        Me.cellDateFiled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader2})
        Me.DetailReport.DataMember = "CareUsage.CareUsage_Payments"
        Me.DetailReport.DataSource = Me.ManagedCareUsageDS1
        Me.DetailReport.Name = "DetailReport"
        Me.DetailReport.PrintOnEmptyDataSource = False
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail1.Height = 17
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        Me.Detail1.PrintOnEmptyDataSource = False
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PaymentDate", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.BorderWidth = 1
        Me.XrTable4.Location = New System.Drawing.Point(175, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(575, 17)
        Me.XrTable4.StylePriority.UseBackColor = False
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseBorderWidth = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPaymentDate, Me.cellPaymentType, Me.cellPaymentNote, Me.cellPaymentAmount, Me.cellDeductible})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(575, 17)
        Me.XrTableRow4.StylePriority.UseBackColor = False
        '
        'cellPaymentDate
        '
        Me.cellPaymentDate.CanShrink = True
        Me.cellPaymentDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CareUsage_Payments.PaymentDate", "{0:MM/dd/yyyy}")})
        Me.cellPaymentDate.Location = New System.Drawing.Point(0, 0)
        Me.cellPaymentDate.Multiline = True
        Me.cellPaymentDate.Name = "cellPaymentDate"
        Me.cellPaymentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentDate.Size = New System.Drawing.Size(92, 17)
        Me.cellPaymentDate.StylePriority.UseTextAlignment = False
        Me.cellPaymentDate.Text = "cellPaymentDate"
        Me.cellPaymentDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellPaymentType
        '
        Me.cellPaymentType.CanShrink = True
        Me.cellPaymentType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CareUsage_Payments.PMetName", "")})
        Me.cellPaymentType.Location = New System.Drawing.Point(92, 0)
        Me.cellPaymentType.Multiline = True
        Me.cellPaymentType.Name = "cellPaymentType"
        Me.cellPaymentType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentType.Size = New System.Drawing.Size(83, 17)
        Me.cellPaymentType.Text = "cellPaymentType"
        '
        'cellPaymentNote
        '
        Me.cellPaymentNote.CanShrink = True
        Me.cellPaymentNote.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CareUsage_Payments.CtrnReferenceNumber", "")})
        Me.cellPaymentNote.Location = New System.Drawing.Point(175, 0)
        Me.cellPaymentNote.Multiline = True
        Me.cellPaymentNote.Name = "cellPaymentNote"
        Me.cellPaymentNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentNote.Size = New System.Drawing.Size(167, 17)
        Me.cellPaymentNote.Text = "cellPaymentNote"
        '
        'cellPaymentAmount
        '
        Me.cellPaymentAmount.CanShrink = True
        Me.cellPaymentAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CareUsage_Payments.PallAmount", "{0:#,0.00;(#,0.00)}")})
        Me.cellPaymentAmount.Location = New System.Drawing.Point(342, 0)
        Me.cellPaymentAmount.Multiline = True
        Me.cellPaymentAmount.Name = "cellPaymentAmount"
        Me.cellPaymentAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaymentAmount.Size = New System.Drawing.Size(150, 17)
        Me.cellPaymentAmount.StylePriority.UseTextAlignment = False
        Me.cellPaymentAmount.Text = "cellPaymentAmount"
        Me.cellPaymentAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellDeductible
        '
        Me.cellDeductible.CanShrink = True
        Me.cellDeductible.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CareUsage.CareUsage_Payments.PallAmountToDeductible", "{0:#,0.00;(#,0.00)}")})
        Me.cellDeductible.Location = New System.Drawing.Point(492, 0)
        Me.cellDeductible.Multiline = True
        Me.cellDeductible.Name = "cellDeductible"
        Me.cellDeductible.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDeductible.Size = New System.Drawing.Size(83, 17)
        Me.cellDeductible.StylePriority.UseTextAlignment = False
        Me.cellDeductible.Text = "cellDeductible"
        Me.cellDeductible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader2.Height = 22
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        '
        'XrTable2
        '
        Me.XrTable2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTable2.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable2.BorderWidth = 1
        Me.XrTable2.Location = New System.Drawing.Point(175, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(575, 22)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseBorderWidth = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHeaderPaymentDate, Me.cellHeaderPaymentType, Me.cellHeaderPaymentNote, Me.cellHeaderPaymentAmount, Me.cellHeaderDeductible})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(575, 22)
        Me.XrTableRow2.StylePriority.UseBackColor = False
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderPaymentDate
        '
        Me.cellHeaderPaymentDate.CanGrow = False
        Me.cellHeaderPaymentDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeaderPaymentDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.cellHeaderPaymentDate.Location = New System.Drawing.Point(0, 0)
        Me.cellHeaderPaymentDate.Name = "cellHeaderPaymentDate"
        Me.cellHeaderPaymentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentDate.Size = New System.Drawing.Size(92, 22)
        Me.cellHeaderPaymentDate.StylePriority.UseFont = False
        Me.cellHeaderPaymentDate.StylePriority.UseForeColor = False
        Me.cellHeaderPaymentDate.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentDate.Text = "Date"
        Me.cellHeaderPaymentDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderPaymentType
        '
        Me.cellHeaderPaymentType.CanGrow = False
        Me.cellHeaderPaymentType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeaderPaymentType.ForeColor = System.Drawing.Color.SteelBlue
        Me.cellHeaderPaymentType.Location = New System.Drawing.Point(92, 0)
        Me.cellHeaderPaymentType.Name = "cellHeaderPaymentType"
        Me.cellHeaderPaymentType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentType.Size = New System.Drawing.Size(83, 22)
        Me.cellHeaderPaymentType.StylePriority.UseFont = False
        Me.cellHeaderPaymentType.StylePriority.UseForeColor = False
        Me.cellHeaderPaymentType.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentType.Text = "Type"
        Me.cellHeaderPaymentType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderPaymentNote
        '
        Me.cellHeaderPaymentNote.CanGrow = False
        Me.cellHeaderPaymentNote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeaderPaymentNote.ForeColor = System.Drawing.Color.SteelBlue
        Me.cellHeaderPaymentNote.Location = New System.Drawing.Point(175, 0)
        Me.cellHeaderPaymentNote.Name = "cellHeaderPaymentNote"
        Me.cellHeaderPaymentNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentNote.Size = New System.Drawing.Size(167, 22)
        Me.cellHeaderPaymentNote.StylePriority.UseFont = False
        Me.cellHeaderPaymentNote.StylePriority.UseForeColor = False
        Me.cellHeaderPaymentNote.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentNote.Text = "Note"
        Me.cellHeaderPaymentNote.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderPaymentAmount
        '
        Me.cellHeaderPaymentAmount.CanGrow = False
        Me.cellHeaderPaymentAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeaderPaymentAmount.ForeColor = System.Drawing.Color.SteelBlue
        Me.cellHeaderPaymentAmount.Location = New System.Drawing.Point(342, 0)
        Me.cellHeaderPaymentAmount.Name = "cellHeaderPaymentAmount"
        Me.cellHeaderPaymentAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderPaymentAmount.Size = New System.Drawing.Size(150, 22)
        Me.cellHeaderPaymentAmount.StylePriority.UseFont = False
        Me.cellHeaderPaymentAmount.StylePriority.UseForeColor = False
        Me.cellHeaderPaymentAmount.StylePriority.UseTextAlignment = False
        Me.cellHeaderPaymentAmount.Text = "Payment Amount"
        Me.cellHeaderPaymentAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHeaderDeductible
        '
        Me.cellHeaderDeductible.CanGrow = False
        Me.cellHeaderDeductible.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeaderDeductible.ForeColor = System.Drawing.Color.SteelBlue
        Me.cellHeaderDeductible.Location = New System.Drawing.Point(492, 0)
        Me.cellHeaderDeductible.Name = "cellHeaderDeductible"
        Me.cellHeaderDeductible.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeaderDeductible.Size = New System.Drawing.Size(83, 22)
        Me.cellHeaderDeductible.StylePriority.UseFont = False
        Me.cellHeaderDeductible.StylePriority.UseForeColor = False
        Me.cellHeaderDeductible.StylePriority.UseTextAlignment = False
        Me.cellHeaderDeductible.Text = "Deductible"
        Me.cellHeaderDeductible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ManagedCareDetailDS1
        '
        Me.ManagedCareDetailDS1.DataSetName = "ManagedCareDetailDS"
        Me.ManagedCareDetailDS1.EnforceConstraints = False
        Me.ManagedCareDetailDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrLabel1})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader1.Height = 66
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'XrTable3
        '
        Me.XrTable3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable3.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.BorderWidth = 1
        Me.XrTable3.Location = New System.Drawing.Point(0, 41)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(750, 25)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDate, Me.XrTableCell17, Me.XrTableCell11, Me.XrTableCell13, Me.XrTableCell25})
        Me.XrTableRow3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(750, 25)
        Me.XrTableRow3.StylePriority.UseBackColor = False
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseForeColor = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDate
        '
        Me.lblDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblDate.CanGrow = False
        Me.lblDate.Location = New System.Drawing.Point(0, 0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(83, 25)
        Me.lblDate.StylePriority.UseBorderColor = False
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.CanGrow = False
        Me.XrTableCell17.Location = New System.Drawing.Point(83, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(92, 25)
        Me.XrTableCell17.StylePriority.UseBorderColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Charge Type"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(175, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(342, 25)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Memo"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.CanGrow = False
        Me.XrTableCell13.Location = New System.Drawing.Point(517, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Charge Amount"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell25
        '
        Me.XrTableCell25.CanGrow = False
        Me.XrTableCell25.Location = New System.Drawing.Point(667, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Date Filed"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.BorderColor = System.Drawing.Color.SteelBlue
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.CanShrink = True
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.XrLabel1.Location = New System.Drawing.Point(0, 17)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(750, 17)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorderColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Visits"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ManagedCareUsageDS1
        '
        Me.ManagedCareUsageDS1.DataSetName = "ManagedCareUsageDS"
        Me.ManagedCareUsageDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ManagedCareDetailSubReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.DetailReport, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataMember = "CareUsage"
        Me.DataSource = Me.ManagedCareUsageDS1
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.RequestParameters = False
        Me.Version = "8.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManagedCareDetailDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManagedCareUsageDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCtrnDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAction As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMemo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellChargeAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDateFiled As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellHeaderPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHeaderDeductible As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPaymentDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaymentAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDeductible As DevExpress.XtraReports.UI.XRTableCell

    Friend WithEvents ManagedCareDetailDS1 As ReportEssentials.ManagedCareDetailDS
    Friend WithEvents ManagedCareUsageDS1 As ReportEssentials.ManagedCareUsageDS
End Class
