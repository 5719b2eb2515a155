<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileClaims
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents Group1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents Group2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents tbpgDates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcDate As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents dtFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtToDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lcgrpDate As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lcgDate As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmToDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tbpgPriInsr As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcPriInsr As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents rbPrimaryIns As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkPriInsurance As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnPrimaryInsSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrimaryInsClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgrpPriInsr As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmPriRadio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgrpPriInsrList As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmPriInsrChckbx As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmPriInsrSelBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmPriInsrClrBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tbpgSecInsr As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcSecInsr As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents rbSecondary As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkSecInsurance As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnSecondarySelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSecondaryClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgrpSecInsr As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmSecInsrRadio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgrpSecInsrList As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmSecInsrChckbx As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmSecInsrSelBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmSecInsrClrBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tbpgClients As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcClnts As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents rbPatients As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkClients As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnPatientSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPatientClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgrpClnts As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmClntRadio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgrpClntList As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmClntChckbx As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmClntSelBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmClntClrBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tbpgProviders As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcProv As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents rbProviders As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkProviders As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents cmdProvidersSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdProvidersClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgrpProv As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmProvRadio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgrpProvList As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmProvChckbx As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmProvSelBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmProvClrBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tabAdvanced As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lcAdvanc As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chckIncludPolActiveFile As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chckInclUnpaidOverdue As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chckIncludPolDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lcgrpAdvanc As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tabSearch As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CheckedListBoxControl1 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CheckedListBoxControl2 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RadioGroup3 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CheckedListBoxControl3 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RadioGroup4 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CheckedListBoxControl4 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer

End Class
