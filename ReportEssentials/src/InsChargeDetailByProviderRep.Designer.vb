<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsChargeDetailByProviderRep
    Inherits ReportEssentials.Report

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDateRangeHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCtrnDateCharge = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbltranName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCtrnInsFiledDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCtrnProvFee = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCtrnAllowedFee = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCcdiInsrDistrib = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCcdiResponsibleFor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCcdiPaid = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCCdiAmtDue = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroup1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroup2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblClientCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblClientCtrnProvFee = New DevExpress.XtraReports.UI.XRLabel
        Me.lblClientCcdiResponsibleFor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblClientCcdiPaid = New DevExpress.XtraReports.UI.XRLabel
        Me.lblClientCCdiAmtDue = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroupCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroupCtrnProvFee = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroupCcdiResponsibleFor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroupCcdiPaid = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGroupCCdiAmtDue = New DevExpress.XtraReports.UI.XRLabel
        Me.lblReportCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblReportCtrnProvFee = New DevExpress.XtraReports.UI.XRLabel
        Me.lblReportCcdiResponsibleFor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblReportCcdiPaid = New DevExpress.XtraReports.UI.XRLabel
        Me.lblReportCCdiAmtDue = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.InsChargeDetailDS1 = New ReportEssentials.InsChargeDetailDS
        CType(Me.InsChargeDetailDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.Size = New System.Drawing.Size(900, 20)
        Me.lblTitle.Text = "Insurance Charge Detail"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDateRangeHeader
        '
        Me.lblDateRangeHeader.Location = New System.Drawing.Point(0, 25)
        Me.lblDateRangeHeader.Name = "lblDateRangeHeader"
        Me.lblDateRangeHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateRangeHeader.Size = New System.Drawing.Size(900, 20)
        Me.lblDateRangeHeader.Text = ""
        Me.lblDateRangeHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblHeader1
        '
        Me.lblHeader1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader1.StylePriority.UseFont = False
        Me.lblHeader1.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader1.Name = "lblHeader1"
        Me.lblHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader1.Size = New System.Drawing.Size(80, 20)
        Me.lblHeader1.Text = "Date"
        '
        'lblCtrnDateCharge
        '
        Me.lblCtrnDateCharge.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnDateCharge", "{0:MM/dd/yyyy}")})
        Me.lblCtrnDateCharge.Location = New System.Drawing.Point(0, 0)
        Me.lblCtrnDateCharge.Name = "lblCtrnDateCharge"
        Me.lblCtrnDateCharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCtrnDateCharge.Size = New System.Drawing.Size(80, 20)
        '
        'lblHeader2
        '
        Me.lblHeader2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader2.StylePriority.UseFont = False
        Me.lblHeader2.Location = New System.Drawing.Point(80, 0)
        Me.lblHeader2.Name = "lblHeader2"
        Me.lblHeader2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader2.Size = New System.Drawing.Size(150, 20)
        Me.lblHeader2.Text = "Action"
        '
        'lbltranName
        '
        Me.lbltranName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.tranName", "")})
        Me.lbltranName.Location = New System.Drawing.Point(80, 0)
        Me.lbltranName.Name = "lbltranName"
        Me.lbltranName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbltranName.Size = New System.Drawing.Size(150, 20)
        '
        'lblHeader3
        '
        Me.lblHeader3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader3.StylePriority.UseFont = False
        Me.lblHeader3.Location = New System.Drawing.Point(230, 0)
        Me.lblHeader3.Name = "lblHeader3"
        Me.lblHeader3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader3.Size = New System.Drawing.Size(80, 20)
        Me.lblHeader3.Text = "Filed"
        '
        'lblCtrnInsFiledDate
        '
        Me.lblCtrnInsFiledDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnInsFiledDate", "{0:MM/dd/yyyy}")})
        Me.lblCtrnInsFiledDate.Location = New System.Drawing.Point(230, 0)
        Me.lblCtrnInsFiledDate.Name = "lblCtrnInsFiledDate"
        Me.lblCtrnInsFiledDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCtrnInsFiledDate.Size = New System.Drawing.Size(80, 20)
        '
        'lblHeader4
        '
        Me.lblHeader4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader4.StylePriority.UseFont = False
        Me.lblHeader4.Location = New System.Drawing.Point(310, 0)
        Me.lblHeader4.Name = "lblHeader4"
        Me.lblHeader4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader4.Size = New System.Drawing.Size(95, 20)
        Me.lblHeader4.Text = "Provider Fee"
        Me.lblHeader4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCtrnProvFee
        '
        Me.lblCtrnProvFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnProvFee", "{0:c2}")})
        Me.lblCtrnProvFee.Location = New System.Drawing.Point(310, 0)
        Me.lblCtrnProvFee.Name = "lblCtrnProvFee"
        Me.lblCtrnProvFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCtrnProvFee.Size = New System.Drawing.Size(95, 20)
        Me.lblCtrnProvFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHeader5
        '
        Me.lblHeader5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader5.StylePriority.UseFont = False
        Me.lblHeader5.Location = New System.Drawing.Point(405, 0)
        Me.lblHeader5.Name = "lblHeader5"
        Me.lblHeader5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader5.Size = New System.Drawing.Size(95, 20)
        Me.lblHeader5.Text = "Allowed Fee"
        Me.lblHeader5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCtrnAllowedFee
        '
        Me.lblCtrnAllowedFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnAllowedFee", "{0:c2}")})
        Me.lblCtrnAllowedFee.Location = New System.Drawing.Point(405, 0)
        Me.lblCtrnAllowedFee.Name = "lblCtrnAllowedFee"
        Me.lblCtrnAllowedFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCtrnAllowedFee.Size = New System.Drawing.Size(95, 20)
        Me.lblCtrnAllowedFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHeader6
        '
        Me.lblHeader6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader6.StylePriority.UseFont = False
        Me.lblHeader6.Location = New System.Drawing.Point(500, 0)
        Me.lblHeader6.Name = "lblHeader6"
        Me.lblHeader6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader6.Size = New System.Drawing.Size(100, 20)
        Me.lblHeader6.Text = "Insurer Share"
        Me.lblHeader6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCcdiInsrDistrib
        '
        Me.lblCcdiInsrDistrib.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiInsrDistrib", "{0:c2}")})
        Me.lblCcdiInsrDistrib.Location = New System.Drawing.Point(500, 0)
        Me.lblCcdiInsrDistrib.Name = "lblCcdiInsrDistrib"
        Me.lblCcdiInsrDistrib.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCcdiInsrDistrib.Size = New System.Drawing.Size(100, 20)
        Me.lblCcdiInsrDistrib.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHeader7
        '
        Me.lblHeader7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader7.StylePriority.UseFont = False
        Me.lblHeader7.Location = New System.Drawing.Point(600, 0)
        Me.lblHeader7.Name = "lblHeader7"
        Me.lblHeader7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader7.Size = New System.Drawing.Size(110, 20)
        Me.lblHeader7.Text = "Responsible For"
        Me.lblHeader7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCcdiResponsibleFor
        '
        Me.lblCcdiResponsibleFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiResponsibleFor", "{0:c2}")})
        Me.lblCcdiResponsibleFor.Location = New System.Drawing.Point(600, 0)
        Me.lblCcdiResponsibleFor.Name = "lblCcdiResponsibleFor"
        Me.lblCcdiResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCcdiResponsibleFor.Size = New System.Drawing.Size(110, 20)
        Me.lblCcdiResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHeader8
        '
        Me.lblHeader8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader8.StylePriority.UseFont = False
        Me.lblHeader8.Location = New System.Drawing.Point(710, 0)
        Me.lblHeader8.Name = "lblHeader8"
        Me.lblHeader8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader8.Size = New System.Drawing.Size(90, 20)
        Me.lblHeader8.Text = "Paid"
        Me.lblHeader8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCcdiPaid
        '
        Me.lblCcdiPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiPaid", "{0:c2}")})
        Me.lblCcdiPaid.Location = New System.Drawing.Point(710, 0)
        Me.lblCcdiPaid.Name = "lblCcdiPaid"
        Me.lblCcdiPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCcdiPaid.Size = New System.Drawing.Size(90, 20)
        Me.lblCcdiPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHeader9
        '
        Me.lblHeader9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHeader9.StylePriority.UseFont = False
        Me.lblHeader9.Location = New System.Drawing.Point(800, 0)
        Me.lblHeader9.Name = "lblHeader9"
        Me.lblHeader9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader9.Size = New System.Drawing.Size(100, 20)
        Me.lblHeader9.Text = "Amount Due"
        Me.lblHeader9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCCdiAmtDue
        '
        Me.lblCCdiAmtDue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CCdiAmtDue", "{0:c2}")})
        Me.lblCCdiAmtDue.Location = New System.Drawing.Point(800, 0)
        Me.lblCCdiAmtDue.Name = "lblCCdiAmtDue"
        Me.lblCCdiAmtDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCCdiAmtDue.Size = New System.Drawing.Size(100, 20)
        Me.lblCCdiAmtDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroup1
        '
        Me.lblGroup1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.ProvName", "")})
        Me.lblGroup1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroup1.StylePriority.UseFont = False
        Me.lblGroup1.Location = New System.Drawing.Point(0, 0)
        Me.lblGroup1.Name = "lblGroup1"
        Me.lblGroup1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroup1.Size = New System.Drawing.Size(900, 20)
        '
        'lblGroup2
        '
        Me.lblGroup2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.ClntName", "")})
        Me.lblGroup2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroup2.StylePriority.UseFont = False
        Me.lblGroup2.Location = New System.Drawing.Point(20, 0)
        Me.lblGroup2.Name = "lblGroup2"
        Me.lblGroup2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroup2.Size = New System.Drawing.Size(880, 20)
        '
        'lblClientCaption
        '
        Me.lblClientCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblClientCaption.StylePriority.UseFont = False
        Me.lblClientCaption.Location = New System.Drawing.Point(20, 0)
        Me.lblClientCaption.Name = "lblClientCaption"
        Me.lblClientCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClientCaption.Size = New System.Drawing.Size(290, 20)
        Me.lblClientCaption.Text = "Client Total"
        '
        'lblClientCtrnProvFee
        '
        Me.lblClientCtrnProvFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnProvFee", "")})
        Me.lblClientCtrnProvFee.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblClientCtrnProvFee.StylePriority.UseFont = False
        Me.lblClientCtrnProvFee.Location = New System.Drawing.Point(310, 0)
        Me.lblClientCtrnProvFee.Name = "lblClientCtrnProvFee"
        Me.lblClientCtrnProvFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClientCtrnProvFee.Size = New System.Drawing.Size(95, 20)
        XrSummary1.FormatString = "{0:c2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblClientCtrnProvFee.Summary = XrSummary1
        Me.lblClientCtrnProvFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClientCcdiResponsibleFor
        '
        Me.lblClientCcdiResponsibleFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiResponsibleFor", "")})
        Me.lblClientCcdiResponsibleFor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblClientCcdiResponsibleFor.StylePriority.UseFont = False
        Me.lblClientCcdiResponsibleFor.Location = New System.Drawing.Point(600, 0)
        Me.lblClientCcdiResponsibleFor.Name = "lblClientCcdiResponsibleFor"
        Me.lblClientCcdiResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClientCcdiResponsibleFor.Size = New System.Drawing.Size(110, 20)
        XrSummary2.FormatString = "{0:c2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblClientCcdiResponsibleFor.Summary = XrSummary2
        Me.lblClientCcdiResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClientCcdiPaid
        '
        Me.lblClientCcdiPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiPaid", "")})
        Me.lblClientCcdiPaid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblClientCcdiPaid.StylePriority.UseFont = False
        Me.lblClientCcdiPaid.Location = New System.Drawing.Point(710, 0)
        Me.lblClientCcdiPaid.Name = "lblClientCcdiPaid"
        Me.lblClientCcdiPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClientCcdiPaid.Size = New System.Drawing.Size(90, 20)
        XrSummary3.FormatString = "{0:c2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblClientCcdiPaid.Summary = XrSummary3
        Me.lblClientCcdiPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClientCCdiAmtDue
        '
        Me.lblClientCCdiAmtDue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CCdiAmtDue", "")})
        Me.lblClientCCdiAmtDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblClientCCdiAmtDue.StylePriority.UseFont = False
        Me.lblClientCCdiAmtDue.Location = New System.Drawing.Point(800, 0)
        Me.lblClientCCdiAmtDue.Name = "lblClientCCdiAmtDue"
        Me.lblClientCCdiAmtDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClientCCdiAmtDue.Size = New System.Drawing.Size(100, 20)
        XrSummary4.FormatString = "{0:c2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblClientCCdiAmtDue.Summary = XrSummary4
        Me.lblClientCCdiAmtDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupCaption
        '
        Me.lblGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroupCaption.StylePriority.UseFont = False
        Me.lblGroupCaption.Location = New System.Drawing.Point(0, 0)
        Me.lblGroupCaption.Name = "lblGroupCaption"
        Me.lblGroupCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupCaption.Size = New System.Drawing.Size(310, 20)
        Me.lblGroupCaption.Text = "Provider Total"
        '
        'lblGroupCtrnProvFee
        '
        Me.lblGroupCtrnProvFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnProvFee", "")})
        Me.lblGroupCtrnProvFee.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroupCtrnProvFee.StylePriority.UseFont = False
        Me.lblGroupCtrnProvFee.Location = New System.Drawing.Point(310, 0)
        Me.lblGroupCtrnProvFee.Name = "lblGroupCtrnProvFee"
        Me.lblGroupCtrnProvFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupCtrnProvFee.Size = New System.Drawing.Size(95, 20)
        XrSummary5.FormatString = "{0:c2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupCtrnProvFee.Summary = XrSummary5
        Me.lblGroupCtrnProvFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupCcdiResponsibleFor
        '
        Me.lblGroupCcdiResponsibleFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiResponsibleFor", "")})
        Me.lblGroupCcdiResponsibleFor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroupCcdiResponsibleFor.StylePriority.UseFont = False
        Me.lblGroupCcdiResponsibleFor.Location = New System.Drawing.Point(600, 0)
        Me.lblGroupCcdiResponsibleFor.Name = "lblGroupCcdiResponsibleFor"
        Me.lblGroupCcdiResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupCcdiResponsibleFor.Size = New System.Drawing.Size(110, 20)
        XrSummary6.FormatString = "{0:c2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupCcdiResponsibleFor.Summary = XrSummary6
        Me.lblGroupCcdiResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupCcdiPaid
        '
        Me.lblGroupCcdiPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiPaid", "")})
        Me.lblGroupCcdiPaid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroupCcdiPaid.StylePriority.UseFont = False
        Me.lblGroupCcdiPaid.Location = New System.Drawing.Point(710, 0)
        Me.lblGroupCcdiPaid.Name = "lblGroupCcdiPaid"
        Me.lblGroupCcdiPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupCcdiPaid.Size = New System.Drawing.Size(90, 20)
        XrSummary7.FormatString = "{0:c2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupCcdiPaid.Summary = XrSummary7
        Me.lblGroupCcdiPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGroupCCdiAmtDue
        '
        Me.lblGroupCCdiAmtDue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CCdiAmtDue", "")})
        Me.lblGroupCCdiAmtDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblGroupCCdiAmtDue.StylePriority.UseFont = False
        Me.lblGroupCCdiAmtDue.Location = New System.Drawing.Point(800, 0)
        Me.lblGroupCCdiAmtDue.Name = "lblGroupCCdiAmtDue"
        Me.lblGroupCCdiAmtDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroupCCdiAmtDue.Size = New System.Drawing.Size(100, 20)
        XrSummary8.FormatString = "{0:c2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGroupCCdiAmtDue.Summary = XrSummary8
        Me.lblGroupCCdiAmtDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportCaption
        '
        Me.lblReportCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblReportCaption.StylePriority.UseFont = False
        Me.lblReportCaption.Location = New System.Drawing.Point(0, 0)
        Me.lblReportCaption.Name = "lblReportCaption"
        Me.lblReportCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportCaption.Size = New System.Drawing.Size(310, 20)
        Me.lblReportCaption.Text = "Report Total"
        '
        'lblReportCtrnProvFee
        '
        Me.lblReportCtrnProvFee.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CtrnProvFee", "")})
        Me.lblReportCtrnProvFee.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblReportCtrnProvFee.StylePriority.UseFont = False
        Me.lblReportCtrnProvFee.Location = New System.Drawing.Point(310, 0)
        Me.lblReportCtrnProvFee.Name = "lblReportCtrnProvFee"
        Me.lblReportCtrnProvFee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportCtrnProvFee.Size = New System.Drawing.Size(95, 20)
        XrSummary9.FormatString = "{0:c2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportCtrnProvFee.Summary = XrSummary9
        Me.lblReportCtrnProvFee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportCcdiResponsibleFor
        '
        Me.lblReportCcdiResponsibleFor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiResponsibleFor", "")})
        Me.lblReportCcdiResponsibleFor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblReportCcdiResponsibleFor.StylePriority.UseFont = False
        Me.lblReportCcdiResponsibleFor.Location = New System.Drawing.Point(600, 0)
        Me.lblReportCcdiResponsibleFor.Name = "lblReportCcdiResponsibleFor"
        Me.lblReportCcdiResponsibleFor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportCcdiResponsibleFor.Size = New System.Drawing.Size(110, 20)
        XrSummary10.FormatString = "{0:c2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportCcdiResponsibleFor.Summary = XrSummary10
        Me.lblReportCcdiResponsibleFor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportCcdiPaid
        '
        Me.lblReportCcdiPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CcdiPaid", "")})
        Me.lblReportCcdiPaid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblReportCcdiPaid.StylePriority.UseFont = False
        Me.lblReportCcdiPaid.Location = New System.Drawing.Point(710, 0)
        Me.lblReportCcdiPaid.Name = "lblReportCcdiPaid"
        Me.lblReportCcdiPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportCcdiPaid.Size = New System.Drawing.Size(90, 20)
        XrSummary11.FormatString = "{0:c2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportCcdiPaid.Summary = XrSummary11
        Me.lblReportCcdiPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReportCCdiAmtDue
        '
        Me.lblReportCCdiAmtDue.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InsChargeDetail.CCdiAmtDue", "")})
        Me.lblReportCCdiAmtDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblReportCCdiAmtDue.StylePriority.UseFont = False
        Me.lblReportCCdiAmtDue.Location = New System.Drawing.Point(800, 0)
        Me.lblReportCCdiAmtDue.Name = "lblReportCCdiAmtDue"
        Me.lblReportCCdiAmtDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReportCCdiAmtDue.Size = New System.Drawing.Size(100, 20)
        XrSummary12.FormatString = "{0:c2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReportCCdiAmtDue.Summary = XrSummary12
        Me.lblReportCCdiAmtDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 5)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.Size = New System.Drawing.Size(300, 20)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Format = "Page {0} of {1}"
        Me.XrPageInfo2.Location = New System.Drawing.Point(600, 5)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Size = New System.Drawing.Size(300, 20)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCtrnDateCharge, Me.lbltranName, Me.lblCtrnInsFiledDate, Me.lblCtrnProvFee, Me.lblCtrnAllowedFee, Me.lblCcdiInsrDistrib, Me.lblCcdiResponsibleFor, Me.lblCcdiPaid, Me.lblCCdiAmtDue})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.lblDateRangeHeader})
        Me.ReportHeader.Height = 50
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblHeader1, Me.lblHeader2, Me.lblHeader3, Me.lblHeader4, Me.lblHeader5, Me.lblHeader6, Me.lblHeader7, Me.lblHeader8, Me.lblHeader9})
        Me.PageHeader.Height = 25
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGroup1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ProvName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGroup2})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ClntName", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.Height = 22
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblClientCaption, Me.lblClientCtrnProvFee, Me.lblClientCcdiResponsibleFor, Me.lblClientCcdiPaid, Me.lblClientCCdiAmtDue})
        Me.GroupFooter2.Height = 25
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGroupCaption, Me.lblGroupCtrnProvFee, Me.lblGroupCcdiResponsibleFor, Me.lblGroupCcdiPaid, Me.lblGroupCCdiAmtDue})
        Me.GroupFooter1.Level = 1
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblReportCaption, Me.lblReportCtrnProvFee, Me.lblReportCcdiResponsibleFor, Me.lblReportCcdiPaid, Me.lblReportCCdiAmtDue})
        Me.ReportFooter.Height = 30
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        '
        'InsChargeDetailDS1
        '
        Me.InsChargeDetailDS1.DataSetName = "InsChargeDetailDS"
        '
        'InsChargeDetailByProviderRep
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter2, Me.GroupFooter1, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "InsChargeDetail"
        Me.DataSource = Me.InsChargeDetailDS1
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.3"
        CType(Me.InsChargeDetailDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateRangeHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCtrnDateCharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbltranName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCtrnInsFiledDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCtrnProvFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCtrnAllowedFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCcdiInsrDistrib As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCcdiResponsibleFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCcdiPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCCdiAmtDue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroup1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroup2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClientCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClientCtrnProvFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClientCcdiResponsibleFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClientCcdiPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClientCCdiAmtDue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupCtrnProvFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupCcdiResponsibleFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupCcdiPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroupCCdiAmtDue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportCtrnProvFee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportCcdiResponsibleFor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportCcdiPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReportCCdiAmtDue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents InsChargeDetailDS1 As ReportEssentials.InsChargeDetailDS
End Class
