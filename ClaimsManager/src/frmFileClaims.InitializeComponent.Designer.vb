Partial Class frmFileClaims
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.Group1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup
        Me.CheckedListBoxControl1 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup
        Me.CheckedListBoxControl2 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup
        Me.CheckedListBoxControl3 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl
        Me.RadioGroup4 = New DevExpress.XtraEditors.RadioGroup
        Me.CheckedListBoxControl4 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem
        Me.Group2 = New DevExpress.XtraNavBar.NavBarGroup
        Me.tbpgDates = New DevExpress.XtraTab.XtraTabPage
        Me.lcDate = New DevExpress.XtraLayout.LayoutControl
        Me.dtFromDate = New DevExpress.XtraEditors.DateEdit
        Me.dtToDate = New DevExpress.XtraEditors.DateEdit
        Me.lcgrpDate = New DevExpress.XtraLayout.LayoutControlGroup
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lcgDate = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmFromDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmToDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.tbpgPriInsr = New DevExpress.XtraTab.XtraTabPage
        Me.lcPriInsr = New DevExpress.XtraLayout.LayoutControl
        Me.rbPrimaryIns = New DevExpress.XtraEditors.RadioGroup
        Me.chkPriInsurance = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.btnPrimaryInsSelect = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrimaryInsClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpPriInsr = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmPriRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpPriInsrList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmPriInsrChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmPriInsrSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmPriInsrClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.tbpgSecInsr = New DevExpress.XtraTab.XtraTabPage
        Me.lcSecInsr = New DevExpress.XtraLayout.LayoutControl
        Me.rbSecondary = New DevExpress.XtraEditors.RadioGroup
        Me.chkSecInsurance = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.btnSecondarySelect = New DevExpress.XtraEditors.SimpleButton
        Me.btnSecondaryClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpSecInsr = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmSecInsrRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpSecInsrList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmSecInsrChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmSecInsrSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmSecInsrClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.tbpgClients = New DevExpress.XtraTab.XtraTabPage
        Me.lcClnts = New DevExpress.XtraLayout.LayoutControl
        Me.rbPatients = New DevExpress.XtraEditors.RadioGroup
        Me.chkClients = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.btnPatientSelect = New DevExpress.XtraEditors.SimpleButton
        Me.btnPatientClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpClnts = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmClntRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpClntList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmClntChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmClntSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmClntClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.tbpgProviders = New DevExpress.XtraTab.XtraTabPage
        Me.lcProv = New DevExpress.XtraLayout.LayoutControl
        Me.rbProviders = New DevExpress.XtraEditors.RadioGroup
        Me.chkProviders = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.cmdProvidersSelect = New DevExpress.XtraEditors.SimpleButton
        Me.cmdProvidersClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpProv = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmProvRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpProvList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmProvChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmProvSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmProvClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabAdvanced = New DevExpress.XtraTab.XtraTabPage
        Me.lcAdvanc = New DevExpress.XtraLayout.LayoutControl
        Me.chckIncludPolActiveFile = New DevExpress.XtraEditors.CheckEdit
        Me.chckInclUnpaidOverdue = New DevExpress.XtraEditors.CheckEdit
        Me.chckIncludPolDate = New DevExpress.XtraEditors.CheckEdit
        Me.lcgrpAdvanc = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabSearch = New DevExpress.XtraTab.XtraTabControl
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl1.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBoxControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBoxControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedListBoxControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl6.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgDates.SuspendLayout()
        CType(Me.lcDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcDate.SuspendLayout()
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgPriInsr.SuspendLayout()
        CType(Me.lcPriInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcPriInsr.SuspendLayout()
        CType(Me.rbPrimaryIns.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPriInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpPriInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpPriInsrList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgSecInsr.SuspendLayout()
        CType(Me.lcSecInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcSecInsr.SuspendLayout()
        CType(Me.rbSecondary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSecInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpSecInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmSecInsrRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpSecInsrList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmSecInsrChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmSecInsrSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmSecInsrClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgClients.SuspendLayout()
        CType(Me.lcClnts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcClnts.SuspendLayout()
        CType(Me.rbPatients.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpClnts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpClntList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgProviders.SuspendLayout()
        CType(Me.lcProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcProv.SuspendLayout()
        CType(Me.rbProviders.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProviders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpProvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAdvanced.SuspendLayout()
        CType(Me.lcAdvanc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcAdvanc.SuspendLayout()
        CType(Me.chckIncludPolActiveFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckInclUnpaidOverdue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckIncludPolDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpAdvanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.Group1
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.Group1, Me.Group2})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 140
        Me.NavBarControl1.Size = New System.Drawing.Size(968, 415)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.ExplorerBarViewInfoRegistrator
        '
        'Group1
        '
        Me.Group1.Caption = "NavBarGroup1"
        Me.Group1.ControlContainer = Me.NavBarGroupControlContainer2
        Me.Group1.Expanded = True
        Me.Group1.GroupClientHeight = 40
        Me.Group1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.Group1.Name = "Group1"
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(946, 39)
        Me.NavBarGroupControlContainer2.TabIndex = 1
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.XtraTabControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(946, 311)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(1, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(945, 294)
        Me.XtraTabControl1.TabIndex = 6
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(940, 269)
        Me.XtraTabPage1.Text = "Date"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.DateEdit1)
        Me.LayoutControl1.Controls.Add(Me.DateEdit2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1865, 122, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(940, 269)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(59, 47)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.DateEdit1.Size = New System.Drawing.Size(161, 20)
        Me.DateEdit1.StyleController = Me.LayoutControl1
        Me.DateEdit1.TabIndex = 4
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(262, 47)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.DateEdit2.Size = New System.Drawing.Size(159, 20)
        Me.DateEdit2.StyleController = Me.LayoutControl1
        Me.DateEdit2.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "lcgrpDate"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "lcgrpDate"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(940, 269)
        Me.LayoutControlGroup1.Text = "lcgrpDate"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 75)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(920, 174)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Which dates of service would you like to include?"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "lcgDate"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(920, 75)
        Me.LayoutControlGroup2.Text = "Which dates of service would you like to include?"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.DateEdit1
        Me.LayoutControlItem4.CustomizationFormText = "From:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(203, 31)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(203, 31)
        Me.LayoutControlItem4.Name = "lcItmFromDate"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(203, 31)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "From:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(28, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.DateEdit2
        Me.LayoutControlItem5.CustomizationFormText = "To:"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(203, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(201, 31)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(201, 31)
        Me.LayoutControlItem5.Name = "lcItmToDate"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(201, 31)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "To:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(28, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(404, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(492, 31)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(939, 268)
        Me.XtraTabPage2.Text = "Primary Insr"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.RadioGroup1)
        Me.LayoutControl2.Controls.Add(Me.CheckedListBoxControl1)
        Me.LayoutControl2.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl2.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(128, 202, 250, 350)
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Location = New System.Drawing.Point(12, 28)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Insurance Companies Only")})
        Me.RadioGroup1.Size = New System.Drawing.Size(915, 58)
        Me.RadioGroup1.StyleController = Me.LayoutControl2
        Me.RadioGroup1.TabIndex = 4
        '
        'CheckedListBoxControl1
        '
        Me.CheckedListBoxControl1.CheckOnClick = True
        Me.CheckedListBoxControl1.DisplayMember = "InsrName"
        Me.CheckedListBoxControl1.Location = New System.Drawing.Point(24, 122)
        Me.CheckedListBoxControl1.Name = "CheckedListBoxControl1"
        Me.CheckedListBoxControl1.Size = New System.Drawing.Size(697, 122)
        Me.CheckedListBoxControl1.StyleController = Me.LayoutControl2
        Me.CheckedListBoxControl1.TabIndex = 4
        Me.CheckedListBoxControl1.ValueMember = "InsrId"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(728, 125)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(184, 23)
        Me.SimpleButton1.StyleController = Me.LayoutControl2
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Select All"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(728, 158)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl2
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Clear All"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "lcgrpPriInsr"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlGroup4})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "lcgrpPriInsr"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControlGroup3.Text = "lcgrpPriInsr"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.RadioGroup1
        Me.LayoutControlItem6.CustomizationFormText = "Which primary insurance companies would you like to include?"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 78)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(100, 78)
        Me.LayoutControlItem6.Name = "lcItmPriRadio"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(919, 78)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "Which primary insurance companies would you like to include?"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(294, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Insurance List"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlGroup4.Name = "lcgrpPriInsrList"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(919, 170)
        Me.LayoutControlGroup4.Text = "Insurance List"
        Me.LayoutControlGroup4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CheckedListBoxControl1
        Me.LayoutControlItem7.CustomizationFormText = "lcItmPriInsrChckbx"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(54, 20)
        Me.LayoutControlItem7.Name = "lcItmPriInsrChckbx"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(701, 126)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "lcItmPriInsrChckbx"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.SimpleButton1
        Me.LayoutControlItem8.CustomizationFormText = "lcItmPriInsrSelBtn"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(701, 0)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(64, 32)
        Me.LayoutControlItem8.Name = "lcItmPriInsrSelBtn"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(194, 33)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "lcItmPriInsrSelBtn"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.SimpleButton2
        Me.LayoutControlItem9.CustomizationFormText = "lcItmPriInsrClrBtn"
        Me.LayoutControlItem9.FillControlToClientArea = False
        Me.LayoutControlItem9.Location = New System.Drawing.Point(701, 33)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(60, 32)
        Me.LayoutControlItem9.Name = "lcItmPriInsrClrBtn"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(194, 93)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "lcItmPriInsrClrBtn"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(939, 268)
        Me.XtraTabPage3.Text = "Secondary Insr"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.RadioGroup2)
        Me.LayoutControl3.Controls.Add(Me.CheckedListBoxControl2)
        Me.LayoutControl3.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl3.Controls.Add(Me.SimpleButton4)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2349, 245, 250, 350)
        Me.LayoutControl3.Root = Me.LayoutControlGroup5
        Me.LayoutControl3.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl1"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Location = New System.Drawing.Point(12, 28)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Insurance Companies Only")})
        Me.RadioGroup2.Size = New System.Drawing.Size(915, 58)
        Me.RadioGroup2.StyleController = Me.LayoutControl3
        Me.RadioGroup2.TabIndex = 4
        '
        'CheckedListBoxControl2
        '
        Me.CheckedListBoxControl2.CheckOnClick = True
        Me.CheckedListBoxControl2.DisplayMember = "InsrName"
        Me.CheckedListBoxControl2.Location = New System.Drawing.Point(24, 122)
        Me.CheckedListBoxControl2.Name = "CheckedListBoxControl2"
        Me.CheckedListBoxControl2.Size = New System.Drawing.Size(697, 122)
        Me.CheckedListBoxControl2.StyleController = Me.LayoutControl3
        Me.CheckedListBoxControl2.TabIndex = 4
        Me.CheckedListBoxControl2.ValueMember = "InsrId"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(728, 125)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(184, 23)
        Me.SimpleButton3.StyleController = Me.LayoutControl3
        Me.SimpleButton3.TabIndex = 5
        Me.SimpleButton3.Text = "Select All"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(728, 158)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton4.StyleController = Me.LayoutControl3
        Me.SimpleButton4.TabIndex = 6
        Me.SimpleButton4.Text = "Clear All"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "lcgrpSecInsr"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlGroup6})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "lcgrpSecInsr"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControlGroup5.Text = "lcgrpSecInsr"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.RadioGroup2
        Me.LayoutControlItem10.CustomizationFormText = "Which secndary insurance companies would you like to include?"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(0, 78)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(306, 78)
        Me.LayoutControlItem10.Name = "lcItmSecInsrRadio"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(919, 78)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "Which secndary insurance companies would you like to include?"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(302, 13)
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "Insurance List"
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlGroup6.Name = "lcgrpSecInsrList"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(919, 170)
        Me.LayoutControlGroup6.Text = "Insurance List"
        Me.LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CheckedListBoxControl2
        Me.LayoutControlItem11.CustomizationFormText = "lcItmSecInsrChckbx"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(54, 20)
        Me.LayoutControlItem11.Name = "lcItmSecInsrChckbx"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(701, 126)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "lcItmSecInsrChckbx"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.SimpleButton3
        Me.LayoutControlItem12.CustomizationFormText = "lcItmSecInsrSelBtn"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(701, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(64, 32)
        Me.LayoutControlItem12.Name = "lcItmSecInsrSelBtn"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(194, 33)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "lcItmSecInsrSelBtn"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AllowHide = False
        Me.LayoutControlItem13.Control = Me.SimpleButton4
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem13.FillControlToClientArea = False
        Me.LayoutControlItem13.Location = New System.Drawing.Point(701, 33)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(60, 32)
        Me.LayoutControlItem13.Name = "lcItmSecInsrClrBtn"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(194, 93)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = "lcItmSecInsrClrBtn"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(939, 268)
        Me.XtraTabPage4.Text = "Clients"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.RadioGroup3)
        Me.LayoutControl4.Controls.Add(Me.CheckedListBoxControl3)
        Me.LayoutControl4.Controls.Add(Me.SimpleButton5)
        Me.LayoutControl4.Controls.Add(Me.SimpleButton6)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2288, 191, 250, 350)
        Me.LayoutControl4.Root = Me.LayoutControlGroup7
        Me.LayoutControl4.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl2"
        '
        'RadioGroup3
        '
        Me.RadioGroup3.Location = New System.Drawing.Point(12, 28)
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Clients"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Clients Only")})
        Me.RadioGroup3.Size = New System.Drawing.Size(915, 58)
        Me.RadioGroup3.StyleController = Me.LayoutControl4
        Me.RadioGroup3.TabIndex = 4
        '
        'CheckedListBoxControl3
        '
        Me.CheckedListBoxControl3.CheckOnClick = True
        Me.CheckedListBoxControl3.DisplayMember = "ClientName"
        Me.CheckedListBoxControl3.Location = New System.Drawing.Point(24, 122)
        Me.CheckedListBoxControl3.Name = "CheckedListBoxControl3"
        Me.CheckedListBoxControl3.Size = New System.Drawing.Size(697, 122)
        Me.CheckedListBoxControl3.StyleController = Me.LayoutControl4
        Me.CheckedListBoxControl3.TabIndex = 4
        Me.CheckedListBoxControl3.ValueMember = "ClntId"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(728, 125)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton5.StyleController = Me.LayoutControl4
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Select All"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(728, 158)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton6.StyleController = Me.LayoutControl4
        Me.SimpleButton6.TabIndex = 4
        Me.SimpleButton6.Text = "Clear All"
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "lcgrpClnts"
        Me.LayoutControlGroup7.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup7.GroupBordersVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlGroup8})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "lcgrpClnts"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControlGroup7.Text = "lcgrpClnts"
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.RadioGroup3
        Me.LayoutControlItem14.CustomizationFormText = "Which clients would you like to include?"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(0, 78)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(190, 78)
        Me.LayoutControlItem14.Name = "lcItmClntRadio"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(919, 78)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "Which clients would you like to include?"
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(186, 13)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "Clients List"
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlGroup8.Name = "lcgrpClntList"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(919, 170)
        Me.LayoutControlGroup8.Text = "Clients List"
        Me.LayoutControlGroup8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.CheckedListBoxControl3
        Me.LayoutControlItem15.CustomizationFormText = "lcItmClntChckbx"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(54, 20)
        Me.LayoutControlItem15.Name = "lcItmClntChckbx"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(701, 126)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "lcItmClntChckbx"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.SimpleButton5
        Me.LayoutControlItem16.CustomizationFormText = "lcItmClntSelBtn"
        Me.LayoutControlItem16.FillControlToClientArea = False
        Me.LayoutControlItem16.Location = New System.Drawing.Point(701, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(64, 32)
        Me.LayoutControlItem16.Name = "lcItmClntSelBtn"
        Me.LayoutControlItem16.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(194, 33)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.Text = "lcItmClntSelBtn"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.SimpleButton6
        Me.LayoutControlItem17.CustomizationFormText = "lcItmClntClrBtn"
        Me.LayoutControlItem17.FillControlToClientArea = False
        Me.LayoutControlItem17.Location = New System.Drawing.Point(701, 33)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(60, 32)
        Me.LayoutControlItem17.Name = "lcItmClntClrBtn"
        Me.LayoutControlItem17.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(194, 93)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.Text = "lcItmClntClrBtn"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.LayoutControl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(939, 268)
        Me.XtraTabPage5.Text = "Rendering Providers"
        '
        'LayoutControl5
        '
        Me.LayoutControl5.Controls.Add(Me.RadioGroup4)
        Me.LayoutControl5.Controls.Add(Me.CheckedListBoxControl4)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton7)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton8)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2284, 176, 250, 350)
        Me.LayoutControl5.Root = Me.LayoutControlGroup9
        Me.LayoutControl5.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControl5.TabIndex = 0
        Me.LayoutControl5.Text = "LayoutControl3"
        '
        'RadioGroup4
        '
        Me.RadioGroup4.Location = New System.Drawing.Point(12, 28)
        Me.RadioGroup4.Name = "RadioGroup4"
        Me.RadioGroup4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Providers"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Providers Only")})
        Me.RadioGroup4.Size = New System.Drawing.Size(915, 58)
        Me.RadioGroup4.StyleController = Me.LayoutControl5
        Me.RadioGroup4.TabIndex = 4
        '
        'CheckedListBoxControl4
        '
        Me.CheckedListBoxControl4.CheckOnClick = True
        Me.CheckedListBoxControl4.DisplayMember = "ProviderName"
        Me.CheckedListBoxControl4.Location = New System.Drawing.Point(24, 122)
        Me.CheckedListBoxControl4.Name = "CheckedListBoxControl4"
        Me.CheckedListBoxControl4.Size = New System.Drawing.Size(697, 122)
        Me.CheckedListBoxControl4.StyleController = Me.LayoutControl5
        Me.CheckedListBoxControl4.TabIndex = 4
        Me.CheckedListBoxControl4.ValueMember = "ProvId"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(728, 125)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton7.StyleController = Me.LayoutControl5
        Me.SimpleButton7.TabIndex = 7
        Me.SimpleButton7.Text = "Select All"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Location = New System.Drawing.Point(728, 158)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(184, 22)
        Me.SimpleButton8.StyleController = Me.LayoutControl5
        Me.SimpleButton8.TabIndex = 6
        Me.SimpleButton8.Text = "Clear All"
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.CustomizationFormText = "lcgrpProv"
        Me.LayoutControlGroup9.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18, Me.LayoutControlGroup10})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "lcgrpProv"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControlGroup9.Text = "lcgrpProv"
        Me.LayoutControlGroup9.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.RadioGroup4
        Me.LayoutControlItem18.CustomizationFormText = "Which providers would you like to include?"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(0, 78)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(205, 78)
        Me.LayoutControlItem18.Name = "lcItmProvRadio"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(919, 78)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.Text = "Which rendering providers would you like to include?"
        Me.LayoutControlItem18.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(250, 13)
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.CustomizationFormText = "Providers List"
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlGroup10.Name = "lcgrpProvList"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(919, 170)
        Me.LayoutControlGroup10.Text = "Providers List"
        Me.LayoutControlGroup10.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.CheckedListBoxControl4
        Me.LayoutControlItem19.CustomizationFormText = "lcItmProvChckbx"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(54, 20)
        Me.LayoutControlItem19.Name = "lcItmProvChckbx"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(701, 126)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.Text = "lcItmProvChckbx"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.SimpleButton7
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem20.FillControlToClientArea = False
        Me.LayoutControlItem20.Location = New System.Drawing.Point(701, 0)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(64, 32)
        Me.LayoutControlItem20.Name = "lcItmProvSelBtn"
        Me.LayoutControlItem20.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(194, 33)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.Text = "lcItmProvSelBtn"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.SimpleButton8
        Me.LayoutControlItem21.CustomizationFormText = "lcItmProvClrBtn"
        Me.LayoutControlItem21.FillControlToClientArea = False
        Me.LayoutControlItem21.Location = New System.Drawing.Point(701, 33)
        Me.LayoutControlItem21.MinSize = New System.Drawing.Size(60, 32)
        Me.LayoutControlItem21.Name = "lcItmProvClrBtn"
        Me.LayoutControlItem21.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(194, 93)
        Me.LayoutControlItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem21.Text = "lcItmProvClrBtn"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.LayoutControl6)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(939, 268)
        Me.XtraTabPage6.Text = "Advanced"
        '
        'LayoutControl6
        '
        Me.LayoutControl6.Controls.Add(Me.CheckEdit1)
        Me.LayoutControl6.Controls.Add(Me.CheckEdit2)
        Me.LayoutControl6.Controls.Add(Me.CheckEdit3)
        Me.LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl6.Name = "LayoutControl6"
        Me.LayoutControl6.Root = Me.LayoutControlGroup11
        Me.LayoutControl6.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControl6.TabIndex = 0
        Me.LayoutControl6.Text = "LayoutControl1"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(12, 58)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Show only clients whose policies allow claims to be filed"
        Me.CheckEdit1.Size = New System.Drawing.Size(915, 19)
        Me.CheckEdit1.StyleController = Me.LayoutControl6
        Me.CheckEdit1.TabIndex = 6
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(12, 35)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Show only unpaid and overdue charges"
        Me.CheckEdit2.Size = New System.Drawing.Size(915, 19)
        Me.CheckEdit2.StyleController = Me.LayoutControl6
        Me.CheckEdit2.TabIndex = 5
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(12, 12)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "Show only those charges where service date falls within policy date range"
        Me.CheckEdit3.Size = New System.Drawing.Size(915, 19)
        Me.CheckEdit3.StyleController = Me.LayoutControl6
        Me.CheckEdit3.TabIndex = 4
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.CustomizationFormText = "lcgrpAdvanc"
        Me.LayoutControlGroup11.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup11.GroupBordersVisible = False
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup11.Name = "lcgrpAdvanc"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(939, 268)
        Me.LayoutControlGroup11.Text = "lcgrpAdvanc"
        Me.LayoutControlGroup11.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.CheckEdit3
        Me.LayoutControlItem22.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem1"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(919, 23)
        Me.LayoutControlItem22.Text = "LayoutControlItem1"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextToControlDistance = 0
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.CheckEdit2
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem23.Name = "LayoutControlItem2"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(919, 23)
        Me.LayoutControlItem23.Text = "LayoutControlItem2"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextToControlDistance = 0
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.CheckEdit1
        Me.LayoutControlItem24.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem24.Name = "LayoutControlItem3"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(919, 202)
        Me.LayoutControlItem24.Text = "LayoutControlItem3"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextToControlDistance = 0
        Me.LayoutControlItem24.TextVisible = False
        '
        'Group2
        '
        Me.Group2.Caption = "NavBarGroup1"
        Me.Group2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.Group2.GroupClientHeight = 312
        Me.Group2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.Group2.Name = "Group2"
        '
        'tbpgDates
        '
        Me.tbpgDates.Controls.Add(Me.lcDate)
        Me.tbpgDates.Name = "tbpgDates"
        Me.tbpgDates.Size = New System.Drawing.Size(655, 281)
        Me.tbpgDates.Text = "Date"
        '
        'lcDate
        '
        Me.lcDate.Controls.Add(Me.dtFromDate)
        Me.lcDate.Controls.Add(Me.dtToDate)
        Me.lcDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcDate.Location = New System.Drawing.Point(0, 0)
        Me.lcDate.Name = "lcDate"
        Me.lcDate.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1865, 122, 250, 350)
        Me.lcDate.Root = Me.lcgrpDate
        Me.lcDate.Size = New System.Drawing.Size(655, 281)
        Me.lcDate.TabIndex = 0
        Me.lcDate.Text = "LayoutControl1"
        '
        'dtFromDate
        '
        Me.dtFromDate.EditValue = Nothing
        Me.dtFromDate.Location = New System.Drawing.Point(59, 47)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFromDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFromDate.Size = New System.Drawing.Size(161, 20)
        Me.dtFromDate.StyleController = Me.lcDate
        Me.dtFromDate.TabIndex = 4
        '
        'dtToDate
        '
        Me.dtToDate.EditValue = Nothing
        Me.dtToDate.Location = New System.Drawing.Point(262, 47)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtToDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtToDate.Size = New System.Drawing.Size(159, 20)
        Me.dtToDate.StyleController = Me.lcDate
        Me.dtToDate.TabIndex = 5
        '
        'lcgrpDate
        '
        Me.lcgrpDate.CustomizationFormText = "lcgrpDate"
        Me.lcgrpDate.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpDate.GroupBordersVisible = False
        Me.lcgrpDate.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.lcgDate})
        Me.lcgrpDate.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpDate.Name = "lcgrpDate"
        Me.lcgrpDate.Size = New System.Drawing.Size(655, 281)
        Me.lcgrpDate.Text = "lcgrpDate"
        Me.lcgrpDate.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 75)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(635, 186)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgDate
        '
        Me.lcgDate.CustomizationFormText = "Which dates of service would you like to include?"
        Me.lcgDate.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmFromDate, Me.lcItmToDate, Me.EmptySpaceItem3})
        Me.lcgDate.Location = New System.Drawing.Point(0, 0)
        Me.lcgDate.Name = "lcgDate"
        Me.lcgDate.Size = New System.Drawing.Size(635, 75)
        Me.lcgDate.Text = "Which dates of service would you like to include?"
        '
        'lcItmFromDate
        '
        Me.lcItmFromDate.Control = Me.dtFromDate
        Me.lcItmFromDate.CustomizationFormText = "From:"
        Me.lcItmFromDate.Location = New System.Drawing.Point(0, 0)
        Me.lcItmFromDate.MaxSize = New System.Drawing.Size(203, 31)
        Me.lcItmFromDate.MinSize = New System.Drawing.Size(203, 31)
        Me.lcItmFromDate.Name = "lcItmFromDate"
        Me.lcItmFromDate.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmFromDate.Size = New System.Drawing.Size(203, 31)
        Me.lcItmFromDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmFromDate.Text = "From:"
        Me.lcItmFromDate.TextSize = New System.Drawing.Size(28, 13)
        '
        'lcItmToDate
        '
        Me.lcItmToDate.Control = Me.dtToDate
        Me.lcItmToDate.CustomizationFormText = "To:"
        Me.lcItmToDate.Location = New System.Drawing.Point(203, 0)
        Me.lcItmToDate.MaxSize = New System.Drawing.Size(201, 31)
        Me.lcItmToDate.MinSize = New System.Drawing.Size(201, 31)
        Me.lcItmToDate.Name = "lcItmToDate"
        Me.lcItmToDate.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmToDate.Size = New System.Drawing.Size(201, 31)
        Me.lcItmToDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmToDate.Text = "To:"
        Me.lcItmToDate.TextSize = New System.Drawing.Size(28, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(404, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(207, 31)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'tbpgPriInsr
        '
        Me.tbpgPriInsr.Controls.Add(Me.lcPriInsr)
        Me.tbpgPriInsr.Name = "tbpgPriInsr"
        Me.tbpgPriInsr.Size = New System.Drawing.Size(655, 281)
        Me.tbpgPriInsr.Text = "Primary Insr"
        '
        'lcPriInsr
        '
        Me.lcPriInsr.Controls.Add(Me.rbPrimaryIns)
        Me.lcPriInsr.Controls.Add(Me.chkPriInsurance)
        Me.lcPriInsr.Controls.Add(Me.btnPrimaryInsSelect)
        Me.lcPriInsr.Controls.Add(Me.btnPrimaryInsClear)
        Me.lcPriInsr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcPriInsr.Location = New System.Drawing.Point(0, 0)
        Me.lcPriInsr.Name = "lcPriInsr"
        Me.lcPriInsr.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(128, 202, 250, 350)
        Me.lcPriInsr.Root = Me.lcgrpPriInsr
        Me.lcPriInsr.Size = New System.Drawing.Size(655, 281)
        Me.lcPriInsr.TabIndex = 0
        Me.lcPriInsr.Text = "LayoutControl2"
        '
        'rbPrimaryIns
        '
        Me.rbPrimaryIns.Location = New System.Drawing.Point(12, 28)
        Me.rbPrimaryIns.Name = "rbPrimaryIns"
        Me.rbPrimaryIns.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Insurance Companies Only")})
        Me.rbPrimaryIns.Size = New System.Drawing.Size(631, 58)
        Me.rbPrimaryIns.StyleController = Me.lcPriInsr
        Me.rbPrimaryIns.TabIndex = 4
        '
        'chkPriInsurance
        '
        Me.chkPriInsurance.CheckOnClick = True
        Me.chkPriInsurance.DisplayMember = "InsrName"
        Me.chkPriInsurance.Location = New System.Drawing.Point(24, 122)
        Me.chkPriInsurance.Name = "chkPriInsurance"
        Me.chkPriInsurance.Size = New System.Drawing.Size(475, 135)
        Me.chkPriInsurance.StyleController = Me.lcPriInsr
        Me.chkPriInsurance.TabIndex = 4
        Me.chkPriInsurance.ValueMember = "InsrId"
        '
        'btnPrimaryInsSelect
        '
        Me.btnPrimaryInsSelect.Location = New System.Drawing.Point(506, 125)
        Me.btnPrimaryInsSelect.Name = "btnPrimaryInsSelect"
        Me.btnPrimaryInsSelect.Size = New System.Drawing.Size(122, 26)
        Me.btnPrimaryInsSelect.StyleController = Me.lcPriInsr
        Me.btnPrimaryInsSelect.TabIndex = 5
        Me.btnPrimaryInsSelect.Text = "Select All"
        '
        'btnPrimaryInsClear
        '
        Me.btnPrimaryInsClear.Location = New System.Drawing.Point(506, 161)
        Me.btnPrimaryInsClear.Name = "btnPrimaryInsClear"
        Me.btnPrimaryInsClear.Size = New System.Drawing.Size(122, 22)
        Me.btnPrimaryInsClear.StyleController = Me.lcPriInsr
        Me.btnPrimaryInsClear.TabIndex = 6
        Me.btnPrimaryInsClear.Text = "Clear All"
        '
        'lcgrpPriInsr
        '
        Me.lcgrpPriInsr.CustomizationFormText = "lcgrpPriInsr"
        Me.lcgrpPriInsr.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpPriInsr.GroupBordersVisible = False
        Me.lcgrpPriInsr.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmPriRadio, Me.lcgrpPriInsrList})
        Me.lcgrpPriInsr.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpPriInsr.Name = "lcgrpPriInsr"
        Me.lcgrpPriInsr.Size = New System.Drawing.Size(655, 281)
        Me.lcgrpPriInsr.Text = "lcgrpPriInsr"
        '
        'lcItmPriRadio
        '
        Me.lcItmPriRadio.Control = Me.rbPrimaryIns
        Me.lcItmPriRadio.CustomizationFormText = "Which primary insurance companies would you like to include?"
        Me.lcItmPriRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcItmPriRadio.MaxSize = New System.Drawing.Size(0, 78)
        Me.lcItmPriRadio.MinSize = New System.Drawing.Size(100, 78)
        Me.lcItmPriRadio.Name = "lcItmPriRadio"
        Me.lcItmPriRadio.Size = New System.Drawing.Size(635, 78)
        Me.lcItmPriRadio.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmPriRadio.Text = "Which primary insurance companies would you like to include?"
        Me.lcItmPriRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmPriRadio.TextSize = New System.Drawing.Size(294, 13)
        '
        'lcgrpPriInsrList
        '
        Me.lcgrpPriInsrList.CustomizationFormText = "Insurance List"
        Me.lcgrpPriInsrList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmPriInsrChckbx, Me.lcItmPriInsrSelBtn, Me.lcItmPriInsrClrBtn})
        Me.lcgrpPriInsrList.Location = New System.Drawing.Point(0, 78)
        Me.lcgrpPriInsrList.Name = "lcgrpPriInsrList"
        Me.lcgrpPriInsrList.Size = New System.Drawing.Size(635, 183)
        Me.lcgrpPriInsrList.Text = "Insurance List"
        Me.lcgrpPriInsrList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcItmPriInsrChckbx
        '
        Me.lcItmPriInsrChckbx.Control = Me.chkPriInsurance
        Me.lcItmPriInsrChckbx.CustomizationFormText = "lcItmPriInsrChckbx"
        Me.lcItmPriInsrChckbx.Location = New System.Drawing.Point(0, 0)
        Me.lcItmPriInsrChckbx.MinSize = New System.Drawing.Size(54, 20)
        Me.lcItmPriInsrChckbx.Name = "lcItmPriInsrChckbx"
        Me.lcItmPriInsrChckbx.Size = New System.Drawing.Size(479, 139)
        Me.lcItmPriInsrChckbx.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmPriInsrChckbx.Text = "lcItmPriInsrChckbx"
        Me.lcItmPriInsrChckbx.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmPriInsrChckbx.TextToControlDistance = 0
        Me.lcItmPriInsrChckbx.TextVisible = False
        '
        'lcItmPriInsrSelBtn
        '
        Me.lcItmPriInsrSelBtn.Control = Me.btnPrimaryInsSelect
        Me.lcItmPriInsrSelBtn.CustomizationFormText = "lcItmPriInsrSelBtn"
        Me.lcItmPriInsrSelBtn.Location = New System.Drawing.Point(479, 0)
        Me.lcItmPriInsrSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmPriInsrSelBtn.Name = "lcItmPriInsrSelBtn"
        Me.lcItmPriInsrSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmPriInsrSelBtn.Size = New System.Drawing.Size(132, 36)
        Me.lcItmPriInsrSelBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmPriInsrSelBtn.Text = "lcItmPriInsrSelBtn"
        Me.lcItmPriInsrSelBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmPriInsrSelBtn.TextToControlDistance = 0
        Me.lcItmPriInsrSelBtn.TextVisible = False
        '
        'lcItmPriInsrClrBtn
        '
        Me.lcItmPriInsrClrBtn.Control = Me.btnPrimaryInsClear
        Me.lcItmPriInsrClrBtn.CustomizationFormText = "lcItmPriInsrClrBtn"
        Me.lcItmPriInsrClrBtn.FillControlToClientArea = False
        Me.lcItmPriInsrClrBtn.Location = New System.Drawing.Point(479, 36)
        Me.lcItmPriInsrClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmPriInsrClrBtn.Name = "lcItmPriInsrClrBtn"
        Me.lcItmPriInsrClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmPriInsrClrBtn.Size = New System.Drawing.Size(132, 103)
        Me.lcItmPriInsrClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmPriInsrClrBtn.Text = "lcItmPriInsrClrBtn"
        Me.lcItmPriInsrClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmPriInsrClrBtn.TextToControlDistance = 0
        Me.lcItmPriInsrClrBtn.TextVisible = False
        '
        'tbpgSecInsr
        '
        Me.tbpgSecInsr.Controls.Add(Me.lcSecInsr)
        Me.tbpgSecInsr.Name = "tbpgSecInsr"
        Me.tbpgSecInsr.Size = New System.Drawing.Size(655, 281)
        Me.tbpgSecInsr.Text = "Secondary Insr"
        '
        'lcSecInsr
        '
        Me.lcSecInsr.Controls.Add(Me.rbSecondary)
        Me.lcSecInsr.Controls.Add(Me.chkSecInsurance)
        Me.lcSecInsr.Controls.Add(Me.btnSecondarySelect)
        Me.lcSecInsr.Controls.Add(Me.btnSecondaryClear)
        Me.lcSecInsr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcSecInsr.Location = New System.Drawing.Point(0, 0)
        Me.lcSecInsr.Name = "lcSecInsr"
        Me.lcSecInsr.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2349, 245, 250, 350)
        Me.lcSecInsr.Root = Me.lcgrpSecInsr
        Me.lcSecInsr.Size = New System.Drawing.Size(655, 281)
        Me.lcSecInsr.TabIndex = 0
        Me.lcSecInsr.Text = "LayoutControl1"
        '
        'rbSecondary
        '
        Me.rbSecondary.Location = New System.Drawing.Point(12, 28)
        Me.rbSecondary.Name = "rbSecondary"
        Me.rbSecondary.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Insurance Companies Only")})
        Me.rbSecondary.Size = New System.Drawing.Size(631, 58)
        Me.rbSecondary.StyleController = Me.lcSecInsr
        Me.rbSecondary.TabIndex = 4
        '
        'chkSecInsurance
        '
        Me.chkSecInsurance.CheckOnClick = True
        Me.chkSecInsurance.DisplayMember = "InsrName"
        Me.chkSecInsurance.Location = New System.Drawing.Point(24, 122)
        Me.chkSecInsurance.Name = "chkSecInsurance"
        Me.chkSecInsurance.Size = New System.Drawing.Size(475, 135)
        Me.chkSecInsurance.StyleController = Me.lcSecInsr
        Me.chkSecInsurance.TabIndex = 4
        Me.chkSecInsurance.ValueMember = "InsrId"
        '
        'btnSecondarySelect
        '
        Me.btnSecondarySelect.Location = New System.Drawing.Point(506, 125)
        Me.btnSecondarySelect.Name = "btnSecondarySelect"
        Me.btnSecondarySelect.Size = New System.Drawing.Size(122, 26)
        Me.btnSecondarySelect.StyleController = Me.lcSecInsr
        Me.btnSecondarySelect.TabIndex = 5
        Me.btnSecondarySelect.Text = "Select All"
        '
        'btnSecondaryClear
        '
        Me.btnSecondaryClear.Location = New System.Drawing.Point(506, 161)
        Me.btnSecondaryClear.Name = "btnSecondaryClear"
        Me.btnSecondaryClear.Size = New System.Drawing.Size(122, 22)
        Me.btnSecondaryClear.StyleController = Me.lcSecInsr
        Me.btnSecondaryClear.TabIndex = 6
        Me.btnSecondaryClear.Text = "Clear All"
        '
        'lcgrpSecInsr
        '
        Me.lcgrpSecInsr.CustomizationFormText = "lcgrpSecInsr"
        Me.lcgrpSecInsr.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpSecInsr.GroupBordersVisible = False
        Me.lcgrpSecInsr.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmSecInsrRadio, Me.lcgrpSecInsrList})
        Me.lcgrpSecInsr.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpSecInsr.Name = "lcgrpSecInsr"
        Me.lcgrpSecInsr.Size = New System.Drawing.Size(655, 281)
        Me.lcgrpSecInsr.Text = "lcgrpSecInsr"
        Me.lcgrpSecInsr.TextVisible = False
        '
        'lcItmSecInsrRadio
        '
        Me.lcItmSecInsrRadio.Control = Me.rbSecondary
        Me.lcItmSecInsrRadio.CustomizationFormText = "Which secndary insurance companies would you like to include?"
        Me.lcItmSecInsrRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcItmSecInsrRadio.MaxSize = New System.Drawing.Size(0, 78)
        Me.lcItmSecInsrRadio.MinSize = New System.Drawing.Size(306, 78)
        Me.lcItmSecInsrRadio.Name = "lcItmSecInsrRadio"
        Me.lcItmSecInsrRadio.Size = New System.Drawing.Size(635, 78)
        Me.lcItmSecInsrRadio.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmSecInsrRadio.Text = "Which secndary insurance companies would you like to include?"
        Me.lcItmSecInsrRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmSecInsrRadio.TextSize = New System.Drawing.Size(302, 13)
        '
        'lcgrpSecInsrList
        '
        Me.lcgrpSecInsrList.CustomizationFormText = "Insurance List"
        Me.lcgrpSecInsrList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmSecInsrChckbx, Me.lcItmSecInsrSelBtn, Me.lcItmSecInsrClrBtn})
        Me.lcgrpSecInsrList.Location = New System.Drawing.Point(0, 78)
        Me.lcgrpSecInsrList.Name = "lcgrpSecInsrList"
        Me.lcgrpSecInsrList.Size = New System.Drawing.Size(635, 183)
        Me.lcgrpSecInsrList.Text = "Insurance List"
        Me.lcgrpSecInsrList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcItmSecInsrChckbx
        '
        Me.lcItmSecInsrChckbx.Control = Me.chkSecInsurance
        Me.lcItmSecInsrChckbx.CustomizationFormText = "lcItmSecInsrChckbx"
        Me.lcItmSecInsrChckbx.Location = New System.Drawing.Point(0, 0)
        Me.lcItmSecInsrChckbx.MinSize = New System.Drawing.Size(54, 20)
        Me.lcItmSecInsrChckbx.Name = "lcItmSecInsrChckbx"
        Me.lcItmSecInsrChckbx.Size = New System.Drawing.Size(479, 139)
        Me.lcItmSecInsrChckbx.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmSecInsrChckbx.Text = "lcItmSecInsrChckbx"
        Me.lcItmSecInsrChckbx.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmSecInsrChckbx.TextToControlDistance = 0
        Me.lcItmSecInsrChckbx.TextVisible = False
        '
        'lcItmSecInsrSelBtn
        '
        Me.lcItmSecInsrSelBtn.Control = Me.btnSecondarySelect
        Me.lcItmSecInsrSelBtn.CustomizationFormText = "lcItmSecInsrSelBtn"
        Me.lcItmSecInsrSelBtn.Location = New System.Drawing.Point(479, 0)
        Me.lcItmSecInsrSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmSecInsrSelBtn.Name = "lcItmSecInsrSelBtn"
        Me.lcItmSecInsrSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmSecInsrSelBtn.Size = New System.Drawing.Size(132, 36)
        Me.lcItmSecInsrSelBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmSecInsrSelBtn.Text = "lcItmSecInsrSelBtn"
        Me.lcItmSecInsrSelBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmSecInsrSelBtn.TextToControlDistance = 0
        Me.lcItmSecInsrSelBtn.TextVisible = False
        '
        'lcItmSecInsrClrBtn
        '
        Me.lcItmSecInsrClrBtn.AllowHide = False
        Me.lcItmSecInsrClrBtn.Control = Me.btnSecondaryClear
        Me.lcItmSecInsrClrBtn.CustomizationFormText = "LayoutControlItem3"
        Me.lcItmSecInsrClrBtn.FillControlToClientArea = False
        Me.lcItmSecInsrClrBtn.Location = New System.Drawing.Point(479, 36)
        Me.lcItmSecInsrClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmSecInsrClrBtn.Name = "lcItmSecInsrClrBtn"
        Me.lcItmSecInsrClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmSecInsrClrBtn.Size = New System.Drawing.Size(132, 103)
        Me.lcItmSecInsrClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmSecInsrClrBtn.Text = "lcItmSecInsrClrBtn"
        Me.lcItmSecInsrClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmSecInsrClrBtn.TextToControlDistance = 0
        Me.lcItmSecInsrClrBtn.TextVisible = False
        '
        'tbpgClients
        '
        Me.tbpgClients.Controls.Add(Me.lcClnts)
        Me.tbpgClients.Name = "tbpgClients"
        Me.tbpgClients.Size = New System.Drawing.Size(655, 281)
        Me.tbpgClients.Text = "Clients"
        '
        'lcClnts
        '
        Me.lcClnts.Controls.Add(Me.rbPatients)
        Me.lcClnts.Controls.Add(Me.chkClients)
        Me.lcClnts.Controls.Add(Me.btnPatientSelect)
        Me.lcClnts.Controls.Add(Me.btnPatientClear)
        Me.lcClnts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcClnts.Location = New System.Drawing.Point(0, 0)
        Me.lcClnts.Name = "lcClnts"
        Me.lcClnts.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2288, 191, 250, 350)
        Me.lcClnts.Root = Me.lcgrpClnts
        Me.lcClnts.Size = New System.Drawing.Size(655, 281)
        Me.lcClnts.TabIndex = 0
        Me.lcClnts.Text = "LayoutControl2"
        '
        'rbPatients
        '
        Me.rbPatients.Location = New System.Drawing.Point(12, 28)
        Me.rbPatients.Name = "rbPatients"
        Me.rbPatients.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Clients"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Clients Only")})
        Me.rbPatients.Size = New System.Drawing.Size(631, 58)
        Me.rbPatients.StyleController = Me.lcClnts
        Me.rbPatients.TabIndex = 4
        '
        'chkClients
        '
        Me.chkClients.CheckOnClick = True
        Me.chkClients.DisplayMember = "ClientName"
        Me.chkClients.Location = New System.Drawing.Point(24, 122)
        Me.chkClients.Name = "chkClients"
        Me.chkClients.Size = New System.Drawing.Size(475, 135)
        Me.chkClients.StyleController = Me.lcClnts
        Me.chkClients.TabIndex = 4
        Me.chkClients.ValueMember = "ClntId"
        '
        'btnPatientSelect
        '
        Me.btnPatientSelect.Location = New System.Drawing.Point(506, 125)
        Me.btnPatientSelect.Name = "btnPatientSelect"
        Me.btnPatientSelect.Size = New System.Drawing.Size(122, 22)
        Me.btnPatientSelect.StyleController = Me.lcClnts
        Me.btnPatientSelect.TabIndex = 4
        Me.btnPatientSelect.Text = "Select All"
        '
        'btnPatientClear
        '
        Me.btnPatientClear.Location = New System.Drawing.Point(506, 161)
        Me.btnPatientClear.Name = "btnPatientClear"
        Me.btnPatientClear.Size = New System.Drawing.Size(122, 22)
        Me.btnPatientClear.StyleController = Me.lcClnts
        Me.btnPatientClear.TabIndex = 4
        Me.btnPatientClear.Text = "Clear All"
        '
        'lcgrpClnts
        '
        Me.lcgrpClnts.CustomizationFormText = "lcgrpClnts"
        Me.lcgrpClnts.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpClnts.GroupBordersVisible = False
        Me.lcgrpClnts.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmClntRadio, Me.lcgrpClntList})
        Me.lcgrpClnts.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpClnts.Name = "lcgrpClnts"
        Me.lcgrpClnts.Size = New System.Drawing.Size(655, 281)
        Me.lcgrpClnts.Text = "lcgrpClnts"
        Me.lcgrpClnts.TextVisible = False
        '
        'lcItmClntRadio
        '
        Me.lcItmClntRadio.Control = Me.rbPatients
        Me.lcItmClntRadio.CustomizationFormText = "Which clients would you like to include?"
        Me.lcItmClntRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcItmClntRadio.MaxSize = New System.Drawing.Size(0, 78)
        Me.lcItmClntRadio.MinSize = New System.Drawing.Size(190, 78)
        Me.lcItmClntRadio.Name = "lcItmClntRadio"
        Me.lcItmClntRadio.Size = New System.Drawing.Size(635, 78)
        Me.lcItmClntRadio.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntRadio.Text = "Which clients would you like to include?"
        Me.lcItmClntRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmClntRadio.TextSize = New System.Drawing.Size(186, 13)
        '
        'lcgrpClntList
        '
        Me.lcgrpClntList.CustomizationFormText = "Clients List"
        Me.lcgrpClntList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmClntChckbx, Me.lcItmClntSelBtn, Me.lcItmClntClrBtn})
        Me.lcgrpClntList.Location = New System.Drawing.Point(0, 78)
        Me.lcgrpClntList.Name = "lcgrpClntList"
        Me.lcgrpClntList.Size = New System.Drawing.Size(635, 183)
        Me.lcgrpClntList.Text = "Clients List"
        Me.lcgrpClntList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcItmClntChckbx
        '
        Me.lcItmClntChckbx.Control = Me.chkClients
        Me.lcItmClntChckbx.CustomizationFormText = "lcItmClntChckbx"
        Me.lcItmClntChckbx.Location = New System.Drawing.Point(0, 0)
        Me.lcItmClntChckbx.MinSize = New System.Drawing.Size(54, 20)
        Me.lcItmClntChckbx.Name = "lcItmClntChckbx"
        Me.lcItmClntChckbx.Size = New System.Drawing.Size(479, 139)
        Me.lcItmClntChckbx.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntChckbx.Text = "lcItmClntChckbx"
        Me.lcItmClntChckbx.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmClntChckbx.TextToControlDistance = 0
        Me.lcItmClntChckbx.TextVisible = False
        '
        'lcItmClntSelBtn
        '
        Me.lcItmClntSelBtn.Control = Me.btnPatientSelect
        Me.lcItmClntSelBtn.CustomizationFormText = "lcItmClntSelBtn"
        Me.lcItmClntSelBtn.FillControlToClientArea = False
        Me.lcItmClntSelBtn.Location = New System.Drawing.Point(479, 0)
        Me.lcItmClntSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmClntSelBtn.Name = "lcItmClntSelBtn"
        Me.lcItmClntSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmClntSelBtn.Size = New System.Drawing.Size(132, 36)
        Me.lcItmClntSelBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntSelBtn.Text = "lcItmClntSelBtn"
        Me.lcItmClntSelBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmClntSelBtn.TextToControlDistance = 0
        Me.lcItmClntSelBtn.TextVisible = False
        '
        'lcItmClntClrBtn
        '
        Me.lcItmClntClrBtn.Control = Me.btnPatientClear
        Me.lcItmClntClrBtn.CustomizationFormText = "lcItmClntClrBtn"
        Me.lcItmClntClrBtn.FillControlToClientArea = False
        Me.lcItmClntClrBtn.Location = New System.Drawing.Point(479, 36)
        Me.lcItmClntClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmClntClrBtn.Name = "lcItmClntClrBtn"
        Me.lcItmClntClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmClntClrBtn.Size = New System.Drawing.Size(132, 103)
        Me.lcItmClntClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntClrBtn.Text = "lcItmClntClrBtn"
        Me.lcItmClntClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmClntClrBtn.TextToControlDistance = 0
        Me.lcItmClntClrBtn.TextVisible = False
        '
        'tbpgProviders
        '
        Me.tbpgProviders.Controls.Add(Me.lcProv)
        Me.tbpgProviders.Name = "tbpgProviders"
        Me.tbpgProviders.Size = New System.Drawing.Size(655, 281)
        Me.tbpgProviders.Text = "Rendering Providers"
        '
        'lcProv
        '
        Me.lcProv.Controls.Add(Me.rbProviders)
        Me.lcProv.Controls.Add(Me.chkProviders)
        Me.lcProv.Controls.Add(Me.cmdProvidersSelect)
        Me.lcProv.Controls.Add(Me.cmdProvidersClear)
        Me.lcProv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcProv.Location = New System.Drawing.Point(0, 0)
        Me.lcProv.Name = "lcProv"
        Me.lcProv.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2284, 176, 250, 350)
        Me.lcProv.Root = Me.lcgrpProv
        Me.lcProv.Size = New System.Drawing.Size(655, 281)
        Me.lcProv.TabIndex = 0
        Me.lcProv.Text = "LayoutControl3"
        '
        'rbProviders
        '
        Me.rbProviders.Location = New System.Drawing.Point(12, 28)
        Me.rbProviders.Name = "rbProviders"
        Me.rbProviders.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Providers"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Providers Only")})
        Me.rbProviders.Size = New System.Drawing.Size(631, 58)
        Me.rbProviders.StyleController = Me.lcProv
        Me.rbProviders.TabIndex = 4
        '
        'chkProviders
        '
        Me.chkProviders.CheckOnClick = True
        Me.chkProviders.DisplayMember = "ProviderName"
        Me.chkProviders.Location = New System.Drawing.Point(24, 122)
        Me.chkProviders.Name = "chkProviders"
        Me.chkProviders.Size = New System.Drawing.Size(475, 135)
        Me.chkProviders.StyleController = Me.lcProv
        Me.chkProviders.TabIndex = 4
        Me.chkProviders.ValueMember = "ProvId"
        '
        'cmdProvidersSelect
        '
        Me.cmdProvidersSelect.Location = New System.Drawing.Point(506, 125)
        Me.cmdProvidersSelect.Name = "cmdProvidersSelect"
        Me.cmdProvidersSelect.Size = New System.Drawing.Size(122, 22)
        Me.cmdProvidersSelect.StyleController = Me.lcProv
        Me.cmdProvidersSelect.TabIndex = 7
        Me.cmdProvidersSelect.Text = "Select All"
        '
        'cmdProvidersClear
        '
        Me.cmdProvidersClear.Location = New System.Drawing.Point(506, 161)
        Me.cmdProvidersClear.Name = "cmdProvidersClear"
        Me.cmdProvidersClear.Size = New System.Drawing.Size(122, 22)
        Me.cmdProvidersClear.StyleController = Me.lcProv
        Me.cmdProvidersClear.TabIndex = 6
        Me.cmdProvidersClear.Text = "Clear All"
        '
        'lcgrpProv
        '
        Me.lcgrpProv.CustomizationFormText = "lcgrpProv"
        Me.lcgrpProv.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpProv.GroupBordersVisible = False
        Me.lcgrpProv.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmProvRadio, Me.lcgrpProvList})
        Me.lcgrpProv.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpProv.Name = "lcgrpProv"
        Me.lcgrpProv.Size = New System.Drawing.Size(655, 281)
        Me.lcgrpProv.Text = "lcgrpProv"
        Me.lcgrpProv.TextVisible = False
        '
        'lcItmProvRadio
        '
        Me.lcItmProvRadio.Control = Me.rbProviders
        Me.lcItmProvRadio.CustomizationFormText = "Which providers would you like to include?"
        Me.lcItmProvRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcItmProvRadio.MaxSize = New System.Drawing.Size(0, 78)
        Me.lcItmProvRadio.MinSize = New System.Drawing.Size(205, 78)
        Me.lcItmProvRadio.Name = "lcItmProvRadio"
        Me.lcItmProvRadio.Size = New System.Drawing.Size(635, 78)
        Me.lcItmProvRadio.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmProvRadio.Text = "Which rendering providers would you like to include?"
        Me.lcItmProvRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmProvRadio.TextSize = New System.Drawing.Size(250, 13)
        '
        'lcgrpProvList
        '
        Me.lcgrpProvList.CustomizationFormText = "Providers List"
        Me.lcgrpProvList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmProvChckbx, Me.lcItmProvSelBtn, Me.lcItmProvClrBtn})
        Me.lcgrpProvList.Location = New System.Drawing.Point(0, 78)
        Me.lcgrpProvList.Name = "lcgrpProvList"
        Me.lcgrpProvList.Size = New System.Drawing.Size(635, 183)
        Me.lcgrpProvList.Text = "Providers List"
        Me.lcgrpProvList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcItmProvChckbx
        '
        Me.lcItmProvChckbx.Control = Me.chkProviders
        Me.lcItmProvChckbx.CustomizationFormText = "lcItmProvChckbx"
        Me.lcItmProvChckbx.Location = New System.Drawing.Point(0, 0)
        Me.lcItmProvChckbx.MinSize = New System.Drawing.Size(54, 20)
        Me.lcItmProvChckbx.Name = "lcItmProvChckbx"
        Me.lcItmProvChckbx.Size = New System.Drawing.Size(479, 139)
        Me.lcItmProvChckbx.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmProvChckbx.Text = "lcItmProvChckbx"
        Me.lcItmProvChckbx.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmProvChckbx.TextToControlDistance = 0
        Me.lcItmProvChckbx.TextVisible = False
        '
        'lcItmProvSelBtn
        '
        Me.lcItmProvSelBtn.Control = Me.cmdProvidersSelect
        Me.lcItmProvSelBtn.CustomizationFormText = "LayoutControlItem1"
        Me.lcItmProvSelBtn.FillControlToClientArea = False
        Me.lcItmProvSelBtn.Location = New System.Drawing.Point(479, 0)
        Me.lcItmProvSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmProvSelBtn.Name = "lcItmProvSelBtn"
        Me.lcItmProvSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmProvSelBtn.Size = New System.Drawing.Size(132, 36)
        Me.lcItmProvSelBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmProvSelBtn.Text = "lcItmProvSelBtn"
        Me.lcItmProvSelBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmProvSelBtn.TextToControlDistance = 0
        Me.lcItmProvSelBtn.TextVisible = False
        '
        'lcItmProvClrBtn
        '
        Me.lcItmProvClrBtn.Control = Me.cmdProvidersClear
        Me.lcItmProvClrBtn.CustomizationFormText = "lcItmProvClrBtn"
        Me.lcItmProvClrBtn.FillControlToClientArea = False
        Me.lcItmProvClrBtn.Location = New System.Drawing.Point(479, 36)
        Me.lcItmProvClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmProvClrBtn.Name = "lcItmProvClrBtn"
        Me.lcItmProvClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmProvClrBtn.Size = New System.Drawing.Size(132, 103)
        Me.lcItmProvClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmProvClrBtn.Text = "lcItmProvClrBtn"
        Me.lcItmProvClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmProvClrBtn.TextToControlDistance = 0
        Me.lcItmProvClrBtn.TextVisible = False
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Controls.Add(Me.lcAdvanc)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.tabAdvanced.Size = New System.Drawing.Size(0, 0)
        '
        'lcAdvanc
        '
        Me.lcAdvanc.Controls.Add(Me.chckIncludPolActiveFile)
        Me.lcAdvanc.Controls.Add(Me.chckInclUnpaidOverdue)
        Me.lcAdvanc.Controls.Add(Me.chckIncludPolDate)
        Me.lcAdvanc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcAdvanc.Location = New System.Drawing.Point(0, 0)
        Me.lcAdvanc.Name = "lcAdvanc"
        Me.lcAdvanc.Root = Me.lcgrpAdvanc
        Me.lcAdvanc.Size = New System.Drawing.Size(0, 0)
        Me.lcAdvanc.TabIndex = 0
        Me.lcAdvanc.Text = "LayoutControl1"
        '
        'chckIncludPolActiveFile
        '
        Me.chckIncludPolActiveFile.EditValue = True
        Me.chckIncludPolActiveFile.Location = New System.Drawing.Point(12, 58)
        Me.chckIncludPolActiveFile.Name = "chckIncludPolActiveFile"
        Me.chckIncludPolActiveFile.Properties.Caption = "Show only clients whose policies allow claims to be filed"
        Me.chckIncludPolActiveFile.Size = New System.Drawing.Size(376, 19)
        Me.chckIncludPolActiveFile.StyleController = Me.lcAdvanc
        Me.chckIncludPolActiveFile.TabIndex = 6
        '
        'chckInclUnpaidOverdue
        '
        Me.chckInclUnpaidOverdue.Location = New System.Drawing.Point(12, 35)
        Me.chckInclUnpaidOverdue.Name = "chckInclUnpaidOverdue"
        Me.chckInclUnpaidOverdue.Properties.Caption = "Show only unpaid and overdue charges"
        Me.chckInclUnpaidOverdue.Size = New System.Drawing.Size(376, 19)
        Me.chckInclUnpaidOverdue.StyleController = Me.lcAdvanc
        Me.chckInclUnpaidOverdue.TabIndex = 5
        '
        'chckIncludPolDate
        '
        Me.chckIncludPolDate.Location = New System.Drawing.Point(12, 12)
        Me.chckIncludPolDate.Name = "chckIncludPolDate"
        Me.chckIncludPolDate.Properties.Caption = "Show only those charges where service date falls within policy date range"
        Me.chckIncludPolDate.Size = New System.Drawing.Size(376, 19)
        Me.chckIncludPolDate.StyleController = Me.lcAdvanc
        Me.chckIncludPolDate.TabIndex = 4
        '
        'lcgrpAdvanc
        '
        Me.lcgrpAdvanc.CustomizationFormText = "lcgrpAdvanc"
        Me.lcgrpAdvanc.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpAdvanc.GroupBordersVisible = False
        Me.lcgrpAdvanc.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.lcgrpAdvanc.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpAdvanc.Name = "lcgrpAdvanc"
        Me.lcgrpAdvanc.Size = New System.Drawing.Size(400, 89)
        Me.lcgrpAdvanc.Text = "lcgrpAdvanc"
        Me.lcgrpAdvanc.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chckIncludPolDate
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(380, 23)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chckInclUnpaidOverdue
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(380, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chckIncludPolActiveFile
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(380, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'tabSearch
        '
        Me.tabSearch.Location = New System.Drawing.Point(24, 24)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.SelectedTabPage = Me.tbpgDates
        Me.tabSearch.Size = New System.Drawing.Size(660, 306)
        Me.tabSearch.TabIndex = 4
        '
        'frmFileClaims
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 590)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmFileClaims"
        Me.Text = "frmFileClaims"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl1.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBoxControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBoxControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedListBoxControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl6.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgDates.ResumeLayout(False)
        CType(Me.lcDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcDate.ResumeLayout(False)
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgPriInsr.ResumeLayout(False)
        CType(Me.lcPriInsr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcPriInsr.ResumeLayout(False)
        CType(Me.rbPrimaryIns.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPriInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpPriInsr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpPriInsrList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgSecInsr.ResumeLayout(False)
        CType(Me.lcSecInsr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcSecInsr.ResumeLayout(False)
        CType(Me.rbSecondary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSecInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpSecInsr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmSecInsrRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpSecInsrList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmSecInsrChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmSecInsrSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmSecInsrClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgClients.ResumeLayout(False)
        CType(Me.lcClnts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcClnts.ResumeLayout(False)
        CType(Me.rbPatients.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpClnts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpClntList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgProviders.ResumeLayout(False)
        CType(Me.lcProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcProv.ResumeLayout(False)
        CType(Me.rbProviders.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProviders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpProvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdvanced.ResumeLayout(False)
        CType(Me.lcAdvanc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcAdvanc.ResumeLayout(False)
        CType(Me.chckIncludPolActiveFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckInclUnpaidOverdue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckIncludPolDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpAdvanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
