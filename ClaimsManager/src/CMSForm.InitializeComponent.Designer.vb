Partial Class CMSForm
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim xrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim xrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CMSForm))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport
        Me.TestSubReport1 = New ClaimsManager.TestSubReport
        Me.bx26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx27Y = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfAcceptNotY = New DevExpress.XtraReports.UI.FormattingRule
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.bx27N = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfAcceptNotN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx32Name = New DevExpress.XtraReports.UI.XRLabel
        Me.bx32Addr = New DevExpress.XtraReports.UI.XRLabel
        Me.bx32CSZ = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33CSZ = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33Name = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33Addr = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33BillPhone = New DevExpress.XtraReports.UI.XRLabel
        Me.bx25SSN = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotSSN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx25EIN = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotEIN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx28 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx29 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx30 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx32aFacNPI = New DevExpress.XtraReports.UI.XRLabel
        Me.bx32bFacID = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33aBillNPI = New DevExpress.XtraReports.UI.XRLabel
        Me.bx33bBillID = New DevExpress.XtraReports.UI.XRLabel
        Me.bx31ProvSig = New DevExpress.XtraReports.UI.XRLabel
        Me.bx31ProvSignDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx11aSexF = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfPolSexNotF = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx11aSexM = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfPolSexNotM = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx9bSexF = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfOthPolSexNotF = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx9bSexM = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfOthPolSexNotM = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx11dN = New DevExpress.XtraReports.UI.XRLabel
        Me.HdieIfOthInsrNotN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx11dY = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfOthInsrNotY = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10bState = New DevExpress.XtraReports.UI.XRLabel
        Me.bx10cN = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotOthN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10cY = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotOthY = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10bN = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotAutoN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10bY = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotAutoY = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10aN = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotEmpN = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx10aY = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotEmpY = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8EmpPART = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotPARTTIME = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8EmpFULL = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotFULLTIME = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8EmpEMPL = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotEMPLOYED = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8MarOTHER = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotMarOTHER = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8MarMARRIED = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotMARRIED = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx8MarSINGLE = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotSINGLE = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx6OTHER = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotRELOTHER = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx6CHILD = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotCHILD = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx6SPOUSE = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotSPOUSE = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx6SELF = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotSELF = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx21Diag4R = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag4L = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag3R = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag3L = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag2R = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag2L = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag1R = New DevExpress.XtraReports.UI.XRLabel
        Me.bx21Diag1L = New DevExpress.XtraReports.UI.XRLabel
        Me.bx23 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx22RefNo = New DevExpress.XtraReports.UI.XRLabel
        Me.bx22Code = New DevExpress.XtraReports.UI.XRLabel
        Me.bx16ToDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx20LabCharges = New DevExpress.XtraReports.UI.XRLabel
        Me.bx20N = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfLabNotNO = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx20Y = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfLabNotYES = New DevExpress.XtraReports.UI.FormattingRule
        Me.bx19 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx17b = New DevExpress.XtraReports.UI.XRLabel
        Me.bx17aID = New DevExpress.XtraReports.UI.XRLabel
        Me.bx17aIDType = New DevExpress.XtraReports.UI.XRLabel
        Me.bx17 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx18ToDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx18FromDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx16FromDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx15 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotOTHER = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotFECA = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotGROUPHLTH = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotCHAMPVA = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotCHAMPUS = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotMEDICAID = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfNotMEDICARE = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfClntNotF = New DevExpress.XtraReports.UI.FormattingRule
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.HideIfClntNotM = New DevExpress.XtraReports.UI.FormattingRule
        Me.bxPayerInfo = New DevExpress.XtraReports.UI.XRRichText
        Me.bx13ProvSign = New DevExpress.XtraReports.UI.XRLabel
        Me.bx12PatSignDate = New DevExpress.XtraReports.UI.XRLabel
        Me.bx12PatSign = New DevExpress.XtraReports.UI.XRLabel
        Me.bx10d = New DevExpress.XtraReports.UI.XRLabel
        Me.bx11c = New DevExpress.XtraReports.UI.XRLabel
        Me.bx11b = New DevExpress.XtraReports.UI.XRLabel
        Me.bx11aDOB = New DevExpress.XtraReports.UI.XRLabel
        Me.bx11 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx9d = New DevExpress.XtraReports.UI.XRLabel
        Me.bx9c = New DevExpress.XtraReports.UI.XRLabel
        Me.bx9bDOB = New DevExpress.XtraReports.UI.XRLabel
        Me.bx9a = New DevExpress.XtraReports.UI.XRLabel
        Me.txtbx9 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx5Phone = New DevExpress.XtraReports.UI.XRLabel
        Me.bx7Phone = New DevExpress.XtraReports.UI.XRLabel
        Me.bx7Zip = New DevExpress.XtraReports.UI.XRLabel
        Me.bx7State = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5bx7City = New DevExpress.XtraReports.UI.XRLabel
        Me.bx7Address = New DevExpress.XtraReports.UI.XRLabel
        Me.bx5Zip = New DevExpress.XtraReports.UI.XRLabel
        Me.bx5State = New DevExpress.XtraReports.UI.XRLabel
        Me.bx5City = New DevExpress.XtraReports.UI.XRLabel
        Me.bx4 = New DevExpress.XtraReports.UI.XRLabel
        Me.bx1a = New DevExpress.XtraReports.UI.XRLabel
        Me.bx3DOB = New DevExpress.XtraReports.UI.XRLabel
        Me.bx5Address = New DevExpress.XtraReports.UI.XRLabel
        Me.bx2 = New DevExpress.XtraReports.UI.XRLabel
        Me.pbxCMSImage = New DevExpress.XtraReports.UI.XRPictureBox
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        Me.IsPrinting = New DevExpress.XtraReports.Parameters.Parameter
        Me.PaperClaimBillingTableAdapter = New ClaimsManager.Tutor5010DatasetTableAdapters.PaperClaimBillingTableAdapter
        CType(Me.TestSubReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bxPayerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1, Me.bx26, Me.XrLabel16, Me.bx27Y, Me.bx27N, Me.bx32Name, Me.bx32Addr, Me.bx32CSZ, Me.bx33CSZ, Me.bx33Name, Me.bx33Addr, Me.bx33BillPhone, Me.bx25SSN, Me.bx25EIN, Me.bx28, Me.bx29, Me.bx30, Me.bx32aFacNPI, Me.bx32bFacID, Me.bx33aBillNPI, Me.bx33bBillID, Me.bx31ProvSig, Me.bx31ProvSignDate, Me.bx11aSexF, Me.bx11aSexM, Me.bx9bSexF, Me.bx9bSexM, Me.bx11dN, Me.bx11dY, Me.bx10bState, Me.bx10cN, Me.bx10cY, Me.bx10bN, Me.bx10bY, Me.bx10aN, Me.bx10aY, Me.bx8EmpPART, Me.bx8EmpFULL, Me.bx8EmpEMPL, Me.bx8MarOTHER, Me.bx8MarMARRIED, Me.bx8MarSINGLE, Me.bx6OTHER, Me.bx6CHILD, Me.bx6SPOUSE, Me.bx6SELF, Me.bx21Diag4R, Me.bx21Diag4L, Me.bx21Diag3R, Me.bx21Diag3L, Me.bx21Diag2R, Me.bx21Diag2L, Me.bx21Diag1R, Me.bx21Diag1L, Me.bx23, Me.bx22RefNo, Me.bx22Code, Me.bx16ToDate, Me.bx20LabCharges, Me.bx20N, Me.bx20Y, Me.bx19, Me.bx17b, Me.bx17aID, Me.bx17aIDType, Me.bx17, Me.bx18ToDate, Me.bx18FromDate, Me.bx16FromDate, Me.bx15, Me.bx14, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.bxPayerInfo, Me.bx13ProvSign, Me.bx12PatSignDate, Me.bx12PatSign, Me.bx10d, Me.bx11c, Me.bx11b, Me.bx11aDOB, Me.bx11, Me.bx9d, Me.bx9c, Me.bx9bDOB, Me.bx9a, Me.txtbx9, Me.bx5Phone, Me.bx7Phone, Me.bx7Zip, Me.bx7State, Me.XrLabel5bx7City, Me.bx7Address, Me.bx5Zip, Me.bx5State, Me.bx5City, Me.bx4, Me.bx1a, Me.bx3DOB, Me.bx5Address, Me.bx2, Me.pbxCMSImage})
        Me.Detail.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Detail.HeightF = 1100.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrSubreport1
        '
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 722.2917!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = Me.TestSubReport1
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(850.0!, 198.9583!)
        '
        'bx26
        '
        Me.bx26.CanGrow = False
        Me.bx26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx26ClientID")})
        Me.bx26.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 932.3747!)
        Me.bx26.Name = "bx26"
        Me.bx26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx26.SizeF = New System.Drawing.SizeF(139.5833!, 18.75!)
        Me.bx26.Text = "bx26"
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx25ProvTaxID")})
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(30.75015!, 932.3747!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(148.9583!, 17.70834!)
        Me.XrLabel16.Text = "XrLabel16"
        '
        'bx27Y
        '
        Me.bx27Y.CanGrow = False
        Me.bx27Y.FormattingRules.Add(Me.HideIfAcceptNotY)
        Me.bx27Y.LocationFloat = New DevExpress.Utils.PointFloat(399.6668!, 936.5417!)
        Me.bx27Y.Name = "bx27Y"
        Me.bx27Y.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx27Y.SizeF = New System.Drawing.SizeF(16.66666!, 14.58333!)
        Me.bx27Y.Text = "X"
        '
        'HideIfAcceptNotY
        '
        Me.HideIfAcceptNotY.Condition = "[bx27AcceptAssign] !='Y'"
        Me.HideIfAcceptNotY.DataSource = Me.BindingSource1
        Me.HideIfAcceptNotY.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfAcceptNotY.Name = "HideIfAcceptNotY"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = GetType(TorteDex.PaperClaimBilling)
        '
        'bx27N
        '
        Me.bx27N.CanGrow = False
        Me.bx27N.FormattingRules.Add(Me.HideIfAcceptNotN)
        Me.bx27N.LocationFloat = New DevExpress.Utils.PointFloat(449.3332!, 935.5417!)
        Me.bx27N.Name = "bx27N"
        Me.bx27N.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx27N.SizeF = New System.Drawing.SizeF(15.625!, 15.625!)
        Me.bx27N.Text = "X"
        '
        'HideIfAcceptNotN
        '
        Me.HideIfAcceptNotN.Condition = "[bx27AcceptAssign] != 'N'"
        Me.HideIfAcceptNotN.DataSource = Me.BindingSource1
        Me.HideIfAcceptNotN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfAcceptNotN.Name = "HideIfAcceptNotN"
        '
        'bx32Name
        '
        Me.bx32Name.CanGrow = False
        Me.bx32Name.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32FacilityName")})
        Me.bx32Name.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 961.8748!)
        Me.bx32Name.Name = "bx32Name"
        Me.bx32Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx32Name.SizeF = New System.Drawing.SizeF(222.9167!, 18.0!)
        Me.bx32Name.Text = "bx32Name"
        '
        'bx32Addr
        '
        Me.bx32Addr.CanGrow = False
        Me.bx32Addr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32FacilityAddr")})
        Me.bx32Addr.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 979.167!)
        Me.bx32Addr.Name = "bx32Addr"
        Me.bx32Addr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx32Addr.SizeF = New System.Drawing.SizeF(221.9167!, 18.0!)
        Me.bx32Addr.Text = "bx32Addr"
        '
        'bx32CSZ
        '
        Me.bx32CSZ.CanGrow = False
        Me.bx32CSZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32FacilityCityStateZip")})
        Me.bx32CSZ.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 997.167!)
        Me.bx32CSZ.Name = "bx32CSZ"
        Me.bx32CSZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx32CSZ.SizeF = New System.Drawing.SizeF(221.875!, 18.0!)
        Me.bx32CSZ.Text = "bx32CSZ"
        '
        'bx33CSZ
        '
        Me.bx33CSZ.CanGrow = False
        Me.bx33CSZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillCityStateZip")})
        Me.bx33CSZ.LocationFloat = New DevExpress.Utils.PointFloat(526.4584!, 998.167!)
        Me.bx33CSZ.Name = "bx33CSZ"
        Me.bx33CSZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33CSZ.SizeF = New System.Drawing.SizeF(290.2084!, 18.0!)
        Me.bx33CSZ.Text = "bx33CSZ"
        '
        'bx33Name
        '
        Me.bx33Name.CanGrow = False
        Me.bx33Name.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillName")})
        Me.bx33Name.LocationFloat = New DevExpress.Utils.PointFloat(526.4166!, 963.1667!)
        Me.bx33Name.Name = "bx33Name"
        Me.bx33Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33Name.SizeF = New System.Drawing.SizeF(289.6671!, 18.0!)
        Me.bx33Name.Text = "bx33Name"
        '
        'bx33Addr
        '
        Me.bx33Addr.CanGrow = False
        Me.bx33Addr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillAddr")})
        Me.bx33Addr.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 981.1667!)
        Me.bx33Addr.Name = "bx33Addr"
        Me.bx33Addr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33Addr.SizeF = New System.Drawing.SizeF(289.5835!, 17.29163!)
        Me.bx33Addr.Text = "bx33Addr"
        '
        'bx33BillPhone
        '
        Me.bx33BillPhone.CanGrow = False
        Me.bx33BillPhone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillPhone")})
        Me.bx33BillPhone.LocationFloat = New DevExpress.Utils.PointFloat(678.9584!, 953.5834!)
        Me.bx33BillPhone.Name = "bx33BillPhone"
        Me.bx33BillPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33BillPhone.SizeF = New System.Drawing.SizeF(111.5833!, 14.58334!)
        '
        'bx25SSN
        '
        Me.bx25SSN.FormattingRules.Add(Me.HideIfNotSSN)
        Me.bx25SSN.LocationFloat = New DevExpress.Utils.PointFloat(191.0835!, 935.0837!)
        Me.bx25SSN.Name = "bx25SSN"
        Me.bx25SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx25SSN.SizeF = New System.Drawing.SizeF(14.58333!, 15.625!)
        Me.bx25SSN.Text = "X"
        '
        'HideIfNotSSN
        '
        Me.HideIfNotSSN.Condition = "[bx25ProvTaxIDType] !='SSN'"
        Me.HideIfNotSSN.DataSource = Me.BindingSource1
        Me.HideIfNotSSN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotSSN.Name = "HideIfNotSSN"
        '
        'bx25EIN
        '
        Me.bx25EIN.FormattingRules.Add(Me.HideIfNotEIN)
        Me.bx25EIN.LocationFloat = New DevExpress.Utils.PointFloat(209.6668!, 935.0837!)
        Me.bx25EIN.Name = "bx25EIN"
        Me.bx25EIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx25EIN.SizeF = New System.Drawing.SizeF(14.58333!, 15.625!)
        Me.bx25EIN.Text = "X"
        '
        'HideIfNotEIN
        '
        Me.HideIfNotEIN.Condition = "[bx25ProvTaxIDType] !='EIN'"
        Me.HideIfNotEIN.DataSource = Me.BindingSource1
        Me.HideIfNotEIN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotEIN.Name = "HideIfNotEIN"
        '
        'bx28
        '
        Me.bx28.LocationFloat = New DevExpress.Utils.PointFloat(554.0417!, 929.333!)
        Me.bx28.Name = "bx28"
        Me.bx28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx28.SizeF = New System.Drawing.SizeF(73.04163!, 18.75!)
        Me.bx28.StylePriority.UseTextAlignment = False
        xrSummary1.FormatString = "{0:0.00}"
        Me.bx28.Summary = xrSummary1
        Me.bx28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bx29
        '
        Me.bx29.LocationFloat = New DevExpress.Utils.PointFloat(647.3333!, 931.3747!)
        Me.bx29.Name = "bx29"
        Me.bx29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx29.SizeF = New System.Drawing.SizeF(76.04163!, 16.66667!)
        Me.bx29.StylePriority.UseTextAlignment = False
        xrSummary2.FormatString = "{0:0.00}"
        Me.bx29.Summary = xrSummary2
        Me.bx29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bx30
        '
        Me.bx30.LocationFloat = New DevExpress.Utils.PointFloat(746.2919!, 931.9587!)
        Me.bx30.Name = "bx30"
        Me.bx30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx30.SizeF = New System.Drawing.SizeF(69.79181!, 18.75!)
        Me.bx30.StylePriority.UseTextAlignment = False
        xrSummary3.FormatString = "{0:0.00}"
        Me.bx30.Summary = xrSummary3
        Me.bx30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bx32aFacNPI
        '
        Me.bx32aFacNPI.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32aFacilityNPI")})
        Me.bx32aFacNPI.LocationFloat = New DevExpress.Utils.PointFloat(258.3753!, 1018.459!)
        Me.bx32aFacNPI.Name = "bx32aFacNPI"
        Me.bx32aFacNPI.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx32aFacNPI.SizeF = New System.Drawing.SizeF(100.0!, 15.625!)
        Me.bx32aFacNPI.Text = "bx32aFacNPI"
        '
        'bx32bFacID
        '
        Me.bx32bFacID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32bFacilitySecID")})
        Me.bx32bFacID.LocationFloat = New DevExpress.Utils.PointFloat(368.7083!, 1018.459!)
        Me.bx32bFacID.Name = "bx32bFacID"
        Me.bx32bFacID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx32bFacID.SizeF = New System.Drawing.SizeF(139.5833!, 15.625!)
        Me.bx32bFacID.Text = "bx32bFacID"
        '
        'bx33aBillNPI
        '
        Me.bx33aBillNPI.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33aBillNPI")})
        Me.bx33aBillNPI.LocationFloat = New DevExpress.Utils.PointFloat(531.2917!, 1018.459!)
        Me.bx33aBillNPI.Name = "bx33aBillNPI"
        Me.bx33aBillNPI.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33aBillNPI.SizeF = New System.Drawing.SizeF(94.79169!, 16.66666!)
        Me.bx33aBillNPI.Text = "bx33aBillNPI"
        '
        'bx33bBillID
        '
        Me.bx33bBillID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33bBillSecID")})
        Me.bx33bBillID.LocationFloat = New DevExpress.Utils.PointFloat(637.4166!, 1018.459!)
        Me.bx33bBillID.Name = "bx33bBillID"
        Me.bx33bBillID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx33bBillID.SizeF = New System.Drawing.SizeF(169.7917!, 14.58334!)
        Me.bx33bBillID.Text = "bx33bBillID"
        '
        'bx31ProvSig
        '
        Me.bx31ProvSig.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx31ProvSignature")})
        Me.bx31ProvSig.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 993.1669!)
        Me.bx31ProvSig.Name = "bx31ProvSig"
        Me.bx31ProvSig.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx31ProvSig.SizeF = New System.Drawing.SizeF(174.9167!, 20.0!)
        Me.bx31ProvSig.Text = "bx31ProvSig"
        '
        'bx31ProvSignDate
        '
        Me.bx31ProvSignDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx31Date", "{0: MM dd yy}")})
        Me.bx31ProvSignDate.LocationFloat = New DevExpress.Utils.PointFloat(122.0832!, 1013.167!)
        Me.bx31ProvSignDate.Name = "bx31ProvSignDate"
        Me.bx31ProvSignDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx31ProvSignDate.SizeF = New System.Drawing.SizeF(102.1669!, 17.91663!)
        Me.bx31ProvSignDate.Text = "bx31ProvSignDate"
        '
        'bx11aSexF
        '
        Me.bx11aSexF.FormattingRules.Add(Me.HideIfPolSexNotF)
        Me.bx11aSexF.LocationFloat = New DevExpress.Utils.PointFloat(770.5415!, 342.9167!)
        Me.bx11aSexF.Name = "bx11aSexF"
        Me.bx11aSexF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11aSexF.SizeF = New System.Drawing.SizeF(17.0!, 17.0!)
        Me.bx11aSexF.Text = "X"
        '
        'HideIfPolSexNotF
        '
        Me.HideIfPolSexNotF.Condition = "[bx11aSex] !='F'"
        Me.HideIfPolSexNotF.DataSource = Me.BindingSource1
        Me.HideIfPolSexNotF.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfPolSexNotF.Name = "HideIfPolSexNotF"
        '
        'bx11aSexM
        '
        Me.bx11aSexM.FormattingRules.Add(Me.HideIfPolSexNotM)
        Me.bx11aSexM.LocationFloat = New DevExpress.Utils.PointFloat(700.0401!, 343.9167!)
        Me.bx11aSexM.Name = "bx11aSexM"
        Me.bx11aSexM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11aSexM.SizeF = New System.Drawing.SizeF(17.0!, 17.0!)
        Me.bx11aSexM.Text = "X"
        '
        'HideIfPolSexNotM
        '
        Me.HideIfPolSexNotM.Condition = "[bx11aSex] !='M'"
        Me.HideIfPolSexNotM.DataSource = Me.BindingSource1
        Me.HideIfPolSexNotM.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfPolSexNotM.Name = "HideIfPolSexNotM"
        '
        'bx9bSexF
        '
        Me.bx9bSexF.FormattingRules.Add(Me.HideIfOthPolSexNotF)
        Me.bx9bSexF.LocationFloat = New DevExpress.Utils.PointFloat(262.4583!, 377.25!)
        Me.bx9bSexF.Name = "bx9bSexF"
        Me.bx9bSexF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9bSexF.SizeF = New System.Drawing.SizeF(15.625!, 15.625!)
        Me.bx9bSexF.Text = "X"
        '
        'HideIfOthPolSexNotF
        '
        Me.HideIfOthPolSexNotF.Condition = "[bx9bSEX] != 'F'"
        Me.HideIfOthPolSexNotF.DataSource = Me.BindingSource1
        Me.HideIfOthPolSexNotF.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfOthPolSexNotF.Name = "HideIfOthPolSexNotF"
        '
        'bx9bSexM
        '
        Me.bx9bSexM.FormattingRules.Add(Me.HideIfOthPolSexNotM)
        Me.bx9bSexM.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 377.25!)
        Me.bx9bSexM.Name = "bx9bSexM"
        Me.bx9bSexM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9bSexM.SizeF = New System.Drawing.SizeF(17.70833!, 15.625!)
        Me.bx9bSexM.Text = "X"
        '
        'HideIfOthPolSexNotM
        '
        Me.HideIfOthPolSexNotM.Condition = "[bx9bSEX] != 'M'"
        Me.HideIfOthPolSexNotM.DataSource = Me.BindingSource1
        Me.HideIfOthPolSexNotM.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfOthPolSexNotM.Name = "HideIfOthPolSexNotM"
        '
        'bx11dN
        '
        Me.bx11dN.FormattingRules.Add(Me.HdieIfOthInsrNotN)
        Me.bx11dN.LocationFloat = New DevExpress.Utils.PointFloat(589.5832!, 441.7083!)
        Me.bx11dN.Name = "bx11dN"
        Me.bx11dN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11dN.SizeF = New System.Drawing.SizeF(15.0!, 15.0!)
        Me.bx11dN.Text = "X"
        '
        'HdieIfOthInsrNotN
        '
        Me.HdieIfOthInsrNotN.Condition = "[bx11d] != 'N'"
        Me.HdieIfOthInsrNotN.DataSource = Me.BindingSource1
        Me.HdieIfOthInsrNotN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HdieIfOthInsrNotN.Name = "HdieIfOthInsrNotN"
        '
        'bx11dY
        '
        Me.bx11dY.FormattingRules.Add(Me.HideIfOthInsrNotY)
        Me.bx11dY.LocationFloat = New DevExpress.Utils.PointFloat(538.6667!, 440.75!)
        Me.bx11dY.Name = "bx11dY"
        Me.bx11dY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11dY.SizeF = New System.Drawing.SizeF(15.0!, 15.0!)
        Me.bx11dY.Text = "X"
        '
        'HideIfOthInsrNotY
        '
        Me.HideIfOthInsrNotY.Condition = "[bx11d] != 'Y'"
        Me.HideIfOthInsrNotY.DataSource = Me.BindingSource1
        Me.HideIfOthInsrNotY.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfOthInsrNotY.Name = "HideIfOthInsrNotY"
        '
        'bx10bState
        '
        Me.bx10bState.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PaperClaimBilling.bx10bState")})
        Me.bx10bState.LocationFloat = New DevExpress.Utils.PointFloat(470.8333!, 378.3333!)
        Me.bx10bState.Name = "bx10bState"
        Me.bx10bState.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10bState.SizeF = New System.Drawing.SizeF(29.16666!, 14.58331!)
        Me.bx10bState.Text = "bx10bState"
        '
        'bx10cN
        '
        Me.bx10cN.FormattingRules.Add(Me.HideIfNotOthN)
        Me.bx10cN.LocationFloat = New DevExpress.Utils.PointFloat(431.2083!, 410.5833!)
        Me.bx10cN.Name = "bx10cN"
        Me.bx10cN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10cN.SizeF = New System.Drawing.SizeF(15.66669!, 15.66672!)
        Me.bx10cN.Text = "X"
        '
        'HideIfNotOthN
        '
        Me.HideIfNotOthN.Condition = "[bx10c] != 'N'"
        Me.HideIfNotOthN.DataSource = Me.BindingSource1
        Me.HideIfNotOthN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotOthN.Name = "HideIfNotOthN"
        '
        'bx10cY
        '
        Me.bx10cY.FormattingRules.Add(Me.HideIfNotOthY)
        Me.bx10cY.LocationFloat = New DevExpress.Utils.PointFloat(371.875!, 410.5833!)
        Me.bx10cY.Name = "bx10cY"
        Me.bx10cY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10cY.SizeF = New System.Drawing.SizeF(15.625!, 16.66666!)
        Me.bx10cY.Text = "X"
        '
        'HideIfNotOthY
        '
        Me.HideIfNotOthY.Condition = "[bx10c] != 'Y'"
        Me.HideIfNotOthY.DataSource = Me.BindingSource1
        Me.HideIfNotOthY.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotOthY.Name = "HideIfNotOthY"
        '
        'bx10bN
        '
        Me.bx10bN.FormattingRules.Add(Me.HideIfNotAutoN)
        Me.bx10bN.LocationFloat = New DevExpress.Utils.PointFloat(431.2083!, 375.9167!)
        Me.bx10bN.Name = "bx10bN"
        Me.bx10bN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10bN.SizeF = New System.Drawing.SizeF(15.66675!, 16.99997!)
        Me.bx10bN.Text = "X"
        '
        'HideIfNotAutoN
        '
        Me.HideIfNotAutoN.Condition = "[bx10b] != 'N'"
        Me.HideIfNotAutoN.DataSource = Me.BindingSource1
        Me.HideIfNotAutoN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotAutoN.Name = "HideIfNotAutoN"
        '
        'bx10bY
        '
        Me.bx10bY.FormattingRules.Add(Me.HideIfNotAutoY)
        Me.bx10bY.LocationFloat = New DevExpress.Utils.PointFloat(371.875!, 375.9167!)
        Me.bx10bY.Name = "bx10bY"
        Me.bx10bY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10bY.SizeF = New System.Drawing.SizeF(15.625!, 17.99997!)
        Me.bx10bY.Text = "X"
        '
        'HideIfNotAutoY
        '
        Me.HideIfNotAutoY.Condition = "[bx10b] != 'Y'"
        Me.HideIfNotAutoY.DataSource = Me.BindingSource1
        Me.HideIfNotAutoY.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotAutoY.Name = "HideIfNotAutoY"
        '
        'bx10aN
        '
        Me.bx10aN.FormattingRules.Add(Me.HideIfNotEmpN)
        Me.bx10aN.LocationFloat = New DevExpress.Utils.PointFloat(431.2083!, 342.9166!)
        Me.bx10aN.Name = "bx10aN"
        Me.bx10aN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10aN.SizeF = New System.Drawing.SizeF(15.62503!, 18.62497!)
        Me.bx10aN.Text = "X"
        '
        'HideIfNotEmpN
        '
        Me.HideIfNotEmpN.Condition = "[bx10a] !='N'"
        Me.HideIfNotEmpN.DataSource = Me.BindingSource1
        Me.HideIfNotEmpN.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotEmpN.Name = "HideIfNotEmpN"
        '
        'bx10aY
        '
        Me.bx10aY.FormattingRules.Add(Me.HideIfNotEmpY)
        Me.bx10aY.LocationFloat = New DevExpress.Utils.PointFloat(371.875!, 342.9166!)
        Me.bx10aY.Name = "bx10aY"
        Me.bx10aY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10aY.SizeF = New System.Drawing.SizeF(16.62503!, 19.66675!)
        Me.bx10aY.Text = "X"
        '
        'HideIfNotEmpY
        '
        Me.HideIfNotEmpY.Condition = " [bx10a] != 'Y'"
        Me.HideIfNotEmpY.DataSource = Me.BindingSource1
        Me.HideIfNotEmpY.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotEmpY.Name = "HideIfNotEmpY"
        '
        'bx8EmpPART
        '
        Me.bx8EmpPART.FormattingRules.Add(Me.HideIfNotPARTTIME)
        Me.bx8EmpPART.LocationFloat = New DevExpress.Utils.PointFloat(491.625!, 279.2083!)
        Me.bx8EmpPART.Name = "bx8EmpPART"
        Me.bx8EmpPART.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8EmpPART.SizeF = New System.Drawing.SizeF(16.66666!, 14.58331!)
        Me.bx8EmpPART.Text = "X"
        '
        'HideIfNotPARTTIME
        '
        Me.HideIfNotPARTTIME.Condition = "[bx8EmployInd] !='Part Time Student'"
        Me.HideIfNotPARTTIME.DataSource = Me.BindingSource1
        Me.HideIfNotPARTTIME.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotPARTTIME.Name = "HideIfNotPARTTIME"
        '
        'bx8EmpFULL
        '
        Me.bx8EmpFULL.FormattingRules.Add(Me.HideIfNotFULLTIME)
        Me.bx8EmpFULL.LocationFloat = New DevExpress.Utils.PointFloat(433.2917!, 279.2083!)
        Me.bx8EmpFULL.Name = "bx8EmpFULL"
        Me.bx8EmpFULL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8EmpFULL.SizeF = New System.Drawing.SizeF(15.625!, 17.70831!)
        Me.bx8EmpFULL.Text = "X"
        '
        'HideIfNotFULLTIME
        '
        Me.HideIfNotFULLTIME.Condition = "[bx8EmployInd] !='Full Time Student'"
        Me.HideIfNotFULLTIME.DataSource = Me.BindingSource1
        Me.HideIfNotFULLTIME.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotFULLTIME.Name = "HideIfNotFULLTIME"
        '
        'bx8EmpEMPL
        '
        Me.bx8EmpEMPL.FormattingRules.Add(Me.HideIfNotEMPLOYED)
        Me.bx8EmpEMPL.LocationFloat = New DevExpress.Utils.PointFloat(372.875!, 279.2083!)
        Me.bx8EmpEMPL.Name = "bx8EmpEMPL"
        Me.bx8EmpEMPL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8EmpEMPL.SizeF = New System.Drawing.SizeF(16.66666!, 16.66666!)
        Me.bx8EmpEMPL.Text = "X"
        '
        'HideIfNotEMPLOYED
        '
        Me.HideIfNotEMPLOYED.Condition = "[bx8EmployInd] !='EMPLOYED'"
        Me.HideIfNotEMPLOYED.DataSource = Me.BindingSource1
        Me.HideIfNotEMPLOYED.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotEMPLOYED.Name = "HideIfNotEMPLOYED"
        '
        'bx8MarOTHER
        '
        Me.bx8MarOTHER.FormattingRules.Add(Me.HideIfNotMarOTHER)
        Me.bx8MarOTHER.LocationFloat = New DevExpress.Utils.PointFloat(492.625!, 246.9167!)
        Me.bx8MarOTHER.Name = "bx8MarOTHER"
        Me.bx8MarOTHER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8MarOTHER.SizeF = New System.Drawing.SizeF(17.70834!, 16.66667!)
        Me.bx8MarOTHER.Text = "X"
        '
        'HideIfNotMarOTHER
        '
        Me.HideIfNotMarOTHER.Condition = "[bx8MaritalInd] !='Other'"
        Me.HideIfNotMarOTHER.DataSource = Me.BindingSource1
        Me.HideIfNotMarOTHER.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotMarOTHER.Name = "HideIfNotMarOTHER"
        '
        'bx8MarMARRIED
        '
        Me.bx8MarMARRIED.FormattingRules.Add(Me.HideIfNotMARRIED)
        Me.bx8MarMARRIED.LocationFloat = New DevExpress.Utils.PointFloat(433.25!, 246.9167!)
        Me.bx8MarMARRIED.Name = "bx8MarMARRIED"
        Me.bx8MarMARRIED.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8MarMARRIED.SizeF = New System.Drawing.SizeF(16.66666!, 16.66667!)
        Me.bx8MarMARRIED.Text = "X"
        '
        'HideIfNotMARRIED
        '
        Me.HideIfNotMARRIED.Condition = "[bx8MaritalInd] !='Married'"
        Me.HideIfNotMARRIED.DataSource = Me.BindingSource1
        Me.HideIfNotMARRIED.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotMARRIED.Name = "HideIfNotMARRIED"
        '
        'bx8MarSINGLE
        '
        Me.bx8MarSINGLE.FormattingRules.Add(Me.HideIfNotSINGLE)
        Me.bx8MarSINGLE.LocationFloat = New DevExpress.Utils.PointFloat(373.875!, 247.9583!)
        Me.bx8MarSINGLE.Name = "bx8MarSINGLE"
        Me.bx8MarSINGLE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx8MarSINGLE.SizeF = New System.Drawing.SizeF(16.66666!, 16.66667!)
        Me.bx8MarSINGLE.Text = "X"
        '
        'HideIfNotSINGLE
        '
        Me.HideIfNotSINGLE.Condition = "[bx8MaritalInd] !='Single'"
        Me.HideIfNotSINGLE.DataSource = Me.BindingSource1
        Me.HideIfNotSINGLE.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotSINGLE.Name = "HideIfNotSINGLE"
        '
        'bx6OTHER
        '
        Me.bx6OTHER.FormattingRules.Add(Me.HideIfNotRELOTHER)
        Me.bx6OTHER.LocationFloat = New DevExpress.Utils.PointFloat(490.5833!, 214.625!)
        Me.bx6OTHER.Name = "bx6OTHER"
        Me.bx6OTHER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx6OTHER.SizeF = New System.Drawing.SizeF(17.70831!, 15.625!)
        Me.bx6OTHER.Text = "X"
        '
        'HideIfNotRELOTHER
        '
        Me.HideIfNotRELOTHER.Condition = "[bx6]!='OTHER'"
        Me.HideIfNotRELOTHER.DataSource = Me.BindingSource1
        Me.HideIfNotRELOTHER.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotRELOTHER.Name = "HideIfNotRELOTHER"
        '
        'bx6CHILD
        '
        Me.bx6CHILD.FormattingRules.Add(Me.HideIfNotCHILD)
        Me.bx6CHILD.LocationFloat = New DevExpress.Utils.PointFloat(444.75!, 214.625!)
        Me.bx6CHILD.Name = "bx6CHILD"
        Me.bx6CHILD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx6CHILD.SizeF = New System.Drawing.SizeF(14.58331!, 15.625!)
        Me.bx6CHILD.Text = "X"
        '
        'HideIfNotCHILD
        '
        Me.HideIfNotCHILD.Condition = "[bx6]!='CHILD'"
        Me.HideIfNotCHILD.DataSource = Me.BindingSource1
        Me.HideIfNotCHILD.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotCHILD.Name = "HideIfNotCHILD"
        '
        'bx6SPOUSE
        '
        Me.bx6SPOUSE.FormattingRules.Add(Me.HideIfNotSPOUSE)
        Me.bx6SPOUSE.LocationFloat = New DevExpress.Utils.PointFloat(403.0833!, 214.625!)
        Me.bx6SPOUSE.Name = "bx6SPOUSE"
        Me.bx6SPOUSE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx6SPOUSE.SizeF = New System.Drawing.SizeF(14.58331!, 15.625!)
        Me.bx6SPOUSE.Text = "X"
        '
        'HideIfNotSPOUSE
        '
        Me.HideIfNotSPOUSE.Condition = "[bx6]!='SPOUSE'"
        Me.HideIfNotSPOUSE.DataSource = Me.BindingSource1
        Me.HideIfNotSPOUSE.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotSPOUSE.Name = "HideIfNotSPOUSE"
        '
        'bx6SELF
        '
        Me.bx6SELF.FormattingRules.Add(Me.HideIfNotSELF)
        Me.bx6SELF.LocationFloat = New DevExpress.Utils.PointFloat(352.0417!, 212.5417!)
        Me.bx6SELF.Name = "bx6SELF"
        Me.bx6SELF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx6SELF.SizeF = New System.Drawing.SizeF(17.70834!, 17.70833!)
        Me.bx6SELF.Text = "X"
        '
        'HideIfNotSELF
        '
        Me.HideIfNotSELF.Condition = "[bx6] !='SELF'"
        Me.HideIfNotSELF.DataSource = Me.BindingSource1
        Me.HideIfNotSELF.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotSELF.Name = "HideIfNotSELF"
        '
        'bx21Diag4R
        '
        Me.bx21Diag4R.LocationFloat = New DevExpress.Utils.PointFloat(360.625!, 669.0!)
        Me.bx21Diag4R.Name = "bx21Diag4R"
        Me.bx21Diag4R.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag4R.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag4L
        '
        Me.bx21Diag4L.LocationFloat = New DevExpress.Utils.PointFloat(322.9167!, 669.0!)
        Me.bx21Diag4L.Name = "bx21Diag4L"
        Me.bx21Diag4L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag4L.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag3R
        '
        Me.bx21Diag3R.LocationFloat = New DevExpress.Utils.PointFloat(360.625!, 636.7083!)
        Me.bx21Diag3R.Name = "bx21Diag3R"
        Me.bx21Diag3R.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag3R.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag3L
        '
        Me.bx21Diag3L.LocationFloat = New DevExpress.Utils.PointFloat(322.9167!, 636.7083!)
        Me.bx21Diag3L.Name = "bx21Diag3L"
        Me.bx21Diag3L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag3L.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag2R
        '
        Me.bx21Diag2R.LocationFloat = New DevExpress.Utils.PointFloat(93.0!, 669.0!)
        Me.bx21Diag2R.Name = "bx21Diag2R"
        Me.bx21Diag2R.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag2R.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag2L
        '
        Me.bx21Diag2L.LocationFloat = New DevExpress.Utils.PointFloat(54.16667!, 669.0!)
        Me.bx21Diag2L.Name = "bx21Diag2L"
        Me.bx21Diag2L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag2L.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag1R
        '
        Me.bx21Diag1R.LocationFloat = New DevExpress.Utils.PointFloat(93.0!, 636.7083!)
        Me.bx21Diag1R.Name = "bx21Diag1R"
        Me.bx21Diag1R.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag1R.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx21Diag1L
        '
        Me.bx21Diag1L.LocationFloat = New DevExpress.Utils.PointFloat(54.16667!, 636.7083!)
        Me.bx21Diag1L.Name = "bx21Diag1L"
        Me.bx21Diag1L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx21Diag1L.SizeF = New System.Drawing.SizeF(32.29167!, 16.66669!)
        '
        'bx23
        '
        Me.bx23.CanGrow = False
        Me.bx23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx23PriorAuthNo")})
        Me.bx23.LocationFloat = New DevExpress.Utils.PointFloat(532.2917!, 668.0!)
        Me.bx23.Name = "bx23"
        Me.bx23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx23.SizeF = New System.Drawing.SizeF(279.1666!, 19.79169!)
        Me.bx23.Text = "bx23"
        '
        'bx22RefNo
        '
        Me.bx22RefNo.CanGrow = False
        Me.bx22RefNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx22ResubNo")})
        Me.bx22RefNo.LocationFloat = New DevExpress.Utils.PointFloat(644.7917!, 638.7917!)
        Me.bx22RefNo.Name = "bx22RefNo"
        Me.bx22RefNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx22RefNo.SizeF = New System.Drawing.SizeF(170.8333!, 18.75!)
        Me.bx22RefNo.Text = "bx22RefNo"
        '
        'bx22Code
        '
        Me.bx22Code.CanGrow = False
        Me.bx22Code.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx22ResubCode")})
        Me.bx22Code.LocationFloat = New DevExpress.Utils.PointFloat(534.375!, 638.7917!)
        Me.bx22Code.Name = "bx22Code"
        Me.bx22Code.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx22Code.SizeF = New System.Drawing.SizeF(94.79169!, 16.66663!)
        Me.bx22Code.Text = "bx22Code"
        '
        'bx16ToDate
        '
        Me.bx16ToDate.CanGrow = False
        Me.bx16ToDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx16MissWorkToDate", "{0:MM  dd yy}")})
        Me.bx16ToDate.LocationFloat = New DevExpress.Utils.PointFloat(704.0416!, 544.6251!)
        Me.bx16ToDate.Name = "bx16ToDate"
        Me.bx16ToDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx16ToDate.SizeF = New System.Drawing.SizeF(115.6251!, 20.0!)
        Me.bx16ToDate.StylePriority.UsePadding = False
        Me.bx16ToDate.StylePriority.UseTextAlignment = False
        Me.bx16ToDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx20LabCharges
        '
        Me.bx20LabCharges.CanGrow = False
        Me.bx20LabCharges.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx20LabCharges")})
        Me.bx20LabCharges.LocationFloat = New DevExpress.Utils.PointFloat(670.7499!, 603.375!)
        Me.bx20LabCharges.Name = "bx20LabCharges"
        Me.bx20LabCharges.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx20LabCharges.SizeF = New System.Drawing.SizeF(80.29163!, 18.75!)
        Me.bx20LabCharges.StylePriority.UseTextAlignment = False
        Me.bx20LabCharges.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bx20N
        '
        Me.bx20N.FormattingRules.Add(Me.HideIfLabNotNO)
        Me.bx20N.LocationFloat = New DevExpress.Utils.PointFloat(590.5834!, 605.5833!)
        Me.bx20N.Name = "bx20N"
        Me.bx20N.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx20N.SizeF = New System.Drawing.SizeF(17.66663!, 17.54169!)
        Me.bx20N.Text = "X"
        '
        'HideIfLabNotNO
        '
        Me.HideIfLabNotNO.Condition = "[bx20LabInd] != 'N'"
        Me.HideIfLabNotNO.DataSource = Me.BindingSource1
        Me.HideIfLabNotNO.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfLabNotNO.Name = "HideIfLabNotNO"
        '
        'bx20Y
        '
        Me.bx20Y.FormattingRules.Add(Me.HideIfLabNotYES)
        Me.bx20Y.LocationFloat = New DevExpress.Utils.PointFloat(541.6667!, 605.5417!)
        Me.bx20Y.Name = "bx20Y"
        Me.bx20Y.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx20Y.SizeF = New System.Drawing.SizeF(15.625!, 17.58337!)
        Me.bx20Y.Text = "X"
        '
        'HideIfLabNotYES
        '
        Me.HideIfLabNotYES.Condition = "[bx20LabInd] != 'Y'"
        Me.HideIfLabNotYES.DataSource = Me.BindingSource1
        Me.HideIfLabNotYES.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfLabNotYES.Name = "HideIfLabNotYES"
        '
        'bx19
        '
        Me.bx19.CanGrow = False
        Me.bx19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx19Reserved")})
        Me.bx19.LocationFloat = New DevExpress.Utils.PointFloat(38.54167!, 604.375!)
        Me.bx19.Name = "bx19"
        Me.bx19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx19.SizeF = New System.Drawing.SizeF(419.7917!, 20.0!)
        '
        'bx17b
        '
        Me.bx17b.CanGrow = False
        Me.bx17b.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17bRefProvNPI")})
        Me.bx17b.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bx17b.LocationFloat = New DevExpress.Utils.PointFloat(346.1253!, 574.96!)
        Me.bx17b.Name = "bx17b"
        Me.bx17b.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx17b.SizeF = New System.Drawing.SizeF(166.2498!, 15.83167!)
        Me.bx17b.StylePriority.UseFont = False
        Me.bx17b.StylePriority.UsePadding = False
        Me.bx17b.StylePriority.UseTextAlignment = False
        Me.bx17b.Text = "bx17b"
        Me.bx17b.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx17aID
        '
        Me.bx17aID.CanGrow = False
        Me.bx17aID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17aRefProvSecID")})
        Me.bx17aID.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bx17aID.LocationFloat = New DevExpress.Utils.PointFloat(344.9167!, 558.6667!)
        Me.bx17aID.Name = "bx17aID"
        Me.bx17aID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx17aID.SizeF = New System.Drawing.SizeF(168.75!, 12.0!)
        Me.bx17aID.StylePriority.UseFont = False
        Me.bx17aID.StylePriority.UsePadding = False
        Me.bx17aID.StylePriority.UseTextAlignment = False
        Me.bx17aID.Text = "bx17aID"
        Me.bx17aID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bx17aIDType
        '
        Me.bx17aIDType.CanGrow = False
        Me.bx17aIDType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17aRefProvSecIDType")})
        Me.bx17aIDType.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bx17aIDType.LocationFloat = New DevExpress.Utils.PointFloat(321.875!, 560.5833!)
        Me.bx17aIDType.Name = "bx17aIDType"
        Me.bx17aIDType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx17aIDType.SizeF = New System.Drawing.SizeF(21.875!, 12.0!)
        Me.bx17aIDType.StylePriority.UseFont = False
        Me.bx17aIDType.StylePriority.UseTextAlignment = False
        Me.bx17aIDType.Text = "bx17aIDType"
        Me.bx17aIDType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'bx17
        '
        Me.bx17.CanGrow = False
        Me.bx17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17RefProvName")})
        Me.bx17.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 568.9167!)
        Me.bx17.Name = "bx17"
        Me.bx17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx17.SizeF = New System.Drawing.SizeF(255.2083!, 21.875!)
        Me.bx17.Text = "bx17"
        '
        'bx18ToDate
        '
        Me.bx18ToDate.CanGrow = False
        Me.bx18ToDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx18HospToDate", "{0:MM  dd yy}")})
        Me.bx18ToDate.LocationFloat = New DevExpress.Utils.PointFloat(704.04!, 573.96!)
        Me.bx18ToDate.Name = "bx18ToDate"
        Me.bx18ToDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx18ToDate.SizeF = New System.Drawing.SizeF(115.6267!, 20.0!)
        Me.bx18ToDate.StylePriority.UsePadding = False
        Me.bx18ToDate.StylePriority.UseTextAlignment = False
        Me.bx18ToDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx18FromDate
        '
        Me.bx18FromDate.CanGrow = False
        Me.bx18FromDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx18HospFromDate", "{0:MM  dd yy}")})
        Me.bx18FromDate.LocationFloat = New DevExpress.Utils.PointFloat(561.625!, 573.9583!)
        Me.bx18FromDate.Name = "bx18FromDate"
        Me.bx18FromDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx18FromDate.SizeF = New System.Drawing.SizeF(115.6251!, 20.0!)
        Me.bx18FromDate.StylePriority.UsePadding = False
        Me.bx18FromDate.StylePriority.UseTextAlignment = False
        Me.bx18FromDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx16FromDate
        '
        Me.bx16FromDate.CanGrow = False
        Me.bx16FromDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx16MissWorkFromDate", "{0:MM  dd yy}")})
        Me.bx16FromDate.LocationFloat = New DevExpress.Utils.PointFloat(561.6249!, 544.625!)
        Me.bx16FromDate.Name = "bx16FromDate"
        Me.bx16FromDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.bx16FromDate.SizeF = New System.Drawing.SizeF(115.6251!, 20.0!)
        Me.bx16FromDate.StylePriority.UsePadding = False
        Me.bx16FromDate.StylePriority.UseTextAlignment = False
        Me.bx16FromDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx15
        '
        Me.bx15.CanGrow = False
        Me.bx15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx15FirstSymptomDate", "{0:MM  dd yy}")})
        Me.bx15.LocationFloat = New DevExpress.Utils.PointFloat(396.25!, 542.6251!)
        Me.bx15.Name = "bx15"
        Me.bx15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx15.SizeF = New System.Drawing.SizeF(115.6251!, 20.0!)
        Me.bx15.StylePriority.UseTextAlignment = False
        Me.bx15.Text = "bx15"
        Me.bx15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'bx14
        '
        Me.bx14.CanGrow = False
        Me.bx14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx14CurrentIllnessDate", "{0:MM  dd yy}")})
        Me.bx14.LocationFloat = New DevExpress.Utils.PointFloat(44.0417!, 537.6251!)
        Me.bx14.Name = "bx14"
        Me.bx14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx14.SizeF = New System.Drawing.SizeF(103.125!, 20.0!)
        Me.bx14.StylePriority.UseTextAlignment = False
        Me.bx14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.FormattingRules.Add(Me.HideIfNotOTHER)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 148.9583!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(16.66663!, 14.58334!)
        Me.XrLabel25.Text = "X"
        '
        'HideIfNotOTHER
        '
        Me.HideIfNotOTHER.Condition = "[bx1InsrType]  != 'Other'"
        Me.HideIfNotOTHER.DataSource = Me.BindingSource1
        Me.HideIfNotOTHER.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotOTHER.Name = "HideIfNotOTHER"
        '
        'XrLabel24
        '
        Me.XrLabel24.FormattingRules.Add(Me.HideIfNotFECA)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(410.4167!, 145.8333!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(17.70837!, 19.79167!)
        Me.XrLabel24.Text = "X"
        '
        'HideIfNotFECA
        '
        Me.HideIfNotFECA.Condition = "[bx1InsrType] != 'FECA Blk Lung'"
        Me.HideIfNotFECA.DataSource = Me.BindingSource1
        Me.HideIfNotFECA.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotFECA.Name = "HideIfNotFECA"
        '
        'XrLabel23
        '
        Me.XrLabel23.FormattingRules.Add(Me.HideIfNotGROUPHLTH)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(331.25!, 150.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(17.70834!, 15.625!)
        Me.XrLabel23.Text = "X"
        '
        'HideIfNotGROUPHLTH
        '
        Me.HideIfNotGROUPHLTH.Condition = "[bx1InsrType] != 'Group Health Plan'"
        Me.HideIfNotGROUPHLTH.DataSource = Me.BindingSource1
        Me.HideIfNotGROUPHLTH.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotGROUPHLTH.Name = "HideIfNotGROUPHLTH"
        '
        'XrLabel22
        '
        Me.XrLabel22.FormattingRules.Add(Me.HideIfNotCHAMPVA)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(261.4583!, 147.9167!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(14.58331!, 16.66666!)
        Me.XrLabel22.Text = "X"
        '
        'HideIfNotCHAMPVA
        '
        Me.HideIfNotCHAMPVA.Condition = "[bx1InsrType] != 'CHAMPVA'"
        Me.HideIfNotCHAMPVA.DataSource = Me.BindingSource1
        Me.HideIfNotCHAMPVA.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotCHAMPVA.Name = "HideIfNotCHAMPVA"
        '
        'XrLabel21
        '
        Me.XrLabel21.FormattingRules.Add(Me.HideIfNotCHAMPUS)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(170.8333!, 146.875!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(17.70834!, 16.66667!)
        Me.XrLabel21.Text = "X"
        '
        'HideIfNotCHAMPUS
        '
        Me.HideIfNotCHAMPUS.Condition = "[bx1InsrType] != 'CHAMPUS'"
        Me.HideIfNotCHAMPUS.DataSource = Me.BindingSource1
        Me.HideIfNotCHAMPUS.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotCHAMPUS.Name = "HideIfNotCHAMPUS"
        '
        'XrLabel20
        '
        Me.XrLabel20.FormattingRules.Add(Me.HideIfNotMEDICAID)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 147.9167!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(16.66666!, 15.625!)
        Me.XrLabel20.Text = "X"
        '
        'HideIfNotMEDICAID
        '
        Me.HideIfNotMEDICAID.Condition = "[bx1InsrType] != 'Medicaid'"
        Me.HideIfNotMEDICAID.DataSource = Me.BindingSource1
        Me.HideIfNotMEDICAID.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotMEDICAID.Name = "HideIfNotMEDICAID"
        '
        'XrLabel19
        '
        Me.XrLabel19.FormattingRules.Add(Me.HideIfNotMEDICARE)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 148.9583!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(16.66666!, 16.66667!)
        Me.XrLabel19.Text = "X"
        '
        'HideIfNotMEDICARE
        '
        Me.HideIfNotMEDICARE.Condition = "[bx1InsrType]  !=  'Medicare'"
        Me.HideIfNotMEDICARE.DataSource = Me.BindingSource1
        Me.HideIfNotMEDICARE.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfNotMEDICARE.Name = "HideIfNotMEDICARE"
        '
        'XrLabel18
        '
        Me.XrLabel18.FormattingRules.Add(Me.HideIfClntNotF)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(491.625!, 179.2083!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(17.70837!, 17.70834!)
        Me.XrLabel18.Text = "X"
        '
        'HideIfClntNotF
        '
        Me.HideIfClntNotF.Condition = "[bx3SEX] != 'F'"
        Me.HideIfClntNotF.DataMember = Nothing
        Me.HideIfClntNotF.DataSource = Me.BindingSource1
        Me.HideIfClntNotF.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfClntNotF.Name = "HideIfClntNotF"
        '
        'XrLabel17
        '
        Me.XrLabel17.FormattingRules.Add(Me.HideIfClntNotM)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(441.4584!, 179.2917!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(17.87491!, 15.625!)
        Me.XrLabel17.Text = "X"
        '
        'HideIfClntNotM
        '
        Me.HideIfClntNotM.Condition = "[bx3Sex]!= 'M'"
        Me.HideIfClntNotM.DataSource = Me.BindingSource1
        Me.HideIfClntNotM.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HideIfClntNotM.Name = "HideIfClntNotM"
        '
        'bxPayerInfo
        '
        Me.bxPayerInfo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Rtf", Nothing, "bxDestPayerInfo")})
        Me.bxPayerInfo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bxPayerInfo.LocationFloat = New DevExpress.Utils.PointFloat(535.4164!, 23.95836!)
        Me.bxPayerInfo.Name = "bxPayerInfo"
        Me.bxPayerInfo.SerializableRtfString = resources.GetString("bxPayerInfo.SerializableRtfString")
        Me.bxPayerInfo.SizeF = New System.Drawing.SizeF(233.3334!, 95.83334!)
        Me.bxPayerInfo.StylePriority.UseFont = False
        Me.bxPayerInfo.Tag = "Carrier Block"
        '
        'bx13ProvSign
        '
        Me.bx13ProvSign.CanGrow = False
        Me.bx13ProvSign.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx13ProvSign")})
        Me.bx13ProvSign.LocationFloat = New DevExpress.Utils.PointFloat(578.125!, 497.7083!)
        Me.bx13ProvSign.Name = "bx13ProvSign"
        Me.bx13ProvSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx13ProvSign.SizeF = New System.Drawing.SizeF(234.375!, 22.91669!)
        Me.bx13ProvSign.Text = "bx13ProvSign"
        '
        'bx12PatSignDate
        '
        Me.bx12PatSignDate.CanGrow = False
        Me.bx12PatSignDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx12PatSignDate", "{0:  MM dd yyyy}")})
        Me.bx12PatSignDate.LocationFloat = New DevExpress.Utils.PointFloat(381.25!, 496.125!)
        Me.bx12PatSignDate.Name = "bx12PatSignDate"
        Me.bx12PatSignDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx12PatSignDate.SizeF = New System.Drawing.SizeF(129.1667!, 22.91672!)
        Me.bx12PatSignDate.Text = "bx12PatSignDate"
        '
        'bx12PatSign
        '
        Me.bx12PatSign.CanGrow = False
        Me.bx12PatSign.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx12PatSign")})
        Me.bx12PatSign.LocationFloat = New DevExpress.Utils.PointFloat(86.45834!, 496.125!)
        Me.bx12PatSign.Name = "bx12PatSign"
        Me.bx12PatSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx12PatSign.SizeF = New System.Drawing.SizeF(245.8333!, 21.87497!)
        Me.bx12PatSign.Text = "bx12PatSign"
        '
        'bx10d
        '
        Me.bx10d.CanGrow = False
        Me.bx10d.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx10d")})
        Me.bx10d.LocationFloat = New DevExpress.Utils.PointFloat(322.9167!, 443.75!)
        Me.bx10d.Name = "bx10d"
        Me.bx10d.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx10d.SizeF = New System.Drawing.SizeF(186.4583!, 19.79163!)
        Me.bx10d.Text = "bx10d"
        '
        'bx11c
        '
        Me.bx11c.CanGrow = False
        Me.bx11c.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11c")})
        Me.bx11c.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 404.375!)
        Me.bx11c.Name = "bx11c"
        Me.bx11c.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11c.SizeF = New System.Drawing.SizeF(286.4584!, 21.875!)
        Me.bx11c.Text = "bx11c"
        '
        'bx11b
        '
        Me.bx11b.CanGrow = False
        Me.bx11b.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11b")})
        Me.bx11b.LocationFloat = New DevExpress.Utils.PointFloat(529.1667!, 373.0833!)
        Me.bx11b.Name = "bx11b"
        Me.bx11b.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11b.SizeF = New System.Drawing.SizeF(283.3333!, 19.79166!)
        Me.bx11b.Text = "bx11b"
        '
        'bx11aDOB
        '
        Me.bx11aDOB.CanGrow = False
        Me.bx11aDOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11aDOB", "{0: MM dd yyyy}")})
        Me.bx11aDOB.LocationFloat = New DevExpress.Utils.PointFloat(548.0416!, 343.9166!)
        Me.bx11aDOB.Name = "bx11aDOB"
        Me.bx11aDOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11aDOB.SizeF = New System.Drawing.SizeF(134.375!, 18.66675!)
        Me.bx11aDOB.Text = "bx11aDOB"
        '
        'bx11
        '
        Me.bx11.CanGrow = False
        Me.bx11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11")})
        Me.bx11.LocationFloat = New DevExpress.Utils.PointFloat(529.1667!, 309.375!)
        Me.bx11.Name = "bx11"
        Me.bx11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx11.SizeF = New System.Drawing.SizeF(283.3333!, 20.83334!)
        Me.bx11.Text = "bx11"
        '
        'bx9d
        '
        Me.bx9d.CanGrow = False
        Me.bx9d.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9d")})
        Me.bx9d.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 437.7083!)
        Me.bx9d.Name = "bx9d"
        Me.bx9d.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9d.SizeF = New System.Drawing.SizeF(275.0!, 20.83331!)
        Me.bx9d.Text = "bx9d"
        '
        'bx9c
        '
        Me.bx9c.CanGrow = False
        Me.bx9c.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9c")})
        Me.bx9c.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 405.375!)
        Me.bx9c.Name = "bx9c"
        Me.bx9c.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9c.SizeF = New System.Drawing.SizeF(270.8333!, 21.875!)
        Me.bx9c.Text = "bx9c"
        '
        'bx9bDOB
        '
        Me.bx9bDOB.CanGrow = False
        Me.bx9bDOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9bDOB", "{0:MM  dd yyyy}")})
        Me.bx9bDOB.LocationFloat = New DevExpress.Utils.PointFloat(38.58343!, 375.9167!)
        Me.bx9bDOB.Name = "bx9bDOB"
        Me.bx9bDOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9bDOB.SizeF = New System.Drawing.SizeF(116.625!, 20.95828!)
        Me.bx9bDOB.Text = "bx9bDOB"
        '
        'bx9a
        '
        Me.bx9a.CanGrow = False
        Me.bx9a.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9a")})
        Me.bx9a.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 343.75!)
        Me.bx9a.Name = "bx9a"
        Me.bx9a.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx9a.SizeF = New System.Drawing.SizeF(273.9583!, 17.70834!)
        '
        'txtbx9
        '
        Me.txtbx9.CanGrow = False
        Me.txtbx9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9")})
        Me.txtbx9.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 310.4167!)
        Me.txtbx9.Name = "txtbx9"
        Me.txtbx9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtbx9.SizeF = New System.Drawing.SizeF(279.1667!, 18.75!)
        '
        'bx5Phone
        '
        Me.bx5Phone.CanGrow = False
        Me.bx5Phone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Phone")})
        Me.bx5Phone.LocationFloat = New DevExpress.Utils.PointFloat(173.8333!, 278.125!)
        Me.bx5Phone.Name = "bx5Phone"
        Me.bx5Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx5Phone.SizeF = New System.Drawing.SizeF(126.0417!, 18.66663!)
        '
        'bx7Phone
        '
        Me.bx7Phone.CanGrow = False
        Me.bx7Phone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Phone", "{0:### #######}")})
        Me.bx7Phone.LocationFloat = New DevExpress.Utils.PointFloat(670.75!, 278.125!)
        Me.bx7Phone.Name = "bx7Phone"
        Me.bx7Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx7Phone.SizeF = New System.Drawing.SizeF(136.4583!, 21.875!)
        '
        'bx7Zip
        '
        Me.bx7Zip.CanGrow = False
        Me.bx7Zip.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Zip")})
        Me.bx7Zip.LocationFloat = New DevExpress.Utils.PointFloat(526.0417!, 277.0833!)
        Me.bx7Zip.Name = "bx7Zip"
        Me.bx7Zip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx7Zip.SizeF = New System.Drawing.SizeF(117.7083!, 21.875!)
        '
        'bx7State
        '
        Me.bx7State.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7State")})
        Me.bx7State.LocationFloat = New DevExpress.Utils.PointFloat(763.5417!, 245.8333!)
        Me.bx7State.Name = "bx7State"
        Me.bx7State.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx7State.SizeF = New System.Drawing.SizeF(51.04156!, 17.70833!)
        '
        'XrLabel5bx7City
        '
        Me.XrLabel5bx7City.CanGrow = False
        Me.XrLabel5bx7City.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7City")})
        Me.XrLabel5bx7City.LocationFloat = New DevExpress.Utils.PointFloat(528.125!, 243.75!)
        Me.XrLabel5bx7City.Name = "XrLabel5bx7City"
        Me.XrLabel5bx7City.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5bx7City.SizeF = New System.Drawing.SizeF(222.9167!, 19.79166!)
        '
        'bx7Address
        '
        Me.bx7Address.CanGrow = False
        Me.bx7Address.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Address")})
        Me.bx7Address.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 207.2917!)
        Me.bx7Address.Name = "bx7Address"
        Me.bx7Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx7Address.SizeF = New System.Drawing.SizeF(289.5835!, 22.91666!)
        '
        'bx5Zip
        '
        Me.bx5Zip.CanGrow = False
        Me.bx5Zip.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Zip")})
        Me.bx5Zip.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 275.0!)
        Me.bx5Zip.Name = "bx5Zip"
        Me.bx5Zip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx5Zip.SizeF = New System.Drawing.SizeF(117.7083!, 19.79166!)
        '
        'bx5State
        '
        Me.bx5State.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5State")})
        Me.bx5State.LocationFloat = New DevExpress.Utils.PointFloat(286.4583!, 243.75!)
        Me.bx5State.Name = "bx5State"
        Me.bx5State.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx5State.SizeF = New System.Drawing.SizeF(29.16666!, 18.75!)
        '
        'bx5City
        '
        Me.bx5City.CanGrow = False
        Me.bx5City.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5City")})
        Me.bx5City.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 240.75!)
        Me.bx5City.Name = "bx5City"
        Me.bx5City.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx5City.SizeF = New System.Drawing.SizeF(230.2083!, 20.83331!)
        '
        'bx4
        '
        Me.bx4.CanGrow = False
        Me.bx4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx4")})
        Me.bx4.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 176.6667!)
        Me.bx4.Name = "bx4"
        Me.bx4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx4.SizeF = New System.Drawing.SizeF(288.5417!, 19.79167!)
        '
        'bx1a
        '
        Me.bx1a.CanGrow = False
        Me.bx1a.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx1aSubPolicyID")})
        Me.bx1a.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 144.7917!)
        Me.bx1a.Name = "bx1a"
        Me.bx1a.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx1a.SizeF = New System.Drawing.SizeF(210.4167!, 18.75!)
        '
        'bx3DOB
        '
        Me.bx3DOB.CanGrow = False
        Me.bx3DOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx3DOB", "{0: MM dd yyyy}")})
        Me.bx3DOB.LocationFloat = New DevExpress.Utils.PointFloat(331.25!, 178.125!)
        Me.bx3DOB.Name = "bx3DOB"
        Me.bx3DOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx3DOB.SizeF = New System.Drawing.SizeF(105.2084!, 20.83333!)
        '
        'bx5Address
        '
        Me.bx5Address.CanGrow = False
        Me.bx5Address.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Address")})
        Me.bx5Address.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 207.2917!)
        Me.bx5Address.Name = "bx5Address"
        Me.bx5Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx5Address.SizeF = New System.Drawing.SizeF(259.375!, 22.91666!)
        '
        'bx2
        '
        Me.bx2.CanGrow = False
        Me.bx2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx2")})
        Me.bx2.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 176.6667!)
        Me.bx2.Name = "bx2"
        Me.bx2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx2.SizeF = New System.Drawing.SizeF(259.375!, 19.79167!)
        '
        'pbxCMSImage
        '
        Me.pbxCMSImage.Image = CType(resources.GetObject("pbxCMSImage.Image"), System.Drawing.Image)
        Me.pbxCMSImage.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pbxCMSImage.Name = "pbxCMSImage"
        Me.pbxCMSImage.SizeF = New System.Drawing.SizeF(850.0!, 1077.5!)
        Me.pbxCMSImage.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FormattingRule1
        '
        Me.FormattingRule1.DataSource = Me.BindingSource1
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'IsPrinting
        '
        Me.IsPrinting.Name = "IsPrinting"
        Me.IsPrinting.Type = GetType(Boolean)
        Me.IsPrinting.Visible = False
        '
        'PaperClaimBillingTableAdapter
        '
        Me.PaperClaimBillingTableAdapter.ClearBeforeFill = True
        '
        'CMSForm
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataSource = Me.BindingSource1
        Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.HideIfClntNotF, Me.HideIfClntNotM, Me.HideIfNotMEDICARE, Me.HideIfNotMEDICAID, Me.HideIfNotCHAMPUS, Me.HideIfNotCHAMPVA, Me.HideIfNotGROUPHLTH, Me.HideIfNotFECA, Me.HideIfNotOTHER, Me.HideIfLabNotYES, Me.HideIfLabNotNO, Me.HideIfNotSELF, Me.HideIfNotSPOUSE, Me.HideIfNotRELOTHER, Me.HideIfNotCHILD, Me.HideIfNotSINGLE, Me.HideIfNotMARRIED, Me.HideIfNotMarOTHER, Me.HideIfNotEMPLOYED, Me.HideIfNotFULLTIME, Me.HideIfNotPARTTIME, Me.HideIfNotEmpY, Me.HideIfNotEmpN, Me.HideIfNotAutoY, Me.HideIfNotAutoN, Me.HideIfNotOthY, Me.HideIfNotOthN, Me.HideIfOthInsrNotY, Me.HdieIfOthInsrNotN, Me.HideIfOthPolSexNotM, Me.HideIfOthPolSexNotF, Me.HideIfPolSexNotM, Me.HideIfPolSexNotF, Me.HideIfAcceptNotY, Me.HideIfAcceptNotN, Me.HideIfNotSSN, Me.HideIfNotEIN, Me.FormattingRule1})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.IsPrinting})
        Me.ShowPrintMarginsWarning = False
        Me.Version = "11.1"
        Me.Watermark.Image = CType(resources.GetObject("CMSForm.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Stretch
        CType(Me.TestSubReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bxPayerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
