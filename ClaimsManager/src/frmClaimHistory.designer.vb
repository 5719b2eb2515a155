<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClaimHistory
  Inherits DevExpress.XtraEditors.XtraForm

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

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridLevelNode4 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridLevelNode5 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridLevelNode6 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Me.grdvwBilling = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colBillingKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colBillCoName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colBillProvFirstName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colBillProvLastName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdElecClaims = New DevExpress.XtraGrid.GridControl()
    Me.grdvwElecMain = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colHeaderKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colClaimID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdvwSubscriber = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.grdSubKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colClientName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colSubscriberName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPayerName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdvwClaims = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.grdClaimID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRendProvName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiag1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiag2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiag3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiag4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colOtherPayerName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdvwServiceLines = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colServiceInfoKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colProcCode = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colProcModifier = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colServiceUnits = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colServiceAmount = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdvwPaperBilling = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colPBillingKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPSubscriberName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPatientName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdPaperClaims = New DevExpress.XtraGrid.GridControl()
    Me.grdvwPaperMain = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colPHeaderKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colBatchDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.grdvwPaperServiceLines = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colServiceKey = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDateOfService = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colChargeAmount = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
    Me.barProgress = New DevExpress.XtraEditors.MarqueeProgressBarControl()
    Me.dteClaimDate = New DevExpress.XtraEditors.DateEdit()
    Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
    Me.lcitmElecClaims = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.lcProgress = New DevExpress.XtraLayout.LayoutControlItem()
    Me.lcitmPaperClaims = New DevExpress.XtraLayout.LayoutControlItem()
    Me.ctxElecMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.mnuitmReproduceClaim = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReproduceClaimWorker = New System.ComponentModel.BackgroundWorker()
    Me.ctxPaperMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.mnuitmPrintViewPaperClaim = New System.Windows.Forms.ToolStripMenuItem()
    CType(Me.grdvwBilling, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdElecClaims, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwElecMain, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwSubscriber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwClaims, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwServiceLines, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwPaperBilling, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdPaperClaims, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwPaperMain, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grdvwPaperServiceLines, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.LayoutControl1.SuspendLayout()
    CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteClaimDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteClaimDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lcitmElecClaims, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lcProgress, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lcitmPaperClaims, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.ctxElecMenu.SuspendLayout()
    Me.ctxPaperMenu.SuspendLayout()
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
    GridLevelNode1.LevelTemplate = Me.grdvwBilling
    GridLevelNode2.LevelTemplate = Me.grdvwSubscriber
    GridLevelNode3.LevelTemplate = Me.grdvwClaims
    GridLevelNode4.LevelTemplate = Me.grdvwServiceLines
    GridLevelNode4.RelationName = "ServiceLines"
    GridLevelNode3.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode4})
    GridLevelNode3.RelationName = "Claims"
    GridLevelNode2.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
    GridLevelNode2.RelationName = "Subscriber"
    GridLevelNode1.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
    GridLevelNode1.RelationName = "BillingInfo"
    Me.grdElecClaims.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
    Me.grdElecClaims.Location = New System.Drawing.Point(12, 92)
    Me.grdElecClaims.LookAndFeel.SkinName = "Blue"
    Me.grdElecClaims.MainView = Me.grdvwElecMain
    Me.grdElecClaims.Name = "grdElecClaims"
    Me.grdElecClaims.Size = New System.Drawing.Size(670, 323)
    Me.grdElecClaims.TabIndex = 0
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
    Me.colDiag4.FieldName = "DioagnosisCode4"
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
    'grdvwPaperBilling
    '
    Me.grdvwPaperBilling.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPBillingKey, Me.colPSubscriberName, Me.colPatientName})
    Me.grdvwPaperBilling.GridControl = Me.grdPaperClaims
    Me.grdvwPaperBilling.Name = "grdvwPaperBilling"
    Me.grdvwPaperBilling.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperBilling.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperBilling.OptionsBehavior.Editable = False
    Me.grdvwPaperBilling.OptionsView.ShowGroupPanel = False
    '
    'colPBillingKey
    '
    Me.colPBillingKey.Caption = " "
    Me.colPBillingKey.FieldName = "BillingKey"
    Me.colPBillingKey.Name = "colPBillingKey"
    Me.colPBillingKey.Width = 34
    '
    'colPSubscriberName
    '
    Me.colPSubscriberName.Caption = "Subscriber"
    Me.colPSubscriberName.FieldName = "bx4"
    Me.colPSubscriberName.Name = "colPSubscriberName"
    Me.colPSubscriberName.Visible = True
    Me.colPSubscriberName.VisibleIndex = 0
    Me.colPSubscriberName.Width = 229
    '
    'colPatientName
    '
    Me.colPatientName.Caption = "Patient Name"
    Me.colPatientName.FieldName = "bx2"
    Me.colPatientName.Name = "colPatientName"
    Me.colPatientName.Visible = True
    Me.colPatientName.VisibleIndex = 1
    Me.colPatientName.Width = 229
    '
    'grdPaperClaims
    '
    GridLevelNode5.LevelTemplate = Me.grdvwPaperBilling
    GridLevelNode6.LevelTemplate = Me.grdvwPaperServiceLines
    GridLevelNode6.RelationName = "ServiceLines"
    GridLevelNode5.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode6})
    GridLevelNode5.RelationName = "PaperBilling"
    Me.grdPaperClaims.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode5})
    Me.grdPaperClaims.Location = New System.Drawing.Point(12, 435)
    Me.grdPaperClaims.MainView = Me.grdvwPaperMain
    Me.grdPaperClaims.Name = "grdPaperClaims"
    Me.grdPaperClaims.Size = New System.Drawing.Size(670, 344)
    Me.grdPaperClaims.TabIndex = 16
    Me.grdPaperClaims.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdvwPaperMain, Me.grdvwPaperServiceLines, Me.grdvwPaperBilling})
    '
    'grdvwPaperMain
    '
    Me.grdvwPaperMain.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPHeaderKey, Me.colBatchDate})
    Me.grdvwPaperMain.GridControl = Me.grdPaperClaims
    Me.grdvwPaperMain.Name = "grdvwPaperMain"
    Me.grdvwPaperMain.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperMain.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperMain.OptionsBehavior.Editable = False
    Me.grdvwPaperMain.OptionsView.ShowGroupPanel = False
    '
    'colPHeaderKey
    '
    Me.colPHeaderKey.Caption = " "
    Me.colPHeaderKey.FieldName = "HeaderKey"
    Me.colPHeaderKey.Name = "colPHeaderKey"
    Me.colPHeaderKey.Width = 34
    '
    'colBatchDate
    '
    Me.colBatchDate.Caption = "Batch Date"
    Me.colBatchDate.FieldName = "BatchDate"
    Me.colBatchDate.Name = "colBatchDate"
    Me.colBatchDate.Visible = True
    Me.colBatchDate.VisibleIndex = 0
    Me.colBatchDate.Width = 458
    '
    'grdvwPaperServiceLines
    '
    Me.grdvwPaperServiceLines.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colServiceKey, Me.colDateOfService, Me.colChargeAmount})
    Me.grdvwPaperServiceLines.GridControl = Me.grdPaperClaims
    Me.grdvwPaperServiceLines.Name = "grdvwPaperServiceLines"
    Me.grdvwPaperServiceLines.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperServiceLines.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.grdvwPaperServiceLines.OptionsBehavior.Editable = False
    Me.grdvwPaperServiceLines.OptionsView.ShowGroupPanel = False
    Me.grdvwPaperServiceLines.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
    '
    'colServiceKey
    '
    Me.colServiceKey.Caption = " "
    Me.colServiceKey.FieldName = "ServiceLineKey"
    Me.colServiceKey.Name = "colServiceKey"
    Me.colServiceKey.Width = 40
    '
    'colDateOfService
    '
    Me.colDateOfService.Caption = "Date of Service"
    Me.colDateOfService.FieldName = "bx24FromDate"
    Me.colDateOfService.Name = "colDateOfService"
    Me.colDateOfService.Visible = True
    Me.colDateOfService.VisibleIndex = 0
    Me.colDateOfService.Width = 226
    '
    'colChargeAmount
    '
    Me.colChargeAmount.Caption = "ChargeAmount"
    Me.colChargeAmount.DisplayFormat.FormatString = "c2"
    Me.colChargeAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colChargeAmount.FieldName = "ChargeAmount"
    Me.colChargeAmount.Name = "colChargeAmount"
    Me.colChargeAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ChargeAmount", "'Total = {0:n2}'")})
    Me.colChargeAmount.Visible = True
    Me.colChargeAmount.VisibleIndex = 1
    Me.colChargeAmount.Width = 226
    '
    'LayoutControl1
    '
    Me.LayoutControl1.Controls.Add(Me.grdPaperClaims)
    Me.LayoutControl1.Controls.Add(Me.barProgress)
    Me.LayoutControl1.Controls.Add(Me.grdElecClaims)
    Me.LayoutControl1.Controls.Add(Me.dteClaimDate)
    Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
    Me.LayoutControl1.Name = "LayoutControl1"
    Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2044, 231, 250, 350)
    Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
    Me.LayoutControl1.Root = Me.LayoutControlGroup1
    Me.LayoutControl1.Size = New System.Drawing.Size(851, 814)
    Me.LayoutControl1.TabIndex = 1
    Me.LayoutControl1.Text = "LayoutControl1"
    '
    'barProgress
    '
    Me.barProgress.EditValue = "Reproducing Claims....."
    Me.barProgress.Location = New System.Drawing.Point(12, 783)
    Me.barProgress.Name = "barProgress"
    Me.barProgress.Properties.MarqueeAnimationSpeed = 45
    Me.barProgress.Properties.ShowTitle = True
    Me.barProgress.Size = New System.Drawing.Size(827, 19)
    Me.barProgress.StyleController = Me.LayoutControl1
    Me.barProgress.TabIndex = 15
    '
    'dteClaimDate
    '
    Me.dteClaimDate.EditValue = New Date(2012, 3, 22, 15, 51, 46, 0)
    Me.dteClaimDate.Location = New System.Drawing.Point(71, 15)
    Me.dteClaimDate.Name = "dteClaimDate"
    Me.dteClaimDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dteClaimDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
    Me.dteClaimDate.Properties.MaxValue = New Date(2025, 12, 31, 0, 0, 0, 0)
    Me.dteClaimDate.Properties.MinValue = New Date(1900, 1, 1, 0, 0, 0, 0)
    Me.dteClaimDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dteClaimDate.Size = New System.Drawing.Size(135, 20)
    Me.dteClaimDate.StyleController = Me.LayoutControl1
    Me.dteClaimDate.TabIndex = 4
    '
    'LayoutControlGroup1
    '
    Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
    Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
    Me.LayoutControlGroup1.GroupBordersVisible = False
    Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcitmElecClaims, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.lcProgress, Me.lcitmPaperClaims})
    Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
    Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
    Me.LayoutControlGroup1.Size = New System.Drawing.Size(851, 814)
    Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
    Me.LayoutControlGroup1.TextVisible = False
    '
    'lcitmElecClaims
    '
    Me.lcitmElecClaims.Control = Me.grdElecClaims
    Me.lcitmElecClaims.CustomizationFormText = "LayoutControlItem1"
    Me.lcitmElecClaims.Location = New System.Drawing.Point(0, 64)
    Me.lcitmElecClaims.MinSize = New System.Drawing.Size(204, 24)
    Me.lcitmElecClaims.Name = "lcitmElecClaims"
    Me.lcitmElecClaims.Size = New System.Drawing.Size(674, 343)
    Me.lcitmElecClaims.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.lcitmElecClaims.Text = "Electronic Claims Produced"
    Me.lcitmElecClaims.TextLocation = DevExpress.Utils.Locations.Top
    Me.lcitmElecClaims.TextSize = New System.Drawing.Size(127, 13)
    '
    'LayoutControlItem2
    '
    Me.LayoutControlItem2.Control = Me.dteClaimDate
    Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.LayoutControlItem2.CustomizationFormText = "Claim Date"
    Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
    Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(201, 0)
    Me.LayoutControlItem2.MinSize = New System.Drawing.Size(201, 24)
    Me.LayoutControlItem2.Name = "LayoutControlItem2"
    Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
    Me.LayoutControlItem2.Size = New System.Drawing.Size(201, 35)
    Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem2.Text = "Claim Date"
    Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
    Me.LayoutControlItem2.TextSize = New System.Drawing.Size(51, 13)
    Me.LayoutControlItem2.TextToControlDistance = 5
    '
    'EmptySpaceItem1
    '
    Me.EmptySpaceItem1.AllowHotTrack = False
    Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
    Me.EmptySpaceItem1.Location = New System.Drawing.Point(201, 0)
    Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
    Me.EmptySpaceItem1.Size = New System.Drawing.Size(473, 35)
    Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
    Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
    '
    'EmptySpaceItem2
    '
    Me.EmptySpaceItem2.AllowHotTrack = False
    Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
    Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 35)
    Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 29)
    Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 29)
    Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
    Me.EmptySpaceItem2.Size = New System.Drawing.Size(674, 29)
    Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
    Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
    '
    'EmptySpaceItem3
    '
    Me.EmptySpaceItem3.AllowHotTrack = False
    Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
    Me.EmptySpaceItem3.Location = New System.Drawing.Point(674, 0)
    Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
    Me.EmptySpaceItem3.Size = New System.Drawing.Size(157, 771)
    Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
    Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
    '
    'lcProgress
    '
    Me.lcProgress.ContentVisible = False
    Me.lcProgress.Control = Me.barProgress
    Me.lcProgress.CustomizationFormText = "lcProgress"
    Me.lcProgress.Location = New System.Drawing.Point(0, 771)
    Me.lcProgress.MaxSize = New System.Drawing.Size(0, 23)
    Me.lcProgress.MinSize = New System.Drawing.Size(54, 23)
    Me.lcProgress.Name = "lcProgress"
    Me.lcProgress.Size = New System.Drawing.Size(831, 23)
    Me.lcProgress.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.lcProgress.Text = "lcProgress"
    Me.lcProgress.TextSize = New System.Drawing.Size(0, 0)
    Me.lcProgress.TextToControlDistance = 0
    Me.lcProgress.TextVisible = False
    '
    'lcitmPaperClaims
    '
    Me.lcitmPaperClaims.Control = Me.grdPaperClaims
    Me.lcitmPaperClaims.CustomizationFormText = "LayoutControlItem3"
    Me.lcitmPaperClaims.Location = New System.Drawing.Point(0, 407)
    Me.lcitmPaperClaims.Name = "lcitmPaperClaims"
    Me.lcitmPaperClaims.Size = New System.Drawing.Size(674, 364)
    Me.lcitmPaperClaims.Text = "Paper Claims Produced"
    Me.lcitmPaperClaims.TextLocation = DevExpress.Utils.Locations.Top
    Me.lcitmPaperClaims.TextSize = New System.Drawing.Size(127, 13)
    '
    'ctxElecMenu
    '
    Me.ctxElecMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuitmReproduceClaim})
    Me.ctxElecMenu.Name = "ctxMenu"
    Me.ctxElecMenu.ShowImageMargin = False
    Me.ctxElecMenu.Size = New System.Drawing.Size(141, 26)
    '
    'mnuitmReproduceClaim
    '
    Me.mnuitmReproduceClaim.Name = "mnuitmReproduceClaim"
    Me.mnuitmReproduceClaim.Size = New System.Drawing.Size(140, 22)
    Me.mnuitmReproduceClaim.Text = "Reproduce Claim"
    '
    'ReproduceClaimWorker
    '
    '
    'ctxPaperMenu
    '
    Me.ctxPaperMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuitmPrintViewPaperClaim})
    Me.ctxPaperMenu.Name = "ctxPaperMenu"
    Me.ctxPaperMenu.ShowImageMargin = False
    Me.ctxPaperMenu.Size = New System.Drawing.Size(139, 26)
    '
    'mnuitmPrintViewPaperClaim
    '
    Me.mnuitmPrintViewPaperClaim.Name = "mnuitmPrintViewPaperClaim"
    Me.mnuitmPrintViewPaperClaim.Size = New System.Drawing.Size(138, 22)
    Me.mnuitmPrintViewPaperClaim.Text = "Print/View Claim"
    '
    'frmClaimHistory
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(851, 814)
    Me.Controls.Add(Me.LayoutControl1)
    Me.Name = "frmClaimHistory"
    Me.Text = "Claim History"
    CType(Me.grdvwBilling, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdElecClaims, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwElecMain, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwSubscriber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwClaims, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwServiceLines, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwPaperBilling, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdPaperClaims, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwPaperMain, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grdvwPaperServiceLines, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.LayoutControl1.ResumeLayout(False)
    CType(Me.barProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dteClaimDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dteClaimDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lcitmElecClaims, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lcProgress, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lcitmPaperClaims, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ctxElecMenu.ResumeLayout(False)
    Me.ctxPaperMenu.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents grdElecClaims As DevExpress.XtraGrid.GridControl
  Friend WithEvents grdvwElecMain As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdvwBilling As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colBillingKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdvwSubscriber As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents grdSubKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colSubscriberName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colClientName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdvwClaims As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colBillProvFirstName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdClaimID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRendProvName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdvwServiceLines As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colServiceInfoKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colServiceDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colProcCode As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colProcModifier As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colServiceUnits As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colServiceAmount As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiag1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiag2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiag3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiag4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colOtherPayerName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPayerName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
  Friend WithEvents dteClaimDate As DevExpress.XtraEditors.DateEdit
  Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
  Friend WithEvents lcitmElecClaims As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents ctxElecMenu As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents mnuitmReproduceClaim As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReproduceClaimWorker As System.ComponentModel.BackgroundWorker
  Friend WithEvents barProgress As DevExpress.XtraEditors.MarqueeProgressBarControl
  Friend WithEvents lcProgress As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents grdPaperClaims As DevExpress.XtraGrid.GridControl
  Friend WithEvents grdvwPaperMain As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents lcitmPaperClaims As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents grdvwPaperBilling As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colPBillingKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPSubscriberName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPatientName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents grdvwPaperServiceLines As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colServiceKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDateOfService As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colChargeAmount As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colBatchDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPHeaderKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colHeaderKey As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colClaimID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colBillProvLastName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colBillCoName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents ctxPaperMenu As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents mnuitmPrintViewPaperClaim As System.Windows.Forms.ToolStripMenuItem
End Class
