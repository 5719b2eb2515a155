<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddCPT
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
        Me.components = New System.ComponentModel.Container
        Me.lblAddCodes = New DevExpress.XtraEditors.LabelControl
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.lueTypeofService = New DevExpress.XtraEditors.LookUpEdit
        Me.bsTOS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ckTrans = New System.Windows.Forms.CheckBox
        Me.luePlaceofService = New DevExpress.XtraEditors.LookUpEdit
        Me.bsPOS = New System.Windows.Forms.BindingSource(Me.components)
        Me.lcgTransactions = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciTransactionCheck = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPlaceofService = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciTypeofService = New DevExpress.XtraLayout.LayoutControlItem
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl
        Me.grdResults = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEffectiveDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colExpirationDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAddOn = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOverwrite = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAddCode = New DevExpress.XtraEditors.SimpleButton
        Me.lcgAddCPT = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciInstructions = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciCPTCodeText = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciGrid = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciTransactions = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.dsCodes = New System.Data.DataSet
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.lueTypeofService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luePlaceofService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransactionCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPlaceofService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTypeofService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAddCPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCPTCodeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAddCodes
        '
        Me.lblAddCodes.Location = New System.Drawing.Point(12, 44)
        Me.lblAddCodes.Name = "lblAddCodes"
        Me.lblAddCodes.Size = New System.Drawing.Size(102, 13)
        Me.lblAddCodes.StyleController = Me.LayoutControl1
        Me.lblAddCodes.TabIndex = 1
        Me.lblAddCodes.Text = "Additional CPT Codes"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LayoutControl2)
        Me.LayoutControl1.Controls.Add(Me.lblInfo)
        Me.LayoutControl1.Controls.Add(Me.lblAddCodes)
        Me.LayoutControl1.Controls.Add(Me.grdResults)
        Me.LayoutControl1.Controls.Add(Me.btnAddCode)
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.lcgAddCPT
        Me.LayoutControl1.Size = New System.Drawing.Size(778, 505)
        Me.LayoutControl1.TabIndex = 15
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.lueTypeofService)
        Me.LayoutControl2.Controls.Add(Me.ckTrans)
        Me.LayoutControl2.Controls.Add(Me.luePlaceofService)
        Me.LayoutControl2.Location = New System.Drawing.Point(12, 314)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl2.Root = Me.lcgTransactions
        Me.LayoutControl2.Size = New System.Drawing.Size(754, 99)
        Me.LayoutControl2.TabIndex = 15
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'lueTypeofService
        '
        Me.lueTypeofService.Location = New System.Drawing.Point(437, 57)
        Me.lueTypeofService.Name = "lueTypeofService"
        Me.lueTypeofService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueTypeofService.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TosyName", "Tosy Name", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lueTypeofService.Properties.DataSource = Me.bsTOS
        Me.lueTypeofService.Properties.DisplayMember = "TosyName"
        Me.lueTypeofService.Properties.NullText = "Select a Type of Service"
        Me.lueTypeofService.Properties.ValueMember = "TosyId"
        Me.lueTypeofService.Size = New System.Drawing.Size(305, 20)
        Me.lueTypeofService.StyleController = Me.LayoutControl2
        Me.lueTypeofService.TabIndex = 6
        '
        'ckTrans
        '
        Me.ckTrans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckTrans.Location = New System.Drawing.Point(12, 33)
        Me.ckTrans.Name = "ckTrans"
        Me.ckTrans.Size = New System.Drawing.Size(730, 20)
        Me.ckTrans.TabIndex = 4
        Me.ckTrans.Text = "Add a Charge Type when the CPT (Procedure) codes is added."
        Me.ckTrans.UseVisualStyleBackColor = True
        '
        'luePlaceofService
        '
        Me.luePlaceofService.Location = New System.Drawing.Point(96, 57)
        Me.luePlaceofService.Name = "luePlaceofService"
        Me.luePlaceofService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luePlaceofService.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PosyName", "Posy Name", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.luePlaceofService.Properties.DataSource = Me.bsPOS
        Me.luePlaceofService.Properties.DisplayMember = "PosyName"
        Me.luePlaceofService.Properties.NullText = "Select a Place of Service"
        Me.luePlaceofService.Properties.ValueMember = "PosyId"
        Me.luePlaceofService.Size = New System.Drawing.Size(253, 20)
        Me.luePlaceofService.StyleController = Me.LayoutControl2
        Me.luePlaceofService.TabIndex = 5
        '
        'lcgTransactions
        '
        Me.lcgTransactions.CustomizationFormText = "Do you want to add charge types when the procedure codes are added?"
        Me.lcgTransactions.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgTransactions.ExpandButtonVisible = True
        Me.lcgTransactions.ExpandOnDoubleClick = True
        Me.lcgTransactions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciTransactionCheck, Me.lciPlaceofService, Me.lciTypeofService})
        Me.lcgTransactions.Location = New System.Drawing.Point(0, 0)
        Me.lcgTransactions.Name = "Root"
        Me.lcgTransactions.Size = New System.Drawing.Size(754, 99)
        Me.lcgTransactions.Text = "Do you want to add charge types when the procedure codes are added?"
        '
        'lciTransactionCheck
        '
        Me.lciTransactionCheck.Control = Me.ckTrans
        Me.lciTransactionCheck.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lciTransactionCheck.CustomizationFormText = "LayoutControlItem6"
        Me.lciTransactionCheck.Location = New System.Drawing.Point(0, 0)
        Me.lciTransactionCheck.Name = "lciTransactionCheck"
        Me.lciTransactionCheck.Size = New System.Drawing.Size(734, 24)
        Me.lciTransactionCheck.Text = "lciTransactionCheck"
        Me.lciTransactionCheck.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransactionCheck.TextToControlDistance = 0
        Me.lciTransactionCheck.TextVisible = False
        '
        'lciPlaceofService
        '
        Me.lciPlaceofService.Control = Me.luePlaceofService
        Me.lciPlaceofService.CustomizationFormText = "LayoutControlItem7"
        Me.lciPlaceofService.Location = New System.Drawing.Point(0, 24)
        Me.lciPlaceofService.Name = "lciPlaceofService"
        Me.lciPlaceofService.Size = New System.Drawing.Size(341, 34)
        Me.lciPlaceofService.Text = "Place of Service:"
        Me.lciPlaceofService.TextSize = New System.Drawing.Size(80, 13)
        '
        'lciTypeofService
        '
        Me.lciTypeofService.Control = Me.lueTypeofService
        Me.lciTypeofService.CustomizationFormText = "LayoutControlItem8"
        Me.lciTypeofService.Location = New System.Drawing.Point(341, 24)
        Me.lciTypeofService.Name = "lciTypeofService"
        Me.lciTypeofService.Size = New System.Drawing.Size(393, 34)
        Me.lciTypeofService.Text = "Type of Service:"
        Me.lciTypeofService.TextSize = New System.Drawing.Size(80, 13)
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInfo.Location = New System.Drawing.Point(12, 12)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(754, 13)
        Me.lblInfo.StyleController = Me.LayoutControl1
        Me.lblInfo.TabIndex = 13
        Me.lblInfo.Text = "This tool will allow you to add CPT codes to your Office Therapy database.  If th" & _
            "e code already exists, it will not be added again."
        '
        'grdResults
        '
        Me.grdResults.Location = New System.Drawing.Point(12, 61)
        Me.grdResults.MainView = Me.GridView1
        Me.grdResults.MinimumSize = New System.Drawing.Size(0, 200)
        Me.grdResults.Name = "grdResults"
        Me.grdResults.Size = New System.Drawing.Size(754, 223)
        Me.grdResults.TabIndex = 14
        Me.grdResults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCode, Me.colDescription, Me.colEffectiveDate, Me.colExpirationDate, Me.colAddOn, Me.colOverwrite})
        Me.GridView1.GridControl = Me.grdResults
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCode
        '
        Me.colCode.Caption = "Procedure Code"
        Me.colCode.FieldName = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.Visible = True
        Me.colCode.VisibleIndex = 0
        Me.colCode.Width = 99
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 120
        '
        'colEffectiveDate
        '
        Me.colEffectiveDate.Caption = "Effective Date"
        Me.colEffectiveDate.FieldName = "EffectiveDate"
        Me.colEffectiveDate.Name = "colEffectiveDate"
        Me.colEffectiveDate.Visible = True
        Me.colEffectiveDate.VisibleIndex = 2
        '
        'colExpirationDate
        '
        Me.colExpirationDate.Caption = "Expiration Date"
        Me.colExpirationDate.FieldName = "ExpirationDate"
        Me.colExpirationDate.Name = "colExpirationDate"
        Me.colExpirationDate.Visible = True
        Me.colExpirationDate.VisibleIndex = 3
        '
        'colAddOn
        '
        Me.colAddOn.Caption = "Add-On"
        Me.colAddOn.FieldName = "AddOn"
        Me.colAddOn.Name = "colAddOn"
        Me.colAddOn.Visible = True
        Me.colAddOn.VisibleIndex = 4
        Me.colAddOn.Width = 87
        '
        'colOverwrite
        '
        Me.colOverwrite.Caption = "Overwrite"
        Me.colOverwrite.FieldName = "OverWrite"
        Me.colOverwrite.Name = "colOverwrite"
        Me.colOverwrite.Visible = True
        Me.colOverwrite.VisibleIndex = 5
        '
        'btnAddCode
        '
        Me.btnAddCode.Location = New System.Drawing.Point(12, 452)
        Me.btnAddCode.Name = "btnAddCode"
        Me.btnAddCode.Size = New System.Drawing.Size(754, 41)
        Me.btnAddCode.StyleController = Me.LayoutControl1
        Me.btnAddCode.TabIndex = 16
        Me.btnAddCode.Text = "Add Selected Codes"
        '
        'lcgAddCPT
        '
        Me.lcgAddCPT.CustomizationFormText = "lcgAddCPT"
        Me.lcgAddCPT.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcgAddCPT.GroupBordersVisible = False
        Me.lcgAddCPT.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciInstructions, Me.lciCPTCodeText, Me.lciGrid, Me.lciTransactions, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem4})
        Me.lcgAddCPT.Location = New System.Drawing.Point(0, 0)
        Me.lcgAddCPT.Name = "Root"
        Me.lcgAddCPT.Size = New System.Drawing.Size(778, 505)
        Me.lcgAddCPT.Text = "Root"
        Me.lcgAddCPT.TextVisible = False
        '
        'lciInstructions
        '
        Me.lciInstructions.Control = Me.lblInfo
        Me.lciInstructions.CustomizationFormText = "LayoutControlItem1"
        Me.lciInstructions.Location = New System.Drawing.Point(0, 0)
        Me.lciInstructions.Name = "lciInstructions"
        Me.lciInstructions.Size = New System.Drawing.Size(758, 17)
        Me.lciInstructions.Text = "lciInstructions"
        Me.lciInstructions.TextSize = New System.Drawing.Size(0, 0)
        Me.lciInstructions.TextToControlDistance = 0
        Me.lciInstructions.TextVisible = False
        '
        'lciCPTCodeText
        '
        Me.lciCPTCodeText.Control = Me.lblAddCodes
        Me.lciCPTCodeText.CustomizationFormText = "LayoutControlItem2"
        Me.lciCPTCodeText.Location = New System.Drawing.Point(0, 32)
        Me.lciCPTCodeText.Name = "lciCPTCodeText"
        Me.lciCPTCodeText.Size = New System.Drawing.Size(758, 17)
        Me.lciCPTCodeText.Text = "lciCPTCodeText"
        Me.lciCPTCodeText.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCPTCodeText.TextToControlDistance = 0
        Me.lciCPTCodeText.TextVisible = False
        '
        'lciGrid
        '
        Me.lciGrid.Control = Me.grdResults
        Me.lciGrid.CustomizationFormText = "lciGrid"
        Me.lciGrid.Location = New System.Drawing.Point(0, 49)
        Me.lciGrid.Name = "lciGrid"
        Me.lciGrid.Size = New System.Drawing.Size(758, 227)
        Me.lciGrid.Text = "lciGrid"
        Me.lciGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGrid.TextToControlDistance = 0
        Me.lciGrid.TextVisible = False
        '
        'lciTransactions
        '
        Me.lciTransactions.Control = Me.LayoutControl2
        Me.lciTransactions.CustomizationFormText = "LayoutControlItem4"
        Me.lciTransactions.Location = New System.Drawing.Point(0, 302)
        Me.lciTransactions.Name = "lciTransactions"
        Me.lciTransactions.Size = New System.Drawing.Size(758, 103)
        Me.lciTransactions.Text = "lciTransactions"
        Me.lciTransactions.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransactions.TextToControlDistance = 0
        Me.lciTransactions.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 17)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(758, 15)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 276)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(758, 26)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnAddCode
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 440)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(111, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(758, 45)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 405)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(758, 35)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'dsCodes
        '
        Me.dsCodes.DataSetName = "NewDataSet"
        '
        'frmAddCPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 513)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmAddCPT"
        Me.Text = "Add CPT Codes"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.lueTypeofService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luePlaceofService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransactionCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPlaceofService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTypeofService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAddCPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCPTCodeText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAddCodes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grdResults As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dsCodes As System.Data.DataSet
    Friend WithEvents colEffectiveDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpirationDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOverwrite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lueTypeofService As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ckTrans As System.Windows.Forms.CheckBox
    Friend WithEvents luePlaceofService As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lcgTransactions As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciTransactionCheck As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPlaceofService As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTypeofService As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgAddCPT As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciInstructions As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCPTCodeText As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTransactions As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents bsPOS As System.Windows.Forms.BindingSource
    Friend WithEvents bsTOS As System.Windows.Forms.BindingSource
    Friend WithEvents btnAddCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
