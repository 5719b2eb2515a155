Partial Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.radActionsIncluded.Size = New System.Drawing.Size(512, 47)
        Me.radActionsIncluded.StyleController = Me.LayoutControl6
        Me.radActionsIncluded.TabIndex = 7
        Me.grdActions.DataSource = Me.TransactionCodesBindingSource
        Me.grdActions.EmbeddedNavigator.Name = ""
        Me.grdActions.Location = New System.Drawing.Point(13, 107)
        Me.grdActions.MainView = Me.grdViewActions
        Me.grdActions.Name = "grdActions"
        Me.grdActions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1})
        Me.grdActions.Size = New System.Drawing.Size(385, 167)
        Me.grdActions.TabIndex = 4
        Me.grdActions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewActions})
        '
        'TransactionCodesBindingSource
        '
        Me.TransactionCodesBindingSource.DataMember = "TransactionCodes"
        Me.TransactionCodesBindingSource.DataSource = Me.FilterListDS1
        '
        'grdViewActions
        '
        Me.grdViewActions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTransactionCodeIsChecked, Me.colTransactionCode, Me.colTransactionCodeDescription, Me.colTransactionCodeID})
        Me.grdViewActions.GridControl = Me.grdActions
        Me.grdViewActions.Name = "grdViewActions"
        Me.grdViewActions.OptionsCustomization.AllowColumnMoving = False
        Me.grdViewActions.OptionsCustomization.AllowGroup = False
        Me.grdViewActions.OptionsDetail.EnableDetailToolTip = True
        Me.grdViewActions.OptionsDetail.SmartDetailHeight = True
        Me.grdViewActions.OptionsFilter.AllowColumnMRUFilterList = False
        Me.grdViewActions.OptionsFilter.AllowFilterEditor = False
        Me.grdViewActions.OptionsFilter.AllowMRUFilterList = False
        Me.grdViewActions.OptionsMenu.EnableColumnMenu = False
        Me.grdViewActions.OptionsMenu.EnableFooterMenu = False
        Me.grdViewActions.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdViewActions.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdViewActions.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grdViewActions.OptionsSelection.InvertSelection = True
        Me.grdViewActions.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.grdViewActions.OptionsSelection.UseIndicatorForSelection = False
        Me.grdViewActions.OptionsView.ShowColumnHeaders = False
        Me.grdViewActions.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdViewActions.OptionsView.ShowGroupPanel = False
        Me.grdViewActions.OptionsView.ShowIndicator = False
        '
        'colTransactionCodeIsChecked
        '
        Me.colTransactionCodeIsChecked.Caption = "Is"
        Me.colTransactionCodeIsChecked.FieldName = "isChecked"
        Me.colTransactionCodeIsChecked.Name = "colTransactionCodeIsChecked"
        Me.colTransactionCodeIsChecked.Visible = True
        Me.colTransactionCodeIsChecked.VisibleIndex = 0
        '
        'colTransactionCode
        '
        Me.colTransactionCode.Caption = "Name"
        Me.colTransactionCode.FieldName = "Transaction Code"
        Me.colTransactionCode.Name = "colTransactionCode"
        Me.colTransactionCode.OptionsColumn.ReadOnly = True
        Me.colTransactionCode.Visible = True
        Me.colTransactionCode.VisibleIndex = 1
        '
        'colTransactionCodeDescription
        '
        Me.colTransactionCodeDescription.Caption = "Transaction Code Description"
        Me.colTransactionCodeDescription.FieldName = "Description"
        Me.colTransactionCodeDescription.Name = "colTransactionCodeDescription"
        Me.colTransactionCodeDescription.OptionsColumn.ReadOnly = True
        Me.colTransactionCodeDescription.Visible = True
        Me.colTransactionCodeDescription.VisibleIndex = 2
        '
        'colTransactionCodeID
        '
        Me.colTransactionCodeID.Caption = "Transaction Code ID"
        Me.colTransactionCodeID.FieldName = "ID"
        Me.colTransactionCodeID.Name = "colTransactionCodeID"
        Me.colTransactionCodeID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ReadOnly = True
        Me.RepositoryItemMemoExEdit1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RepositoryItemMemoExEdit1.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.CustomizationFormText = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup6})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControlGroup10.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup10.Text = "LayoutControlGroup10"
        Me.LayoutControlGroup10.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "Which actions would you like to include in this report?"
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.layGrpActionsList})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(529, 284)
        Me.LayoutControlGroup6.Text = "Which actions would you like to include in this report?"
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.radActionsIncluded
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.MaxSize = New System.Drawing.Size(0, 58)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(61, 58)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(523, 58)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'layGrpActionsList
        '
        Me.layGrpActionsList.CustomizationFormText = "Charge Types List"
        Me.layGrpActionsList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layActionsCheckGrid, Me.LayoutControlItem26, Me.LayoutControlItem27})
        Me.layGrpActionsList.Location = New System.Drawing.Point(0, 58)
        Me.layGrpActionsList.Name = "layGrpActionsList"
        Me.layGrpActionsList.Size = New System.Drawing.Size(523, 202)
        Me.layGrpActionsList.Text = "Charge Types List"
        Me.layGrpActionsList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'layActionsCheckGrid
        '
        Me.layActionsCheckGrid.Control = Me.grdActions
        Me.layActionsCheckGrid.CustomizationFormText = "Select the actions to be included in this report."
        Me.layActionsCheckGrid.Location = New System.Drawing.Point(0, 0)
        Me.layActionsCheckGrid.Name = "layActionsCheckGrid"
        Me.layActionsCheckGrid.Size = New System.Drawing.Size(396, 178)
        Me.layActionsCheckGrid.Text = "layActionsCheckGrid"
        Me.layActionsCheckGrid.TextLocation = DevExpress.Utils.Locations.Left
        Me.layActionsCheckGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.layActionsCheckGrid.TextToControlDistance = 0
        Me.layActionsCheckGrid.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.btnSelectAllActions
        Me.LayoutControlItem26.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(396, 0)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(121, 33)
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlItem26.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextToControlDistance = 0
        Me.LayoutControlItem26.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.btnClearAllActions
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(396, 33)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(121, 145)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'tabUsers
        '
        Me.tabUsers.Controls.Add(Me.LayoutControl10)
        Me.tabUsers.Name = "tabUsers"
        Me.tabUsers.PageVisible = False
        Me.tabUsers.Size = New System.Drawing.Size(531, 286)
        Me.tabUsers.Text = "Users"
        '
        'LayoutControl10
        '
        Me.LayoutControl10.Controls.Add(Me.chkLstUsers)
        Me.LayoutControl10.Controls.Add(Me.btnSelectAllUsers)
        Me.LayoutControl10.Controls.Add(Me.btnClearAllUsers)
        Me.LayoutControl10.Controls.Add(Me.radUsersIncluded)
        Me.LayoutControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl10.Name = "LayoutControl10"
        Me.LayoutControl10.Root = Me.LayoutControlGroup18
        Me.LayoutControl10.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl10.TabIndex = 0
        Me.LayoutControl10.Text = "LayoutControl10"
        '
        'chkLstUsers
        '
        Me.chkLstUsers.DataSource = Me.UsersBindingSource
        Me.chkLstUsers.DisplayMember = "Name"
        Me.chkLstUsers.Location = New System.Drawing.Point(13, 107)
        Me.chkLstUsers.Name = "chkLstUsers"
        Me.chkLstUsers.Size = New System.Drawing.Size(386, 167)
        Me.chkLstUsers.StyleController = Me.LayoutControl10
        Me.chkLstUsers.TabIndex = 8
        Me.chkLstUsers.ValueMember = "User ID"
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.FilterListDS1
        '
        'btnSelectAllUsers
        '
        Me.btnSelectAllUsers.Location = New System.Drawing.Point(410, 107)
        Me.btnSelectAllUsers.Name = "btnSelectAllUsers"
        Me.btnSelectAllUsers.Size = New System.Drawing.Size(109, 22)
        Me.btnSelectAllUsers.StyleController = Me.LayoutControl10
        Me.btnSelectAllUsers.TabIndex = 7
        Me.btnSelectAllUsers.Text = "Select All"
        '
        'btnClearAllUsers
        '
        Me.btnClearAllUsers.Location = New System.Drawing.Point(410, 140)
        Me.btnClearAllUsers.Name = "btnClearAllUsers"
        Me.btnClearAllUsers.Size = New System.Drawing.Size(109, 22)
        Me.btnClearAllUsers.StyleController = Me.LayoutControl10
        Me.btnClearAllUsers.TabIndex = 6
        Me.btnClearAllUsers.Text = "Clear All"
        '
        'radUsersIncluded
        '
        Me.radUsersIncluded.Location = New System.Drawing.Point(10, 28)
        Me.radUsersIncluded.Name = "radUsersIncluded"
        Me.radUsersIncluded.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Users"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Users Only")})
        Me.radUsersIncluded.Size = New System.Drawing.Size(512, 47)
        Me.radUsersIncluded.StyleController = Me.LayoutControl10
        Me.radUsersIncluded.TabIndex = 4
        '
        'LayoutControlGroup18
        '
        Me.LayoutControlGroup18.CustomizationFormText = "LayoutControlGroup18"
        Me.LayoutControlGroup18.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup20})
        Me.LayoutControlGroup18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup18.Name = "Root"
        Me.LayoutControlGroup18.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControlGroup18.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup18.Text = "Root"
        Me.LayoutControlGroup18.TextVisible = False
        '
        'LayoutControlGroup20
        '
        Me.LayoutControlGroup20.CustomizationFormText = "Which users would you like to include in this report?"
        Me.LayoutControlGroup20.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem40, Me.layGrpUsersList})
        Me.LayoutControlGroup20.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup20.Name = "LayoutControlGroup20"
        Me.LayoutControlGroup20.Size = New System.Drawing.Size(529, 284)
        Me.LayoutControlGroup20.Text = "Which users would you like to include in this report?"
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.radUsersIncluded
        Me.LayoutControlItem40.CustomizationFormText = "LayoutControlItem40"
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(523, 58)
        Me.LayoutControlItem40.Text = "LayoutControlItem40"
        Me.LayoutControlItem40.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem40.TextToControlDistance = 0
        Me.LayoutControlItem40.TextVisible = False
        '
        'layGrpUsersList
        '
        Me.layGrpUsersList.CustomizationFormText = "Users List"
        Me.layGrpUsersList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem44, Me.LayoutControlItem43, Me.LayoutControlItem41})
        Me.layGrpUsersList.Location = New System.Drawing.Point(0, 58)
        Me.layGrpUsersList.Name = "layGrpUsersList"
        Me.layGrpUsersList.Size = New System.Drawing.Size(523, 202)
        Me.layGrpUsersList.Text = "Users List"
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.btnSelectAllUsers
        Me.LayoutControlItem44.CustomizationFormText = "LayoutControlItem44"
        Me.LayoutControlItem44.Location = New System.Drawing.Point(397, 0)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(120, 33)
        Me.LayoutControlItem44.Text = "LayoutControlItem44"
        Me.LayoutControlItem44.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextToControlDistance = 0
        Me.LayoutControlItem44.TextVisible = False
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.btnClearAllUsers
        Me.LayoutControlItem43.CustomizationFormText = "LayoutControlItem43"
        Me.LayoutControlItem43.FillControlToClientArea = False
        Me.LayoutControlItem43.Location = New System.Drawing.Point(397, 33)
        Me.LayoutControlItem43.MinSize = New System.Drawing.Size(63, 33)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(120, 145)
        Me.LayoutControlItem43.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem43.Text = "LayoutControlItem43"
        Me.LayoutControlItem43.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextToControlDistance = 0
        Me.LayoutControlItem43.TextVisible = False
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.chkLstUsers
        Me.LayoutControlItem41.CustomizationFormText = "LayoutControlItem41"
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem41.Name = "LayoutControlItem41"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(397, 178)
        Me.LayoutControlItem41.Text = "LayoutControlItem41"
        Me.LayoutControlItem41.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem41.TextToControlDistance = 0
        Me.LayoutControlItem41.TextVisible = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(420, 335)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 22)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(283, 335)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(126, 22)
        Me.btnOK.StyleController = Me.LayoutControl1
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem18})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(553, 363)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tabMain
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(551, 328)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnCancel
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(413, 328)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(138, 33)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 328)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(276, 33)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnOK
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(276, 328)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(137, 33)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(294, 64)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(294, 324)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(294, 324)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(294, 31)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(294, 33)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(294, 33)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.CustomizationFormText = "To:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(294, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(294, 31)
        Me.LayoutControlItem4.Text = "To:"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(28, 20)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.CustomizationFormText = "From:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(294, 31)
        Me.LayoutControlItem3.Text = "From:"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(28, 20)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LayoutControlItem7})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(588, 388)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        '
        'TabBackgroundWorker
        '
        Me.TabBackgroundWorker.WorkerSupportsCancellation = True
        '
        'LayoutControl8
        '
        Me.LayoutControl8.AllowCustomizationMenu = False
        Me.LayoutControl8.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl8.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl8.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl8.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl8.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl8.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl8.Controls.Add(Me.RadioGroup1)
        Me.LayoutControl8.Controls.Add(Me.GridControl1)
        Me.LayoutControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl8.Name = "LayoutControl8"
        Me.LayoutControl8.Root = Me.LayoutControlGroup9
        Me.LayoutControl8.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControl8.TabIndex = 0
        Me.LayoutControl8.Text = "LayoutControl6"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(426, 140)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(93, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl8
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Clear All"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(426, 107)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(93, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl8
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "SelectAll"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Location = New System.Drawing.Point(10, 28)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Actions"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Charge Types Only")})
        Me.RadioGroup1.Size = New System.Drawing.Size(512, 47)
        Me.RadioGroup1.StyleController = Me.LayoutControl8
        Me.RadioGroup1.TabIndex = 7
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TransactionCodesBindingSource
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(13, 107)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(402, 168)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsDetail.EnableDetailToolTip = True
        Me.GridView1.OptionsDetail.SmartDetailHeight = True
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFilter.AllowMRUFilterList = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.InvertSelection = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView1.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Is"
        Me.GridColumn1.FieldName = "isChecked"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Name"
        Me.GridColumn2.FieldName = "Transaction Code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Transaction Code Description"
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Transaction Code ID"
        Me.GridColumn4.FieldName = "ID"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        Me.RepositoryItemMemoExEdit2.ReadOnly = True
        Me.RepositoryItemMemoExEdit2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RepositoryItemMemoExEdit2.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.CustomizationFormText = "LayoutControlGroup10"
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup11})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControlGroup9.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup9.Text = "LayoutControlGroup10"
        Me.LayoutControlGroup9.TextVisible = False
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.CustomizationFormText = "Which actions would you like to include in this report?"
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28, Me.LayoutControlGroup12})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(529, 285)
        Me.LayoutControlGroup11.Text = "Which actions would you like to include in this report?"
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.RadioGroup1
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem28.MaxSize = New System.Drawing.Size(0, 58)
        Me.LayoutControlItem28.MinSize = New System.Drawing.Size(61, 58)
        Me.LayoutControlItem28.Name = "LayoutControlItem19"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(523, 58)
        Me.LayoutControlItem28.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem28.Text = "LayoutControlItem19"
        Me.LayoutControlItem28.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextToControlDistance = 0
        Me.LayoutControlItem28.TextVisible = False
        '
        'LayoutControlGroup12
        '
        Me.LayoutControlGroup12.CustomizationFormText = "Charge Types List"
        Me.LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem35})
        Me.LayoutControlGroup12.Location = New System.Drawing.Point(0, 58)
        Me.LayoutControlGroup12.Name = "layGrpActionsList"
        Me.LayoutControlGroup12.Size = New System.Drawing.Size(523, 203)
        Me.LayoutControlGroup12.Text = "Charge Types List"
        Me.LayoutControlGroup12.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.GridControl1
        Me.LayoutControlItem29.CustomizationFormText = "Select the actions to be included in this report."
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem29.Name = "layActionsCheckGrid"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(413, 179)
    End Sub

End Class
