Partial Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.tabMain = New DevExpress.XtraTab.XtraTabControl
        Me.tabBasic = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.txtReportTitle = New DevExpress.XtraEditors.MemoEdit
        Me.dateFrom = New DevExpress.XtraEditors.DateEdit
        Me.btnThisYear = New DevExpress.XtraEditors.SimpleButton
        Me.btnThisMonth = New DevExpress.XtraEditors.SimpleButton
        Me.btnThisWeek = New DevExpress.XtraEditors.SimpleButton
        Me.btnToday = New DevExpress.XtraEditors.SimpleButton
        Me.dateTo = New DevExpress.XtraEditors.DateEdit
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layGrpDateRangeSelection = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpReportTitle = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabAdvanced = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl7 = New DevExpress.XtraLayout.LayoutControl
        Me.radGrpSortOrder = New DevExpress.XtraEditors.RadioGroup
        Me.chkExcludeBilledCharges = New DevExpress.XtraEditors.CheckEdit
        Me.radGrpFiledChargesOptions = New DevExpress.XtraEditors.RadioGroup
        Me.chkShowClientNotes = New DevExpress.XtraEditors.CheckEdit
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layGrpFieldOptions = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpFiledChargesOptions = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpDataCriteria = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layChkExcludeBilledCharges = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpSortOrder = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.tabClients = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
        Me.btnClearAllClients = New DevExpress.XtraEditors.SimpleButton
        Me.btnSelectAllClients = New DevExpress.XtraEditors.SimpleButton
        Me.radClientsIncluded = New DevExpress.XtraEditors.RadioGroup
        Me.chkLstClients = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FilterListDS1 = New ReportEssentials.FilterListDS
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpClientList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layClientCheckList = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabProviders = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.btnClearAllProviders = New DevExpress.XtraEditors.SimpleButton
        Me.btnSelectAllProviders = New DevExpress.XtraEditors.SimpleButton
        Me.radProvidersIncluded = New DevExpress.XtraEditors.RadioGroup
        Me.chkLstProviders = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.ProvidersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layProvidersIncluded = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layProviderRadGrp = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpProviderList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layProviderCheckList = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabInsuranceCompanies = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl
        Me.btnClearAllInsCompanies = New DevExpress.XtraEditors.SimpleButton
        Me.btnSelectAllInsCompanies = New DevExpress.XtraEditors.SimpleButton
        Me.radInsCompaniesIncluded = New DevExpress.XtraEditors.RadioGroup
        Me.chkLstInsuranceCompanies = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.InsuranceCompaniesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpInsCompaniesList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layInsCompanyCheckList = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabActions = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl
        Me.btnClearAllActions = New DevExpress.XtraEditors.SimpleButton
        Me.btnSelectAllActions = New DevExpress.XtraEditors.SimpleButton
        Me.radActionsIncluded = New DevExpress.XtraEditors.RadioGroup
        Me.grdActions = New DevExpress.XtraGrid.GridControl
        Me.TransactionCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdViewActions = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTransactionCodeIsChecked = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTransactionCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTransactionCodeDescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTransactionCodeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpActionsList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.layActionsCheckGrid = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tabUsers = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl10 = New DevExpress.XtraLayout.LayoutControl
        Me.chkLstUsers = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSelectAllUsers = New DevExpress.XtraEditors.SimpleButton
        Me.btnClearAllUsers = New DevExpress.XtraEditors.SimpleButton
        Me.radUsersIncluded = New DevExpress.XtraEditors.RadioGroup
        Me.LayoutControlGroup18 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup20 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem
        Me.layGrpUsersList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.TabBackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.LayoutControl8 = New DevExpress.XtraLayout.LayoutControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControl9 = New DevExpress.XtraLayout.LayoutControl
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoExEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.LayoutControlGroup15 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup16 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup17 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        Me.tabBasic.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtReportTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFrom.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpDateRangeSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpReportTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAdvanced.SuspendLayout()
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl7.SuspendLayout()
        CType(Me.radGrpSortOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExcludeBilledCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radGrpFiledChargesOptions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowClientNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpFieldOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpFiledChargesOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpDataCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layChkExcludeBilledCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpSortOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClients.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.radClientsIncluded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLstClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterListDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpClientList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layClientCheckList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProviders.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.radProvidersIncluded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLstProviders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvidersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layProvidersIncluded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layProviderRadGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpProviderList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layProviderCheckList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInsuranceCompanies.SuspendLayout()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.radInsCompaniesIncluded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLstInsuranceCompanies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsuranceCompaniesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpInsCompaniesList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layInsCompanyCheckList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabActions.SuspendLayout()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl6.SuspendLayout()
        CType(Me.radActionsIncluded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpActionsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layActionsCheckGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUsers.SuspendLayout()
        CType(Me.LayoutControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl10.SuspendLayout()
        CType(Me.chkLstUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radUsersIncluded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layGrpUsersList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl8.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl9.SuspendLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomizationMenu = False
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.tabMain)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnOK)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(553, 363)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tabMain
        '
        Me.tabMain.Location = New System.Drawing.Point(7, 7)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedTabPage = Me.tabBasic
        Me.tabMain.Size = New System.Drawing.Size(540, 317)
        Me.tabMain.TabIndex = 4
        Me.tabMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabBasic, Me.tabAdvanced, Me.tabClients, Me.tabProviders, Me.tabInsuranceCompanies, Me.tabActions, Me.tabUsers})
        Me.tabMain.Visible = False
        '
        'tabBasic
        '
        Me.tabBasic.Controls.Add(Me.LayoutControl2)
        Me.tabBasic.Name = "tabBasic"
        Me.tabBasic.PageVisible = False
        Me.tabBasic.Size = New System.Drawing.Size(531, 287)
        Me.tabBasic.Text = "Basic"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomizationMenu = False
        Me.LayoutControl2.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl2.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl2.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl2.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl2.Controls.Add(Me.txtReportTitle)
        Me.LayoutControl2.Controls.Add(Me.dateFrom)
        Me.LayoutControl2.Controls.Add(Me.btnThisYear)
        Me.LayoutControl2.Controls.Add(Me.btnThisMonth)
        Me.LayoutControl2.Controls.Add(Me.btnThisWeek)
        Me.LayoutControl2.Controls.Add(Me.btnToday)
        Me.LayoutControl2.Controls.Add(Me.dateTo)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16})
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtReportTitle
        '
        Me.txtReportTitle.Location = New System.Drawing.Point(75, 28)
        Me.txtReportTitle.MaximumSize = New System.Drawing.Size(0, 40)
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(447, 40)
        Me.txtReportTitle.StyleController = Me.LayoutControl2
        Me.txtReportTitle.TabIndex = 14
        '
        'dateFrom
        '
        Me.dateFrom.EditValue = Nothing
        Me.dateFrom.Location = New System.Drawing.Point(75, 103)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateFrom.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateFrom.Size = New System.Drawing.Size(185, 20)
        Me.dateFrom.StyleController = Me.LayoutControl2
        Me.dateFrom.TabIndex = 12
        '
        'btnThisYear
        '
        Me.btnThisYear.Location = New System.Drawing.Point(271, 167)
        Me.btnThisYear.Name = "btnThisYear"
        Me.btnThisYear.Size = New System.Drawing.Size(251, 22)
        Me.btnThisYear.StyleController = Me.LayoutControl2
        Me.btnThisYear.TabIndex = 9
        Me.btnThisYear.Text = "This Year"
        '
        'btnThisMonth
        '
        Me.btnThisMonth.Location = New System.Drawing.Point(10, 167)
        Me.btnThisMonth.Name = "btnThisMonth"
        Me.btnThisMonth.Size = New System.Drawing.Size(250, 22)
        Me.btnThisMonth.StyleController = Me.LayoutControl2
        Me.btnThisMonth.TabIndex = 8
        Me.btnThisMonth.Text = "This Month"
        '
        'btnThisWeek
        '
        Me.btnThisWeek.Location = New System.Drawing.Point(271, 134)
        Me.btnThisWeek.Name = "btnThisWeek"
        Me.btnThisWeek.Size = New System.Drawing.Size(251, 22)
        Me.btnThisWeek.StyleController = Me.LayoutControl2
        Me.btnThisWeek.TabIndex = 7
        Me.btnThisWeek.Text = "This Week"
        '
        'btnToday
        '
        Me.btnToday.Location = New System.Drawing.Point(10, 134)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(250, 22)
        Me.btnToday.StyleController = Me.LayoutControl2
        Me.btnToday.TabIndex = 6
        Me.btnToday.Text = "Today"
        '
        'dateTo
        '
        Me.dateTo.EditValue = Nothing
        Me.dateTo.Location = New System.Drawing.Point(336, 103)
        Me.dateTo.Name = "dateTo"
        Me.dateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateTo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateTo.Size = New System.Drawing.Size(186, 20)
        Me.dateTo.StyleController = Me.LayoutControl2
        Me.dateTo.TabIndex = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 128)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(588, 260)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(50, 20)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layGrpDateRangeSelection, Me.layGrpReportTitle})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Text = "Root"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'layGrpDateRangeSelection
        '
        Me.layGrpDateRangeSelection.CustomizationFormText = "Date Range Selection"
        Me.layGrpDateRangeSelection.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem9})
        Me.layGrpDateRangeSelection.Location = New System.Drawing.Point(0, 75)
        Me.layGrpDateRangeSelection.Name = "layGrpDateRangeSelection"
        Me.layGrpDateRangeSelection.Size = New System.Drawing.Size(529, 210)
        Me.layGrpDateRangeSelection.Text = "Date Range Selection"
        Me.layGrpDateRangeSelection.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.dateTo
        Me.LayoutControlItem10.CustomizationFormText = "To:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(261, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(262, 31)
        Me.LayoutControlItem10.Text = "To:"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(60, 20)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnToday
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(261, 33)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnThisWeek
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(261, 31)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(262, 33)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnThisMonth
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(261, 122)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnThisYear
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(261, 64)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(262, 122)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.dateFrom
        Me.LayoutControlItem9.CustomizationFormText = "From:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(261, 31)
        Me.LayoutControlItem9.Text = "From:"
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(60, 20)
        '
        'layGrpReportTitle
        '
        Me.layGrpReportTitle.CustomizationFormText = "Report Title"
        Me.layGrpReportTitle.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem31})
        Me.layGrpReportTitle.Location = New System.Drawing.Point(0, 0)
        Me.layGrpReportTitle.Name = "layGrpReportTitle"
        Me.layGrpReportTitle.Size = New System.Drawing.Size(529, 75)
        Me.layGrpReportTitle.Text = "Report Title"
        Me.layGrpReportTitle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem31.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem31.Control = Me.txtReportTitle
        Me.LayoutControlItem31.CustomizationFormText = "Report Title:"
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(523, 51)
        Me.LayoutControlItem31.Text = "Report Title:"
        Me.LayoutControlItem31.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(60, 20)
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Controls.Add(Me.LayoutControl7)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.tabAdvanced.PageVisible = False
        Me.tabAdvanced.Size = New System.Drawing.Size(531, 286)
        Me.tabAdvanced.Text = "Advanced"
        '
        'LayoutControl7
        '
        Me.LayoutControl7.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl7.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl7.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl7.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl7.Controls.Add(Me.radGrpSortOrder)
        Me.LayoutControl7.Controls.Add(Me.chkExcludeBilledCharges)
        Me.LayoutControl7.Controls.Add(Me.radGrpFiledChargesOptions)
        Me.LayoutControl7.Controls.Add(Me.chkShowClientNotes)
        Me.LayoutControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl7.Name = "LayoutControl7"
        Me.LayoutControl7.Root = Me.LayoutControlGroup13
        Me.LayoutControl7.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl7.TabIndex = 0
        Me.LayoutControl7.Text = "LayoutControl7"
        '
        'radGrpSortOrder
        '
        Me.radGrpSortOrder.Location = New System.Drawing.Point(10, 233)
        Me.radGrpSortOrder.Name = "radGrpSortOrder"
        Me.radGrpSortOrder.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ascending Order"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descending Order")})
        Me.radGrpSortOrder.Size = New System.Drawing.Size(512, 50)
        Me.radGrpSortOrder.StyleController = Me.LayoutControl7
        Me.radGrpSortOrder.TabIndex = 7
        '
        'chkExcludeBilledCharges
        '
        Me.chkExcludeBilledCharges.Location = New System.Drawing.Point(10, 180)
        Me.chkExcludeBilledCharges.Name = "chkExcludeBilledCharges"
        Me.chkExcludeBilledCharges.Properties.Caption = "Exclude Billed Charges"
        Me.chkExcludeBilledCharges.Size = New System.Drawing.Size(512, 18)
        Me.chkExcludeBilledCharges.StyleController = Me.LayoutControl7
        Me.chkExcludeBilledCharges.TabIndex = 6
        '
        'radGrpFiledChargesOptions
        '
        Me.radGrpFiledChargesOptions.EditValue = "both"
        Me.radGrpFiledChargesOptions.Location = New System.Drawing.Point(10, 81)
        Me.radGrpFiledChargesOptions.Name = "radGrpFiledChargesOptions"
        Me.radGrpFiledChargesOptions.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("both", "Include both filed and unfiled charges."), New DevExpress.XtraEditors.Controls.RadioGroupItem("filed", "Include only filed charges."), New DevExpress.XtraEditors.Controls.RadioGroupItem("unfiled", "Include only unfiled charges.")})
        Me.radGrpFiledChargesOptions.Size = New System.Drawing.Size(512, 64)
        Me.radGrpFiledChargesOptions.StyleController = Me.LayoutControl7
        Me.radGrpFiledChargesOptions.TabIndex = 5
        '
        'chkShowClientNotes
        '
        Me.chkShowClientNotes.Location = New System.Drawing.Point(10, 28)
        Me.chkShowClientNotes.Name = "chkShowClientNotes"
        Me.chkShowClientNotes.Properties.Caption = "Show Client Notes"
        Me.chkShowClientNotes.Size = New System.Drawing.Size(512, 18)
        Me.chkShowClientNotes.StyleController = Me.LayoutControl7
        Me.chkShowClientNotes.TabIndex = 4
        Me.chkShowClientNotes.Visible = False
        '
        'LayoutControlGroup13
        '
        Me.LayoutControlGroup13.CustomizationFormText = "Root"
        Me.LayoutControlGroup13.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layGrpFieldOptions, Me.layGrpFiledChargesOptions, Me.layGrpDataCriteria, Me.layGrpSortOrder, Me.EmptySpaceItem2})
        Me.LayoutControlGroup13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup13.Name = "Root"
        Me.LayoutControlGroup13.Size = New System.Drawing.Size(531, 302)
        Me.LayoutControlGroup13.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup13.Text = "Root"
        Me.LayoutControlGroup13.TextVisible = False
        '
        'layGrpFieldOptions
        '
        Me.layGrpFieldOptions.CustomizationFormText = "Field Options"
        Me.layGrpFieldOptions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem32})
        Me.layGrpFieldOptions.Location = New System.Drawing.Point(0, 0)
        Me.layGrpFieldOptions.Name = "layGrpFieldOptions"
        Me.layGrpFieldOptions.Size = New System.Drawing.Size(529, 53)
        Me.layGrpFieldOptions.Text = "Field Options"
        Me.layGrpFieldOptions.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.chkShowClientNotes
        Me.LayoutControlItem32.CustomizationFormText = "LayoutControlItem32"
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(523, 29)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
