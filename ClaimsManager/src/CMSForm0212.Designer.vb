<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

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

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents HideIfClntNotF As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfClntNotM As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx3DOB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx5Address As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx1a As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx5City As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx5State As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx5Phone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx7Phone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx7Zip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx7State As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5bx7City As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx7Address As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx5Zip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtbx9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx9a As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx9bDOB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx10d As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx11c As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx11b As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx11aDOB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx9d As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx9c As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx12PatSignDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx12PatSign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx13ProvSign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxPayerInfo As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents HideIfNotMEDICARE As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotOTHER As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotFECA As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotGROUPHLTH As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotCHAMPVA As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotCHAMPUS As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotMEDICAID As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeOther As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeFECA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeGroupHealthPlan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeChampVA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeTricare As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeMedicaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bxInsTypeMedicare As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx20LabCharges As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx20N As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfLabNotYES As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx20Y As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfLabNotNO As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx17b As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx17aID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx17aIDType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx18ToDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx18FromDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx16FromDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx16ToDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx6OTHER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotRELOTHER As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx6CHILD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotCHILD As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx6SPOUSE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotSPOUSE As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx6SELF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotSELF As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx21Diag4L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag3L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag2L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag1L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx22RefNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx22Code As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8EmpPART As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8EmpFULL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8EmpEMPL As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8MarOTHER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8MarMARRIED As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotPARTTIME As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotFULLTIME As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotEMPLOYED As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotMarOTHER As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotMARRIED As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotSINGLE As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx11dN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HdieIfOthInsrNotN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx11dY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfOthInsrNotY As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10bState As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx10cN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotOthN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10cY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotOthY As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10bN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotAutoN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10bY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotAutoY As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10aN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotEmpN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx10aY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotEmpY As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx11aSexF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfPolSexNotF As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx11aSexM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfPolSexNotM As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx9bSexF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfOthPolSexNotF As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx9bSexM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfOthPolSexNotM As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx33Addr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx33Name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx33CSZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx32CSZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx32Addr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx32Name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx27N As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx27Y As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx33BillPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx25EIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx25SSN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HideIfNotSSN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfAcceptNotN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfAcceptNotY As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HideIfNotEIN As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents bx28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents IsPrinting As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents bx30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx31ProvSignDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx31ProvSig As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx33bBillID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx33aBillNPI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx32bFacID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx32aFacNPI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents PaperClaimBillingTableAdapter As ClaimsManager.Tutor5010DatasetTableAdapters.PaperClaimBillingTableAdapter
    Friend WithEvents bx21Diag6L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag5L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag7L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag8L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag10L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag9L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag11L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21Diag12L As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx8MarSINGLE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx21ICDInd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pbxCMSImage As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents bx14Qualifier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx15Qualifier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx17Qualifier As DevExpress.XtraReports.UI.XRLabel

    Public Shared Event ReportFieldClicked As ReportFieldClickedEventHandler
    Friend mySettings As ClaimsManager.Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
End Class
