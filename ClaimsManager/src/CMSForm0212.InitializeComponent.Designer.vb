Imports DevExpress.XtraReports.UI
Partial Class CMSForm0212
  Inherits DevExpress.XtraReports.UI.XtraReport

  'NOTE: The following procedure is required by the DevExpress Report Designer
  'It can be modified using the DevExpress Report Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CMSForm0212))
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.bx17Qualifier = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx15Qualifier = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx14Qualifier = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21ICDInd = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag12L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag11L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag10L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag9L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag8L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag7L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag6L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag5L = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
    Me.TestSubReport02122 = New ClaimsManager.TestSubReport0212()
    Me.bx26 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx27Y = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfAcceptNotY = New DevExpress.XtraReports.UI.FormattingRule()
    Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.bx27N = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfAcceptNotN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx32Name = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx32Addr = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx32CSZ = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33CSZ = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33Name = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33Addr = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33BillPhone = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx25SSN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotSSN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx25EIN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotEIN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx28 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx29 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx30 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx32aFacNPI = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx32bFacID = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33aBillNPI = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx33bBillID = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx31ProvSig = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx31ProvSignDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx11aSexF = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfPolSexNotF = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx11aSexM = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfPolSexNotM = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx9bSexF = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfOthPolSexNotF = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx9bSexM = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfOthPolSexNotM = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx11dN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HdieIfOthInsrNotN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx11dY = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfOthInsrNotY = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10bState = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx10cN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotOthN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10cY = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotOthY = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10bN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotAutoN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10bY = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotAutoY = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10aN = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotEmpN = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx10aY = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotEmpY = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8EmpPART = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotPARTTIME = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8EmpFULL = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotFULLTIME = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8EmpEMPL = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotEMPLOYED = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8MarOTHER = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotMarOTHER = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8MarMARRIED = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotMARRIED = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx8MarSINGLE = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotSINGLE = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx6OTHER = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotRELOTHER = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx6CHILD = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotCHILD = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx6SPOUSE = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotSPOUSE = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx6SELF = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotSELF = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx21Diag4L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag3L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag2L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx21Diag1L = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx23 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx22RefNo = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx22Code = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx16ToDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx20LabCharges = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx20N = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfLabNotNO = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx20Y = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfLabNotYES = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bx19 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx17b = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx17aID = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx17aIDType = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx17 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx18ToDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx18FromDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx16FromDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx15 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx14 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bxInsTypeOther = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotOTHER = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeFECA = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotFECA = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeGroupHealthPlan = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotGROUPHLTH = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeChampVA = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotCHAMPVA = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeTricare = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotCHAMPUS = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeMedicaid = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotMEDICAID = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxInsTypeMedicare = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfNotMEDICARE = New DevExpress.XtraReports.UI.FormattingRule()
    Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfClntNotF = New DevExpress.XtraReports.UI.FormattingRule()
    Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
    Me.HideIfClntNotM = New DevExpress.XtraReports.UI.FormattingRule()
    Me.bxPayerInfo = New DevExpress.XtraReports.UI.XRRichText()
    Me.bx13ProvSign = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx12PatSignDate = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx12PatSign = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx10d = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx11c = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx11b = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx11aDOB = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx11 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx9d = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx9c = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx9bDOB = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx9a = New DevExpress.XtraReports.UI.XRLabel()
    Me.txtbx9 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx5Phone = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx7Phone = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx7Zip = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx7State = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel5bx7City = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx7Address = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx5Zip = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx5State = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx5City = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx1a = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx3DOB = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx5Address = New DevExpress.XtraReports.UI.XRLabel()
    Me.bx2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.pbxCMSImage = New DevExpress.XtraReports.UI.XRPictureBox()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.IsPrinting = New DevExpress.XtraReports.Parameters.Parameter()
    Me.PaperClaimBillingTableAdapter = New ClaimsManager.Tutor5010DatasetTableAdapters.PaperClaimBillingTableAdapter()
    CType(Me.TestSubReport02122, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bxPayerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.bx17Qualifier, Me.bx15Qualifier, Me.bx14Qualifier, Me.bx21ICDInd, Me.bx21Diag12L, Me.bx21Diag11L, Me.bx21Diag10L, Me.bx21Diag9L, Me.bx21Diag8L, Me.bx21Diag7L, Me.bx21Diag6L, Me.bx21Diag5L, Me.XrSubreport1, Me.bx26, Me.XrLabel16, Me.bx27Y, Me.bx27N, Me.bx32Name, Me.bx32Addr, Me.bx32CSZ, Me.bx33CSZ, Me.bx33Name, Me.bx33Addr, Me.bx33BillPhone, Me.bx25SSN, Me.bx25EIN, Me.bx28, Me.bx29, Me.bx30, Me.bx32aFacNPI, Me.bx32bFacID, Me.bx33aBillNPI, Me.bx33bBillID, Me.bx31ProvSig, Me.bx31ProvSignDate, Me.bx11aSexF, Me.bx11aSexM, Me.bx9bSexF, Me.bx9bSexM, Me.bx11dN, Me.bx11dY, Me.bx10bState, Me.bx10cN, Me.bx10cY, Me.bx10bN, Me.bx10bY, Me.bx10aN, Me.bx10aY, Me.bx8EmpPART, Me.bx8EmpFULL, Me.bx8EmpEMPL, Me.bx8MarOTHER, Me.bx8MarMARRIED, Me.bx8MarSINGLE, Me.bx6OTHER, Me.bx6CHILD, Me.bx6SPOUSE, Me.bx6SELF, Me.bx21Diag4L, Me.bx21Diag3L, Me.bx21Diag2L, Me.bx21Diag1L, Me.bx23, Me.bx22RefNo, Me.bx22Code, Me.bx16ToDate, Me.bx20LabCharges, Me.bx20N, Me.bx20Y, Me.bx19, Me.bx17b, Me.bx17aID, Me.bx17aIDType, Me.bx17, Me.bx18ToDate, Me.bx18FromDate, Me.bx16FromDate, Me.bx15, Me.bx14, Me.bxInsTypeOther, Me.bxInsTypeFECA, Me.bxInsTypeGroupHealthPlan, Me.bxInsTypeChampVA, Me.bxInsTypeTricare, Me.bxInsTypeMedicaid, Me.bxInsTypeMedicare, Me.XrLabel18, Me.XrLabel17, Me.bxPayerInfo, Me.bx13ProvSign, Me.bx12PatSignDate, Me.bx12PatSign, Me.bx10d, Me.bx11c, Me.bx11b, Me.bx11aDOB, Me.bx11, Me.bx9d, Me.bx9c, Me.bx9bDOB, Me.bx9a, Me.txtbx9, Me.bx5Phone, Me.bx7Phone, Me.bx7Zip, Me.bx7State, Me.XrLabel5bx7City, Me.bx7Address, Me.bx5Zip, Me.bx5State, Me.bx5City, Me.bx4, Me.bx1a, Me.bx3DOB, Me.bx5Address, Me.bx2, Me.pbxCMSImage})
    Me.Detail.Font = New System.Drawing.Font("Courier New", 10.0!)
    Me.Detail.HeightF = 1149.667!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
    Me.Detail.StylePriority.UseFont = False
    Me.Detail.StylePriority.UseTextAlignment = False
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx17Qualifier
    '
    Me.bx17Qualifier.CanGrow = False
    Me.bx17Qualifier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17RefQual")})
    Me.bx17Qualifier.LocationFloat = New DevExpress.Utils.PointFloat(34.0417!, 564.96!)
    Me.bx17Qualifier.Name = "bx17Qualifier"
    Me.bx17Qualifier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx17Qualifier.SizeF = New System.Drawing.SizeF(53.25!, 15.62!)
    Me.bx17Qualifier.Tag = "17. NAME OF REFFERING PROVIDER OR OTHER SOURCE"
    Me.bx17Qualifier.Text = "bx17Qualifier"
    '
    'bx15Qualifier
    '
    Me.bx15Qualifier.CanGrow = False
    Me.bx15Qualifier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx15Qualifier", "{0:MM  dd yy}")})
    Me.bx15Qualifier.LocationFloat = New DevExpress.Utils.PointFloat(326.7477!, 530.6251!)
    Me.bx15Qualifier.Name = "bx15Qualifier"
    Me.bx15Qualifier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx15Qualifier.SizeF = New System.Drawing.SizeF(38.62473!, 15.62!)
    Me.bx15Qualifier.StylePriority.UseTextAlignment = False
    Me.bx15Qualifier.Tag = "15. OTHER DATE"
    Me.bx15Qualifier.Text = "bx15Qualifier"
    Me.bx15Qualifier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx14Qualifier
    '
    Me.bx14Qualifier.CanGrow = False
    Me.bx14Qualifier.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx14Qualifier", "{0:MM  dd yy}")})
    Me.bx14Qualifier.LocationFloat = New DevExpress.Utils.PointFloat(174.9583!, 530.6251!)
    Me.bx14Qualifier.Name = "bx14Qualifier"
    Me.bx14Qualifier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx14Qualifier.SizeF = New System.Drawing.SizeF(103.125!, 15.62!)
    Me.bx14Qualifier.StylePriority.UseTextAlignment = False
    Me.bx14Qualifier.Tag = "14. DATE OF CURRENT ILLNESS, INJURY, OR PREGNANCY"
    Me.bx14Qualifier.Text = "bx14Qualifier"
    Me.bx14Qualifier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx21ICDInd
    '
    Me.bx21ICDInd.LocationFloat = New DevExpress.Utils.PointFloat(439.75!, 611.375!)
    Me.bx21ICDInd.Name = "bx21ICDInd"
    Me.bx21ICDInd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21ICDInd.SizeF = New System.Drawing.SizeF(20.20819!, 15.62!)
    Me.bx21ICDInd.Tag = "21. ICD Code"
    Me.bx21ICDInd.Text = "9"
    '
    'bx21Diag12L
    '
    Me.bx21Diag12L.LocationFloat = New DevExpress.Utils.PointFloat(440.6667!, 659.0!)
    Me.bx21Diag12L.Name = "bx21Diag12L"
    Me.bx21Diag12L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag12L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag12L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (L)"
    Me.bx21Diag12L.Text = "bx21Diag12L"
    '
    'bx21Diag11L
    '
    Me.bx21Diag11L.LocationFloat = New DevExpress.Utils.PointFloat(315.83!, 659.0!)
    Me.bx21Diag11L.Name = "bx21Diag11L"
    Me.bx21Diag11L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag11L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag11L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (K)"
    Me.bx21Diag11L.Text = "bx21Diag11L"
    '
    'bx21Diag10L
    '
    Me.bx21Diag10L.LocationFloat = New DevExpress.Utils.PointFloat(183.4583!, 659.0!)
    Me.bx21Diag10L.Name = "bx21Diag10L"
    Me.bx21Diag10L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag10L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag10L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (J)"
    Me.bx21Diag10L.Text = "bx21Diag10L"
    '
    'bx21Diag9L
    '
    Me.bx21Diag9L.LocationFloat = New DevExpress.Utils.PointFloat(56.16666!, 659.0!)
    Me.bx21Diag9L.Name = "bx21Diag9L"
    Me.bx21Diag9L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag9L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag9L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (I)"
    Me.bx21Diag9L.Text = "bx21Diag9L"
    '
    'bx21Diag8L
    '
    Me.bx21Diag8L.LocationFloat = New DevExpress.Utils.PointFloat(440.6667!, 643.6!)
    Me.bx21Diag8L.Name = "bx21Diag8L"
    Me.bx21Diag8L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag8L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag8L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (H)"
    Me.bx21Diag8L.Text = "bx21Diag8L"
    '
    'bx21Diag7L
    '
    Me.bx21Diag7L.LocationFloat = New DevExpress.Utils.PointFloat(315.83!, 643.6!)
    Me.bx21Diag7L.Name = "bx21Diag7L"
    Me.bx21Diag7L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag7L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag7L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (G)"
    Me.bx21Diag7L.Text = "bx21Diag7L"
    '
    'bx21Diag6L
    '
    Me.bx21Diag6L.LocationFloat = New DevExpress.Utils.PointFloat(183.5834!, 643.6!)
    Me.bx21Diag6L.Name = "bx21Diag6L"
    Me.bx21Diag6L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag6L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag6L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (F)"
    Me.bx21Diag6L.Text = "bx21Diag6L"
    '
    'bx21Diag5L
    '
    Me.bx21Diag5L.LocationFloat = New DevExpress.Utils.PointFloat(56.16668!, 643.6!)
    Me.bx21Diag5L.Name = "bx21Diag5L"
    Me.bx21Diag5L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag5L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag5L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (E)"
    Me.bx21Diag5L.Text = "bx21Diag5L"
    '
    'XrSubreport1
    '
    Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 708.2917!)
    Me.XrSubreport1.Name = "XrSubreport1"
    Me.XrSubreport1.ReportSource = Me.TestSubReport02122
    Me.XrSubreport1.SizeF = New System.Drawing.SizeF(850.0!, 198.9583!)
    '
    'bx26
    '
    Me.bx26.CanGrow = False
    Me.bx26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx26ClientID")})
    Me.bx26.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 923.3747!)
    Me.bx26.Name = "bx26"
    Me.bx26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx26.SizeF = New System.Drawing.SizeF(139.5833!, 15.62!)
    Me.bx26.Tag = "26. PATIENT'S ACCOUNT NO"
    Me.bx26.Text = "bx26"
    '
    'XrLabel16
    '
    Me.XrLabel16.CanGrow = False
    Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx25ProvTaxID")})
    Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(30.75015!, 923.3747!)
    Me.XrLabel16.Name = "XrLabel16"
    Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel16.SizeF = New System.Drawing.SizeF(150.6487!, 15.62!)
    Me.XrLabel16.Tag = "25. FEDERAL TAX I.D. NUMBER"
    Me.XrLabel16.Text = "XrLabel16"
    '
    'bx27Y
    '
    Me.bx27Y.CanGrow = False
    Me.bx27Y.FormattingRules.Add(Me.HideIfAcceptNotY)
    Me.bx27Y.LocationFloat = New DevExpress.Utils.PointFloat(399.0833!, 923.3747!)
    Me.bx27Y.Name = "bx27Y"
    Me.bx27Y.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx27Y.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx27Y.Tag = "27. ACCEPT ASSIGNMENT YES"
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
    Me.bx27N.LocationFloat = New DevExpress.Utils.PointFloat(449.3332!, 923.3747!)
    Me.bx27N.Name = "bx27N"
    Me.bx27N.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx27N.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx27N.Tag = "27. ACCEPT ASSIGNMENT NO"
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
    Me.bx32Name.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 952.8748!)
    Me.bx32Name.Name = "bx32Name"
    Me.bx32Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx32Name.SizeF = New System.Drawing.SizeF(259.958!, 15.62!)
    Me.bx32Name.Tag = "32. SERVICE FACILITY LOCATION INFORMATION (FACILITY NAME)"
    Me.bx32Name.Text = "bx32Name"
    '
    'bx32Addr
    '
    Me.bx32Addr.CanGrow = False
    Me.bx32Addr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32FacilityAddr")})
    Me.bx32Addr.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 970.167!)
    Me.bx32Addr.Name = "bx32Addr"
    Me.bx32Addr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx32Addr.SizeF = New System.Drawing.SizeF(258.958!, 15.62!)
    Me.bx32Addr.Tag = "32. SERVICE FACILITY LOCATION INFORMATION (FACILITY ADDRESS)"
    Me.bx32Addr.Text = "bx32Addr"
    '
    'bx32CSZ
    '
    Me.bx32CSZ.CanGrow = False
    Me.bx32CSZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32FacilityCityStateZip")})
    Me.bx32CSZ.LocationFloat = New DevExpress.Utils.PointFloat(249.3753!, 988.167!)
    Me.bx32CSZ.Name = "bx32CSZ"
    Me.bx32CSZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx32CSZ.SizeF = New System.Drawing.SizeF(258.9163!, 15.62!)
    Me.bx32CSZ.Tag = "32. SERVICE FACILITY LOCATION INFORMATION (FACILITY CITY/STATE/ZIP)"
    Me.bx32CSZ.Text = "bx32CSZ"
    '
    'bx33CSZ
    '
    Me.bx33CSZ.CanGrow = False
    Me.bx33CSZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillCityStateZip")})
    Me.bx33CSZ.LocationFloat = New DevExpress.Utils.PointFloat(526.4584!, 988.167!)
    Me.bx33CSZ.Name = "bx33CSZ"
    Me.bx33CSZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33CSZ.SizeF = New System.Drawing.SizeF(315.5416!, 15.62!)
    Me.bx33CSZ.Tag = "33. BILLING PROVIDER INFO & PH (BILLER CITY/STATE/ZIP)"
    Me.bx33CSZ.Text = "bx33CSZ"
    '
    'bx33Name
    '
    Me.bx33Name.CanGrow = False
    Me.bx33Name.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillName")})
    Me.bx33Name.LocationFloat = New DevExpress.Utils.PointFloat(526.4166!, 953.1667!)
    Me.bx33Name.Name = "bx33Name"
    Me.bx33Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33Name.SizeF = New System.Drawing.SizeF(315.0004!, 15.62!)
    Me.bx33Name.Tag = "33. BILLING PROVIDER INFO & PH (BILLER NAME)"
    Me.bx33Name.Text = "bx33Name"
    '
    'bx33Addr
    '
    Me.bx33Addr.CanGrow = False
    Me.bx33Addr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillAddr")})
    Me.bx33Addr.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 971.1667!)
    Me.bx33Addr.Name = "bx33Addr"
    Me.bx33Addr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33Addr.SizeF = New System.Drawing.SizeF(314.9167!, 15.62!)
    Me.bx33Addr.Tag = "33. BILLING PROVIDER INFO & PH (BILLER ADDRESS)"
    Me.bx33Addr.Text = "bx33Addr"
    '
    'bx33BillPhone
    '
    Me.bx33BillPhone.CanGrow = False
    Me.bx33BillPhone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33BillPhone")})
    Me.bx33BillPhone.LocationFloat = New DevExpress.Utils.PointFloat(678.9584!, 942.5834!)
    Me.bx33BillPhone.Name = "bx33BillPhone"
    Me.bx33BillPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33BillPhone.SizeF = New System.Drawing.SizeF(111.5833!, 14.58334!)
    '
    'bx25SSN
    '
    Me.bx25SSN.FormattingRules.Add(Me.HideIfNotSSN)
    Me.bx25SSN.LocationFloat = New DevExpress.Utils.PointFloat(189.0835!, 923.3747!)
    Me.bx25SSN.Name = "bx25SSN"
    Me.bx25SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx25SSN.SizeF = New System.Drawing.SizeF(16.27045!, 15.62!)
    Me.bx25SSN.Tag = "25. FEDERAL TAX SSN"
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
    Me.bx25EIN.LocationFloat = New DevExpress.Utils.PointFloat(207.6668!, 923.3747!)
    Me.bx25EIN.Name = "bx25EIN"
    Me.bx25EIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx25EIN.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx25EIN.Tag = "25. FEDERAL TAX EIN"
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
    Me.bx28.LocationFloat = New DevExpress.Utils.PointFloat(552.0417!, 923.3747!)
    Me.bx28.Name = "bx28"
    Me.bx28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx28.SizeF = New System.Drawing.SizeF(73.04163!, 15.62!)
    Me.bx28.StylePriority.UseTextAlignment = False
    XrSummary22.FormatString = "{0:0.00}"
    Me.bx28.Summary = XrSummary22
    Me.bx28.Tag = "28. TOTAL CHARGE"
    Me.bx28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'bx29
    '
    Me.bx29.LocationFloat = New DevExpress.Utils.PointFloat(647.3333!, 922.328!)
    Me.bx29.Name = "bx29"
    Me.bx29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx29.SizeF = New System.Drawing.SizeF(76.04163!, 16.66667!)
    Me.bx29.StylePriority.UseTextAlignment = False
    XrSummary23.FormatString = "{0:0.00}"
    Me.bx29.Summary = XrSummary23
    Me.bx29.Tag = "29. AMOUNT PAID"
    Me.bx29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'bx30
    '
    Me.bx30.LocationFloat = New DevExpress.Utils.PointFloat(744.2919!, 923.3747!)
    Me.bx30.Name = "bx30"
    Me.bx30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx30.SizeF = New System.Drawing.SizeF(69.79181!, 15.62!)
    Me.bx30.StylePriority.UseTextAlignment = False
    XrSummary24.FormatString = "{0:0.00}"
    Me.bx30.Summary = XrSummary24
    Me.bx30.Tag = "RESERVED"
    Me.bx30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    Me.bx30.Visible = False
    '
    'bx32aFacNPI
    '
    Me.bx32aFacNPI.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32aFacilityNPI")})
    Me.bx32aFacNPI.LocationFloat = New DevExpress.Utils.PointFloat(258.3753!, 1002.459!)
    Me.bx32aFacNPI.Name = "bx32aFacNPI"
    Me.bx32aFacNPI.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx32aFacNPI.SizeF = New System.Drawing.SizeF(100.0!, 15.625!)
    Me.bx32aFacNPI.Tag = "32. SERVICE FACILITY LOCATION INFORMATION (NPI #)"
    Me.bx32aFacNPI.Text = "bx32aFacNPI"
    '
    'bx32bFacID
    '
    Me.bx32bFacID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx32bFacilitySecID")})
    Me.bx32bFacID.LocationFloat = New DevExpress.Utils.PointFloat(368.7083!, 1002.459!)
    Me.bx32bFacID.Name = "bx32bFacID"
    Me.bx32bFacID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx32bFacID.SizeF = New System.Drawing.SizeF(139.5833!, 15.625!)
    Me.bx32bFacID.Tag = "32. SERVICE FACILITY LOCATION INFORMATION (OTHER ID #)"
    Me.bx32bFacID.Text = "bx32bFacID"
    '
    'bx33aBillNPI
    '
    Me.bx33aBillNPI.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33aBillNPI")})
    Me.bx33aBillNPI.LocationFloat = New DevExpress.Utils.PointFloat(531.2917!, 1001.459!)
    Me.bx33aBillNPI.Name = "bx33aBillNPI"
    Me.bx33aBillNPI.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33aBillNPI.SizeF = New System.Drawing.SizeF(94.79169!, 15.62!)
    Me.bx33aBillNPI.Tag = "33. BILLING PROVIDER INFO & PH (NPI #)"
    Me.bx33aBillNPI.Text = "bx33aBillNPI"
    '
    'bx33bBillID
    '
    Me.bx33bBillID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx33bBillSecID")})
    Me.bx33bBillID.LocationFloat = New DevExpress.Utils.PointFloat(649.8751!, 1001.542!)
    Me.bx33bBillID.Name = "bx33bBillID"
    Me.bx33bBillID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx33bBillID.SizeF = New System.Drawing.SizeF(169.7917!, 15.62!)
    Me.bx33bBillID.Tag = "33. BILLING PROVIDER INFO & PH (OTHER ID #)"
    Me.bx33bBillID.Text = "bx33bBillID"
    '
    'bx31ProvSig
    '
    Me.bx31ProvSig.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx31ProvSignature")})
    Me.bx31ProvSig.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 975.1669!)
    Me.bx31ProvSig.Name = "bx31ProvSig"
    Me.bx31ProvSig.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx31ProvSig.SizeF = New System.Drawing.SizeF(237.4999!, 15.62!)
    Me.bx31ProvSig.Tag = "31. SIGNATURE OF PHYSICIAN OR SUPPLIER"
    Me.bx31ProvSig.Text = "bx31ProvSig"
    '
    'bx31ProvSignDate
    '
    Me.bx31ProvSignDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx31Date", "{0: MM dd yy}")})
    Me.bx31ProvSignDate.LocationFloat = New DevExpress.Utils.PointFloat(122.0832!, 995.167!)
    Me.bx31ProvSignDate.Name = "bx31ProvSignDate"
    Me.bx31ProvSignDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx31ProvSignDate.SizeF = New System.Drawing.SizeF(102.1669!, 15.62!)
    Me.bx31ProvSignDate.Tag = "31. DATE OF SIGNATURE OF PHYSICIAN OR SUPPLIER"
    Me.bx31ProvSignDate.Text = "bx31ProvSignDate"
    '
    'bx11aSexF
    '
    Me.bx11aSexF.FormattingRules.Add(Me.HideIfPolSexNotF)
    Me.bx11aSexF.LocationFloat = New DevExpress.Utils.PointFloat(767.5415!, 338.9167!)
    Me.bx11aSexF.Name = "bx11aSexF"
    Me.bx11aSexF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11aSexF.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx11aSexF.StylePriority.UseTextAlignment = False
    Me.bx11aSexF.Tag = "11a. INSURED'S SEX FEMALE"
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
    Me.bx11aSexM.LocationFloat = New DevExpress.Utils.PointFloat(699.0401!, 339.9167!)
    Me.bx11aSexM.Name = "bx11aSexM"
    Me.bx11aSexM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11aSexM.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx11aSexM.StylePriority.UseTextAlignment = False
    Me.bx11aSexM.Tag = "11a. INSURED'S SEX MALE"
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
    Me.bx9bSexF.Tag = "RESERVED"
    Me.bx9bSexF.Text = "X"
    Me.bx9bSexF.Visible = False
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
    Me.bx9bSexM.Tag = "RESERVED"
    Me.bx9bSexM.Text = "X"
    Me.bx9bSexM.Visible = False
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
    Me.bx11dN.LocationFloat = New DevExpress.Utils.PointFloat(588.5834!, 432.7083!)
    Me.bx11dN.Name = "bx11dN"
    Me.bx11dN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11dN.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx11dN.StylePriority.UseTextAlignment = False
    Me.bx11dN.Tag = "11d. IS THERE ANOTHER HEALTH BENEFIT PLAN (NO)"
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
    Me.bx11dY.LocationFloat = New DevExpress.Utils.PointFloat(536.6667!, 432.7083!)
    Me.bx11dY.Name = "bx11dY"
    Me.bx11dY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11dY.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx11dY.StylePriority.UseTextAlignment = False
    Me.bx11dY.Tag = "11d. IS THERE ANOTHER HEALTH BENEFIT PLAN (YES)"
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
    Me.bx10bState.Tag = "10b. PATIENT'S CONDITION RELATED TO (AUTO ACCIDENT STATE)"
    Me.bx10bState.Text = "bx10bState"
    '
    'bx10cN
    '
    Me.bx10cN.FormattingRules.Add(Me.HideIfNotOthN)
    Me.bx10cN.LocationFloat = New DevExpress.Utils.PointFloat(427.2083!, 403.5833!)
    Me.bx10cN.Name = "bx10cN"
    Me.bx10cN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10cN.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10cN.StylePriority.UseTextAlignment = False
    Me.bx10cN.Tag = "10c. PATIENT'S CONDITION RELATED TO (OTHER ACCIDENT NO)"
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
    Me.bx10cY.LocationFloat = New DevExpress.Utils.PointFloat(369.875!, 403.5833!)
    Me.bx10cY.Name = "bx10cY"
    Me.bx10cY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10cY.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10cY.StylePriority.UseTextAlignment = False
    Me.bx10cY.Tag = "10c. PATIENT'S CONDITION RELATED TO (OTHER ACCIDENT YES)"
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
    Me.bx10bN.LocationFloat = New DevExpress.Utils.PointFloat(427.2083!, 372.9167!)
    Me.bx10bN.Name = "bx10bN"
    Me.bx10bN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10bN.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10bN.StylePriority.UseTextAlignment = False
    Me.bx10bN.Tag = "10B. PATIENT'S CONDITION RELATED TO (AUTO ACCIDENT NO)"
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
    Me.bx10bY.LocationFloat = New DevExpress.Utils.PointFloat(369.875!, 372.9167!)
    Me.bx10bY.Name = "bx10bY"
    Me.bx10bY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10bY.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10bY.StylePriority.UseTextAlignment = False
    Me.bx10bY.Tag = "10B. PATIENT'S CONDITION RELATED TO (AUTO ACCIDENT YES)"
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
    Me.bx10aN.LocationFloat = New DevExpress.Utils.PointFloat(427.2083!, 339.9166!)
    Me.bx10aN.Name = "bx10aN"
    Me.bx10aN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10aN.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10aN.StylePriority.UseTextAlignment = False
    Me.bx10aN.Tag = "10a. PATIENT'S CONDITION RELATED TO (EMPLOYMENT NO)"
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
    Me.bx10aY.LocationFloat = New DevExpress.Utils.PointFloat(369.875!, 339.9166!)
    Me.bx10aY.Name = "bx10aY"
    Me.bx10aY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10aY.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx10aY.StylePriority.UseTextAlignment = False
    Me.bx10aY.Tag = "10a. PATIENT'S CONDITION RELATED TO (EMPLOYMENT YES)"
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
    Me.bx8EmpPART.SizeF = New System.Drawing.SizeF(16.66666!, 15.62!)
    Me.bx8EmpPART.Tag = "RESERVED"
    Me.bx8EmpPART.Visible = False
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
    Me.bx8EmpFULL.SizeF = New System.Drawing.SizeF(15.625!, 15.62!)
    Me.bx8EmpFULL.Tag = "RESERVED"
    Me.bx8EmpFULL.Visible = False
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
    Me.bx8EmpEMPL.SizeF = New System.Drawing.SizeF(16.66666!, 15.62!)
    Me.bx8EmpEMPL.Tag = "RESERVED"
    Me.bx8EmpEMPL.Visible = False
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
    Me.bx8MarOTHER.SizeF = New System.Drawing.SizeF(17.70834!, 15.62!)
    Me.bx8MarOTHER.Tag = "RESERVED"
    Me.bx8MarOTHER.Visible = False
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
    Me.bx8MarMARRIED.SizeF = New System.Drawing.SizeF(16.66666!, 15.62!)
    Me.bx8MarMARRIED.Tag = "RESERVED"
    Me.bx8MarMARRIED.Visible = False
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
    Me.bx8MarSINGLE.SizeF = New System.Drawing.SizeF(16.66666!, 15.62!)
    Me.bx8MarSINGLE.Tag = "RESERVED"
    Me.bx8MarSINGLE.Visible = False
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
    Me.bx6OTHER.LocationFloat = New DevExpress.Utils.PointFloat(486.5833!, 209.4583!)
    Me.bx6OTHER.Name = "bx6OTHER"
    Me.bx6OTHER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx6OTHER.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx6OTHER.StylePriority.UseTextAlignment = False
    Me.bx6OTHER.Tag = "6. PATIENT'S RELATIONSHIP (OTHER)"
    Me.bx6OTHER.Text = "X"
    Me.bx6OTHER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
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
    Me.bx6CHILD.LocationFloat = New DevExpress.Utils.PointFloat(440.75!, 209.4533!)
    Me.bx6CHILD.Name = "bx6CHILD"
    Me.bx6CHILD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx6CHILD.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx6CHILD.StylePriority.UseTextAlignment = False
    Me.bx6CHILD.Tag = "6. PATIENT'S RELATIONSHIP (CHILD)"
    Me.bx6CHILD.Text = "X"
    Me.bx6CHILD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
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
    Me.bx6SPOUSE.LocationFloat = New DevExpress.Utils.PointFloat(399.0833!, 209.4533!)
    Me.bx6SPOUSE.Name = "bx6SPOUSE"
    Me.bx6SPOUSE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx6SPOUSE.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx6SPOUSE.StylePriority.UseTextAlignment = False
    Me.bx6SPOUSE.Tag = "6. PATIENT'S RELATIONSHIP (SPOUSE)"
    Me.bx6SPOUSE.Text = "X"
    Me.bx6SPOUSE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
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
    Me.bx6SELF.LocationFloat = New DevExpress.Utils.PointFloat(348.0417!, 209.4583!)
    Me.bx6SELF.Name = "bx6SELF"
    Me.bx6SELF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx6SELF.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx6SELF.StylePriority.UseTextAlignment = False
    Me.bx6SELF.Tag = "6. PATIENT'S RELATIONSHIP (SELF)"
    Me.bx6SELF.Text = "X"
    Me.bx6SELF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
    '
    'HideIfNotSELF
    '
    Me.HideIfNotSELF.Condition = "[bx6] !='SELF'"
    Me.HideIfNotSELF.DataSource = Me.BindingSource1
    Me.HideIfNotSELF.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotSELF.Name = "HideIfNotSELF"
    '
    'bx21Diag4L
    '
    Me.bx21Diag4L.LocationFloat = New DevExpress.Utils.PointFloat(440.6666!, 627.7084!)
    Me.bx21Diag4L.Name = "bx21Diag4L"
    Me.bx21Diag4L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag4L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag4L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (D)"
    Me.bx21Diag4L.Text = "bx21Diag4L"
    '
    'bx21Diag3L
    '
    Me.bx21Diag3L.LocationFloat = New DevExpress.Utils.PointFloat(315.83!, 627.7084!)
    Me.bx21Diag3L.Name = "bx21Diag3L"
    Me.bx21Diag3L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag3L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag3L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (C)"
    Me.bx21Diag3L.Text = "bx21Diag3L"
    '
    'bx21Diag2L
    '
    Me.bx21Diag2L.LocationFloat = New DevExpress.Utils.PointFloat(183.4584!, 627.7084!)
    Me.bx21Diag2L.Name = "bx21Diag2L"
    Me.bx21Diag2L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag2L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag2L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (B)"
    Me.bx21Diag2L.Text = "bx21Diag2L"
    '
    'bx21Diag1L
    '
    Me.bx21Diag1L.LocationFloat = New DevExpress.Utils.PointFloat(56.16668!, 627.7084!)
    Me.bx21Diag1L.Name = "bx21Diag1L"
    Me.bx21Diag1L.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx21Diag1L.SizeF = New System.Drawing.SizeF(80.0!, 15.62!)
    Me.bx21Diag1L.Tag = "21. DIAGNOSIS OR NATURE OF ILLNESS OR INJURY (A)"
    Me.bx21Diag1L.Text = "bx21Diag1L"
    '
    'bx23
    '
    Me.bx23.CanGrow = False
    Me.bx23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx23PriorAuthNo")})
    Me.bx23.LocationFloat = New DevExpress.Utils.PointFloat(532.2917!, 654.0!)
    Me.bx23.Name = "bx23"
    Me.bx23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx23.SizeF = New System.Drawing.SizeF(279.1666!, 15.62!)
    Me.bx23.Tag = "23. PRIOR AUTHORIZATION NUMBER"
    Me.bx23.Text = "bx23"
    '
    'bx22RefNo
    '
    Me.bx22RefNo.CanGrow = False
    Me.bx22RefNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx22ResubNo")})
    Me.bx22RefNo.LocationFloat = New DevExpress.Utils.PointFloat(644.7917!, 624.7917!)
    Me.bx22RefNo.Name = "bx22RefNo"
    Me.bx22RefNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx22RefNo.SizeF = New System.Drawing.SizeF(170.8333!, 15.62!)
    Me.bx22RefNo.Tag = "22. RESUBMISSION CODE ORIGINAL REF. NO"
    Me.bx22RefNo.Text = "bx22RefNo"
    '
    'bx22Code
    '
    Me.bx22Code.CanGrow = False
    Me.bx22Code.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx22ResubCode")})
    Me.bx22Code.LocationFloat = New DevExpress.Utils.PointFloat(534.375!, 624.7917!)
    Me.bx22Code.Name = "bx22Code"
    Me.bx22Code.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx22Code.SizeF = New System.Drawing.SizeF(94.79169!, 15.62!)
    Me.bx22Code.Tag = "22. RESUBMISSION CODE"
    Me.bx22Code.Text = "bx22Code"
    '
    'bx16ToDate
    '
    Me.bx16ToDate.CanGrow = False
    Me.bx16ToDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx16MissWorkToDate", "{0:MM  dd yy}")})
    Me.bx16ToDate.LocationFloat = New DevExpress.Utils.PointFloat(698.6639!, 530.6251!)
    Me.bx16ToDate.Name = "bx16ToDate"
    Me.bx16ToDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx16ToDate.SizeF = New System.Drawing.SizeF(115.6251!, 15.62!)
    Me.bx16ToDate.StylePriority.UsePadding = False
    Me.bx16ToDate.StylePriority.UseTextAlignment = False
    Me.bx16ToDate.Tag = "16. DATES PATIENT UNABLE TO WORK TO"
    Me.bx16ToDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx20LabCharges
    '
    Me.bx20LabCharges.CanGrow = False
    Me.bx20LabCharges.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx20LabCharges")})
    Me.bx20LabCharges.LocationFloat = New DevExpress.Utils.PointFloat(670.7499!, 596.375!)
    Me.bx20LabCharges.Name = "bx20LabCharges"
    Me.bx20LabCharges.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx20LabCharges.SizeF = New System.Drawing.SizeF(80.29163!, 15.62!)
    Me.bx20LabCharges.StylePriority.UseTextAlignment = False
    Me.bx20LabCharges.Tag = "20. OUTSIDE LAB $ CHARGES"
    Me.bx20LabCharges.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'bx20N
    '
    Me.bx20N.FormattingRules.Add(Me.HideIfLabNotNO)
    Me.bx20N.LocationFloat = New DevExpress.Utils.PointFloat(586.5834!, 596.5833!)
    Me.bx20N.Name = "bx20N"
    Me.bx20N.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx20N.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx20N.Tag = "20. OUTSIDE LAB NO"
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
    Me.bx20Y.LocationFloat = New DevExpress.Utils.PointFloat(537.6667!, 596.5417!)
    Me.bx20Y.Name = "bx20Y"
    Me.bx20Y.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx20Y.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bx20Y.Tag = "20. OUTSIDE LAB YES"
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
    Me.bx19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx19AdditionalClaimInfo")})
    Me.bx19.LocationFloat = New DevExpress.Utils.PointFloat(38.54167!, 604.375!)
    Me.bx19.Name = "bx19"
    Me.bx19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx19.SizeF = New System.Drawing.SizeF(419.7917!, 15.62!)
    Me.bx19.Tag = "19. ADDITIONAL CLAIM INFORMATION"
    Me.bx19.Text = "bx19"
    '
    'bx17b
    '
    Me.bx17b.CanGrow = False
    Me.bx17b.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17bRefProvNPI")})
    Me.bx17b.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.bx17b.LocationFloat = New DevExpress.Utils.PointFloat(345.7477!, 564.96!)
    Me.bx17b.Name = "bx17b"
    Me.bx17b.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx17b.SizeF = New System.Drawing.SizeF(166.2498!, 15.62!)
    Me.bx17b.StylePriority.UseFont = False
    Me.bx17b.StylePriority.UsePadding = False
    Me.bx17b.StylePriority.UseTextAlignment = False
    Me.bx17b.Tag = "17. NAME OF REFFERING PROVIDER OR OTHER SOURCE NPI #"
    Me.bx17b.Text = "bx17b"
    Me.bx17b.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx17aID
    '
    Me.bx17aID.CanGrow = False
    Me.bx17aID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17aRefProvSecID")})
    Me.bx17aID.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.bx17aID.LocationFloat = New DevExpress.Utils.PointFloat(344.5391!, 548.5833!)
    Me.bx17aID.Name = "bx17aID"
    Me.bx17aID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx17aID.SizeF = New System.Drawing.SizeF(168.75!, 12.0!)
    Me.bx17aID.StylePriority.UseFont = False
    Me.bx17aID.StylePriority.UsePadding = False
    Me.bx17aID.StylePriority.UseTextAlignment = False
    Me.bx17aID.Tag = "17a. NAME OF REFFERING PROVIDER OR OTHER SOURCE OTHER ID #"
    Me.bx17aID.Text = "bx17aID"
    Me.bx17aID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'bx17aIDType
    '
    Me.bx17aIDType.CanGrow = False
    Me.bx17aIDType.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx17aRefProvSecIDType")})
    Me.bx17aIDType.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.bx17aIDType.LocationFloat = New DevExpress.Utils.PointFloat(320.875!, 548.5833!)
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
    Me.bx17.LocationFloat = New DevExpress.Utils.PointFloat(58.74999!, 564.96!)
    Me.bx17.Name = "bx17"
    Me.bx17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx17.SizeF = New System.Drawing.SizeF(223.9583!, 15.62!)
    Me.bx17.Tag = "17. NAME OF REFFERING PROVIDER OR OTHER SOURCE"
    Me.bx17.Text = "bx17"
    '
    'bx18ToDate
    '
    Me.bx18ToDate.CanGrow = False
    Me.bx18ToDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx18HospToDate", "{0:MM  dd yy}")})
    Me.bx18ToDate.LocationFloat = New DevExpress.Utils.PointFloat(698.6624!, 563.9601!)
    Me.bx18ToDate.Name = "bx18ToDate"
    Me.bx18ToDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx18ToDate.SizeF = New System.Drawing.SizeF(115.6267!, 15.62!)
    Me.bx18ToDate.StylePriority.UsePadding = False
    Me.bx18ToDate.StylePriority.UseTextAlignment = False
    Me.bx18ToDate.Tag = "18. HOSPITALIZATION DATES RELATED TO CURRENT SERVICES TO"
    Me.bx18ToDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx18FromDate
    '
    Me.bx18FromDate.CanGrow = False
    Me.bx18FromDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx18HospFromDate", "{0:MM  dd yy}")})
    Me.bx18FromDate.LocationFloat = New DevExpress.Utils.PointFloat(556.2474!, 563.9583!)
    Me.bx18FromDate.Name = "bx18FromDate"
    Me.bx18FromDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx18FromDate.SizeF = New System.Drawing.SizeF(115.6251!, 15.62!)
    Me.bx18FromDate.StylePriority.UsePadding = False
    Me.bx18FromDate.StylePriority.UseTextAlignment = False
    Me.bx18FromDate.Tag = "18. HOSPITALIZATION DATES RELATED TO CURRENT SERVICES FROM"
    Me.bx18FromDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx16FromDate
    '
    Me.bx16FromDate.CanGrow = False
    Me.bx16FromDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx16MissWorkFromDate", "{0:MM  dd yy}")})
    Me.bx16FromDate.LocationFloat = New DevExpress.Utils.PointFloat(556.2473!, 530.6251!)
    Me.bx16FromDate.Name = "bx16FromDate"
    Me.bx16FromDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.bx16FromDate.SizeF = New System.Drawing.SizeF(115.6251!, 15.62!)
    Me.bx16FromDate.StylePriority.UsePadding = False
    Me.bx16FromDate.StylePriority.UseTextAlignment = False
    Me.bx16FromDate.Tag = "16. DATES PATIENT UNABLE TO WORK FROM"
    Me.bx16FromDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx15
    '
    Me.bx15.CanGrow = False
    Me.bx15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx15FirstSymptomDate", "{0:MM  dd yy}")})
    Me.bx15.LocationFloat = New DevExpress.Utils.PointFloat(390.8724!, 528.6251!)
    Me.bx15.Name = "bx15"
    Me.bx15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx15.SizeF = New System.Drawing.SizeF(115.6251!, 15.62!)
    Me.bx15.StylePriority.UseTextAlignment = False
    Me.bx15.Tag = "15. OTHER DATE"
    Me.bx15.Text = "bx15"
    Me.bx15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bx14
    '
    Me.bx14.CanGrow = False
    Me.bx14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx14CurrentIllnessDate", "{0:MM  dd yy}")})
    Me.bx14.LocationFloat = New DevExpress.Utils.PointFloat(38.0417!, 530.6251!)
    Me.bx14.Name = "bx14"
    Me.bx14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx14.SizeF = New System.Drawing.SizeF(103.125!, 15.62!)
    Me.bx14.StylePriority.UseTextAlignment = False
    Me.bx14.Tag = "14. DATE OF CURRENT ILLNESS, INJURY, OR PREGNANCY"
    Me.bx14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'bxInsTypeOther
    '
    Me.bxInsTypeOther.FormattingRules.Add(Me.HideIfNotOTHER)
    Me.bxInsTypeOther.LocationFloat = New DevExpress.Utils.PointFloat(464.8333!, 145.705!)
    Me.bxInsTypeOther.Name = "bxInsTypeOther"
    Me.bxInsTypeOther.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeOther.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeOther.StylePriority.UseTextAlignment = False
    Me.bxInsTypeOther.Tag = "1. OTHER"
    Me.bxInsTypeOther.Text = "X"
    Me.bxInsTypeOther.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotOTHER
    '
    Me.HideIfNotOTHER.Condition = "[bx1InsrType]  != 'Other'"
    Me.HideIfNotOTHER.DataSource = Me.BindingSource1
    Me.HideIfNotOTHER.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotOTHER.Name = "HideIfNotOTHER"
    '
    'bxInsTypeFECA
    '
    Me.bxInsTypeFECA.FormattingRules.Add(Me.HideIfNotFECA)
    Me.bxInsTypeFECA.LocationFloat = New DevExpress.Utils.PointFloat(405.8784!, 145.705!)
    Me.bxInsTypeFECA.Name = "bxInsTypeFECA"
    Me.bxInsTypeFECA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeFECA.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeFECA.StylePriority.UseTextAlignment = False
    Me.bxInsTypeFECA.Tag = "1. FECA"
    Me.bxInsTypeFECA.Text = "X"
    Me.bxInsTypeFECA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotFECA
    '
    Me.HideIfNotFECA.Condition = "[bx1InsrType] != 'FECA Blk Lung'"
    Me.HideIfNotFECA.DataSource = Me.BindingSource1
    Me.HideIfNotFECA.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotFECA.Name = "HideIfNotFECA"
    '
    'bxInsTypeGroupHealthPlan
    '
    Me.bxInsTypeGroupHealthPlan.FormattingRules.Add(Me.HideIfNotGROUPHLTH)
    Me.bxInsTypeGroupHealthPlan.LocationFloat = New DevExpress.Utils.PointFloat(327.5417!, 145.705!)
    Me.bxInsTypeGroupHealthPlan.Name = "bxInsTypeGroupHealthPlan"
    Me.bxInsTypeGroupHealthPlan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeGroupHealthPlan.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeGroupHealthPlan.StylePriority.UseTextAlignment = False
    Me.bxInsTypeGroupHealthPlan.Tag = "1. GROUP"
    Me.bxInsTypeGroupHealthPlan.Text = "X"
    Me.bxInsTypeGroupHealthPlan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotGROUPHLTH
    '
    Me.HideIfNotGROUPHLTH.Condition = "[bx1InsrType] != 'Group Health Plan'"
    Me.HideIfNotGROUPHLTH.DataSource = Me.BindingSource1
    Me.HideIfNotGROUPHLTH.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotGROUPHLTH.Name = "HideIfNotGROUPHLTH"
    '
    'bxInsTypeChampVA
    '
    Me.bxInsTypeChampVA.FormattingRules.Add(Me.HideIfNotCHAMPVA)
    Me.bxInsTypeChampVA.LocationFloat = New DevExpress.Utils.PointFloat(257.7501!, 145.705!)
    Me.bxInsTypeChampVA.Name = "bxInsTypeChampVA"
    Me.bxInsTypeChampVA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeChampVA.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeChampVA.StylePriority.UseTextAlignment = False
    Me.bxInsTypeChampVA.Tag = "1. CHAMPVA"
    Me.bxInsTypeChampVA.Text = "X"
    Me.bxInsTypeChampVA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotCHAMPVA
    '
    Me.HideIfNotCHAMPVA.Condition = "[bx1InsrType] != 'CHAMPVA'"
    Me.HideIfNotCHAMPVA.DataSource = Me.BindingSource1
    Me.HideIfNotCHAMPVA.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotCHAMPVA.Name = "HideIfNotCHAMPVA"
    '
    'bxInsTypeTricare
    '
    Me.bxInsTypeTricare.FormattingRules.Add(Me.HideIfNotCHAMPUS)
    Me.bxInsTypeTricare.LocationFloat = New DevExpress.Utils.PointFloat(166.8189!, 145.705!)
    Me.bxInsTypeTricare.Name = "bxInsTypeTricare"
    Me.bxInsTypeTricare.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeTricare.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeTricare.StylePriority.UseTextAlignment = False
    Me.bxInsTypeTricare.Tag = "1. TRICARE"
    Me.bxInsTypeTricare.Text = "X"
    Me.bxInsTypeTricare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotCHAMPUS
    '
    Me.HideIfNotCHAMPUS.Condition = "[bx1InsrType] != 'CHAMPUS'"
    Me.HideIfNotCHAMPUS.DataSource = Me.BindingSource1
    Me.HideIfNotCHAMPUS.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotCHAMPUS.Name = "HideIfNotCHAMPUS"
    '
    'bxInsTypeMedicaid
    '
    Me.bxInsTypeMedicaid.FormattingRules.Add(Me.HideIfNotMEDICAID)
    Me.bxInsTypeMedicaid.LocationFloat = New DevExpress.Utils.PointFloat(96.47452!, 145.705!)
    Me.bxInsTypeMedicaid.Name = "bxInsTypeMedicaid"
    Me.bxInsTypeMedicaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeMedicaid.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeMedicaid.StylePriority.UseTextAlignment = False
    Me.bxInsTypeMedicaid.Tag = "1. MEDICAID"
    Me.bxInsTypeMedicaid.Text = "X"
    Me.bxInsTypeMedicaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'HideIfNotMEDICAID
    '
    Me.HideIfNotMEDICAID.Condition = "[bx1InsrType] != 'Medicaid'"
    Me.HideIfNotMEDICAID.DataSource = Me.BindingSource1
    Me.HideIfNotMEDICAID.Formatting.Visible = DevExpress.Utils.DefaultBoolean.[False]
    Me.HideIfNotMEDICAID.Name = "HideIfNotMEDICAID"
    '
    'bxInsTypeMedicare
    '
    Me.bxInsTypeMedicare.FormattingRules.Add(Me.HideIfNotMEDICARE)
    Me.bxInsTypeMedicare.LocationFloat = New DevExpress.Utils.PointFloat(30.75015!, 145.705!)
    Me.bxInsTypeMedicare.Name = "bxInsTypeMedicare"
    Me.bxInsTypeMedicare.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bxInsTypeMedicare.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.bxInsTypeMedicare.StylePriority.UseTextAlignment = False
    Me.bxInsTypeMedicare.Tag = "1. MEDICARE"
    Me.bxInsTypeMedicare.Text = "X"
    Me.bxInsTypeMedicare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
    Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(487.625!, 179.2083!)
    Me.XrLabel18.Name = "XrLabel18"
    Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel18.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.XrLabel18.StylePriority.UseTextAlignment = False
    Me.XrLabel18.Tag = "3. SEX FEMALE"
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
    Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(437.4584!, 179.2917!)
    Me.XrLabel17.Name = "XrLabel17"
    Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel17.SizeF = New System.Drawing.SizeF(14.58!, 15.62!)
    Me.XrLabel17.StylePriority.UseTextAlignment = False
    Me.XrLabel17.Tag = "3. SEX MALE"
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
    Me.bxPayerInfo.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.bxPayerInfo.LocationFloat = New DevExpress.Utils.PointFloat(399.0833!, 31.02884!)
    Me.bxPayerInfo.Name = "bxPayerInfo"
    Me.bxPayerInfo.SerializableRtfString = resources.GetString("bxPayerInfo.SerializableRtfString")
    Me.bxPayerInfo.SizeF = New System.Drawing.SizeF(408.1249!, 95.83336!)
    Me.bxPayerInfo.StylePriority.UseFont = False
    Me.bxPayerInfo.Tag = "Carrier Block (Payer Information)"
    '
    'bx13ProvSign
    '
    Me.bx13ProvSign.CanGrow = False
    Me.bx13ProvSign.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx13ProvSign")})
    Me.bx13ProvSign.LocationFloat = New DevExpress.Utils.PointFloat(578.125!, 492.125!)
    Me.bx13ProvSign.Name = "bx13ProvSign"
    Me.bx13ProvSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx13ProvSign.SizeF = New System.Drawing.SizeF(234.375!, 15.62!)
    Me.bx13ProvSign.Tag = "13. INSURED'S OR AUTHORIZED PERSON'S SIGNATURE"
    Me.bx13ProvSign.Text = "bx13ProvSign"
    '
    'bx12PatSignDate
    '
    Me.bx12PatSignDate.CanGrow = False
    Me.bx12PatSignDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx12PatSignDate", "{0:  MM dd yyyy}")})
    Me.bx12PatSignDate.LocationFloat = New DevExpress.Utils.PointFloat(381.25!, 492.125!)
    Me.bx12PatSignDate.Name = "bx12PatSignDate"
    Me.bx12PatSignDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx12PatSignDate.SizeF = New System.Drawing.SizeF(129.1667!, 15.62!)
    Me.bx12PatSignDate.Tag = "12. PATIENT OR AUTHORIZED PERSON'S SIGNATURE DATE"
    Me.bx12PatSignDate.Text = "bx12PatSignDate"
    '
    'bx12PatSign
    '
    Me.bx12PatSign.CanGrow = False
    Me.bx12PatSign.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx12PatSign")})
    Me.bx12PatSign.LocationFloat = New DevExpress.Utils.PointFloat(86.45834!, 492.125!)
    Me.bx12PatSign.Name = "bx12PatSign"
    Me.bx12PatSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx12PatSign.SizeF = New System.Drawing.SizeF(245.8333!, 15.62!)
    Me.bx12PatSign.Tag = "12. PATIENT OR AUTHORIZED PERSON'S SIGNATURE"
    Me.bx12PatSign.Text = "bx12PatSign"
    '
    'bx10d
    '
    Me.bx10d.CanGrow = False
    Me.bx10d.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx10d")})
    Me.bx10d.LocationFloat = New DevExpress.Utils.PointFloat(322.9167!, 432.7083!)
    Me.bx10d.Name = "bx10d"
    Me.bx10d.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx10d.SizeF = New System.Drawing.SizeF(186.4583!, 15.62!)
    Me.bx10d.Tag = "10d. CLAIM CODES"
    Me.bx10d.Text = "bx10d"
    '
    'bx11c
    '
    Me.bx11c.CanGrow = False
    Me.bx11c.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11c")})
    Me.bx11c.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 404.375!)
    Me.bx11c.Name = "bx11c"
    Me.bx11c.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11c.SizeF = New System.Drawing.SizeF(286.4584!, 15.62!)
    Me.bx11c.Tag = "11c. INSURANCE PLAN NAME OR PROGRAM NAME"
    Me.bx11c.Text = "bx11c"
    '
    'bx11b
    '
    Me.bx11b.CanGrow = False
    Me.bx11b.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11b")})
    Me.bx11b.LocationFloat = New DevExpress.Utils.PointFloat(517.1667!, 373.0833!)
    Me.bx11b.Name = "bx11b"
    Me.bx11b.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11b.SizeF = New System.Drawing.SizeF(283.3333!, 15.62!)
    Me.bx11b.Tag = "11b. INSURED'S OTHER CLAIM ID"
    Me.bx11b.Text = "bx11b"
    '
    'bx11aDOB
    '
    Me.bx11aDOB.CanGrow = False
    Me.bx11aDOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11aDOB", "{0: MM dd yyyy}")})
    Me.bx11aDOB.LocationFloat = New DevExpress.Utils.PointFloat(546.0416!, 339.9166!)
    Me.bx11aDOB.Name = "bx11aDOB"
    Me.bx11aDOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11aDOB.SizeF = New System.Drawing.SizeF(134.375!, 15.62!)
    Me.bx11aDOB.Tag = "11a. INSURED'S DATE OF BIRTH"
    Me.bx11aDOB.Text = "bx11aDOB"
    '
    'bx11
    '
    Me.bx11.CanGrow = False
    Me.bx11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx11")})
    Me.bx11.LocationFloat = New DevExpress.Utils.PointFloat(529.1667!, 307.4167!)
    Me.bx11.Name = "bx11"
    Me.bx11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx11.SizeF = New System.Drawing.SizeF(283.3333!, 15.62!)
    Me.bx11.Tag = "11. INSURED'S POLICY GROUP OR FECA NUMBER"
    Me.bx11.Text = "bx11"
    '
    'bx9d
    '
    Me.bx9d.CanGrow = False
    Me.bx9d.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9d")})
    Me.bx9d.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 432.7083!)
    Me.bx9d.Name = "bx9d"
    Me.bx9d.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx9d.SizeF = New System.Drawing.SizeF(275.0!, 15.62!)
    Me.bx9d.Tag = "9d. INSURANCE PLAN OR PROGRAM NAME"
    Me.bx9d.Text = "bx9d"
    '
    'bx9c
    '
    Me.bx9c.CanGrow = False
    Me.bx9c.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9c")})
    Me.bx9c.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 405.375!)
    Me.bx9c.Name = "bx9c"
    Me.bx9c.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx9c.SizeF = New System.Drawing.SizeF(270.8333!, 15.62!)
    Me.bx9c.Tag = "RESERVED"
    Me.bx9c.Text = "bx9c"
    Me.bx9c.Visible = False
    '
    'bx9bDOB
    '
    Me.bx9bDOB.CanGrow = False
    Me.bx9bDOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9bDOB", "{0:MM  dd yyyy}")})
    Me.bx9bDOB.LocationFloat = New DevExpress.Utils.PointFloat(38.58343!, 375.9167!)
    Me.bx9bDOB.Name = "bx9bDOB"
    Me.bx9bDOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx9bDOB.SizeF = New System.Drawing.SizeF(116.625!, 15.62!)
    Me.bx9bDOB.Tag = "RESERVED"
    Me.bx9bDOB.Text = "bx9bDOB"
    Me.bx9bDOB.Visible = False
    '
    'bx9a
    '
    Me.bx9a.CanGrow = False
    Me.bx9a.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9a")})
    Me.bx9a.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 343.75!)
    Me.bx9a.Name = "bx9a"
    Me.bx9a.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx9a.SizeF = New System.Drawing.SizeF(273.9583!, 15.62!)
    Me.bx9a.Tag = "9a. OTHER INSURED'S POLICY OR GROUP NUMBER"
    '
    'txtbx9
    '
    Me.txtbx9.CanGrow = False
    Me.txtbx9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx9")})
    Me.txtbx9.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 307.4167!)
    Me.txtbx9.Name = "txtbx9"
    Me.txtbx9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.txtbx9.SizeF = New System.Drawing.SizeF(279.1667!, 15.62!)
    Me.txtbx9.Tag = "9. OTHER INSURED'S NAME"
    '
    'bx5Phone
    '
    Me.bx5Phone.CanGrow = False
    Me.bx5Phone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Phone")})
    Me.bx5Phone.LocationFloat = New DevExpress.Utils.PointFloat(173.8333!, 272.0!)
    Me.bx5Phone.Name = "bx5Phone"
    Me.bx5Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx5Phone.SizeF = New System.Drawing.SizeF(126.0417!, 15.62!)
    Me.bx5Phone.Tag = "6. PATIENT'S TELEPHONE"
    '
    'bx7Phone
    '
    Me.bx7Phone.CanGrow = False
    Me.bx7Phone.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Phone", "{0:### #######}")})
    Me.bx7Phone.LocationFloat = New DevExpress.Utils.PointFloat(670.75!, 272.0!)
    Me.bx7Phone.Name = "bx7Phone"
    Me.bx7Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx7Phone.SizeF = New System.Drawing.SizeF(136.4583!, 15.62!)
    Me.bx7Phone.Tag = "7. INSURED'S TELEPHONE"
    '
    'bx7Zip
    '
    Me.bx7Zip.CanGrow = False
    Me.bx7Zip.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Zip")})
    Me.bx7Zip.LocationFloat = New DevExpress.Utils.PointFloat(526.0417!, 272.0!)
    Me.bx7Zip.Name = "bx7Zip"
    Me.bx7Zip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx7Zip.SizeF = New System.Drawing.SizeF(117.7083!, 15.62!)
    Me.bx7Zip.Tag = "7. INSURED'S ZIP"
    '
    'bx7State
    '
    Me.bx7State.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7State")})
    Me.bx7State.LocationFloat = New DevExpress.Utils.PointFloat(763.5417!, 240.75!)
    Me.bx7State.Name = "bx7State"
    Me.bx7State.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx7State.SizeF = New System.Drawing.SizeF(51.04156!, 15.62!)
    Me.bx7State.Tag = "7. INSURED'S STATE"
    '
    'XrLabel5bx7City
    '
    Me.XrLabel5bx7City.CanGrow = False
    Me.XrLabel5bx7City.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7City")})
    Me.XrLabel5bx7City.LocationFloat = New DevExpress.Utils.PointFloat(528.125!, 240.75!)
    Me.XrLabel5bx7City.Name = "XrLabel5bx7City"
    Me.XrLabel5bx7City.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel5bx7City.SizeF = New System.Drawing.SizeF(222.9167!, 15.62!)
    Me.XrLabel5bx7City.Tag = "7. INSURED'S CITY"
    '
    'bx7Address
    '
    Me.bx7Address.CanGrow = False
    Me.bx7Address.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx7Address")})
    Me.bx7Address.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 207.2917!)
    Me.bx7Address.Name = "bx7Address"
    Me.bx7Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx7Address.SizeF = New System.Drawing.SizeF(289.5835!, 15.62!)
    Me.bx7Address.Tag = "7. INSURED'S ADDRESS"
    '
    'bx5Zip
    '
    Me.bx5Zip.CanGrow = False
    Me.bx5Zip.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Zip")})
    Me.bx5Zip.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 272.0!)
    Me.bx5Zip.Name = "bx5Zip"
    Me.bx5Zip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx5Zip.SizeF = New System.Drawing.SizeF(117.7083!, 15.62!)
    Me.bx5Zip.Tag = "5. PATIENT'S ZIP CODE"
    '
    'bx5State
    '
    Me.bx5State.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5State")})
    Me.bx5State.LocationFloat = New DevExpress.Utils.PointFloat(286.4583!, 240.75!)
    Me.bx5State.Name = "bx5State"
    Me.bx5State.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx5State.SizeF = New System.Drawing.SizeF(29.16666!, 15.62!)
    Me.bx5State.Tag = "5. PATIENT'S STATE"
    '
    'bx5City
    '
    Me.bx5City.CanGrow = False
    Me.bx5City.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5City")})
    Me.bx5City.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 240.75!)
    Me.bx5City.Name = "bx5City"
    Me.bx5City.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx5City.SizeF = New System.Drawing.SizeF(230.2083!, 15.62!)
    Me.bx5City.Tag = "5. PATIENT'S CITY"
    '
    'bx4
    '
    Me.bx4.CanGrow = False
    Me.bx4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx4")})
    Me.bx4.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 176.6667!)
    Me.bx4.Name = "bx4"
    Me.bx4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx4.SizeF = New System.Drawing.SizeF(288.5417!, 15.62!)
    Me.bx4.Tag = "4. INSURED'S NAME"
    '
    'bx1a
    '
    Me.bx1a.CanGrow = False
    Me.bx1a.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx1aSubPolicyID")})
    Me.bx1a.LocationFloat = New DevExpress.Utils.PointFloat(527.0833!, 144.7917!)
    Me.bx1a.Name = "bx1a"
    Me.bx1a.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx1a.SizeF = New System.Drawing.SizeF(210.4167!, 15.62!)
    Me.bx1a.Tag = "1a. INSURED'S I.D. NUMBER"
    '
    'bx3DOB
    '
    Me.bx3DOB.CanGrow = False
    Me.bx3DOB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx3DOB", "{0: MM dd yyyy}")})
    Me.bx3DOB.LocationFloat = New DevExpress.Utils.PointFloat(323.25!, 178.125!)
    Me.bx3DOB.Name = "bx3DOB"
    Me.bx3DOB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx3DOB.SizeF = New System.Drawing.SizeF(105.2084!, 15.62!)
    Me.bx3DOB.StylePriority.UseTextAlignment = False
    Me.bx3DOB.Tag = "3. PATIENT'S BIRTH DATE"
    '
    'bx5Address
    '
    Me.bx5Address.CanGrow = False
    Me.bx5Address.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx5Address")})
    Me.bx5Address.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 207.2917!)
    Me.bx5Address.Name = "bx5Address"
    Me.bx5Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx5Address.SizeF = New System.Drawing.SizeF(259.375!, 15.62!)
    Me.bx5Address.Tag = "5. PATIENT'S ADDRESS"
    '
    'bx2
    '
    Me.bx2.CanGrow = False
    Me.bx2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx2")})
    Me.bx2.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 176.6667!)
    Me.bx2.Name = "bx2"
    Me.bx2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.bx2.SizeF = New System.Drawing.SizeF(259.375!, 15.62!)
    Me.bx2.Tag = "2. PATIENT'S NAME"
    '
    'pbxCMSImage
    '
    Me.pbxCMSImage.Image = CType(resources.GetObject("pbxCMSImage.Image"), System.Drawing.Image)
    Me.pbxCMSImage.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 10.00001!)
    Me.pbxCMSImage.Name = "pbxCMSImage"
    Me.pbxCMSImage.SizeF = New System.Drawing.SizeF(827.2498!, 1060.584!)
    Me.pbxCMSImage.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
    Me.pbxCMSImage.Tag = "Global Alignment"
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
    'CMSForm0212
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
    Me.DataSource = Me.BindingSource1
    Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.HideIfClntNotF, Me.HideIfClntNotM, Me.HideIfNotMEDICARE, Me.HideIfNotMEDICAID, Me.HideIfNotCHAMPUS, Me.HideIfNotCHAMPVA, Me.HideIfNotGROUPHLTH, Me.HideIfNotFECA, Me.HideIfNotOTHER, Me.HideIfLabNotYES, Me.HideIfLabNotNO, Me.HideIfNotSELF, Me.HideIfNotSPOUSE, Me.HideIfNotRELOTHER, Me.HideIfNotCHILD, Me.HideIfNotSINGLE, Me.HideIfNotMARRIED, Me.HideIfNotMarOTHER, Me.HideIfNotEMPLOYED, Me.HideIfNotFULLTIME, Me.HideIfNotPARTTIME, Me.HideIfNotEmpY, Me.HideIfNotEmpN, Me.HideIfNotAutoY, Me.HideIfNotAutoN, Me.HideIfNotOthY, Me.HideIfNotOthN, Me.HideIfOthInsrNotY, Me.HdieIfOthInsrNotN, Me.HideIfOthPolSexNotM, Me.HideIfOthPolSexNotF, Me.HideIfPolSexNotM, Me.HideIfPolSexNotF, Me.HideIfAcceptNotY, Me.HideIfAcceptNotN, Me.HideIfNotSSN, Me.HideIfNotEIN})
    Me.Margins = New System.Drawing.Printing.Margins(0, 8, 0, 0)
    Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.IsPrinting})
    Me.ShowPrintMarginsWarning = False
    Me.Version = "11.1"
    Me.Watermark.Image = CType(resources.GetObject("CMSForm0212.Watermark.Image"), System.Drawing.Image)
    Me.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Stretch
    CType(Me.TestSubReport02122, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.bxPayerInfo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

End Class
