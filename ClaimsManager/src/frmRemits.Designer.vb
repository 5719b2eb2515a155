Partial Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemits))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.grdvReasons = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAdjustmentCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAdjustmentReason = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colReasonAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdResults = New DevExpress.XtraGrid.GridControl
        Me.bsResults = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdvClaims = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colChargeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPatName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colChargeAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPmtAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colControlID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProvName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colClientID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colValidityCheck = New DevExpress.XtraGrid.Columns.GridColumn
        Me.riViewDetails = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.colViewCharge = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.colServiceLineKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.lblError = New DevExpress.XtraEditors.LabelControl
        Me.lcMain = New DevExpress.XtraLayout.LayoutControl
        Me.chkShowWarnings = New System.Windows.Forms.CheckBox
        Me.chkShowAlerts = New System.Windows.Forms.CheckBox
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.lstSelectFile = New System.Windows.Forms.ComboBox
        Me.lblShowCount = New System.Windows.Forms.Label
        Me.cmdShowPayments = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciShowPayments = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.btnSearchERA = New DevExpress.XtraEditors.SimpleButton
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciSearchButton = New DevExpress.XtraLayout.LayoutControlItem
        Me.lstInsuranceCompany = New System.Windows.Forms.ComboBox
        Me.grdPaymentHistory = New DevExpress.XtraGrid.GridControl
        Me.bsHistoryResults = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdvPaymentHistory = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colServiceLnKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colServiceDateP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colClientName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPaymentAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPayerName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProviderName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.lstPaymentMethod = New System.Windows.Forms.ComboBox
        Me.lnkReport = New System.Windows.Forms.LinkLabel
        Me.cmdProcessPayment = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciProcessButton = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPaymentMethods = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.dtToDate = New DevExpress.XtraEditors.DateEdit
        Me.lblFileTotal = New System.Windows.Forms.Label
        Me.btnShowClaims = New DevExpress.XtraEditors.SimpleButton
        Me.btnFilePath = New DevExpress.XtraEditors.ButtonEdit
        Me.dtFromDate = New DevExpress.XtraEditors.DateEdit
        Me.lcgrpMain = New DevExpress.XtraLayout.LayoutControlGroup
        Me.tcgFileSearch = New DevExpress.XtraLayout.TabbedControlGroup
        Me.lcgFilePath = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciFilePath = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciShowClaimsButton = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lcgProcessedSearch = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciProcessedFrom = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciProcessedTo = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciInstructions = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciInsuranceCoList = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgPaymentHistory = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.dlgFile = New System.Windows.Forms.OpenFileDialog
        Me.colPatFirstName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LayoutConverter1 = New DevExpress.XtraLayout.Converter.LayoutConverter(Me.components)
        Me.SimpleLabelItem3 = New DevExpress.XtraLayout.SimpleLabelItem
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem
        Me.bsPaymentMethods = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        CType(Me.grdvReasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riViewDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcMain.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSearchButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPaymentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHistoryResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvPaymentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProcessButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaymentMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFilePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgrpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcgFileSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowClaimsButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgProcessedSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProcessedFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProcessedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciInsuranceCoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPaymentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPaymentMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdvReasons
        '
        Me.grdvReasons.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdvReasons.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdvReasons.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAdjustmentCode, Me.colAdjustmentReason, Me.colReasonAmt})
        Me.grdvReasons.GridControl = Me.grdResults
        Me.grdvReasons.Name = "grdvReasons"
        Me.grdvReasons.OptionsBehavior.ReadOnly = True
        Me.grdvReasons.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.grdvReasons.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdvReasons.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grdvReasons.OptionsView.ShowFooter = True
        Me.grdvReasons.OptionsView.ShowGroupPanel = False
        '
        'colAdjustmentCode
        '
        Me.colAdjustmentCode.Caption = "Adjustment Code"
        Me.colAdjustmentCode.FieldName = "AdjustmentCode"
        Me.colAdjustmentCode.Name = "colAdjustmentCode"
        Me.colAdjustmentCode.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colAdjustmentCode.Visible = True
        Me.colAdjustmentCode.VisibleIndex = 0
        Me.colAdjustmentCode.Width = 125
        '
        'colAdjustmentReason
        '
        Me.colAdjustmentReason.Caption = "Adjustment Reason"
        Me.colAdjustmentReason.FieldName = "AdjustmentReason"
        Me.colAdjustmentReason.Name = "colAdjustmentReason"
        Me.colAdjustmentReason.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "AdjustmentReason", "Total:")})
        Me.colAdjustmentReason.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colAdjustmentReason.Visible = True
        Me.colAdjustmentReason.VisibleIndex = 1
        Me.colAdjustmentReason.Width = 138
        '
        'colReasonAmt
        '
        Me.colReasonAmt.AppearanceCell.Options.UseTextOptions = True
        Me.colReasonAmt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colReasonAmt.Caption = "Amount"
        Me.colReasonAmt.DisplayFormat.FormatString = "0.00"
        Me.colReasonAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colReasonAmt.FieldName = "ReasonAmt"
        Me.colReasonAmt.Name = "colReasonAmt"
        Me.colReasonAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ReasonAmt", "{0:n2}")})
        Me.colReasonAmt.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colReasonAmt.Visible = True
        Me.colReasonAmt.VisibleIndex = 2
        Me.colReasonAmt.Width = 653
        '
        'grdResults
        '
        Me.grdResults.DataSource = Me.bsResults
        GridLevelNode1.LevelTemplate = Me.grdvReasons
        GridLevelNode1.RelationName = "ReasonCodes"
        Me.grdResults.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdResults.Location = New System.Drawing.Point(2, 2)
        Me.grdResults.MainView = Me.grdvClaims
        Me.grdResults.MaximumSize = New System.Drawing.Size(0, 200)
        Me.grdResults.MinimumSize = New System.Drawing.Size(0, 200)
        Me.grdResults.Name = "grdResults"
        Me.grdResults.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemHyperLinkEdit1, Me.riViewDetails})
        Me.grdResults.Size = New System.Drawing.Size(941, 200)
        Me.grdResults.TabIndex = 16
        Me.grdResults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdvClaims, Me.grdvReasons})
        '
        'bsResults
        '
        '
        'grdvClaims
        '
        Me.grdvClaims.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdvClaims.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChargeID, Me.colPatName, Me.colServiceDate, Me.colChargeAmt, Me.colPmtAmt, Me.colControlID, Me.colPayer, Me.colProvName, Me.colClientID, Me.colValidityCheck, Me.colViewCharge, Me.colServiceLineKey})
        Me.grdvClaims.DetailHeight = 50
        Me.grdvClaims.GridControl = Me.grdResults
        Me.grdvClaims.Name = "grdvClaims"
        Me.grdvClaims.OptionsCustomization.AllowSort = False
        Me.grdvClaims.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdvClaims.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grdvClaims.OptionsView.ShowFooter = True
        Me.grdvClaims.OptionsView.ShowGroupPanel = False
        '
        'colChargeID
        '
        Me.colChargeID.Caption = "ID"
        Me.colChargeID.FieldName = "ChargeId"
        Me.colChargeID.Name = "colChargeID"
        Me.colChargeID.Visible = True
        Me.colChargeID.VisibleIndex = 0
        '
        'colPatName
        '
        Me.colPatName.Caption = "Patient Name"
        Me.colPatName.FieldName = "colPatName"
        Me.colPatName.Name = "colPatName"
        Me.colPatName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPatName.Visible = True
        Me.colPatName.VisibleIndex = 1
        '
        'colServiceDate
        '
        Me.colServiceDate.Caption = "Service Date"
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        Me.colServiceDate.Visible = True
        Me.colServiceDate.VisibleIndex = 2
        '
        'colChargeAmt
        '
        Me.colChargeAmt.Caption = "Charge Amount"
        Me.colChargeAmt.FieldName = "ChargeAmt"
        Me.colChargeAmt.Name = "colChargeAmt"
        Me.colChargeAmt.Visible = True
        Me.colChargeAmt.VisibleIndex = 3
        '
        'colPmtAmt
        '
        Me.colPmtAmt.Caption = "Payment Amount"
        Me.colPmtAmt.FieldName = "PmtAmt"
        Me.colPmtAmt.Name = "colPmtAmt"
        Me.colPmtAmt.Visible = True
        Me.colPmtAmt.VisibleIndex = 4
        '
        'colControlID
        '
        Me.colControlID.Caption = "Control ID"
        Me.colControlID.FieldName = "ControlID"
        Me.colControlID.Name = "colControlID"
        Me.colControlID.Visible = True
        Me.colControlID.VisibleIndex = 9
        '
        'colPayer
        '
        Me.colPayer.Caption = "Payer"
        Me.colPayer.FieldName = "Payer"
        Me.colPayer.Name = "colPayer"
        Me.colPayer.Visible = True
        Me.colPayer.VisibleIndex = 5
        '
        'colProvName
        '
        Me.colProvName.Caption = "Provider Name"
        Me.colProvName.FieldName = "ProvName"
        Me.colProvName.Name = "colProvName"
        Me.colProvName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colProvName.Visible = True
        Me.colProvName.VisibleIndex = 6
        '
        'colClientID
        '
        Me.colClientID.Caption = "Client ID"
        Me.colClientID.FieldName = "ClientID"
        Me.colClientID.Name = "colClientID"
        '
        'colValidityCheck
        '
        Me.colValidityCheck.Caption = "Validity Check"
        Me.colValidityCheck.ColumnEdit = Me.riViewDetails
        Me.colValidityCheck.FieldName = "ValidityCheck"
        Me.colValidityCheck.Name = "colValidityCheck"
        Me.colValidityCheck.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colValidityCheck.Visible = True
        Me.colValidityCheck.VisibleIndex = 7
        '
        'riViewDetails
        '
        Me.riViewDetails.AutoHeight = False
        Me.riViewDetails.Name = "riViewDetails"
        '
        'colViewCharge
        '
        Me.colViewCharge.AppearanceCell.ForeColor = System.Drawing.Color.Blue
        Me.colViewCharge.AppearanceCell.Options.UseForeColor = True
        Me.colViewCharge.Caption = "View Charge"
        Me.colViewCharge.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.colViewCharge.FieldName = "colViewCharge"
        Me.colViewCharge.Name = "colViewCharge"
        Me.colViewCharge.OptionsColumn.FixedWidth = True
        Me.colViewCharge.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colViewCharge.Visible = True
        Me.colViewCharge.VisibleIndex = 8
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Caption = "View Charge"
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'colServiceLineKey
        '
        Me.colServiceLineKey.Caption = "Service Line Key"
        Me.colServiceLineKey.FieldName = "ServiceLineKey"
        Me.colServiceLineKey.Name = "colServiceLineKey"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.Image = My.Resources.Resources.photo_2
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.HideSelection = False
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        'lcMain
        '
        Me.lcMain.Controls.Add(Me.chkShowWarnings)
        Me.lcMain.Controls.Add(Me.chkShowAlerts)
        Me.lcMain.Controls.Add(Me.LayoutControl4)
        Me.lcMain.Controls.Add(Me.LayoutControl1)
        Me.lcMain.Controls.Add(Me.lstInsuranceCompany)
        Me.lcMain.Controls.Add(Me.grdPaymentHistory)
        Me.lcMain.Controls.Add(Me.LayoutControl3)
        Me.lcMain.Controls.Add(Me.LayoutControl2)
        Me.lcMain.Controls.Add(Me.dtToDate)
        Me.lcMain.Controls.Add(Me.lblFileTotal)
        Me.lcMain.Controls.Add(Me.btnShowClaims)
        Me.lcMain.Controls.Add(Me.btnFilePath)
        Me.lcMain.Controls.Add(Me.dtFromDate)
        Me.lcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcMain.Location = New System.Drawing.Point(0, 0)
        Me.lcMain.Name = "lcMain"
        Me.lcMain.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(935, 145, 801, 587)
        Me.lcMain.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcMain.Root = Me.lcgrpMain
        Me.lcMain.Size = New System.Drawing.Size(985, 628)
        Me.lcMain.TabIndex = 8
        Me.lcMain.Text = "LayoutControl1"
        '
        'chkShowWarnings
        '
        Me.chkShowWarnings.Checked = True
        Me.chkShowWarnings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowWarnings.Location = New System.Drawing.Point(891, 260)
        Me.chkShowWarnings.MaximumSize = New System.Drawing.Size(100, 0)
        Me.chkShowWarnings.Name = "chkShowWarnings"
        Me.chkShowWarnings.Size = New System.Drawing.Size(82, 20)
        Me.chkShowWarnings.TabIndex = 47
        Me.chkShowWarnings.Text = "Warnings"
        Me.chkShowWarnings.UseVisualStyleBackColor = True
        '
        'chkShowAlerts
        '
        Me.chkShowAlerts.Checked = True
        Me.chkShowAlerts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowAlerts.Location = New System.Drawing.Point(824, 260)
        Me.chkShowAlerts.MaximumSize = New System.Drawing.Size(75, 0)
        Me.chkShowAlerts.Name = "chkShowAlerts"
        Me.chkShowAlerts.Size = New System.Drawing.Size(63, 20)
        Me.chkShowAlerts.TabIndex = 46
        Me.chkShowAlerts.Text = "Alerts"
        Me.chkShowAlerts.UseVisualStyleBackColor = True
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.lstSelectFile)
        Me.LayoutControl4.Controls.Add(Me.lblShowCount)
        Me.LayoutControl4.Controls.Add(Me.cmdShowPayments)
        Me.LayoutControl4.Location = New System.Drawing.Point(24, 162)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(948, 63, 250, 350)
        Me.LayoutControl4.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl4.Root = Me.LayoutControlGroup5
        Me.LayoutControl4.Size = New System.Drawing.Size(937, 82)
        Me.LayoutControl4.TabIndex = 45
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'lstSelectFile
        '
        Me.lstSelectFile.FormatString = "g"
        Me.lstSelectFile.FormattingEnabled = True
        Me.lstSelectFile.Location = New System.Drawing.Point(78, 2)
        Me.lstSelectFile.MaximumSize = New System.Drawing.Size(520, 0)
        Me.lstSelectFile.MinimumSize = New System.Drawing.Size(520, 0)
        Me.lstSelectFile.Name = "lstSelectFile"
        Me.lstSelectFile.Size = New System.Drawing.Size(520, 21)
        Me.lstSelectFile.TabIndex = 20
        '
        'lblShowCount
        '
        Me.lblShowCount.Location = New System.Drawing.Point(2, 27)
        Me.lblShowCount.Name = "lblShowCount"
        Me.lblShowCount.Size = New System.Drawing.Size(933, 21)
        Me.lblShowCount.TabIndex = 19
        '
        'cmdShowPayments
        '
        Me.cmdShowPayments.Location = New System.Drawing.Point(195, 52)
        Me.cmdShowPayments.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdShowPayments.MaximumSize = New System.Drawing.Size(150, 0)
        Me.cmdShowPayments.MinimumSize = New System.Drawing.Size(0, 28)
        Me.cmdShowPayments.Name = "cmdShowPayments"
        Me.cmdShowPayments.Size = New System.Drawing.Size(150, 28)
        Me.cmdShowPayments.StyleController = Me.LayoutControl4
        Me.cmdShowPayments.TabIndex = 13
        Me.cmdShowPayments.Text = "View Unprocessed Payments"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem7, Me.lciShowPayments})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(937, 82)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.lblShowCount
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 25)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(937, 25)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.lstSelectFile
        Me.LayoutControlItem7.CustomizationFormText = "Process Dates:"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(937, 25)
        Me.LayoutControlItem7.Text = "Process Dates:"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(72, 13)
        '
        'lciShowPayments
        '
        Me.lciShowPayments.Control = Me.cmdShowPayments
        Me.lciShowPayments.CustomizationFormText = "lciShowPayments"
        Me.lciShowPayments.Location = New System.Drawing.Point(0, 50)
        Me.lciShowPayments.Name = "lciShowPayments"
        Me.lciShowPayments.Padding = New DevExpress.XtraLayout.Utils.Padding(195, 2, 2, 2)
        Me.lciShowPayments.Size = New System.Drawing.Size(937, 32)
        Me.lciShowPayments.Text = "lciShowPayments"
        Me.lciShowPayments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowPayments.TextToControlDistance = 0
        Me.lciShowPayments.TextVisible = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnSearchERA)
        Me.LayoutControl1.Location = New System.Drawing.Point(222, 130)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(739, 28)
        Me.LayoutControl1.TabIndex = 44
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnSearchERA
        '
        Me.btnSearchERA.Location = New System.Drawing.Point(294, 0)
        Me.btnSearchERA.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSearchERA.MaximumSize = New System.Drawing.Size(150, 0)
        Me.btnSearchERA.MinimumSize = New System.Drawing.Size(0, 28)
        Me.btnSearchERA.Name = "btnSearchERA"
        Me.btnSearchERA.Size = New System.Drawing.Size(150, 28)
        Me.btnSearchERA.StyleController = Me.LayoutControl1
        Me.btnSearchERA.TabIndex = 12
        Me.btnSearchERA.Text = "Search"
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciSearchButton})
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "Root"
        Me.Root.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root.Size = New System.Drawing.Size(739, 28)
        Me.Root.Text = "Root"
        Me.Root.TextVisible = False
        '
        'lciSearchButton
        '
        Me.lciSearchButton.Control = Me.btnSearchERA
        Me.lciSearchButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lciSearchButton.CustomizationFormText = "lciSearchButton"
        Me.lciSearchButton.Location = New System.Drawing.Point(0, 0)
        Me.lciSearchButton.Name = "lciSearchButton"
        Me.lciSearchButton.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lciSearchButton.Size = New System.Drawing.Size(739, 28)
        Me.lciSearchButton.Text = "lciSearchButton"
        Me.lciSearchButton.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSearchButton.TextToControlDistance = 0
        Me.lciSearchButton.TextVisible = False
        '
        'lstInsuranceCompany
        '
        Me.lstInsuranceCompany.FormattingEnabled = True
        Me.lstInsuranceCompany.Location = New System.Drawing.Point(128, 78)
        Me.lstInsuranceCompany.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lstInsuranceCompany.Name = "lstInsuranceCompany"
        Me.lstInsuranceCompany.Size = New System.Drawing.Size(500, 21)
        Me.lstInsuranceCompany.TabIndex = 43
        '
        'grdPaymentHistory
        '
        Me.grdPaymentHistory.DataSource = Me.bsHistoryResults
        Me.grdPaymentHistory.Location = New System.Drawing.Point(24, 44)
        Me.grdPaymentHistory.MainView = Me.grdvPaymentHistory
        Me.grdPaymentHistory.MaximumSize = New System.Drawing.Size(0, 200)
        Me.grdPaymentHistory.MinimumSize = New System.Drawing.Size(0, 200)
        Me.grdPaymentHistory.Name = "grdPaymentHistory"
        Me.grdPaymentHistory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit2})
        Me.grdPaymentHistory.Size = New System.Drawing.Size(937, 200)
        Me.grdPaymentHistory.TabIndex = 18
        Me.grdPaymentHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdvPaymentHistory, Me.GridView1})
        '
        'bsHistoryResults
        '
        '
        'grdvPaymentHistory
        '
        Me.grdvPaymentHistory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdvPaymentHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colServiceLnKey, Me.colPaymentDate, Me.colServiceDateP, Me.colClientName, Me.colPaymentAmt, Me.colPayerName, Me.colProviderName})
        Me.grdvPaymentHistory.DetailHeight = 50
        Me.grdvPaymentHistory.GridControl = Me.grdPaymentHistory
        Me.grdvPaymentHistory.Name = "grdvPaymentHistory"
        Me.grdvPaymentHistory.OptionsBehavior.Editable = False
        Me.grdvPaymentHistory.OptionsBehavior.ReadOnly = True
        Me.grdvPaymentHistory.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdvPaymentHistory.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grdvPaymentHistory.OptionsView.ShowFooter = True
        Me.grdvPaymentHistory.OptionsView.ShowGroupPanel = False
        '
        'colServiceLnKey
        '
        Me.colServiceLnKey.Caption = "Service Line Key"
        Me.colServiceLnKey.FieldName = "ServiceLineKey"
        Me.colServiceLnKey.Name = "colServiceLnKey"
        '
        'colPaymentDate
        '
        Me.colPaymentDate.Caption = "Payment Date"
        Me.colPaymentDate.DisplayFormat.FormatString = "MM/dd/yyyy HH:mm:ss"
        Me.colPaymentDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPaymentDate.FieldName = "PaymentDate"
        Me.colPaymentDate.Name = "colPaymentDate"
        Me.colPaymentDate.Visible = True
        Me.colPaymentDate.VisibleIndex = 0
        '
        'colServiceDateP
        '
        Me.colServiceDateP.Caption = "Service Date"
        Me.colServiceDateP.FieldName = "ServiceDate"
        Me.colServiceDateP.Name = "colServiceDateP"
        Me.colServiceDateP.Visible = True
        Me.colServiceDateP.VisibleIndex = 1
        '
        'colClientName
        '
        Me.colClientName.Caption = "Client Name"
        Me.colClientName.FieldName = "ClientName"
        Me.colClientName.Name = "colClientName"
        Me.colClientName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colClientName.Visible = True
        Me.colClientName.VisibleIndex = 2
        '
        'colPaymentAmt
        '
        Me.colPaymentAmt.Caption = "Payment Amount"
        Me.colPaymentAmt.FieldName = "PaymentAmt"
        Me.colPaymentAmt.Name = "colPaymentAmt"
        Me.colPaymentAmt.Visible = True
        Me.colPaymentAmt.VisibleIndex = 3
        '
        'colPayerName
        '
        Me.colPayerName.Caption = "Payer Name"
        Me.colPayerName.FieldName = "PayerName"
        Me.colPayerName.Name = "colPayerName"
        Me.colPayerName.Visible = True
        Me.colPayerName.VisibleIndex = 5
        '
        'colProviderName
        '
        Me.colProviderName.Caption = "Provider Name"
        Me.colProviderName.FieldName = "ProviderName"
        Me.colProviderName.Name = "colProviderName"
        Me.colProviderName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colProviderName.Visible = True
        Me.colProviderName.VisibleIndex = 4
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Image = My.Resources.Resources.photo_2
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.grdPaymentHistory
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Adjustment Code"
        Me.GridColumn1.FieldName = "AdjustmentCode"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 125
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Adjustment Reason"
        Me.GridColumn2.FieldName = "AdjustmentReason"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "AdjustmentReason", "Total:")})
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 138
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn3.Caption = "Amount"
        Me.GridColumn3.DisplayFormat.FormatString = "0.00"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "ReasonAmt"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ReasonAmt", "{0:n2}")})
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 653
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.lblInstructions)
        Me.LayoutControl3.Location = New System.Drawing.Point(24, 44)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(937, 30)
        Me.LayoutControl3.TabIndex = 42
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInstructions.Location = New System.Drawing.Point(2, 2)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(933, 26)
        Me.lblInstructions.TabIndex = 4
        Me.lblInstructions.Text = "Press the 'Search' button to view the imported files.  Select the date to view th" & _
            "e unprocessed payments."
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(937, 30)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.lblInstructions
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(937, 30)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.lstPaymentMethod)
        Me.LayoutControl2.Controls.Add(Me.lnkReport)
        Me.LayoutControl2.Controls.Add(Me.grdResults)
        Me.LayoutControl2.Controls.Add(Me.cmdProcessPayment)
        Me.LayoutControl2.Location = New System.Drawing.Point(12, 284)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(959, 244, 250, 350)
        Me.LayoutControl2.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(961, 282)
        Me.LayoutControl2.TabIndex = 20
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'lstPaymentMethod
        '
        Me.lstPaymentMethod.FormattingEnabled = True
        Me.lstPaymentMethod.Location = New System.Drawing.Point(442, 230)
        Me.lstPaymentMethod.MaximumSize = New System.Drawing.Size(150, 0)
        Me.lstPaymentMethod.Name = "lstPaymentMethod"
        Me.lstPaymentMethod.Size = New System.Drawing.Size(150, 21)
        Me.lstPaymentMethod.TabIndex = 19
        '
        'lnkReport
        '
        Me.lnkReport.Location = New System.Drawing.Point(2, 206)
        Me.lnkReport.Name = "lnkReport"
        Me.lnkReport.Size = New System.Drawing.Size(941, 20)
        Me.lnkReport.TabIndex = 18
        Me.lnkReport.TabStop = True
        Me.lnkReport.Text = "View ERA Report"
        '
        'cmdProcessPayment
        '
        Me.cmdProcessPayment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdProcessPayment.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdProcessPayment.Location = New System.Drawing.Point(355, 256)
        Me.cmdProcessPayment.MaximumSize = New System.Drawing.Size(234, 34)
        Me.cmdProcessPayment.MinimumSize = New System.Drawing.Size(234, 34)
        Me.cmdProcessPayment.Name = "cmdProcessPayment"
        Me.cmdProcessPayment.Size = New System.Drawing.Size(234, 34)
        Me.cmdProcessPayment.StyleController = Me.LayoutControl2
        Me.cmdProcessPayment.TabIndex = 17
        Me.cmdProcessPayment.Text = "Process Payments"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.lciProcessButton, Me.LayoutControlItem3, Me.lciPaymentMethods, Me.EmptySpaceItem8})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(945, 292)
        Me.LayoutControlGroup2.Text = "Root"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grdResults
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(945, 204)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciProcessButton
        '
        Me.lciProcessButton.Control = Me.cmdProcessPayment
        Me.lciProcessButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lciProcessButton.CustomizationFormText = "lciProcessButton"
        Me.lciProcessButton.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lciProcessButton.Location = New System.Drawing.Point(0, 254)
        Me.lciProcessButton.Name = "lciProcessButton"
        Me.lciProcessButton.Size = New System.Drawing.Size(945, 38)
        Me.lciProcessButton.Text = "lciProcessButton"
        Me.lciProcessButton.TextSize = New System.Drawing.Size(0, 0)
        Me.lciProcessButton.TextToControlDistance = 0
        Me.lciProcessButton.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.lnkReport
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 204)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(945, 24)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciPaymentMethods
        '
        Me.lciPaymentMethods.Control = Me.lstPaymentMethod
        Me.lciPaymentMethods.CustomizationFormText = "Payment Method: "
        Me.lciPaymentMethods.FillControlToClientArea = False
        Me.lciPaymentMethods.Location = New System.Drawing.Point(348, 228)
        Me.lciPaymentMethods.MaxSize = New System.Drawing.Size(0, 26)
        Me.lciPaymentMethods.MinSize = New System.Drawing.Size(116, 26)
        Me.lciPaymentMethods.Name = "lciPaymentMethods"
        Me.lciPaymentMethods.Size = New System.Drawing.Size(597, 26)
        Me.lciPaymentMethods.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPaymentMethods.Text = "Payment Method: "
        Me.lciPaymentMethods.TextSize = New System.Drawing.Size(88, 13)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 228)
        Me.EmptySpaceItem8.MaxSize = New System.Drawing.Size(0, 26)
        Me.EmptySpaceItem8.MinSize = New System.Drawing.Size(104, 26)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(348, 26)
        Me.EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'dtToDate
        '
        Me.dtToDate.EditValue = Nothing
        Me.dtToDate.Location = New System.Drawing.Point(461, 106)
        Me.dtToDate.MaximumSize = New System.Drawing.Size(150, 20)
        Me.dtToDate.MinimumSize = New System.Drawing.Size(150, 20)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtToDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtToDate.Size = New System.Drawing.Size(150, 20)
        Me.dtToDate.StyleController = Me.lcMain
        Me.dtToDate.TabIndex = 9
        '
        'lblFileTotal
        '
        Me.lblFileTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFileTotal.Location = New System.Drawing.Point(12, 260)
        Me.lblFileTotal.MaximumSize = New System.Drawing.Size(0, 25)
        Me.lblFileTotal.Name = "lblFileTotal"
        Me.lblFileTotal.Size = New System.Drawing.Size(808, 20)
        Me.lblFileTotal.TabIndex = 41
        Me.lblFileTotal.Text = " "
        '
        'btnShowClaims
        '
        Me.btnShowClaims.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnShowClaims.Location = New System.Drawing.Point(392, 152)
        Me.btnShowClaims.MaximumSize = New System.Drawing.Size(200, 35)
        Me.btnShowClaims.Name = "btnShowClaims"
        Me.btnShowClaims.Size = New System.Drawing.Size(200, 35)
        Me.btnShowClaims.StyleController = Me.lcMain
        Me.btnShowClaims.TabIndex = 1
        Me.btnShowClaims.Text = "Show Claims from File"
        '
        'btnFilePath
        '
        Me.btnFilePath.Location = New System.Drawing.Point(128, 101)
        Me.btnFilePath.Name = "btnFilePath"
        Me.btnFilePath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFilePath.Size = New System.Drawing.Size(833, 20)
        Me.btnFilePath.StyleController = Me.lcMain
        Me.btnFilePath.TabIndex = 0
        '
        'dtFromDate
        '
        Me.dtFromDate.EditValue = Nothing
        Me.dtFromDate.Location = New System.Drawing.Point(128, 106)
        Me.dtFromDate.MaximumSize = New System.Drawing.Size(150, 20)
        Me.dtFromDate.MinimumSize = New System.Drawing.Size(150, 20)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFromDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFromDate.Size = New System.Drawing.Size(150, 20)
        Me.dtFromDate.StyleController = Me.lcMain
        Me.dtFromDate.TabIndex = 9
        '
        'lcgrpMain
        '
        Me.lcgrpMain.CustomizationFormText = "Root"
        Me.lcgrpMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgrpMain.GroupBordersVisible = False
        Me.lcgrpMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.tcgFileSearch, Me.LayoutControlItem17, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlItem14, Me.LayoutControlItem16})
        Me.lcgrpMain.Location = New System.Drawing.Point(0, 0)
        Me.lcgrpMain.Name = "Root"
        Me.lcgrpMain.Size = New System.Drawing.Size(985, 628)
        Me.lcgrpMain.Text = "Root"
        Me.lcgrpMain.TextLocation = DevExpress.Utils.Locations.Top
        '
        'tcgFileSearch
        '
        Me.tcgFileSearch.CustomizationFormText = "TabbedControlGroup1"
        Me.tcgFileSearch.Location = New System.Drawing.Point(0, 0)
        Me.tcgFileSearch.Name = "tcgFileSearch"
        Me.tcgFileSearch.SelectedTabPage = Me.lcgFilePath
        Me.tcgFileSearch.SelectedTabPageIndex = 0
        Me.tcgFileSearch.Size = New System.Drawing.Size(965, 248)
        Me.tcgFileSearch.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgFilePath, Me.lcgProcessedSearch, Me.lcgPaymentHistory})
        Me.tcgFileSearch.Text = "tcgFileSearch"
        '
        'lcgFilePath
        '
        Me.lcgFilePath.CustomizationFormText = "Filter"
        Me.lcgFilePath.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.lcgFilePath.ExpandButtonVisible = True
        Me.lcgFilePath.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciFilePath, Me.lciShowClaimsButton, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.EmptySpaceItem4})
        Me.lcgFilePath.Location = New System.Drawing.Point(0, 0)
        Me.lcgFilePath.Name = "lcgFilePath"
        Me.lcgFilePath.Size = New System.Drawing.Size(941, 204)
        Me.lcgFilePath.Text = "Locate the Electronic Remittance Advice (ERA) that you would like to examine."
        '
        'lciFilePath
        '
        Me.lciFilePath.Control = Me.btnFilePath
        Me.lciFilePath.CustomizationFormText = "835 File Path:"
        Me.lciFilePath.Location = New System.Drawing.Point(0, 57)
        Me.lciFilePath.Name = "lciFilePath"
        Me.lciFilePath.Size = New System.Drawing.Size(941, 24)
        Me.lciFilePath.Text = "ERA File Path:"
        Me.lciFilePath.TextSize = New System.Drawing.Size(100, 13)
        '
        'lciShowClaimsButton
        '
        Me.lciShowClaimsButton.Control = Me.btnShowClaims
        Me.lciShowClaimsButton.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lciShowClaimsButton.CustomizationFormText = "lciShowClaimsButton"
        Me.lciShowClaimsButton.ImageAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lciShowClaimsButton.Location = New System.Drawing.Point(0, 108)
        Me.lciShowClaimsButton.Name = "lciShowClaimsButton"
        Me.lciShowClaimsButton.Size = New System.Drawing.Size(941, 39)
        Me.lciShowClaimsButton.Text = "lciShowClaimsButton"
        Me.lciShowClaimsButton.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowClaimsButton.TextToControlDistance = 0
        Me.lciShowClaimsButton.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 81)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(941, 27)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(941, 57)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 147)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(941, 57)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgProcessedSearch
        '
        Me.lcgProcessedSearch.CustomizationFormText = "View Already Processed Files"
        Me.lcgProcessedSearch.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciProcessedFrom, Me.lciProcessedTo, Me.lciInstructions, Me.lciInsuranceCoList, Me.LayoutControlItem5, Me.LayoutControlItem6})
        Me.lcgProcessedSearch.Location = New System.Drawing.Point(0, 0)
        Me.lcgProcessedSearch.Name = "lcgProcessedSearch"
        Me.lcgProcessedSearch.Size = New System.Drawing.Size(941, 204)
        Me.lcgProcessedSearch.Text = "View Unprocessed Payments"
        '
        'lciProcessedFrom
        '
        Me.lciProcessedFrom.Control = Me.dtFromDate
        Me.lciProcessedFrom.CustomizationFormText = "Processed From:"
        Me.lciProcessedFrom.Location = New System.Drawing.Point(0, 62)
        Me.lciProcessedFrom.MaxSize = New System.Drawing.Size(333, 0)
        Me.lciProcessedFrom.MinSize = New System.Drawing.Size(333, 24)
        Me.lciProcessedFrom.Name = "lciProcessedFrom"
        Me.lciProcessedFrom.Size = New System.Drawing.Size(333, 24)
        Me.lciProcessedFrom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciProcessedFrom.Text = "Processed From:"
        Me.lciProcessedFrom.TextSize = New System.Drawing.Size(100, 13)
        '
        'lciProcessedTo
        '
        Me.lciProcessedTo.Control = Me.dtToDate
        Me.lciProcessedTo.CustomizationFormText = "Processed To:"
        Me.lciProcessedTo.Location = New System.Drawing.Point(333, 62)
        Me.lciProcessedTo.MinSize = New System.Drawing.Size(205, 24)
        Me.lciProcessedTo.Name = "lciProcessedTo"
        Me.lciProcessedTo.Size = New System.Drawing.Size(608, 24)
        Me.lciProcessedTo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciProcessedTo.Text = "Processed To:"
        Me.lciProcessedTo.TextSize = New System.Drawing.Size(100, 13)
        '
        'lciInstructions
        '
        Me.lciInstructions.Control = Me.LayoutControl3
        Me.lciInstructions.CustomizationFormText = "LayoutControlItem14"
        Me.lciInstructions.Location = New System.Drawing.Point(0, 0)
        Me.lciInstructions.Name = "lciInstructions"
        Me.lciInstructions.Size = New System.Drawing.Size(941, 34)
        Me.lciInstructions.Text = "lciInstructions"
        Me.lciInstructions.TextSize = New System.Drawing.Size(0, 0)
        Me.lciInstructions.TextToControlDistance = 0
        Me.lciInstructions.TextVisible = False
        '
        'lciInsuranceCoList
        '
        Me.lciInsuranceCoList.Control = Me.lstInsuranceCompany
        Me.lciInsuranceCoList.CustomizationFormText = "Insurance Company:"
        Me.lciInsuranceCoList.Location = New System.Drawing.Point(0, 34)
        Me.lciInsuranceCoList.Name = "lciInsuranceCoList"
        Me.lciInsuranceCoList.Size = New System.Drawing.Size(941, 28)
        Me.lciInsuranceCoList.Text = "Insurance Company:"
        Me.lciInsuranceCoList.TextSize = New System.Drawing.Size(100, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LayoutControl1
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 86)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(200, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(941, 32)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.LayoutControl4
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 118)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(349, 85)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(941, 86)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lcgPaymentHistory
        '
        Me.lcgPaymentHistory.CustomizationFormText = "LayoutControlGroup4"
        Me.lcgPaymentHistory.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.lcgPaymentHistory.Location = New System.Drawing.Point(0, 0)
        Me.lcgPaymentHistory.Name = "lcgPaymentHistory"
        Me.lcgPaymentHistory.Size = New System.Drawing.Size(941, 204)
        Me.lcgPaymentHistory.Text = "Payment History"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdPaymentHistory
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(941, 204)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.LayoutControl2
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 272)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(24, 24)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(965, 286)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.lblFileTotal
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 248)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(24, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(812, 24)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 558)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(965, 50)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.chkShowAlerts
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(812, 248)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(24, 24)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(67, 24)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.chkShowWarnings
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(879, 248)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(24, 24)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(86, 24)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 228)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(358, 30)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 258)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(961, 12)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(184, 44)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(740, 20)
        Me.TextEdit1.StyleController = Me.lcMain
        Me.TextEdit1.TabIndex = 17
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 735)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(928, 25)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(50, 20)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'dlgFile
        '
        '
        'colPatFirstName
        '
        Me.colPatFirstName.Caption = "First Name"
        Me.colPatFirstName.FieldName = "Name"
        Me.colPatFirstName.Name = "colPatFirstName"
        Me.colPatFirstName.Visible = True
        Me.colPatFirstName.VisibleIndex = 1
        Me.colPatFirstName.Width = 87
        '
        'SimpleLabelItem3
        '
        Me.SimpleLabelItem3.AllowHotTrack = False
        Me.SimpleLabelItem3.CustomizationFormText = "Only unprocessed payments are shown."
        Me.SimpleLabelItem3.Location = New System.Drawing.Point(708, 17)
        Me.SimpleLabelItem3.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem3.Size = New System.Drawing.Size(276, 17)
        Me.SimpleLabelItem3.Text = "Only unprocessed payments are shown."
        Me.SimpleLabelItem3.TextSize = New System.Drawing.Size(272, 13)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.CustomizationFormText = "LabelSimpleLabelItem1"
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(634, 0)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(307, 17)
        Me.SimpleLabelItem1.Text = "Double-click a date to view."
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(235, 13)
        '
        'bsPaymentMethods
        '
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(723, 333)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(241, 248)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(241, 44)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        '
        'frmRemits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(985, 628)
        Me.Controls.Add(Me.lcMain)
        Me.Controls.Add(Me.lblError)
        Me.Name = "frmRemits"
        Me.Text = "Claims Remittance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdvReasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riViewDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcMain.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSearchButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPaymentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHistoryResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvPaymentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProcessButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaymentMethods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFilePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgrpMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcgFileSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowClaimsButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgProcessedSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProcessedFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProcessedTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciInsuranceCoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPaymentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPaymentMethods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
