Partial Public Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'layActionsCheckGrid
        '
        Me.LayoutControlItem29.Text = "layActionsCheckGrid"
        Me.LayoutControlItem29.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem30.Control = Me.SimpleButton2
        Me.LayoutControlItem30.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem30.Location = New System.Drawing.Point(413, 0)
        Me.LayoutControlItem30.Name = "LayoutControlItem26"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(104, 33)
        Me.LayoutControlItem30.Text = "LayoutControlItem26"
        Me.LayoutControlItem30.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextToControlDistance = 0
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem35.Control = Me.SimpleButton1
        Me.LayoutControlItem35.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem35.Location = New System.Drawing.Point(413, 33)
        Me.LayoutControlItem35.Name = "LayoutControlItem27"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(104, 146)
        Me.LayoutControlItem35.Text = "LayoutControlItem27"
        Me.LayoutControlItem35.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextToControlDistance = 0
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControl9
        '
        Me.LayoutControl9.AllowCustomizationMenu = False
        Me.LayoutControl9.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl9.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl9.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl9.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl9.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl9.Controls.Add(Me.SimpleButton4)
        Me.LayoutControl9.Controls.Add(Me.RadioGroup2)
        Me.LayoutControl9.Controls.Add(Me.GridControl2)
        Me.LayoutControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl9.Name = "LayoutControl9"
        Me.LayoutControl9.Root = Me.LayoutControlGroup15
        Me.LayoutControl9.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControl9.TabIndex = 0
        Me.LayoutControl9.Text = "LayoutControl6"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(426, 140)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(93, 22)
        Me.SimpleButton3.StyleController = Me.LayoutControl9
        Me.SimpleButton3.TabIndex = 9
        Me.SimpleButton3.Text = "Clear All"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(426, 107)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(93, 22)
        Me.SimpleButton4.StyleController = Me.LayoutControl9
        Me.SimpleButton4.TabIndex = 8
        Me.SimpleButton4.Text = "SelectAll"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Location = New System.Drawing.Point(10, 28)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Actions"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Charge Types Only")})
        Me.RadioGroup2.Size = New System.Drawing.Size(512, 47)
        Me.RadioGroup2.StyleController = Me.LayoutControl9
        Me.RadioGroup2.TabIndex = 7
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.TransactionCodesBindingSource
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(13, 107)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(402, 168)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsDetail.EnableDetailToolTip = True
        Me.GridView2.OptionsDetail.SmartDetailHeight = True
        Me.GridView2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView2.OptionsFilter.AllowFilterEditor = False
        Me.GridView2.OptionsFilter.AllowMRUFilterList = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.InvertSelection = True
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Is"
        Me.GridColumn5.FieldName = "isChecked"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Name"
        Me.GridColumn6.FieldName = "Transaction Code"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Transaction Code Description"
        Me.GridColumn7.FieldName = "Description"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Transaction Code ID"
        Me.GridColumn8.FieldName = "ID"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoExEdit3
        '
        Me.RepositoryItemMemoExEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit3.Name = "RepositoryItemMemoExEdit3"
        Me.RepositoryItemMemoExEdit3.ReadOnly = True
        Me.RepositoryItemMemoExEdit3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RepositoryItemMemoExEdit3.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        '
        'LayoutControlGroup15
        '
        Me.LayoutControlGroup15.CustomizationFormText = "LayoutControlGroup10"
        Me.LayoutControlGroup15.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup16})
        Me.LayoutControlGroup15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup15.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup15.Size = New System.Drawing.Size(531, 287)
        Me.LayoutControlGroup15.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup15.Text = "LayoutControlGroup10"
        Me.LayoutControlGroup15.TextVisible = False
        '
        'LayoutControlGroup16
        '
        Me.LayoutControlGroup16.CustomizationFormText = "Which actions would you like to include in this report?"
        Me.LayoutControlGroup16.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem36, Me.LayoutControlGroup17})
        Me.LayoutControlGroup16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup16.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup16.Size = New System.Drawing.Size(529, 285)
        Me.LayoutControlGroup16.Text = "Which actions would you like to include in this report?"
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.RadioGroup2
        Me.LayoutControlItem36.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem36.MaxSize = New System.Drawing.Size(0, 58)
        Me.LayoutControlItem36.MinSize = New System.Drawing.Size(61, 58)
        Me.LayoutControlItem36.Name = "LayoutControlItem19"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(523, 58)
        Me.LayoutControlItem36.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem36.Text = "LayoutControlItem19"
        Me.LayoutControlItem36.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextToControlDistance = 0
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlGroup17
        '
        Me.LayoutControlGroup17.CustomizationFormText = "Charge Types List"
        Me.LayoutControlGroup17.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem37, Me.LayoutControlItem38, Me.LayoutControlItem39})
        Me.LayoutControlGroup17.Location = New System.Drawing.Point(0, 58)
        Me.LayoutControlGroup17.Name = "layGrpActionsList"
        Me.LayoutControlGroup17.Size = New System.Drawing.Size(523, 203)
        Me.LayoutControlGroup17.Text = "Charge Types List"
        Me.LayoutControlGroup17.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.GridControl2
        Me.LayoutControlItem37.CustomizationFormText = "Select the actions to be included in this report."
        Me.LayoutControlItem37.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem37.Name = "layActionsCheckGrid"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(413, 179)
        Me.LayoutControlItem37.Text = "layActionsCheckGrid"
        Me.LayoutControlItem37.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextToControlDistance = 0
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.SimpleButton4
        Me.LayoutControlItem38.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem38.Location = New System.Drawing.Point(413, 0)
        Me.LayoutControlItem38.Name = "LayoutControlItem26"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(104, 33)
        Me.LayoutControlItem38.Text = "LayoutControlItem26"
        Me.LayoutControlItem38.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextToControlDistance = 0
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.SimpleButton3
        Me.LayoutControlItem39.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem39.Location = New System.Drawing.Point(413, 33)
        Me.LayoutControlItem39.Name = "LayoutControlItem27"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(104, 146)
        Me.LayoutControlItem39.Text = "LayoutControlItem27"
        Me.LayoutControlItem39.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextToControlDistance = 0
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.Control = Me.btnSelectAllActions
        Me.LayoutControlItem42.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem42.Location = New System.Drawing.Point(396, 0)
        Me.LayoutControlItem42.Name = "LayoutControlItem26"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(121, 33)
        Me.LayoutControlItem42.Text = "LayoutControlItem26"
        Me.LayoutControlItem42.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem42.TextToControlDistance = 0
        Me.LayoutControlItem42.TextVisible = False
        '
        'frmReportFilter
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 363)
        Me.Controls.Add(Me.LayoutControl1)
        Me.HelpProvider.SetHelpKeyword(Me, "14")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReportFilter"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report Filter"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tabMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.tabBasic.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtReportTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFrom.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpDateRangeSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpReportTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdvanced.ResumeLayout(False)
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl7.ResumeLayout(False)
        CType(Me.radGrpSortOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExcludeBilledCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radGrpFiledChargesOptions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowClientNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpFieldOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpFiledChargesOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpDataCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layChkExcludeBilledCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpSortOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClients.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.radClientsIncluded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLstClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterListDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpClientList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layClientCheckList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProviders.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.radProvidersIncluded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLstProviders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvidersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layProvidersIncluded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layProviderRadGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpProviderList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layProviderCheckList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInsuranceCompanies.ResumeLayout(False)
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.radInsCompaniesIncluded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLstInsuranceCompanies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceCompaniesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpInsCompaniesList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layInsCompanyCheckList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabActions.ResumeLayout(False)
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl6.ResumeLayout(False)
        CType(Me.radActionsIncluded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpActionsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layActionsCheckGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUsers.ResumeLayout(False)
        CType(Me.LayoutControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl10.ResumeLayout(False)
        CType(Me.chkLstUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radUsersIncluded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layGrpUsersList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl8.ResumeLayout(False)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl9.ResumeLayout(False)
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
