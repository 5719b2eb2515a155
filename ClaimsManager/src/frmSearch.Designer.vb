Partial Class frmSearch
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.rbPrimaryIns = New DevExpress.XtraEditors.RadioGroup
        Me.lcPriInsr = New DevExpress.XtraLayout.LayoutControl
        Me.chkPriInsurance = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.bsPriInsurance = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnPrimaryInsSelect = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrimaryInsClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpPriInsr = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmPriRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpPriInsrList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmPriInsrChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmPriInsrSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmPriInsrClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.bsSecInsurance = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnPatientClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcClnts = New DevExpress.XtraLayout.LayoutControl
        Me.rbPatients = New DevExpress.XtraEditors.RadioGroup
        Me.chkClients = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.bsClient = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnPatientSelect = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpClnts = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmClntRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpClntList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmClntChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmClntSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmClntClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.cmdProvidersSelect = New DevExpress.XtraEditors.SimpleButton
        Me.lcProv = New DevExpress.XtraLayout.LayoutControl
        Me.rbProviders = New DevExpress.XtraEditors.RadioGroup
        Me.chkProviders = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.bsProvider = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdProvidersClear = New DevExpress.XtraEditors.SimpleButton
        Me.lcgrpProv = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmProvRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpProvList = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmProvChckbx = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmProvSelBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmProvClrBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcDate = New DevExpress.XtraLayout.LayoutControl
        Me.dtToDate = New DevExpress.XtraEditors.DateEdit
        Me.dtFromDate = New DevExpress.XtraEditors.DateEdit
        Me.rbDate = New DevExpress.XtraEditors.RadioGroup
        Me.lcgrpDate = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciToDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.bsResults = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblError = New DevExpress.XtraEditors.LabelControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.lcMain = New DevExpress.XtraLayout.LayoutControl
        Me.txtClmRefNumber = New DevExpress.XtraEditors.TextEdit
        Me.cbxClmFreqTypeCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ckCarriageReturn = New DevExpress.XtraEditors.CheckEdit
        Me.rbPayerType = New DevExpress.XtraEditors.RadioGroup
        Me.grdResults = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCtrnDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colClient = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTransCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProvider = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDestPayer = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCtrnAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCcdiID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBillProv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.isICDBlock12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnShowCharges = New DevExpress.XtraEditors.SimpleButton
        Me.btnProduceClaims = New DevExpress.XtraEditors.SimpleButton
        Me.tbpgPrint = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgDates = New DevExpress.XtraTab.XtraTabPage
        Me.tbpgInsr = New DevExpress.XtraTab.XtraTabPage
        Me.tbpgClients = New DevExpress.XtraTab.XtraTabPage
        Me.tbpgProviders = New DevExpress.XtraTab.XtraTabPage
        Me.tabAdvanced = New DevExpress.XtraTab.XtraTabPage
        Me.lcAdvanc = New DevExpress.XtraLayout.LayoutControl
        Me.chckIncludFiledCharges = New DevExpress.XtraEditors.CheckEdit
        Me.chckExcludZeroDistrib = New DevExpress.XtraEditors.CheckEdit
        Me.chckIncludPolActiveFile = New DevExpress.XtraEditors.CheckEdit
        Me.chckInclUnpaidOverdue = New DevExpress.XtraEditors.CheckEdit
        Me.chckIncludPolDate = New DevExpress.XtraEditors.CheckEdit
        Me.lcgrpAdvanc = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.tbpgICD = New DevExpress.XtraTab.XtraTabPage
        Me.rbPrintICD10 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.rbPrintICD9 = New System.Windows.Forms.RadioButton
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.rbByPatient = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.rbByInsuranceCompany = New System.Windows.Forms.RadioButton
        Me.lcgrpMain = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcItmTabControl = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmResultBtn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcItmGrid = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcitmRadio = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgrpAdvElecClaims = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciCarriageReturn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcitmClmRefNumber = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcitmcbxClmFreqTypeCode = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.barProgress = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.ClaimProcessWorker = New System.ComponentModel.BackgroundWorker
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        CType(Me.rbPrimaryIns.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPriInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcPriInsr.SuspendLayout()
        CType(Me.chkPriInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPriInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpPriInsr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpPriInsrList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmPriInsrClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSecInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcClnts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcClnts.SuspendLayout()
        CType(Me.rbPatients.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpClnts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpClntList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmClntClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcProv.SuspendLayout()
        CType(Me.rbProviders.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProviders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpProvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvChckbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvSelBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmProvClrBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcDate.SuspendLayout()
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcMain.SuspendLayout()
        CType(Me.txtClmRefNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClmFreqTypeCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckCarriageReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbPayerType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbpgPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgPrint.SuspendLayout()
        Me.tbpgDates.SuspendLayout()
        Me.tbpgInsr.SuspendLayout()
        Me.tbpgClients.SuspendLayout()
        Me.tbpgProviders.SuspendLayout()
        Me.tabAdvanced.SuspendLayout()
        CType(Me.lcAdvanc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcAdvanc.SuspendLayout()
        CType(Me.chckIncludFiledCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckExcludZeroDistrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckIncludPolActiveFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckInclUnpaidOverdue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckIncludPolDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpAdvanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpgICD.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.lcgrpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmResultBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcItmGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpAdvElecClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCarriageReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmClmRefNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmcbxClmFreqTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbPrimaryIns
        '
        Me.rbPrimaryIns.Location = New System.Drawing.Point(12, 28)
        Me.rbPrimaryIns.Name = "rbPrimaryIns"
        Me.rbPrimaryIns.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Insurance Companies Only")})
        Me.rbPrimaryIns.Size = New System.Drawing.Size(870, 58)
        Me.rbPrimaryIns.StyleController = Me.lcPriInsr
        Me.rbPrimaryIns.TabIndex = 4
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
        Me.lcPriInsr.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcPriInsr.Root = Me.lcgrpPriInsr
        Me.lcPriInsr.Size = New System.Drawing.Size(894, 241)
        Me.lcPriInsr.TabIndex = 0
        Me.lcPriInsr.Text = "LayoutControl2"
        '
        'chkPriInsurance
        '
        Me.chkPriInsurance.CheckOnClick = True
        Me.chkPriInsurance.DataSource = Me.bsPriInsurance
        Me.chkPriInsurance.DisplayMember = "InsrName"
        Me.chkPriInsurance.IncrementalSearch = True
        Me.chkPriInsurance.Location = New System.Drawing.Point(24, 122)
        Me.chkPriInsurance.Name = "chkPriInsurance"
        Me.chkPriInsurance.Size = New System.Drawing.Size(662, 95)
        Me.chkPriInsurance.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.chkPriInsurance.StyleController = Me.lcPriInsr
        Me.chkPriInsurance.TabIndex = 4
        Me.chkPriInsurance.ValueMember = "InsrId"
        '
        'btnPrimaryInsSelect
        '
        Me.btnPrimaryInsSelect.Location = New System.Drawing.Point(693, 125)
        Me.btnPrimaryInsSelect.Name = "btnPrimaryInsSelect"
        Me.btnPrimaryInsSelect.Size = New System.Drawing.Size(174, 25)
        Me.btnPrimaryInsSelect.StyleController = Me.lcPriInsr
        Me.btnPrimaryInsSelect.TabIndex = 5
        Me.btnPrimaryInsSelect.Text = "Select All"
        '
        'btnPrimaryInsClear
        '
        Me.btnPrimaryInsClear.Location = New System.Drawing.Point(693, 160)
        Me.btnPrimaryInsClear.Name = "btnPrimaryInsClear"
        Me.btnPrimaryInsClear.Size = New System.Drawing.Size(174, 22)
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
        Me.lcgrpPriInsr.Size = New System.Drawing.Size(894, 241)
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
        Me.lcItmPriRadio.Size = New System.Drawing.Size(874, 78)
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
        Me.lcgrpPriInsrList.Size = New System.Drawing.Size(874, 143)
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
        Me.lcItmPriInsrChckbx.Size = New System.Drawing.Size(666, 99)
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
        Me.lcItmPriInsrSelBtn.Location = New System.Drawing.Point(666, 0)
        Me.lcItmPriInsrSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmPriInsrSelBtn.Name = "lcItmPriInsrSelBtn"
        Me.lcItmPriInsrSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmPriInsrSelBtn.Size = New System.Drawing.Size(184, 35)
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
        Me.lcItmPriInsrClrBtn.Location = New System.Drawing.Point(666, 35)
        Me.lcItmPriInsrClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmPriInsrClrBtn.Name = "lcItmPriInsrClrBtn"
        Me.lcItmPriInsrClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmPriInsrClrBtn.Size = New System.Drawing.Size(184, 64)
        Me.lcItmPriInsrClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmPriInsrClrBtn.Text = "lcItmPriInsrClrBtn"
        Me.lcItmPriInsrClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmPriInsrClrBtn.TextToControlDistance = 0
        Me.lcItmPriInsrClrBtn.TextVisible = False
        '
        'btnPatientClear
        '
        Me.btnPatientClear.Location = New System.Drawing.Point(694, 179)
        Me.btnPatientClear.Name = "btnPatientClear"
        Me.btnPatientClear.Size = New System.Drawing.Size(174, 22)
        Me.btnPatientClear.StyleController = Me.lcClnts
        Me.btnPatientClear.TabIndex = 4
        Me.btnPatientClear.Text = "Clear All"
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
        Me.lcClnts.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcClnts.Root = Me.lcgrpClnts
        Me.lcClnts.Size = New System.Drawing.Size(894, 241)
        Me.lcClnts.TabIndex = 0
        Me.lcClnts.Text = "LayoutControl2"
        '
        'rbPatients
        '
        Me.rbPatients.EditValue = "ActiveOnly"
        Me.rbPatients.Location = New System.Drawing.Point(12, 28)
        Me.rbPatients.Name = "rbPatients"
        Me.rbPatients.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Clients"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ActiveOnly", "Active Clients Only"), New DevExpress.XtraEditors.Controls.RadioGroupItem("SelectedActive", "Selected Clients Only (Active)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("SelectedAll", "Selected Client Only (Active And Inactive)")})
        Me.rbPatients.Size = New System.Drawing.Size(871, 71)
        Me.rbPatients.StyleController = Me.lcClnts
        Me.rbPatients.TabIndex = 4
        '
        'chkClients
        '
        Me.chkClients.CheckOnClick = True
        Me.chkClients.DataSource = Me.bsClient
        Me.chkClients.DisplayMember = "ClientName"
        Me.chkClients.IncrementalSearch = True
        Me.chkClients.Location = New System.Drawing.Point(24, 135)
        Me.chkClients.Name = "chkClients"
        Me.chkClients.Size = New System.Drawing.Size(663, 82)
        Me.chkClients.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.chkClients.StyleController = Me.lcClnts
        Me.chkClients.TabIndex = 4
        Me.chkClients.ValueMember = "ClntId"
        '
        'btnPatientSelect
        '
        Me.btnPatientSelect.Location = New System.Drawing.Point(694, 138)
        Me.btnPatientSelect.Name = "btnPatientSelect"
        Me.btnPatientSelect.Size = New System.Drawing.Size(174, 22)
        Me.btnPatientSelect.StyleController = Me.lcClnts
        Me.btnPatientSelect.TabIndex = 4
        Me.btnPatientSelect.Text = "Select All"
        '
        'lcgrpClnts
        '
        Me.lcgrpClnts.CustomizationFormText = "lcgrpClnts"
        Me.lcgrpClnts.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpClnts.GroupBordersVisible = False
        Me.lcgrpClnts.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmClntRadio, Me.lcgrpClntList})
        Me.lcgrpClnts.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpClnts.Name = "lcgrpClnts"
        Me.lcgrpClnts.Size = New System.Drawing.Size(895, 241)
        Me.lcgrpClnts.Text = "lcgrpClnts"
        Me.lcgrpClnts.TextVisible = False
        '
        'lcItmClntRadio
        '
        Me.lcItmClntRadio.Control = Me.rbPatients
        Me.lcItmClntRadio.CustomizationFormText = "Which clients would you like to include?"
        Me.lcItmClntRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcItmClntRadio.MaxSize = New System.Drawing.Size(875, 91)
        Me.lcItmClntRadio.MinSize = New System.Drawing.Size(875, 91)
        Me.lcItmClntRadio.Name = "lcItmClntRadio"
        Me.lcItmClntRadio.Size = New System.Drawing.Size(875, 91)
        Me.lcItmClntRadio.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntRadio.Text = "Which clients would you like to include?"
        Me.lcItmClntRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmClntRadio.TextSize = New System.Drawing.Size(186, 13)
        '
        'lcgrpClntList
        '
        Me.lcgrpClntList.CustomizationFormText = "Clients List"
        Me.lcgrpClntList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmClntChckbx, Me.lcItmClntSelBtn, Me.lcItmClntClrBtn})
        Me.lcgrpClntList.Location = New System.Drawing.Point(0, 91)
        Me.lcgrpClntList.Name = "lcgrpClntList"
        Me.lcgrpClntList.Size = New System.Drawing.Size(875, 130)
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
        Me.lcItmClntChckbx.Size = New System.Drawing.Size(667, 86)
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
        Me.lcItmClntSelBtn.Location = New System.Drawing.Point(667, 0)
        Me.lcItmClntSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmClntSelBtn.Name = "lcItmClntSelBtn"
        Me.lcItmClntSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmClntSelBtn.Size = New System.Drawing.Size(184, 41)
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
        Me.lcItmClntClrBtn.Location = New System.Drawing.Point(667, 41)
        Me.lcItmClntClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmClntClrBtn.Name = "lcItmClntClrBtn"
        Me.lcItmClntClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmClntClrBtn.Size = New System.Drawing.Size(184, 45)
        Me.lcItmClntClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmClntClrBtn.Text = "lcItmClntClrBtn"
        Me.lcItmClntClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmClntClrBtn.TextToControlDistance = 0
        Me.lcItmClntClrBtn.TextVisible = False
        '
        'cmdProvidersSelect
        '
        Me.cmdProvidersSelect.Location = New System.Drawing.Point(693, 125)
        Me.cmdProvidersSelect.Name = "cmdProvidersSelect"
        Me.cmdProvidersSelect.Size = New System.Drawing.Size(174, 22)
        Me.cmdProvidersSelect.StyleController = Me.lcProv
        Me.cmdProvidersSelect.TabIndex = 7
        Me.cmdProvidersSelect.Text = "Select All"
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
        Me.lcProv.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcProv.Root = Me.lcgrpProv
        Me.lcProv.Size = New System.Drawing.Size(894, 241)
        Me.lcProv.TabIndex = 0
        Me.lcProv.Text = "LayoutControl3"
        '
        'rbProviders
        '
        Me.rbProviders.Location = New System.Drawing.Point(12, 28)
        Me.rbProviders.Name = "rbProviders"
        Me.rbProviders.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Providers"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Selected Providers Only")})
        Me.rbProviders.Size = New System.Drawing.Size(870, 58)
        Me.rbProviders.StyleController = Me.lcProv
        Me.rbProviders.TabIndex = 4
        '
        'chkProviders
        '
        Me.chkProviders.CheckOnClick = True
        Me.chkProviders.DataSource = Me.bsProvider
        Me.chkProviders.DisplayMember = "ProviderName"
        Me.chkProviders.IncrementalSearch = True
        Me.chkProviders.Location = New System.Drawing.Point(24, 122)
        Me.chkProviders.Name = "chkProviders"
        Me.chkProviders.Size = New System.Drawing.Size(662, 95)
        Me.chkProviders.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.chkProviders.StyleController = Me.lcProv
        Me.chkProviders.TabIndex = 4
        Me.chkProviders.ValueMember = "ProvId"
        '
        'cmdProvidersClear
        '
        Me.cmdProvidersClear.Location = New System.Drawing.Point(693, 160)
        Me.cmdProvidersClear.Name = "cmdProvidersClear"
        Me.cmdProvidersClear.Size = New System.Drawing.Size(174, 22)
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
        Me.lcgrpProv.Size = New System.Drawing.Size(894, 241)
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
        Me.lcItmProvRadio.Size = New System.Drawing.Size(874, 78)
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
        Me.lcgrpProvList.Size = New System.Drawing.Size(874, 143)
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
        Me.lcItmProvChckbx.Size = New System.Drawing.Size(666, 99)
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
        Me.lcItmProvSelBtn.Location = New System.Drawing.Point(666, 0)
        Me.lcItmProvSelBtn.MinSize = New System.Drawing.Size(64, 32)
        Me.lcItmProvSelBtn.Name = "lcItmProvSelBtn"
        Me.lcItmProvSelBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmProvSelBtn.Size = New System.Drawing.Size(184, 35)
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
        Me.lcItmProvClrBtn.Location = New System.Drawing.Point(666, 35)
        Me.lcItmProvClrBtn.MinSize = New System.Drawing.Size(60, 32)
        Me.lcItmProvClrBtn.Name = "lcItmProvClrBtn"
        Me.lcItmProvClrBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmProvClrBtn.Size = New System.Drawing.Size(184, 64)
        Me.lcItmProvClrBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmProvClrBtn.Text = "lcItmProvClrBtn"
        Me.lcItmProvClrBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmProvClrBtn.TextToControlDistance = 0
        Me.lcItmProvClrBtn.TextVisible = False
        '
        'lcDate
        '
        Me.lcDate.Controls.Add(Me.dtToDate)
        Me.lcDate.Controls.Add(Me.dtFromDate)
        Me.lcDate.Controls.Add(Me.rbDate)
        Me.lcDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcDate.Location = New System.Drawing.Point(0, 0)
        Me.lcDate.Name = "lcDate"
        Me.lcDate.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2280, 203, 250, 350)
        Me.lcDate.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcDate.Root = Me.lcgrpDate
        Me.lcDate.Size = New System.Drawing.Size(894, 241)
        Me.lcDate.TabIndex = 0
        Me.lcDate.Text = "LayoutControl1"
        '
        'dtToDate
        '
        Me.dtToDate.EditValue = Nothing
        Me.dtToDate.Location = New System.Drawing.Point(275, 84)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtToDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtToDate.Size = New System.Drawing.Size(156, 20)
        Me.dtToDate.StyleController = Me.lcDate
        Me.dtToDate.TabIndex = 8
        '
        'dtFromDate
        '
        Me.dtFromDate.EditValue = Nothing
        Me.dtFromDate.Location = New System.Drawing.Point(67, 84)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFromDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFromDate.Size = New System.Drawing.Size(161, 20)
        Me.dtFromDate.StyleController = Me.lcDate
        Me.dtFromDate.TabIndex = 7
        '
        'rbDate
        '
        Me.rbDate.Location = New System.Drawing.Point(12, 28)
        Me.rbDate.Name = "rbDate"
        Me.rbDate.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("All", "All Pending Charges"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Selected", "Pending Charges Within A Selected Date Range")})
        Me.rbDate.Size = New System.Drawing.Size(871, 52)
        Me.rbDate.StyleController = Me.lcDate
        Me.rbDate.TabIndex = 6
        '
        'lcgrpDate
        '
        Me.lcgrpDate.CustomizationFormText = "lcgrpDate"
        Me.lcgrpDate.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpDate.GroupBordersVisible = False
        Me.lcgrpDate.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.lciFromDate, Me.lciToDate, Me.EmptySpaceItem1})
        Me.lcgrpDate.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpDate.Name = "Root"
        Me.lcgrpDate.Size = New System.Drawing.Size(895, 225)
        Me.lcgrpDate.Text = "Root"
        Me.lcgrpDate.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.rbDate
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(875, 72)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(875, 72)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(875, 72)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "Which charges do you want to file?"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(168, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 96)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(875, 109)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciFromDate
        '
        Me.lciFromDate.Control = Me.dtFromDate
        Me.lciFromDate.CustomizationFormText = "From"
        Me.lciFromDate.Location = New System.Drawing.Point(0, 72)
        Me.lciFromDate.MaxSize = New System.Drawing.Size(220, 24)
        Me.lciFromDate.MinSize = New System.Drawing.Size(220, 24)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(220, 24)
        Me.lciFromDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciFromDate.Text = "From Date"
        Me.lciFromDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciFromDate.TextSize = New System.Drawing.Size(50, 13)
        Me.lciFromDate.TextToControlDistance = 5
        '
        'lciToDate
        '
        Me.lciToDate.Control = Me.dtToDate
        Me.lciToDate.CustomizationFormText = "To"
        Me.lciToDate.Location = New System.Drawing.Point(220, 72)
        Me.lciToDate.MaxSize = New System.Drawing.Size(203, 24)
        Me.lciToDate.MinSize = New System.Drawing.Size(203, 24)
        Me.lciToDate.Name = "lciToDate"
        Me.lciToDate.Size = New System.Drawing.Size(203, 24)
        Me.lciToDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciToDate.Text = "To Date"
        Me.lciToDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciToDate.TextSize = New System.Drawing.Size(38, 13)
        Me.lciToDate.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(423, 72)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(452, 24)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblError
        '
        Me.lblError.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(9, 463)
        Me.lblError.MaximumSize = New System.Drawing.Size(300, 300)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(0, 13)
        Me.lblError.TabIndex = 1
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'lcMain
        '
        Me.lcMain.Controls.Add(Me.txtClmRefNumber)
        Me.lcMain.Controls.Add(Me.cbxClmFreqTypeCode)
        Me.lcMain.Controls.Add(Me.ckCarriageReturn)
        Me.lcMain.Controls.Add(Me.rbPayerType)
        Me.lcMain.Controls.Add(Me.grdResults)
        Me.lcMain.Controls.Add(Me.btnShowCharges)
        Me.lcMain.Controls.Add(Me.btnProduceClaims)
        Me.lcMain.Controls.Add(Me.tbpgPrint)
        Me.lcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcMain.Location = New System.Drawing.Point(0, 0)
        Me.lcMain.Name = "lcMain"
        Me.lcMain.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(972, 158, 250, 341)
        Me.lcMain.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcMain.Root = Me.lcgrpMain
        Me.lcMain.Size = New System.Drawing.Size(948, 755)
        Me.lcMain.TabIndex = 8
        Me.lcMain.Text = "LayoutControl1"
        '
        'txtClmRefNumber
        '
        Me.txtClmRefNumber.Location = New System.Drawing.Point(486, 659)
        Me.txtClmRefNumber.Name = "txtClmRefNumber"
        Me.txtClmRefNumber.Size = New System.Drawing.Size(110, 20)
        Me.txtClmRefNumber.StyleController = Me.lcMain
        Me.txtClmRefNumber.TabIndex = 16
        '
        'cbxClmFreqTypeCode
        '
        Me.cbxClmFreqTypeCode.Location = New System.Drawing.Point(163, 659)
        Me.cbxClmFreqTypeCode.Name = "cbxClmFreqTypeCode"
        Me.cbxClmFreqTypeCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClmFreqTypeCode.Size = New System.Drawing.Size(157, 20)
        Me.cbxClmFreqTypeCode.StyleController = Me.lcMain
        Me.cbxClmFreqTypeCode.TabIndex = 15
        '
        'ckCarriageReturn
        '
        Me.ckCarriageReturn.Location = New System.Drawing.Point(24, 636)
        Me.ckCarriageReturn.Name = "ckCarriageReturn"
        Me.ckCarriageReturn.Properties.Caption = "Do NOT include a carriage return in electronic claim files."
        Me.ckCarriageReturn.Size = New System.Drawing.Size(900, 19)
        Me.ckCarriageReturn.StyleController = Me.lcMain
        Me.ckCarriageReturn.TabIndex = 14
        '
        'rbPayerType
        '
        Me.rbPayerType.Location = New System.Drawing.Point(12, 28)
        Me.rbPayerType.Name = "rbPayerType"
        Me.rbPayerType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Primary Insurance"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Secondary Insurance")})
        Me.rbPayerType.Size = New System.Drawing.Size(924, 25)
        Me.rbPayerType.StyleController = Me.lcMain
        Me.rbPayerType.TabIndex = 13
        '
        'grdResults
        '
        Me.grdResults.DataSource = Me.bsResults
        Me.grdResults.Location = New System.Drawing.Point(12, 432)
        Me.grdResults.MainView = Me.GridView1
        Me.grdResults.Name = "grdResults"
        Me.grdResults.Size = New System.Drawing.Size(924, 168)
        Me.grdResults.TabIndex = 9
        Me.grdResults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCtrnDate, Me.colClient, Me.colTransCode, Me.colProvider, Me.colDestPayer, Me.colCtrnAmount, Me.colCcdiID, Me.colBillProv, Me.isICDBlock12})
        Me.GridView1.GridControl = Me.grdResults
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCtrnDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCtrnDate
        '
        Me.colCtrnDate.Caption = "Date Of Service"
        Me.colCtrnDate.FieldName = "CtrnDate"
        Me.colCtrnDate.Name = "colCtrnDate"
        Me.colCtrnDate.Visible = True
        Me.colCtrnDate.VisibleIndex = 1
        Me.colCtrnDate.Width = 99
        '
        'colClient
        '
        Me.colClient.Caption = "Client"
        Me.colClient.FieldName = "ClientName"
        Me.colClient.Name = "colClient"
        Me.colClient.Visible = True
        Me.colClient.VisibleIndex = 3
        Me.colClient.Width = 120
        '
        'colTransCode
        '
        Me.colTransCode.Caption = "Procedure Code"
        Me.colTransCode.FieldName = "TransCode"
        Me.colTransCode.Name = "colTransCode"
        Me.colTransCode.Visible = True
        Me.colTransCode.VisibleIndex = 2
        Me.colTransCode.Width = 87
        '
        'colProvider
        '
        Me.colProvider.Caption = "Rendering Provider"
        Me.colProvider.FieldName = "RendProv"
        Me.colProvider.Name = "colProvider"
        Me.colProvider.Visible = True
        Me.colProvider.VisibleIndex = 6
        Me.colProvider.Width = 154
        '
        'colDestPayer
        '
        Me.colDestPayer.Caption = "Dest Payer"
        Me.colDestPayer.FieldName = "DestPayer"
        Me.colDestPayer.Name = "colDestPayer"
        Me.colDestPayer.Visible = True
        Me.colDestPayer.VisibleIndex = 4
        Me.colDestPayer.Width = 138
        '
        'colCtrnAmount
        '
        Me.colCtrnAmount.Caption = "Charge"
        Me.colCtrnAmount.DisplayFormat.FormatString = "c2"
        Me.colCtrnAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCtrnAmount.FieldName = "CtrnAmount"
        Me.colCtrnAmount.Name = "colCtrnAmount"
        Me.colCtrnAmount.Visible = True
        Me.colCtrnAmount.VisibleIndex = 5
        Me.colCtrnAmount.Width = 77
        '
        'colCcdiID
        '
        Me.colCcdiID.AppearanceCell.Options.UseTextOptions = True
        Me.colCcdiID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCcdiID.Caption = "ID"
        Me.colCcdiID.FieldName = "CcdiID"
        Me.colCcdiID.Name = "colCcdiID"
        Me.colCcdiID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "CtrnId", "{0} Claims")})
        Me.colCcdiID.Visible = True
        Me.colCcdiID.VisibleIndex = 0
        Me.colCcdiID.Width = 70
        '
        'colBillProv
        '
        Me.colBillProv.Caption = "Billing Provider"
        Me.colBillProv.FieldName = "BillProv"
        Me.colBillProv.Name = "colBillProv"
        Me.colBillProv.Visible = True
        Me.colBillProv.VisibleIndex = 7
        Me.colBillProv.Width = 154
        '
        'isICDBlock12
        '
        Me.isICDBlock12.Caption = "ICD9/10"
        Me.isICDBlock12.FieldName = "isICDBlock12"
        Me.isICDBlock12.Name = "isICDBlock12"
        Me.isICDBlock12.Visible = True
        Me.isICDBlock12.VisibleIndex = 8
        '
        'btnShowCharges
        '
        Me.btnShowCharges.Location = New System.Drawing.Point(357, 375)
        Me.btnShowCharges.Name = "btnShowCharges"
        Me.btnShowCharges.Size = New System.Drawing.Size(234, 34)
        Me.btnShowCharges.StyleController = Me.lcMain
        Me.btnShowCharges.TabIndex = 10
        Me.btnShowCharges.Text = "Show Charges To Be Filed"
        '
        'btnProduceClaims
        '
        Me.btnProduceClaims.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnProduceClaims.Enabled = False
        Me.btnProduceClaims.Location = New System.Drawing.Point(357, 702)
        Me.btnProduceClaims.MaximumSize = New System.Drawing.Size(234, 34)
        Me.btnProduceClaims.MinimumSize = New System.Drawing.Size(0, 34)
        Me.btnProduceClaims.Name = "btnProduceClaims"
        Me.btnProduceClaims.Size = New System.Drawing.Size(234, 34)
        Me.btnProduceClaims.StyleController = Me.lcMain
        Me.btnProduceClaims.TabIndex = 11
        Me.btnProduceClaims.Text = "Produce Claims"
        '
        'tbpgPrint
        '
        Me.tbpgPrint.Location = New System.Drawing.Point(24, 89)
        Me.tbpgPrint.Name = "tbpgPrint"
        Me.tbpgPrint.SelectedTabPage = Me.tbpgDates
        Me.tbpgPrint.Size = New System.Drawing.Size(900, 267)
        Me.tbpgPrint.TabIndex = 4
        Me.tbpgPrint.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgDates, Me.tbpgInsr, Me.tbpgClients, Me.tbpgProviders, Me.tabAdvanced, Me.tbpgICD, Me.XtraTabPage1})
        '
        'tbpgDates
        '
        Me.tbpgDates.Controls.Add(Me.lcDate)
        Me.tbpgDates.Name = "tbpgDates"
        Me.tbpgDates.Size = New System.Drawing.Size(894, 241)
        Me.tbpgDates.Text = "Date"
        '
        'tbpgInsr
        '
        Me.tbpgInsr.Controls.Add(Me.lcPriInsr)
        Me.tbpgInsr.Name = "tbpgInsr"
        Me.tbpgInsr.Size = New System.Drawing.Size(894, 241)
        Me.tbpgInsr.Text = "Insurance Companies"
        '
        'tbpgClients
        '
        Me.tbpgClients.Controls.Add(Me.lcClnts)
        Me.tbpgClients.Name = "tbpgClients"
        Me.tbpgClients.Size = New System.Drawing.Size(894, 241)
        Me.tbpgClients.Text = "Clients"
        '
        'tbpgProviders
        '
        Me.tbpgProviders.Controls.Add(Me.lcProv)
        Me.tbpgProviders.Name = "tbpgProviders"
        Me.tbpgProviders.Size = New System.Drawing.Size(894, 241)
        Me.tbpgProviders.Text = "Rendering Providers"
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Controls.Add(Me.lcAdvanc)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.tabAdvanced.Size = New System.Drawing.Size(894, 241)
        Me.tabAdvanced.Text = "Advanced"
        '
        'lcAdvanc
        '
        Me.lcAdvanc.Controls.Add(Me.chckIncludFiledCharges)
        Me.lcAdvanc.Controls.Add(Me.chckExcludZeroDistrib)
        Me.lcAdvanc.Controls.Add(Me.chckIncludPolActiveFile)
        Me.lcAdvanc.Controls.Add(Me.chckInclUnpaidOverdue)
        Me.lcAdvanc.Controls.Add(Me.chckIncludPolDate)
        Me.lcAdvanc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcAdvanc.Location = New System.Drawing.Point(0, 0)
        Me.lcAdvanc.Name = "lcAdvanc"
        Me.lcAdvanc.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2119, 187, 250, 350)
        Me.lcAdvanc.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcAdvanc.Root = Me.lcgrpAdvanc
        Me.lcAdvanc.Size = New System.Drawing.Size(894, 241)
        Me.lcAdvanc.TabIndex = 0
        Me.lcAdvanc.Text = "LayoutControl1"
        '
        'chckIncludFiledCharges
        '
        Me.chckIncludFiledCharges.Location = New System.Drawing.Point(12, 104)
        Me.chckIncludFiledCharges.Name = "chckIncludFiledCharges"
        Me.chckIncludFiledCharges.Properties.Caption = "Include charges that were already marked as filed"
        Me.chckIncludFiledCharges.Size = New System.Drawing.Size(870, 19)
        Me.chckIncludFiledCharges.StyleController = Me.lcAdvanc
        Me.chckIncludFiledCharges.TabIndex = 8
        '
        'chckExcludZeroDistrib
        '
        Me.chckExcludZeroDistrib.Location = New System.Drawing.Point(12, 58)
        Me.chckExcludZeroDistrib.Name = "chckExcludZeroDistrib"
        Me.chckExcludZeroDistrib.Properties.Caption = "Show only charges with a distribution to the insurance company (Exclude charges wi" & _
            "th zero insurance distribution)"
        Me.chckExcludZeroDistrib.Size = New System.Drawing.Size(870, 19)
        Me.chckExcludZeroDistrib.StyleController = Me.lcAdvanc
        Me.chckExcludZeroDistrib.TabIndex = 7
        '
        'chckIncludPolActiveFile
        '
        Me.chckIncludPolActiveFile.EditValue = True
        Me.chckIncludPolActiveFile.Location = New System.Drawing.Point(12, 35)
        Me.chckIncludPolActiveFile.Name = "chckIncludPolActiveFile"
        Me.chckIncludPolActiveFile.Properties.Caption = "Show only clients whose policies allow claims to be filed"
        Me.chckIncludPolActiveFile.Size = New System.Drawing.Size(870, 19)
        Me.chckIncludPolActiveFile.StyleController = Me.lcAdvanc
        Me.chckIncludPolActiveFile.TabIndex = 6
        '
        'chckInclUnpaidOverdue
        '
        Me.chckInclUnpaidOverdue.Location = New System.Drawing.Point(12, 81)
        Me.chckInclUnpaidOverdue.Name = "chckInclUnpaidOverdue"
        Me.chckInclUnpaidOverdue.Properties.Caption = "Show only unpaid and overdue charges"
        Me.chckInclUnpaidOverdue.Size = New System.Drawing.Size(870, 19)
        Me.chckInclUnpaidOverdue.StyleController = Me.lcAdvanc
        Me.chckInclUnpaidOverdue.TabIndex = 5
        '
        'chckIncludPolDate
        '
        Me.chckIncludPolDate.EditValue = True
        Me.chckIncludPolDate.Location = New System.Drawing.Point(12, 12)
        Me.chckIncludPolDate.Name = "chckIncludPolDate"
        Me.chckIncludPolDate.Properties.Caption = "Show only those charges where service date falls within policy date range"
        Me.chckIncludPolDate.Size = New System.Drawing.Size(870, 19)
        Me.chckIncludPolDate.StyleController = Me.lcAdvanc
        Me.chckIncludPolDate.TabIndex = 4
        '
        'lcgrpAdvanc
        '
        Me.lcgrpAdvanc.CustomizationFormText = "lcgrpAdvanc"
        Me.lcgrpAdvanc.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpAdvanc.GroupBordersVisible = False
        Me.lcgrpAdvanc.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem7, Me.LayoutControlItem11})
        Me.lcgrpAdvanc.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpAdvanc.Name = "lcgrpAdvanc"
        Me.lcgrpAdvanc.Size = New System.Drawing.Size(894, 241)
        Me.lcgrpAdvanc.Text = "lcgrpAdvanc"
        Me.lcgrpAdvanc.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chckIncludPolDate
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(874, 23)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chckIncludPolActiveFile
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(874, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chckInclUnpaidOverdue
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 69)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(874, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chckExcludZeroDistrib
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(874, 23)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.chckIncludFiledCharges
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 92)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(874, 129)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'tbpgICD
        '
        Me.tbpgICD.Controls.Add(Me.rbPrintICD10)
        Me.tbpgICD.Controls.Add(Me.Label2)
        Me.tbpgICD.Controls.Add(Me.rbPrintICD9)
        Me.tbpgICD.Name = "tbpgICD"
        Me.tbpgICD.Size = New System.Drawing.Size(894, 241)
        Me.tbpgICD.Text = "ICD"
        '
        'rbPrintICD10
        '
        Me.rbPrintICD10.AutoSize = True
        Me.rbPrintICD10.Location = New System.Drawing.Point(157, 26)
        Me.rbPrintICD10.Name = "rbPrintICD10"
        Me.rbPrintICD10.Size = New System.Drawing.Size(55, 17)
        Me.rbPrintICD10.TabIndex = 8
        Me.rbPrintICD10.TabStop = True
        Me.rbPrintICD10.Text = "ICD10"
        Me.rbPrintICD10.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(14, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Process Using ICD 9/10 Codes"
        '
        'rbPrintICD9
        '
        Me.rbPrintICD9.AutoSize = True
        Me.rbPrintICD9.Checked = True
        Me.rbPrintICD9.Location = New System.Drawing.Point(17, 26)
        Me.rbPrintICD9.Name = "rbPrintICD9"
        Me.rbPrintICD9.Size = New System.Drawing.Size(49, 17)
        Me.rbPrintICD9.TabIndex = 6
        Me.rbPrintICD9.TabStop = True
        Me.rbPrintICD9.Text = "ICD9"
        Me.rbPrintICD9.UseVisualStyleBackColor = True
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.rbByPatient)
        Me.XtraTabPage1.Controls.Add(Me.Label1)
        Me.XtraTabPage1.Controls.Add(Me.rbByInsuranceCompany)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(894, 241)
        Me.XtraTabPage1.Text = "Printing"
        '
        'rbByPatient
        '
        Me.rbByPatient.AutoSize = True
        Me.rbByPatient.Location = New System.Drawing.Point(146, 29)
        Me.rbByPatient.Name = "rbByPatient"
        Me.rbByPatient.Size = New System.Drawing.Size(74, 17)
        Me.rbByPatient.TabIndex = 2
        Me.rbByPatient.TabStop = True
        Me.rbByPatient.Text = "by Patient"
        Me.rbByPatient.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sort 1500 (02/12) Paper Claims:"
        '
        'rbByInsuranceCompany
        '
        Me.rbByInsuranceCompany.AutoSize = True
        Me.rbByInsuranceCompany.Checked = True
        Me.rbByInsuranceCompany.Location = New System.Drawing.Point(6, 29)
        Me.rbByInsuranceCompany.Name = "rbByInsuranceCompany"
        Me.rbByInsuranceCompany.Size = New System.Drawing.Size(136, 17)
        Me.rbByInsuranceCompany.TabIndex = 0
        Me.rbByInsuranceCompany.TabStop = True
        Me.rbByInsuranceCompany.Text = "by Insurance Company"
        Me.rbByInsuranceCompany.UseVisualStyleBackColor = True
        '
        'lcgrpMain
        '
        Me.lcgrpMain.CustomizationFormText = "Root"
        Me.lcgrpMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpMain.GroupBordersVisible = False
        Me.lcgrpMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.lcItmResultBtn, Me.lcItmGrid, Me.lcitmRadio, Me.LayoutControlItem5, Me.lcgrpAdvElecClaims})
        Me.lcgrpMain.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpMain.Name = "Root"
        Me.lcgrpMain.Size = New System.Drawing.Size(948, 755)
        Me.lcgrpMain.Text = "Root"
        Me.lcgrpMain.TextLocation = DevExpress.Utils.Locations.Left
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Filter"
        Me.LayoutControlGroup2.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcItmTabControl})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 45)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(928, 315)
        Me.LayoutControlGroup2.Text = "Do you want to apply any additional criteria to the charges that you want to file" & _
            "?"
        '
        'lcItmTabControl
        '
        Me.lcItmTabControl.Control = Me.tbpgPrint
        Me.lcItmTabControl.CustomizationFormText = "lcItmTabControl"
        Me.lcItmTabControl.Location = New System.Drawing.Point(0, 0)
        Me.lcItmTabControl.MinSize = New System.Drawing.Size(104, 24)
        Me.lcItmTabControl.Name = "lcItmTabControl"
        Me.lcItmTabControl.Size = New System.Drawing.Size(904, 271)
        Me.lcItmTabControl.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmTabControl.Text = "lcItmTabControl"
        Me.lcItmTabControl.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmTabControl.TextToControlDistance = 0
        Me.lcItmTabControl.TextVisible = False
        '
        'lcItmResultBtn
        '
        Me.lcItmResultBtn.Control = Me.btnShowCharges
        Me.lcItmResultBtn.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lcItmResultBtn.CustomizationFormText = "LayoutControlItem5"
        Me.lcItmResultBtn.Location = New System.Drawing.Point(0, 360)
        Me.lcItmResultBtn.MaxSize = New System.Drawing.Size(244, 44)
        Me.lcItmResultBtn.MinSize = New System.Drawing.Size(244, 44)
        Me.lcItmResultBtn.Name = "lcItmResultBtn"
        Me.lcItmResultBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcItmResultBtn.Size = New System.Drawing.Size(928, 44)
        Me.lcItmResultBtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmResultBtn.Text = "lcItmResultBtn"
        Me.lcItmResultBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcItmResultBtn.TextToControlDistance = 0
        Me.lcItmResultBtn.TextVisible = False
        '
        'lcItmGrid
        '
        Me.lcItmGrid.Control = Me.grdResults
        Me.lcItmGrid.CustomizationFormText = "lcItmGrid"
        Me.lcItmGrid.FillControlToClientArea = False
        Me.lcItmGrid.Location = New System.Drawing.Point(0, 404)
        Me.lcItmGrid.MinSize = New System.Drawing.Size(222, 40)
        Me.lcItmGrid.Name = "lcItmGrid"
        Me.lcItmGrid.Size = New System.Drawing.Size(928, 188)
        Me.lcItmGrid.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcItmGrid.Text = "List of charges ready to be filed."
        Me.lcItmGrid.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcItmGrid.TextSize = New System.Drawing.Size(218, 13)
        '
        'lcitmRadio
        '
        Me.lcitmRadio.Control = Me.rbPayerType
        Me.lcitmRadio.CustomizationFormText = "lcitmRadio"
        Me.lcitmRadio.Location = New System.Drawing.Point(0, 0)
        Me.lcitmRadio.Name = "lcitmRadio"
        Me.lcitmRadio.Size = New System.Drawing.Size(928, 45)
        Me.lcitmRadio.Text = "What type of claims do you want to produce?"
        Me.lcitmRadio.TextLocation = DevExpress.Utils.Locations.Top
        Me.lcitmRadio.TextSize = New System.Drawing.Size(218, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnProduceClaims
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.FillControlToClientArea = False
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 683)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(928, 52)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(928, 52)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(928, 52)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'lcgrpAdvElecClaims
        '
        Me.lcgrpAdvElecClaims.CustomizationFormText = "Electronic Claim Special Criteria"
        Me.lcgrpAdvElecClaims.ExpandButtonVisible = True
        Me.lcgrpAdvElecClaims.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciCarriageReturn, Me.lcitmClmRefNumber, Me.lcitmcbxClmFreqTypeCode, Me.EmptySpaceItem3})
        Me.lcgrpAdvElecClaims.Location = New System.Drawing.Point(0, 592)
        Me.lcgrpAdvElecClaims.Name = "lcgrpAdvElecClaims"
        Me.lcgrpAdvElecClaims.Size = New System.Drawing.Size(928, 91)
        Me.lcgrpAdvElecClaims.Text = "Do you want to apply any special criteria before producing your Claims?"
        '
        'lciCarriageReturn
        '
        Me.lciCarriageReturn.Control = Me.ckCarriageReturn
        Me.lciCarriageReturn.CustomizationFormText = "lciCarriageReturn"
        Me.lciCarriageReturn.Location = New System.Drawing.Point(0, 0)
        Me.lciCarriageReturn.Name = "lciCarriageReturn"
        Me.lciCarriageReturn.Size = New System.Drawing.Size(904, 23)
        Me.lciCarriageReturn.Text = "lciCarriageReturn"
        Me.lciCarriageReturn.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCarriageReturn.TextToControlDistance = 0
        Me.lciCarriageReturn.TextVisible = False
        '
        'lcitmClmRefNumber
        '
        Me.lcitmClmRefNumber.Control = Me.txtClmRefNumber
        Me.lcitmClmRefNumber.CustomizationFormText = "Claim Reference Number"
        Me.lcitmClmRefNumber.FillControlToClientArea = False
        Me.lcitmClmRefNumber.Location = New System.Drawing.Point(300, 23)
        Me.lcitmClmRefNumber.MaxSize = New System.Drawing.Size(276, 24)
        Me.lcitmClmRefNumber.MinSize = New System.Drawing.Size(276, 24)
        Me.lcitmClmRefNumber.Name = "lcitmClmRefNumber"
        Me.lcitmClmRefNumber.Size = New System.Drawing.Size(276, 24)
        Me.lcitmClmRefNumber.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitmClmRefNumber.Text = "Original Claim Reference Number"
        Me.lcitmClmRefNumber.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcitmClmRefNumber.TextSize = New System.Drawing.Size(157, 13)
        Me.lcitmClmRefNumber.TextToControlDistance = 5
        '
        'lcitmcbxClmFreqTypeCode
        '
        Me.lcitmcbxClmFreqTypeCode.Control = Me.cbxClmFreqTypeCode
        Me.lcitmcbxClmFreqTypeCode.CustomizationFormText = "Claim Freq Type Code"
        Me.lcitmcbxClmFreqTypeCode.FillControlToClientArea = False
        Me.lcitmcbxClmFreqTypeCode.Location = New System.Drawing.Point(0, 23)
        Me.lcitmcbxClmFreqTypeCode.MaxSize = New System.Drawing.Size(300, 24)
        Me.lcitmcbxClmFreqTypeCode.MinSize = New System.Drawing.Size(300, 24)
        Me.lcitmcbxClmFreqTypeCode.Name = "lcitmcbxClmFreqTypeCode"
        Me.lcitmcbxClmFreqTypeCode.Size = New System.Drawing.Size(300, 24)
        Me.lcitmcbxClmFreqTypeCode.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitmcbxClmFreqTypeCode.Text = "Claim Frequency Type Code"
        Me.lcitmcbxClmFreqTypeCode.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcitmcbxClmFreqTypeCode.TextSize = New System.Drawing.Size(134, 13)
        Me.lcitmcbxClmFreqTypeCode.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(576, 23)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(328, 24)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'barProgress
        '
        Me.barProgress.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barProgress.EditValue = "Producing Claims....."
        Me.barProgress.Location = New System.Drawing.Point(0, 755)
        Me.barProgress.Name = "barProgress"
        Me.barProgress.Properties.MarqueeAnimationSpeed = 45
        Me.barProgress.Properties.ShowTitle = True
        Me.barProgress.Size = New System.Drawing.Size(948, 23)
        Me.barProgress.TabIndex = 14
        Me.barProgress.Visible = False
        '
        'ClaimProcessWorker
        '
        Me.ClaimProcessWorker.WorkerSupportsCancellation = True
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 115)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(874, 106)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(948, 778)
        Me.Controls.Add(Me.lcMain)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.barProgress)
        Me.Name = "frmSearch"
        Me.Text = "Claims Search"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.rbPrimaryIns.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPriInsr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcPriInsr.ResumeLayout(False)
        CType(Me.chkPriInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPriInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpPriInsr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpPriInsrList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmPriInsrClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSecInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcClnts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcClnts.ResumeLayout(False)
        CType(Me.rbPatients.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpClnts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpClntList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmClntClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcProv.ResumeLayout(False)
        CType(Me.rbProviders.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProviders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpProvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvChckbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvSelBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmProvClrBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcDate.ResumeLayout(False)
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcMain.ResumeLayout(False)
        CType(Me.txtClmRefNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClmFreqTypeCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCarriageReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbPayerType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbpgPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgPrint.ResumeLayout(False)
        Me.tbpgDates.ResumeLayout(False)
        Me.tbpgInsr.ResumeLayout(False)
        Me.tbpgClients.ResumeLayout(False)
        Me.tbpgProviders.ResumeLayout(False)
        Me.tabAdvanced.ResumeLayout(False)
        CType(Me.lcAdvanc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcAdvanc.ResumeLayout(False)
        CType(Me.chckIncludFiledCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckExcludZeroDistrib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckIncludPolActiveFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckInclUnpaidOverdue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckIncludPolDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpAdvanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpgICD.ResumeLayout(False)
        Me.tbpgICD.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.lcgrpMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmResultBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcItmGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmRadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpAdvElecClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCarriageReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmClmRefNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmcbxClmFreqTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
