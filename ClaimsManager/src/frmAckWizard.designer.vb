Partial Class frmAckWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim GridLevelNode4 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAckWizard))
        Me.grdvwBilling = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colBillingKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBillCoName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBillProvFirstName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBillProvLastName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdElecClaims = New DevExpress.XtraGrid.GridControl
        Me.grdvwElecMain = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colHeaderKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colClaimID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdvwSubscriber = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.grdSubKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colClientName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubscriberName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPayerName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdvwClaims = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.grdClaimID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRendProvName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiag1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiag2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiag3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDiag4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOtherPayerName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdvwServiceLines = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colServiceInfoKey = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProcCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProcModifier = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colServiceUnits = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colServiceAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.wizAckRead = New DevExpress.XtraWizard.WizardControl
        Me.wpWelcome = New DevExpress.XtraWizard.WelcomeWizardPage
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.wpAckFile = New DevExpress.XtraWizard.WizardPage
        Me.lblAckFilePath = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.btnedtAckFile = New DevExpress.XtraEditors.ButtonEdit
        Me.wpComplete = New DevExpress.XtraWizard.CompletionWizardPage
        Me.wpClaimFile = New DevExpress.XtraWizard.WizardPage
        Me.lblClaimFilePath = New DevExpress.XtraEditors.LabelControl
        Me.btnedtClaimFile = New DevExpress.XtraEditors.ButtonEdit
        Me.lblClmFileDesc = New DevExpress.XtraEditors.LabelControl
        Me.rdgrpClaimFileExist = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.wpCompare = New DevExpress.XtraWizard.WizardPage
        Me.lcMain = New DevExpress.XtraLayout.LayoutControl
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl
        Me.lblCompareDesc = New DevExpress.XtraEditors.LabelControl
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.lcAck = New DevExpress.XtraLayout.LayoutControl
        Me.tlstAckContent = New DevExpress.XtraTreeList.TreeList
        Me.colAckLineNo = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colAckSegData = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colAckSegMessage = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colAckPtr = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.hlinkAckFileLoc = New DevExpress.XtraEditors.HyperLinkEdit
        Me.lblAckFileHeader = New DevExpress.XtraEditors.LabelControl
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciAckHeader = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciAckFilePath = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciAckTree = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcClaim = New DevExpress.XtraLayout.LayoutControl
        Me.hlinkClmFileLoc = New DevExpress.XtraEditors.HyperLinkEdit
        Me.lblClaimFileHeader = New DevExpress.XtraEditors.LabelControl
        Me.tlstClmContent = New DevExpress.XtraTreeList.TreeList
        Me.colClmLineNo = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colClmSegData = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colClmMsg = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.colClmErr = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciClmTree = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciClmHeader = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciClmFilePath = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.wpMissingClaimFile = New DevExpress.XtraWizard.WizardPage
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.lblMissingClm = New DevExpress.XtraEditors.LabelControl
        Me.wpReprodProgress = New DevExpress.XtraWizard.WizardPage
        Me.barProgress = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.dlgFile = New System.Windows.Forms.OpenFileDialog
        Me.ReproduceClaimWorker = New System.ComponentModel.BackgroundWorker
        CType(Me.grdvwBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdElecClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvwElecMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvwSubscriber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvwClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvwServiceLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wizAckRead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wizAckRead.SuspendLayout()
        Me.wpWelcome.SuspendLayout()
        Me.wpAckFile.SuspendLayout()
        CType(Me.btnedtAckFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wpClaimFile.SuspendLayout()
        CType(Me.btnedtClaimFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpClaimFileExist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wpCompare.SuspendLayout()
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcMain.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.lcAck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcAck.SuspendLayout()
        CType(Me.tlstAckContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hlinkAckFileLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAckHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAckFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAckTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcClaim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcClaim.SuspendLayout()
        CType(Me.hlinkClmFileLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlstClmContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClmTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClmHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClmFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wpMissingClaimFile.SuspendLayout()
        Me.wpReprodProgress.SuspendLayout()
        CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdvwBilling
        '
        Me.grdvwBilling.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBillingKey, Me.colBillCoName, Me.colBillProvFirstName, Me.colBillProvLastName})
        Me.grdvwBilling.DetailHeight = 1000
        Me.grdvwBilling.GridControl = Me.grdElecClaims
        Me.grdvwBilling.Name = "grdvwBilling"
        Me.grdvwBilling.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwBilling.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwBilling.OptionsBehavior.Editable = False
        Me.grdvwBilling.OptionsView.ShowGroupPanel = False
        Me.grdvwBilling.ViewCaption = "Billing Provider Details"
        '
        'colBillingKey
        '
        Me.colBillingKey.Caption = " "
        Me.colBillingKey.FieldName = "BillingKey"
        Me.colBillingKey.Name = "colBillingKey"
        Me.colBillingKey.Width = 28
        '
        'colBillCoName
        '
        Me.colBillCoName.Caption = "Billing Company"
        Me.colBillCoName.FieldName = "BillCompanyName"
        Me.colBillCoName.Name = "colBillCoName"
        Me.colBillCoName.Visible = True
        Me.colBillCoName.VisibleIndex = 0
        Me.colBillCoName.Width = 101
        '
        'colBillProvFirstName
        '
        Me.colBillProvFirstName.Caption = "Bill Prov Firstname"
        Me.colBillProvFirstName.FieldName = "BillProvFirstName"
        Me.colBillProvFirstName.Name = "colBillProvFirstName"
        Me.colBillProvFirstName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colBillProvFirstName.Visible = True
        Me.colBillProvFirstName.VisibleIndex = 1
        Me.colBillProvFirstName.Width = 145
        '
        'colBillProvLastName
        '
        Me.colBillProvLastName.Caption = "Bill Prov Lastname"
        Me.colBillProvLastName.FieldName = "BillProvLastName"
        Me.colBillProvLastName.Name = "colBillProvLastName"
        Me.colBillProvLastName.Visible = True
        Me.colBillProvLastName.VisibleIndex = 2
        Me.colBillProvLastName.Width = 297
        '
        'grdElecClaims
        '
        Me.grdElecClaims.Dock = System.Windows.Forms.DockStyle.Bottom
        GridLevelNode1.LevelTemplate = Me.grdvwBilling
        GridLevelNode4.LevelTemplate = Me.grdvwSubscriber
        GridLevelNode3.LevelTemplate = Me.grdvwClaims
        GridLevelNode2.LevelTemplate = Me.grdvwServiceLines
        GridLevelNode2.RelationName = "ServiceLines"
        GridLevelNode3.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        GridLevelNode3.RelationName = "Claims"
        GridLevelNode4.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        GridLevelNode4.RelationName = "Subscriber"
        GridLevelNode1.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode4})
        GridLevelNode1.RelationName = "BillingInfo"
        Me.grdElecClaims.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdElecClaims.Location = New System.Drawing.Point(0, 114)
        Me.grdElecClaims.LookAndFeel.SkinName = "Blue"
        Me.grdElecClaims.MainView = Me.grdvwElecMain
        Me.grdElecClaims.Name = "grdElecClaims"
        Me.grdElecClaims.Size = New System.Drawing.Size(968, 380)
        Me.grdElecClaims.TabIndex = 1
        Me.grdElecClaims.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdvwElecMain, Me.grdvwSubscriber, Me.grdvwClaims, Me.grdvwServiceLines, Me.grdvwBilling})
        '
        'grdvwElecMain
        '
        Me.grdvwElecMain.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHeaderKey, Me.colDate, Me.colClaimID})
        Me.grdvwElecMain.DetailHeight = 1000
        Me.grdvwElecMain.GridControl = Me.grdElecClaims
        Me.grdvwElecMain.Name = "grdvwElecMain"
        Me.grdvwElecMain.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwElecMain.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwElecMain.OptionsBehavior.Editable = False
        Me.grdvwElecMain.OptionsView.ShowGroupPanel = False
        Me.grdvwElecMain.PaintStyleName = "Skin"
        '
        'colHeaderKey
        '
        Me.colHeaderKey.Caption = " "
        Me.colHeaderKey.FieldName = "HeaderKey"
        Me.colHeaderKey.Name = "colHeaderKey"
        Me.colHeaderKey.Width = 42
        '
        'colDate
        '
        Me.colDate.Caption = "Batch Date"
        Me.colDate.FieldName = "DateCreated"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 104
        '
        'colClaimID
        '
        Me.colClaimID.Caption = "Claim ID"
        Me.colClaimID.FieldName = "ControlNo"
        Me.colClaimID.Name = "colClaimID"
        Me.colClaimID.Visible = True
        Me.colClaimID.VisibleIndex = 1
        Me.colClaimID.Width = 425
        '
        'grdvwSubscriber
        '
        Me.grdvwSubscriber.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdSubKey, Me.colClientName, Me.colSubscriberName, Me.colPayerName})
        Me.grdvwSubscriber.DetailHeight = 1000
        Me.grdvwSubscriber.GridControl = Me.grdElecClaims
        Me.grdvwSubscriber.Name = "grdvwSubscriber"
        Me.grdvwSubscriber.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwSubscriber.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwSubscriber.OptionsBehavior.Editable = False
        Me.grdvwSubscriber.OptionsView.ShowFooter = True
        Me.grdvwSubscriber.OptionsView.ShowGroupPanel = False
        Me.grdvwSubscriber.ViewCaption = "Subscriber-Patient Details"
        '
        'grdSubKey
        '
        Me.grdSubKey.Caption = " "
        Me.grdSubKey.FieldName = "SubscriberKey"
        Me.grdSubKey.Name = "grdSubKey"
        Me.grdSubKey.Width = 48
        '
        'colClientName
        '
        Me.colClientName.Caption = "Client Name"
        Me.colClientName.FieldName = "ClntName"
        Me.colClientName.Name = "colClientName"
        Me.colClientName.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "ClntName", "Total={0:n0}")})
        Me.colClientName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colClientName.Visible = True
        Me.colClientName.VisibleIndex = 0
        Me.colClientName.Width = 126
        '
        'colSubscriberName
        '
        Me.colSubscriberName.Caption = "Subscriber Name"
        Me.colSubscriberName.FieldName = "SubscriberName"
        Me.colSubscriberName.Name = "colSubscriberName"
        Me.colSubscriberName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSubscriberName.Visible = True
        Me.colSubscriberName.VisibleIndex = 1
        Me.colSubscriberName.Width = 146
        '
        'colPayerName
        '
        Me.colPayerName.Caption = "Payer Name"
        Me.colPayerName.FieldName = "DestPayerName"
        Me.colPayerName.Name = "colPayerName"
        Me.colPayerName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colPayerName.Visible = True
        Me.colPayerName.VisibleIndex = 2
        Me.colPayerName.Width = 266
        '
        'grdvwClaims
        '
        Me.grdvwClaims.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdClaimID, Me.colRendProvName, Me.colDiag1, Me.colDiag2, Me.colDiag3, Me.colDiag4, Me.colOtherPayerName})
        Me.grdvwClaims.DetailHeight = 1000
        Me.grdvwClaims.GridControl = Me.grdElecClaims
        Me.grdvwClaims.Name = "grdvwClaims"
        Me.grdvwClaims.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwClaims.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwClaims.OptionsBehavior.Editable = False
        Me.grdvwClaims.OptionsView.ShowGroupPanel = False
        Me.grdvwClaims.ViewCaption = "Claim Details"
        '
        'grdClaimID
        '
        Me.grdClaimID.Caption = " "
        Me.grdClaimID.FieldName = "ClaimsKey"
        Me.grdClaimID.Name = "grdClaimID"
        Me.grdClaimID.Width = 43
        '
        'colRendProvName
        '
        Me.colRendProvName.Caption = "Rend. Provider Name"
        Me.colRendProvName.FieldName = "RendProvName"
        Me.colRendProvName.Name = "colRendProvName"
        Me.colRendProvName.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colRendProvName.Visible = True
        Me.colRendProvName.VisibleIndex = 0
        Me.colRendProvName.Width = 118
        '
        'colDiag1
        '
        Me.colDiag1.Caption = "Diag 1"
        Me.colDiag1.FieldName = "DiagnosisCode1"
        Me.colDiag1.Name = "colDiag1"
        Me.colDiag1.Visible = True
        Me.colDiag1.VisibleIndex = 1
        Me.colDiag1.Width = 96
        '
        'colDiag2
        '
        Me.colDiag2.Caption = "Diag 2"
        Me.colDiag2.FieldName = "DiagnosisCode2"
        Me.colDiag2.Name = "colDiag2"
        Me.colDiag2.Visible = True
        Me.colDiag2.VisibleIndex = 2
        Me.colDiag2.Width = 79
        '
        'colDiag3
        '
        Me.colDiag3.Caption = "Diag 3"
        Me.colDiag3.FieldName = "DiagnosisCode3"
        Me.colDiag3.Name = "colDiag3"
        Me.colDiag3.Visible = True
        Me.colDiag3.VisibleIndex = 3
        Me.colDiag3.Width = 79
        '
        'colDiag4
        '
        Me.colDiag4.Caption = "Diag 4"
        Me.colDiag4.FieldName = "DiagnosisCode4"
        Me.colDiag4.Name = "colDiag4"
        Me.colDiag4.Visible = True
        Me.colDiag4.VisibleIndex = 4
        Me.colDiag4.Width = 79
        '
        'colOtherPayerName
        '
        Me.colOtherPayerName.Caption = "Other Payer Name"
        Me.colOtherPayerName.FieldName = "OtherPayerName"
        Me.colOtherPayerName.Name = "colOtherPayerName"
        Me.colOtherPayerName.Visible = True
        Me.colOtherPayerName.VisibleIndex = 5
        Me.colOtherPayerName.Width = 92
        '
        'grdvwServiceLines
        '
        Me.grdvwServiceLines.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colServiceInfoKey, Me.colServiceDate, Me.colProcCode, Me.colProcModifier, Me.colServiceUnits, Me.colServiceAmount})
        Me.grdvwServiceLines.DetailHeight = 1000
        Me.grdvwServiceLines.GridControl = Me.grdElecClaims
        Me.grdvwServiceLines.Name = "grdvwServiceLines"
        Me.grdvwServiceLines.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwServiceLines.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdvwServiceLines.OptionsBehavior.Editable = False
        Me.grdvwServiceLines.OptionsView.ShowFooter = True
        Me.grdvwServiceLines.OptionsView.ShowGroupPanel = False
        Me.grdvwServiceLines.ViewCaption = "Service Line Details"
        '
        'colServiceInfoKey
        '
        Me.colServiceInfoKey.Caption = " "
        Me.colServiceInfoKey.FieldName = "ServiceInfoKey"
        Me.colServiceInfoKey.Name = "colServiceInfoKey"
        Me.colServiceInfoKey.Width = 43
        '
        'colServiceDate
        '
        Me.colServiceDate.Caption = "Service Date"
        Me.colServiceDate.DisplayFormat.FormatString = "MM/dd/yyyy"
        Me.colServiceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        Me.colServiceDate.Visible = True
        Me.colServiceDate.VisibleIndex = 0
        Me.colServiceDate.Width = 165
        '
        'colProcCode
        '
        Me.colProcCode.Caption = "Procedure Code"
        Me.colProcCode.FieldName = "ProcedureCode"
        Me.colProcCode.Name = "colProcCode"
        Me.colProcCode.Visible = True
        Me.colProcCode.VisibleIndex = 1
        Me.colProcCode.Width = 165
        '
        'colProcModifier
        '
        Me.colProcModifier.Caption = "Modifier"
        Me.colProcModifier.FieldName = "ProcedureModifier"
        Me.colProcModifier.Name = "colProcModifier"
        Me.colProcModifier.Visible = True
        Me.colProcModifier.VisibleIndex = 2
        Me.colProcModifier.Width = 165
        '
        'colServiceUnits
        '
        Me.colServiceUnits.Caption = "Units"
        Me.colServiceUnits.FieldName = "ServiceUnits"
        Me.colServiceUnits.Name = "colServiceUnits"
        Me.colServiceUnits.Visible = True
        Me.colServiceUnits.VisibleIndex = 3
        Me.colServiceUnits.Width = 176
        '
        'colServiceAmount
        '
        Me.colServiceAmount.Caption = "Service Amount"
        Me.colServiceAmount.DisplayFormat.FormatString = "c2"
        Me.colServiceAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colServiceAmount.FieldName = "ServiceAmount"
        Me.colServiceAmount.Name = "colServiceAmount"
        Me.colServiceAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ServiceAmount", "Total = {0:n2}")})
        Me.colServiceAmount.Visible = True
        Me.colServiceAmount.VisibleIndex = 4
        Me.colServiceAmount.Width = 165
        '
        'wizAckRead
        '
        Me.wizAckRead.Controls.Add(Me.wpWelcome)
        Me.wizAckRead.Controls.Add(Me.wpAckFile)
        Me.wizAckRead.Controls.Add(Me.wpComplete)
        Me.wizAckRead.Controls.Add(Me.wpClaimFile)
        Me.wizAckRead.Controls.Add(Me.wpCompare)
        Me.wizAckRead.Controls.Add(Me.wpMissingClaimFile)
        Me.wizAckRead.Controls.Add(Me.wpReprodProgress)
        Me.wizAckRead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wizAckRead.Location = New System.Drawing.Point(0, 0)
        Me.wizAckRead.Name = "wizAckRead"
        Me.wizAckRead.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.wpWelcome, Me.wpAckFile, Me.wpClaimFile, Me.wpMissingClaimFile, Me.wpReprodProgress, Me.wpCompare, Me.wpComplete})
        Me.wizAckRead.Size = New System.Drawing.Size(1028, 657)
        Me.wizAckRead.Text = "Back"
        Me.wizAckRead.WizardStyle = DevExpress.XtraWizard.WizardStyle.WizardAero
        '
        'wpWelcome
        '
        Me.wpWelcome.Controls.Add(Me.LabelControl1)
        Me.wpWelcome.IntroductionText = "This wizard will walk you through the process of reading and interpreting a 999 A" & _
            "cknowledgement File"
        Me.wpWelcome.Name = "wpWelcome"
        Me.wpWelcome.Size = New System.Drawing.Size(968, 494)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(573, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "This wizard will walk you through the process of reading and interpreting a 999 A" & _
            "cknowledgement File"
        '
        'wpAckFile
        '
        Me.wpAckFile.Controls.Add(Me.lblAckFilePath)
        Me.wpAckFile.Controls.Add(Me.LabelControl2)
        Me.wpAckFile.Controls.Add(Me.btnedtAckFile)
        Me.wpAckFile.Name = "wpAckFile"
        Me.wpAckFile.Size = New System.Drawing.Size(968, 494)
        Me.wpAckFile.Text = "Acknowledgement File"
        '
        'lblAckFilePath
        '
        Me.lblAckFilePath.Location = New System.Drawing.Point(15, 53)
        Me.lblAckFilePath.Name = "lblAckFilePath"
        Me.lblAckFilePath.Size = New System.Drawing.Size(89, 13)
        Me.lblAckFilePath.TabIndex = 7
        Me.lblAckFilePath.Text = "999 Ack File Path :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(15, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(472, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "If you received a 999 Acknowledgement file from your payer, browse to the file an" & _
            "d select it here."
        '
        'btnedtAckFile
        '
        Me.btnedtAckFile.Location = New System.Drawing.Point(110, 50)
        Me.btnedtAckFile.Name = "btnedtAckFile"
        Me.btnedtAckFile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnedtAckFile.Size = New System.Drawing.Size(384, 20)
        Me.btnedtAckFile.TabIndex = 5
        '
        'wpComplete
        '
        Me.wpComplete.Name = "wpComplete"
        Me.wpComplete.Size = New System.Drawing.Size(968, 494)
        Me.wpComplete.Text = "Wizard is now complete"
        '
        'wpClaimFile
        '
        Me.wpClaimFile.Controls.Add(Me.lblClaimFilePath)
        Me.wpClaimFile.Controls.Add(Me.btnedtClaimFile)
        Me.wpClaimFile.Controls.Add(Me.lblClmFileDesc)
        Me.wpClaimFile.Controls.Add(Me.rdgrpClaimFileExist)
        Me.wpClaimFile.Controls.Add(Me.LabelControl3)
        Me.wpClaimFile.Name = "wpClaimFile"
        Me.wpClaimFile.Size = New System.Drawing.Size(968, 494)
        Me.wpClaimFile.Text = "Claim File"
        '
        'lblClaimFilePath
        '
        Me.lblClaimFilePath.Location = New System.Drawing.Point(28, 142)
        Me.lblClaimFilePath.Name = "lblClaimFilePath"
        Me.lblClaimFilePath.Size = New System.Drawing.Size(90, 13)
        Me.lblClaimFilePath.TabIndex = 7
        Me.lblClaimFilePath.Text = "837 Claim File Path"
        '
        'btnedtClaimFile
        '
        Me.btnedtClaimFile.Location = New System.Drawing.Point(124, 139)
        Me.btnedtClaimFile.Name = "btnedtClaimFile"
        Me.btnedtClaimFile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnedtClaimFile.Size = New System.Drawing.Size(413, 20)
        Me.btnedtClaimFile.TabIndex = 6
        '
        'lblClmFileDesc
        '
        Me.lblClmFileDesc.Location = New System.Drawing.Point(28, 114)
        Me.lblClmFileDesc.Name = "lblClmFileDesc"
        Me.lblClmFileDesc.Size = New System.Drawing.Size(235, 13)
        Me.lblClmFileDesc.TabIndex = 2
        Me.lblClmFileDesc.Text = "If YES, browse to the claim file and select it here "
        '
        'rdgrpClaimFileExist
        '
        Me.rdgrpClaimFileExist.EditValue = Global.Microsoft.VisualBasic.ChrW(89)
        Me.rdgrpClaimFileExist.Location = New System.Drawing.Point(43, 41)
        Me.rdgrpClaimFileExist.Name = "rdgrpClaimFileExist"
        Me.rdgrpClaimFileExist.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Global.Microsoft.VisualBasic.ChrW(89), "YES"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Global.Microsoft.VisualBasic.ChrW(78), "NO")})
        Me.rdgrpClaimFileExist.Size = New System.Drawing.Size(85, 46)
        Me.rdgrpClaimFileExist.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(28, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(399, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Do you have the corresponding claim file that produced the 999 acknowledgement?"
        '
        'wpCompare
        '
        Me.wpCompare.Controls.Add(Me.lcMain)
        Me.wpCompare.Name = "wpCompare"
        Me.wpCompare.Size = New System.Drawing.Size(968, 494)
        Me.wpCompare.Text = "Ack File vs. Claim File "
        '
        'lcMain
        '
        Me.lcMain.Controls.Add(Me.lblWarning)
        Me.lcMain.Controls.Add(Me.lblCompareDesc)
        Me.lcMain.Controls.Add(Me.SplitContainerControl1)
        Me.lcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcMain.Location = New System.Drawing.Point(0, 0)
        Me.lcMain.Name = "lcMain"
        Me.lcMain.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcMain.Root = Me.LayoutControlGroup3
        Me.lcMain.Size = New System.Drawing.Size(968, 494)
        Me.lcMain.TabIndex = 12
        Me.lcMain.Text = "LayoutControl1"
        '
        'lblWarning
        '
        Me.lblWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(12, 12)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(944, 19)
        Me.lblWarning.StyleController = Me.lcMain
        Me.lblWarning.TabIndex = 13
        '
        'lblCompareDesc
        '
        Me.lblCompareDesc.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCompareDesc.Location = New System.Drawing.Point(12, 35)
        Me.lblCompareDesc.Name = "lblCompareDesc"
        Me.lblCompareDesc.Size = New System.Drawing.Size(944, 26)
        Me.lblCompareDesc.StyleController = Me.lcMain
        Me.lblCompareDesc.TabIndex = 12
        Me.lblCompareDesc.Text = resources.GetString("lblCompareDesc.Text")
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 65)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.lcAck)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.lcClaim)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(944, 417)
        Me.SplitContainerControl1.SplitterPosition = 452
        Me.SplitContainerControl1.TabIndex = 10
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'lcAck
        '
        Me.lcAck.Controls.Add(Me.tlstAckContent)
        Me.lcAck.Controls.Add(Me.hlinkAckFileLoc)
        Me.lcAck.Controls.Add(Me.lblAckFileHeader)
        Me.lcAck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcAck.Location = New System.Drawing.Point(0, 0)
        Me.lcAck.Name = "lcAck"
        Me.lcAck.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1940, 286, 250, 350)
        Me.lcAck.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcAck.Root = Me.LayoutControlGroup1
        Me.lcAck.Size = New System.Drawing.Size(452, 417)
        Me.lcAck.TabIndex = 13
        Me.lcAck.Text = "LayoutControl1"
        '
        'tlstAckContent
        '
        Me.tlstAckContent.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colAckLineNo, Me.colAckSegData, Me.colAckSegMessage, Me.colAckPtr})
        Me.tlstAckContent.IndicatorWidth = 6
        Me.tlstAckContent.Location = New System.Drawing.Point(12, 53)
        Me.tlstAckContent.Name = "tlstAckContent"
        Me.tlstAckContent.OptionsBehavior.Editable = False
        Me.tlstAckContent.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.tlstAckContent.OptionsView.ShowIndicator = False
        Me.tlstAckContent.OptionsView.ShowRoot = False
        Me.tlstAckContent.Size = New System.Drawing.Size(428, 352)
        Me.tlstAckContent.TabIndex = 17
        '
        'colAckLineNo
        '
        Me.colAckLineNo.Caption = "Line No"
        Me.colAckLineNo.FieldName = "colAckLineNo"
        Me.colAckLineNo.Fixed = DevExpress.XtraTreeList.Columns.FixedStyle.Left
        Me.colAckLineNo.Name = "colAckLineNo"
        Me.colAckLineNo.OptionsColumn.FixedWidth = True
        Me.colAckLineNo.Visible = True
        Me.colAckLineNo.VisibleIndex = 0
        Me.colAckLineNo.Width = 44
        '
        'colAckSegData
        '
        Me.colAckSegData.Caption = "Segment Data"
        Me.colAckSegData.FieldName = "colAckSegData"
        Me.colAckSegData.Name = "colAckSegData"
        Me.colAckSegData.OptionsColumn.FixedWidth = True
        Me.colAckSegData.Visible = True
        Me.colAckSegData.VisibleIndex = 1
        Me.colAckSegData.Width = 193
        '
        'colAckSegMessage
        '
        Me.colAckSegMessage.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.colAckSegMessage.AppearanceCell.Options.UseForeColor = True
        Me.colAckSegMessage.Caption = "Message"
        Me.colAckSegMessage.FieldName = "colAckSegMessage"
        Me.colAckSegMessage.Name = "colAckSegMessage"
        Me.colAckSegMessage.Visible = True
        Me.colAckSegMessage.VisibleIndex = 2
        Me.colAckSegMessage.Width = 161
        '
        'colAckPtr
        '
        Me.colAckPtr.Caption = "AckPointer"
        Me.colAckPtr.FieldName = "colAckPtr"
        Me.colAckPtr.Name = "colAckPtr"
        '
        'hlinkAckFileLoc
        '
        Me.hlinkAckFileLoc.EditValue = ""
        Me.hlinkAckFileLoc.Location = New System.Drawing.Point(12, 29)
        Me.hlinkAckFileLoc.Name = "hlinkAckFileLoc"
        Me.hlinkAckFileLoc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.hlinkAckFileLoc.Properties.Appearance.Options.UseBackColor = True
        Me.hlinkAckFileLoc.Size = New System.Drawing.Size(428, 20)
        Me.hlinkAckFileLoc.StyleController = Me.lcAck
        Me.hlinkAckFileLoc.TabIndex = 17
        '
        'lblAckFileHeader
        '
        Me.lblAckFileHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAckFileHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAckFileHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAckFileHeader.Location = New System.Drawing.Point(12, 12)
        Me.lblAckFileHeader.Name = "lblAckFileHeader"
        Me.lblAckFileHeader.Size = New System.Drawing.Size(428, 13)
        Me.lblAckFileHeader.StyleController = Me.lcAck
        Me.lblAckFileHeader.TabIndex = 18
        Me.lblAckFileHeader.Text = "999 Acknowledgement File"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAckHeader, Me.lciAckFilePath, Me.lciAckTree})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(452, 417)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciAckHeader
        '
        Me.lciAckHeader.Control = Me.lblAckFileHeader
        Me.lciAckHeader.CustomizationFormText = "LayoutControlItem1"
        Me.lciAckHeader.Location = New System.Drawing.Point(0, 0)
        Me.lciAckHeader.Name = "lciAckHeader"
        Me.lciAckHeader.Size = New System.Drawing.Size(432, 17)
        Me.lciAckHeader.Text = "lciAckHeader"
        Me.lciAckHeader.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAckHeader.TextToControlDistance = 0
        Me.lciAckHeader.TextVisible = False
        '
        'lciAckFilePath
        '
        Me.lciAckFilePath.Control = Me.hlinkAckFileLoc
        Me.lciAckFilePath.CustomizationFormText = "LayoutControlItem2"
        Me.lciAckFilePath.Location = New System.Drawing.Point(0, 17)
        Me.lciAckFilePath.Name = "lciAckFilePath"
        Me.lciAckFilePath.Size = New System.Drawing.Size(432, 24)
        Me.lciAckFilePath.Text = "lciAckFilePath"
        Me.lciAckFilePath.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAckFilePath.TextToControlDistance = 0
        Me.lciAckFilePath.TextVisible = False
        '
        'lciAckTree
        '
        Me.lciAckTree.Control = Me.tlstAckContent
        Me.lciAckTree.CustomizationFormText = "LayoutControlItem3"
        Me.lciAckTree.Location = New System.Drawing.Point(0, 41)
        Me.lciAckTree.Name = "lciAckTree"
        Me.lciAckTree.Size = New System.Drawing.Size(432, 356)
        Me.lciAckTree.Text = "lciAckTree"
        Me.lciAckTree.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAckTree.TextToControlDistance = 0
        Me.lciAckTree.TextVisible = False
        '
        'lcClaim
        '
        Me.lcClaim.Controls.Add(Me.hlinkClmFileLoc)
        Me.lcClaim.Controls.Add(Me.lblClaimFileHeader)
        Me.lcClaim.Controls.Add(Me.tlstClmContent)
        Me.lcClaim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcClaim.Location = New System.Drawing.Point(0, 0)
        Me.lcClaim.Name = "lcClaim"
        Me.lcClaim.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2346, 298, 250, 350)
        Me.lcClaim.OptionsView.UseDefaultDragAndDropRendering = False
        Me.lcClaim.Root = Me.LayoutControlGroup2
        Me.lcClaim.Size = New System.Drawing.Size(486, 417)
        Me.lcClaim.TabIndex = 17
        Me.lcClaim.Text = "LayoutControl2"
        '
        'hlinkClmFileLoc
        '
        Me.hlinkClmFileLoc.EditValue = ""
        Me.hlinkClmFileLoc.Location = New System.Drawing.Point(12, 29)
        Me.hlinkClmFileLoc.Name = "hlinkClmFileLoc"
        Me.hlinkClmFileLoc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.hlinkClmFileLoc.Properties.Appearance.Options.UseBackColor = True
        Me.hlinkClmFileLoc.Size = New System.Drawing.Size(462, 20)
        Me.hlinkClmFileLoc.StyleController = Me.lcClaim
        Me.hlinkClmFileLoc.TabIndex = 19
        '
        'lblClaimFileHeader
        '
        Me.lblClaimFileHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaimFileHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblClaimFileHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblClaimFileHeader.Location = New System.Drawing.Point(12, 12)
        Me.lblClaimFileHeader.Name = "lblClaimFileHeader"
        Me.lblClaimFileHeader.Size = New System.Drawing.Size(462, 13)
        Me.lblClaimFileHeader.StyleController = Me.lcClaim
        Me.lblClaimFileHeader.TabIndex = 18
        Me.lblClaimFileHeader.Text = "837 Claim File"
        '
        'tlstClmContent
        '
        Me.tlstClmContent.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colClmLineNo, Me.colClmSegData, Me.colClmMsg, Me.colClmErr})
        Me.tlstClmContent.Location = New System.Drawing.Point(12, 53)
        Me.tlstClmContent.Name = "tlstClmContent"
        Me.tlstClmContent.OptionsBehavior.Editable = False
        Me.tlstClmContent.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.tlstClmContent.OptionsView.ShowIndicator = False
        Me.tlstClmContent.OptionsView.ShowRoot = False
        Me.tlstClmContent.Size = New System.Drawing.Size(462, 352)
        Me.tlstClmContent.TabIndex = 17
        '
        'colClmLineNo
        '
        Me.colClmLineNo.Caption = "Line No"
        Me.colClmLineNo.FieldName = "colClmLineNo"
        Me.colClmLineNo.Fixed = DevExpress.XtraTreeList.Columns.FixedStyle.Left
        Me.colClmLineNo.Name = "colClmLineNo"
        Me.colClmLineNo.OptionsColumn.FixedWidth = True
        Me.colClmLineNo.Visible = True
        Me.colClmLineNo.VisibleIndex = 0
        Me.colClmLineNo.Width = 43
        '
        'colClmSegData
        '
        Me.colClmSegData.Caption = "Segment Data"
        Me.colClmSegData.FieldName = "colClmSegData"
        Me.colClmSegData.Name = "colClmSegData"
        Me.colClmSegData.OptionsColumn.FixedWidth = True
        Me.colClmSegData.Visible = True
        Me.colClmSegData.VisibleIndex = 1
        Me.colClmSegData.Width = 248
        '
        'colClmMsg
        '
        Me.colClmMsg.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.colClmMsg.AppearanceCell.Options.UseForeColor = True
        Me.colClmMsg.Caption = "Message"
        Me.colClmMsg.FieldName = "colClmMsg"
        Me.colClmMsg.Name = "colClmMsg"
        Me.colClmMsg.Visible = True
        Me.colClmMsg.VisibleIndex = 2
        Me.colClmMsg.Width = 96
        '
        'colClmErr
        '
        Me.colClmErr.Caption = "Claim Err"
        Me.colClmErr.FieldName = "Claim Err"
        Me.colClmErr.Name = "colClmErr"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciClmTree, Me.lciClmHeader, Me.lciClmFilePath})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(486, 417)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lciClmTree
        '
        Me.lciClmTree.Control = Me.tlstClmContent
        Me.lciClmTree.CustomizationFormText = "LayoutControlItem5"
        Me.lciClmTree.Location = New System.Drawing.Point(0, 41)
        Me.lciClmTree.Name = "lciClmTree"
        Me.lciClmTree.Size = New System.Drawing.Size(466, 356)
        Me.lciClmTree.Text = "lciClmTree"
        Me.lciClmTree.TextSize = New System.Drawing.Size(0, 0)
        Me.lciClmTree.TextToControlDistance = 0
        Me.lciClmTree.TextVisible = False
        '
        'lciClmHeader
        '
        Me.lciClmHeader.Control = Me.lblClaimFileHeader
        Me.lciClmHeader.CustomizationFormText = "LayoutControlItem4"
        Me.lciClmHeader.Location = New System.Drawing.Point(0, 0)
        Me.lciClmHeader.Name = "lciClmHeader"
        Me.lciClmHeader.Size = New System.Drawing.Size(466, 17)
        Me.lciClmHeader.Text = "lciClmHeader"
        Me.lciClmHeader.TextSize = New System.Drawing.Size(0, 0)
        Me.lciClmHeader.TextToControlDistance = 0
        Me.lciClmHeader.TextVisible = False
        '
        'lciClmFilePath
        '
        Me.lciClmFilePath.Control = Me.hlinkClmFileLoc
        Me.lciClmFilePath.CustomizationFormText = "LayoutControlItem6"
        Me.lciClmFilePath.Location = New System.Drawing.Point(0, 17)
        Me.lciClmFilePath.Name = "lciClmFilePath"
        Me.lciClmFilePath.Size = New System.Drawing.Size(466, 24)
        Me.lciClmFilePath.Text = "lciClmFilePath"
        Me.lciClmFilePath.TextSize = New System.Drawing.Size(0, 0)
        Me.lciClmFilePath.TextToControlDistance = 0
        Me.lciClmFilePath.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(968, 494)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.SplitContainerControl1
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 53)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(948, 421)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.lblCompareDesc
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(948, 30)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.lblWarning
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(70, 17)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(948, 23)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'wpMissingClaimFile
        '
        Me.wpMissingClaimFile.Controls.Add(Me.LabelControl4)
        Me.wpMissingClaimFile.Controls.Add(Me.lblMissingClm)
        Me.wpMissingClaimFile.Controls.Add(Me.grdElecClaims)
        Me.wpMissingClaimFile.Name = "wpMissingClaimFile"
        Me.wpMissingClaimFile.Size = New System.Drawing.Size(968, 494)
        Me.wpMissingClaimFile.Text = "Claim History Found"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(568, 39)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = resources.GetString("LabelControl4.Text")
        '
        'lblMissingClm
        '
        Me.lblMissingClm.Location = New System.Drawing.Point(0, 3)
        Me.lblMissingClm.Name = "lblMissingClm"
        Me.lblMissingClm.Size = New System.Drawing.Size(0, 13)
        Me.lblMissingClm.TabIndex = 2
        '
        'wpReprodProgress
        '
        Me.wpReprodProgress.Controls.Add(Me.barProgress)
        Me.wpReprodProgress.Name = "wpReprodProgress"
        Me.wpReprodProgress.Size = New System.Drawing.Size(968, 494)
        Me.wpReprodProgress.Text = "Reproducing Claim File"
        '
        'barProgress
        '
        Me.barProgress.EditValue = "Reproducing Claim File....."
        Me.barProgress.Location = New System.Drawing.Point(13, 121)
        Me.barProgress.Name = "barProgress"
        Me.barProgress.Properties.MarqueeAnimationSpeed = 45
        Me.barProgress.Properties.ShowTitle = True
        Me.barProgress.Size = New System.Drawing.Size(785, 24)
        Me.barProgress.TabIndex = 16
        '
        'frmAckWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 657)
        Me.Controls.Add(Me.wizAckRead)
        Me.Name = "frmAckWizard"
        Me.ShowIcon = False
        Me.Text = "Acknowledgement Wizard"
        CType(Me.grdvwBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdElecClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvwElecMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvwSubscriber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvwClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvwServiceLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wizAckRead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wizAckRead.ResumeLayout(False)
        Me.wpWelcome.ResumeLayout(False)
        Me.wpWelcome.PerformLayout()
        Me.wpAckFile.ResumeLayout(False)
        Me.wpAckFile.PerformLayout()
        CType(Me.btnedtAckFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wpClaimFile.ResumeLayout(False)
        Me.wpClaimFile.PerformLayout()
        CType(Me.btnedtClaimFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpClaimFileExist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wpCompare.ResumeLayout(False)
        CType(Me.lcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcMain.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.lcAck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcAck.ResumeLayout(False)
        CType(Me.tlstAckContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hlinkAckFileLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAckHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAckFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAckTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcClaim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcClaim.ResumeLayout(False)
        CType(Me.hlinkClmFileLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlstClmContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClmTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClmHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClmFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wpMissingClaimFile.ResumeLayout(False)
        Me.wpMissingClaimFile.PerformLayout()
        Me.wpReprodProgress.ResumeLayout(False)
        CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
