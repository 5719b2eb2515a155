<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOTUpdate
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.lblClientName = New System.Windows.Forms.Label()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.grdResults = New DevExpress.XtraGrid.GridControl()
        Me.bsResults = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRole = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFixedDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colAdjustment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmountPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNetCharge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciGrid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.lnkSetStandard = New System.Windows.Forms.LinkLabel()
        Me.txtAllowedFee = New System.Windows.Forms.TextBox()
        Me.txtFeeReduction = New System.Windows.Forms.TextBox()
        Me.txtProviderFee = New System.Windows.Forms.TextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lciStandardCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciProviderFee = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFeeReduction = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAllowedFee = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcOK = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSaveButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.lciStandardCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProviderFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFeeReduction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAllowedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSaveButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cmdSave)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl4)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl3)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl2)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2141, 210, 250, 350)
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(567, 344)
        Me.LayoutControl1.TabIndex = 9
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(508, 305)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(44, 22)
        Me.cmdSave.StyleController = Me.LayoutControl1
        Me.cmdSave.TabIndex = 10
        Me.cmdSave.Text = "Save"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.lblClientName)
        Me.LayoutControl4.Location = New System.Drawing.Point(12, 12)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl4.Root = Me.LayoutControlGroup3
        Me.LayoutControl4.Size = New System.Drawing.Size(543, 32)
        Me.LayoutControl4.TabIndex = 8
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'lblClientName
        '
        Me.lblClientName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblClientName.Location = New System.Drawing.Point(2, 2)
        Me.lblClientName.Name = "lblClientName"
        Me.lblClientName.Size = New System.Drawing.Size(539, 28)
        Me.lblClientName.TabIndex = 4
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(543, 32)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lblClientName
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(543, 32)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.grdResults)
        Me.LayoutControl3.Location = New System.Drawing.Point(12, 146)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl3.Root = Me.LayoutControlGroup2
        Me.LayoutControl3.Size = New System.Drawing.Size(543, 151)
        Me.LayoutControl3.TabIndex = 7
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'grdResults
        '
        Me.grdResults.DataSource = Me.bsResults
        Me.grdResults.Location = New System.Drawing.Point(2, 2)
        Me.grdResults.MainView = Me.GridView1
        Me.grdResults.Name = "grdResults"
        Me.grdResults.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grdResults.Size = New System.Drawing.Size(539, 147)
        Me.grdResults.TabIndex = 10
        Me.grdResults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colClient, Me.colRole, Me.colFixedDue, Me.colAdjustment, Me.colAmountPaid, Me.colNetCharge})
        Me.GridView1.GridControl = Me.grdResults
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.Caption = "Charge ID"
        Me.colID.FieldName = "CCDiID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 5
        '
        'colClient
        '
        Me.colClient.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.colClient.AppearanceCell.Options.UseBackColor = True
        Me.colClient.Caption = "Name"
        Me.colClient.FieldName = "BillingName"
        Me.colClient.Name = "colClient"
        Me.colClient.Visible = True
        Me.colClient.VisibleIndex = 0
        Me.colClient.Width = 120
        '
        'colRole
        '
        Me.colRole.Caption = "Role"
        Me.colRole.FieldName = "Role"
        Me.colRole.Name = "colRole"
        Me.colRole.Visible = True
        Me.colRole.VisibleIndex = 1
        Me.colRole.Width = 87
        '
        'colFixedDue
        '
        Me.colFixedDue.AppearanceCell.BackColor = System.Drawing.Color.Yellow
        Me.colFixedDue.AppearanceCell.Options.UseBackColor = True
        Me.colFixedDue.Caption = "Fixed Amount Due"
        Me.colFixedDue.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colFixedDue.DisplayFormat.FormatString = "c2"
        Me.colFixedDue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFixedDue.FieldName = "FixedDue"
        Me.colFixedDue.Name = "colFixedDue"
        Me.colFixedDue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FixedDue", "{0:c2}")})
        Me.colFixedDue.Visible = True
        Me.colFixedDue.VisibleIndex = 2
        Me.colFixedDue.Width = 154
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "c2"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "c2"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colAdjustment
        '
        Me.colAdjustment.Caption = "Adjustment"
        Me.colAdjustment.DisplayFormat.FormatString = "c2"
        Me.colAdjustment.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdjustment.FieldName = "Adjustment"
        Me.colAdjustment.Name = "colAdjustment"
        Me.colAdjustment.Visible = True
        Me.colAdjustment.VisibleIndex = 3
        Me.colAdjustment.Width = 77
        '
        'colAmountPaid
        '
        Me.colAmountPaid.Caption = "Total Paid"
        Me.colAmountPaid.DisplayFormat.FormatString = "c2"
        Me.colAmountPaid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmountPaid.FieldName = "AmountPaid"
        Me.colAmountPaid.Name = "colAmountPaid"
        Me.colAmountPaid.Visible = True
        Me.colAmountPaid.VisibleIndex = 4
        '
        'colNetCharge
        '
        Me.colNetCharge.Caption = "Net Charge"
        Me.colNetCharge.DisplayFormat.FormatString = "c2"
        Me.colNetCharge.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNetCharge.FieldName = "NetCharge"
        Me.colNetCharge.Name = "colNetCharge"
        Me.colNetCharge.Width = 138
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciGrid})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(543, 151)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lciGrid
        '
        Me.lciGrid.Control = Me.grdResults
        Me.lciGrid.CustomizationFormText = "lciGrid"
        Me.lciGrid.Location = New System.Drawing.Point(0, 0)
        Me.lciGrid.Name = "lciGrid"
        Me.lciGrid.Size = New System.Drawing.Size(543, 151)
        Me.lciGrid.Text = "lciGrid"
        Me.lciGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGrid.TextToControlDistance = 0
        Me.lciGrid.TextVisible = False
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.lnkSetStandard)
        Me.LayoutControl2.Controls.Add(Me.txtAllowedFee)
        Me.LayoutControl2.Controls.Add(Me.txtFeeReduction)
        Me.LayoutControl2.Controls.Add(Me.txtProviderFee)
        Me.LayoutControl2.Controls.Add(Me.lblInfo)
        Me.LayoutControl2.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciStandardCharge})
        Me.LayoutControl2.Location = New System.Drawing.Point(12, 48)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl2.Root = Me.Root
        Me.LayoutControl2.Size = New System.Drawing.Size(543, 94)
        Me.LayoutControl2.TabIndex = 6
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'lnkSetStandard
        '
        Me.lnkSetStandard.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lnkSetStandard.Location = New System.Drawing.Point(274, 62)
        Me.lnkSetStandard.Name = "lnkSetStandard"
        Me.lnkSetStandard.Size = New System.Drawing.Size(257, 20)
        Me.lnkSetStandard.TabIndex = 8
        Me.lnkSetStandard.TabStop = True
        Me.lnkSetStandard.Text = "Click here to make this the standard charge"
        Me.lnkSetStandard.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lnkSetStandard.Visible = False
        '
        'txtAllowedFee
        '
        Me.txtAllowedFee.BackColor = System.Drawing.Color.Yellow
        Me.txtAllowedFee.Location = New System.Drawing.Point(88, 60)
        Me.txtAllowedFee.Name = "txtAllowedFee"
        Me.txtAllowedFee.Size = New System.Drawing.Size(126, 20)
        Me.txtAllowedFee.TabIndex = 6
        '
        'txtFeeReduction
        '
        Me.txtFeeReduction.BackColor = System.Drawing.Color.White
        Me.txtFeeReduction.Enabled = False
        Me.txtFeeReduction.Location = New System.Drawing.Point(88, 36)
        Me.txtFeeReduction.Name = "txtFeeReduction"
        Me.txtFeeReduction.Size = New System.Drawing.Size(126, 20)
        Me.txtFeeReduction.TabIndex = 5
        '
        'txtProviderFee
        '
        Me.txtProviderFee.Enabled = False
        Me.txtProviderFee.Location = New System.Drawing.Point(88, 12)
        Me.txtProviderFee.Name = "txtProviderFee"
        Me.txtProviderFee.Size = New System.Drawing.Size(126, 20)
        Me.txtProviderFee.TabIndex = 4
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(274, 12)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(257, 70)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "Only the amounts in yellow are updateable."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lciStandardCharge
        '
        Me.lciStandardCharge.Control = Me.lnkSetStandard
        Me.lciStandardCharge.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lciStandardCharge.CustomizationFormText = "lciStandardCharge"
        Me.lciStandardCharge.Location = New System.Drawing.Point(262, 50)
        Me.lciStandardCharge.Name = "lciStandardCharge"
        Me.lciStandardCharge.Size = New System.Drawing.Size(261, 24)
        Me.lciStandardCharge.Text = "lciStandardCharge"
        Me.lciStandardCharge.TextSize = New System.Drawing.Size(0, 0)
        Me.lciStandardCharge.TextToControlDistance = 0
        Me.lciStandardCharge.TextVisible = False
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciProviderFee, Me.lciFeeReduction, Me.lciAllowedFee, Me.LayoutControlItem5, Me.EmptySpaceItem1})
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(543, 94)
        Me.Root.Text = "Root"
        Me.Root.TextVisible = False
        '
        'lciProviderFee
        '
        Me.lciProviderFee.Control = Me.txtProviderFee
        Me.lciProviderFee.CustomizationFormText = "Provider Fee:"
        Me.lciProviderFee.Location = New System.Drawing.Point(0, 0)
        Me.lciProviderFee.Name = "lciProviderFee"
        Me.lciProviderFee.Size = New System.Drawing.Size(206, 24)
        Me.lciProviderFee.Text = "Provider Fee:"
        Me.lciProviderFee.TextSize = New System.Drawing.Size(73, 13)
        '
        'lciFeeReduction
        '
        Me.lciFeeReduction.Control = Me.txtFeeReduction
        Me.lciFeeReduction.CustomizationFormText = "Fee Reduction:"
        Me.lciFeeReduction.Location = New System.Drawing.Point(0, 24)
        Me.lciFeeReduction.Name = "lciFeeReduction"
        Me.lciFeeReduction.Size = New System.Drawing.Size(206, 24)
        Me.lciFeeReduction.Text = "Fee Reduction:"
        Me.lciFeeReduction.TextSize = New System.Drawing.Size(73, 13)
        '
        'lciAllowedFee
        '
        Me.lciAllowedFee.Control = Me.txtAllowedFee
        Me.lciAllowedFee.CustomizationFormText = "Allowed Fee:"
        Me.lciAllowedFee.Location = New System.Drawing.Point(0, 48)
        Me.lciAllowedFee.Name = "lciAllowedFee"
        Me.lciAllowedFee.Size = New System.Drawing.Size(206, 26)
        Me.lciAllowedFee.Text = "Allowed Fee:"
        Me.lciAllowedFee.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.lblInfo
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(262, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(261, 74)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(206, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(56, 74)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(15, 305)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcOK, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.lciSaveButton, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(567, 344)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lcOK
        '
        Me.lcOK.Control = Me.btnCancel
        Me.lcOK.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lcOK.CustomizationFormText = "lcOK"
        Me.lcOK.FillControlToClientArea = False
        Me.lcOK.Location = New System.Drawing.Point(0, 289)
        Me.lcOK.MaxSize = New System.Drawing.Size(60, 35)
        Me.lcOK.MinSize = New System.Drawing.Size(60, 35)
        Me.lcOK.Name = "lcOK"
        Me.lcOK.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcOK.Size = New System.Drawing.Size(60, 35)
        Me.lcOK.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcOK.Text = "lcOK"
        Me.lcOK.TextSize = New System.Drawing.Size(0, 0)
        Me.lcOK.TextToControlDistance = 0
        Me.lcOK.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LayoutControl2
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 36)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(547, 98)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LayoutControl3
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 134)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(547, 155)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LayoutControl4
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(547, 36)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciSaveButton
        '
        Me.lciSaveButton.Control = Me.cmdSave
        Me.lciSaveButton.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lciSaveButton.CustomizationFormText = "lciSaveButton"
        Me.lciSaveButton.FillControlToClientArea = False
        Me.lciSaveButton.Location = New System.Drawing.Point(493, 289)
        Me.lciSaveButton.MinSize = New System.Drawing.Size(45, 32)
        Me.lciSaveButton.Name = "lciSaveButton"
        Me.lciSaveButton.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lciSaveButton.Size = New System.Drawing.Size(54, 35)
        Me.lciSaveButton.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSaveButton.Text = "lciSaveButton"
        Me.lciSaveButton.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSaveButton.TextToControlDistance = 0
        Me.lciSaveButton.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(60, 289)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(433, 35)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmOTUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 344)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOTUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Update Office Therapy"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.lciStandardCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProviderFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFeeReduction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAllowedFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSaveButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcOK As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtAllowedFee As System.Windows.Forms.TextBox
    Friend WithEvents txtFeeReduction As System.Windows.Forms.TextBox
    Friend WithEvents txtProviderFee As System.Windows.Forms.TextBox
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciProviderFee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lciFeeReduction As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAllowedFee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblClientName As System.Windows.Forms.Label
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdResults As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colClient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRole As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFixedDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNetCharge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdjustment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents bsResults As System.Windows.Forms.BindingSource
    Friend WithEvents colAmountPaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciSaveButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lnkSetStandard As System.Windows.Forms.LinkLabel
    Friend WithEvents lciStandardCharge As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
