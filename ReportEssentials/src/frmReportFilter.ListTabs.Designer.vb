Partial Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Text = "LayoutControlItem32"
        Me.LayoutControlItem32.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextToControlDistance = 0
        Me.LayoutControlItem32.TextVisible = False
        '
        'layGrpFiledChargesOptions
        '
        Me.layGrpFiledChargesOptions.CustomizationFormText = "What type of charges would you like to include?"
        Me.layGrpFiledChargesOptions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem33})
        Me.layGrpFiledChargesOptions.Location = New System.Drawing.Point(0, 53)
        Me.layGrpFiledChargesOptions.Name = "layGrpFiledChargesOptions"
        Me.layGrpFiledChargesOptions.Size = New System.Drawing.Size(529, 99)
        Me.layGrpFiledChargesOptions.Text = "What type of charges would you like to include?"
        Me.layGrpFiledChargesOptions.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.radGrpFiledChargesOptions
        Me.LayoutControlItem33.CustomizationFormText = "LayoutControlItem33"
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem33.MaxSize = New System.Drawing.Size(0, 75)
        Me.LayoutControlItem33.MinSize = New System.Drawing.Size(61, 75)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(523, 75)
        Me.LayoutControlItem33.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem33.Text = "LayoutControlItem33"
        Me.LayoutControlItem33.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextToControlDistance = 0
        Me.LayoutControlItem33.TextVisible = False
        '
        'layGrpDataCriteria
        '
        Me.layGrpDataCriteria.CustomizationFormText = "Data Criteria"
        Me.layGrpDataCriteria.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layChkExcludeBilledCharges})
        Me.layGrpDataCriteria.Location = New System.Drawing.Point(0, 152)
        Me.layGrpDataCriteria.Name = "layGrpDataCriteria"
        Me.layGrpDataCriteria.Size = New System.Drawing.Size(529, 53)
        Me.layGrpDataCriteria.Text = "Data Criteria"
        Me.layGrpDataCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'layChkExcludeBilledCharges
        '
        Me.layChkExcludeBilledCharges.Control = Me.chkExcludeBilledCharges
        Me.layChkExcludeBilledCharges.CustomizationFormText = "layChkExcludeBilledCharges"
        Me.layChkExcludeBilledCharges.Location = New System.Drawing.Point(0, 0)
        Me.layChkExcludeBilledCharges.Name = "layChkExcludeBilledCharges"
        Me.layChkExcludeBilledCharges.Size = New System.Drawing.Size(523, 29)
        Me.layChkExcludeBilledCharges.Text = "layChkExcludeBilledCharges"
        Me.layChkExcludeBilledCharges.TextLocation = DevExpress.Utils.Locations.Left
        Me.layChkExcludeBilledCharges.TextSize = New System.Drawing.Size(0, 0)
        Me.layChkExcludeBilledCharges.TextToControlDistance = 0
        Me.layChkExcludeBilledCharges.TextVisible = False
        '
        'layGrpSortOrder
        '
        Me.layGrpSortOrder.CustomizationFormText = "How would you like to sort this report?"
        Me.layGrpSortOrder.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17})
        Me.layGrpSortOrder.Location = New System.Drawing.Point(0, 205)
        Me.layGrpSortOrder.Name = "layGrpSortOrder"
        Me.layGrpSortOrder.Size = New System.Drawing.Size(529, 85)
        Me.layGrpSortOrder.Text = "How would you like to sort this report?"
        Me.layGrpSortOrder.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.radGrpSortOrder
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(0, 61)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(61, 61)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(523, 61)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 290)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(529, 10)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabClients
        '
        Me.tabClients.Controls.Add(Me.LayoutControl3)
        Me.tabClients.Name = "tabClients"
        Me.tabClients.PageVisible = False
        Me.tabClients.Size = New System.Drawing.Size(531, 286)
        Me.tabClients.Text = "Clients"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.AllowCustomizationMenu = False
        Me.LayoutControl3.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl3.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl3.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl3.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl3.Controls.Add(Me.btnClearAllClients)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllClients)
        Me.LayoutControl3.Controls.Add(Me.radClientsIncluded)
        Me.LayoutControl3.Controls.Add(Me.chkLstClients)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup7
        Me.LayoutControl3.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'btnClearAllClients
        '
        Me.btnClearAllClients.Location = New System.Drawing.Point(410, 175)
        Me.btnClearAllClients.Name = "btnClearAllClients"
        Me.btnClearAllClients.Size = New System.Drawing.Size(109, 22)
        Me.btnClearAllClients.StyleController = Me.LayoutControl3
        Me.btnClearAllClients.TabIndex = 12
        Me.btnClearAllClients.Text = "Clear All"
        '
        'btnSelectAllClients
        '
        Me.btnSelectAllClients.Location = New System.Drawing.Point(410, 142)
        Me.btnSelectAllClients.Name = "btnSelectAllClients"
        Me.btnSelectAllClients.Size = New System.Drawing.Size(109, 22)
        Me.btnSelectAllClients.StyleController = Me.LayoutControl3
        Me.btnSelectAllClients.TabIndex = 11
        Me.btnSelectAllClients.Text = "Select All"
        '
        'radClientsIncluded
        '
        Me.radClientsIncluded.Location = New System.Drawing.Point(10, 28)
        Me.radClientsIncluded.Name = "radClientsIncluded"
        Me.radClientsIncluded.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Active Clients"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Inactive Clients"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Clients (Active and Inactive)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Clients Only")})
        Me.radClientsIncluded.Size = New System.Drawing.Size(512, 82)
        Me.radClientsIncluded.StyleController = Me.LayoutControl3
        Me.radClientsIncluded.TabIndex = 10
        '
        'chkLstClients
        '
        Me.chkLstClients.CheckOnClick = True
        Me.chkLstClients.DataSource = Me.ClientsBindingSource
        Me.chkLstClients.DisplayMember = "Client Full Name"
        Me.chkLstClients.Location = New System.Drawing.Point(13, 142)
        Me.chkLstClients.Name = "chkLstClients"
        Me.chkLstClients.Size = New System.Drawing.Size(386, 132)
        Me.chkLstClients.StyleController = Me.LayoutControl3
        Me.chkLstClients.TabIndex = 8
        Me.chkLstClients.ValueMember = "Client ID"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.FilterListDS1
        '
        'FilterListDS1
        '
        Me.FilterListDS1.DataSetName = "FilterListDS"
        Me.FilterListDS1.EnforceConstraints = False
        Me.FilterListDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup14})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "Root"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControlGroup7.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup7.Text = "Root"
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlGroup14
        '
        Me.LayoutControlGroup14.CustomizationFormText = "Which clients would you like to include in this report?"
        Me.LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem34, Me.layGrpClientList})
        Me.LayoutControlGroup14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup14.Name = "LayoutControlGroup14"
        Me.LayoutControlGroup14.Size = New System.Drawing.Size(529, 284)
        Me.LayoutControlGroup14.Text = "Which clients would you like to include in this report?"
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.radClientsIncluded
        Me.LayoutControlItem34.CustomizationFormText = "LayoutControlItem34"
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem34.MaxSize = New System.Drawing.Size(0, 93)
        Me.LayoutControlItem34.MinSize = New System.Drawing.Size(61, 93)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(523, 93)
        Me.LayoutControlItem34.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem34.Text = "LayoutControlItem34"
        Me.LayoutControlItem34.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextToControlDistance = 0
        Me.LayoutControlItem34.TextVisible = False
        '
        'layGrpClientList
        '
        Me.layGrpClientList.CustomizationFormText = "Clients List"
        Me.layGrpClientList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem21, Me.LayoutControlItem20, Me.layClientCheckList})
        Me.layGrpClientList.Location = New System.Drawing.Point(0, 93)
        Me.layGrpClientList.Name = "layGrpClientList"
        Me.layGrpClientList.Size = New System.Drawing.Size(523, 167)
        Me.layGrpClientList.Text = "Clients List"
        Me.layGrpClientList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.btnClearAllClients
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(397, 33)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(120, 110)
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlItem21.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnSelectAllClients
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(397, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(120, 33)
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlItem20.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'layClientCheckList
        '
        Me.layClientCheckList.Control = Me.chkLstClients
        Me.layClientCheckList.CustomizationFormText = "LayoutControlItem19"
        Me.layClientCheckList.Location = New System.Drawing.Point(0, 0)
        Me.layClientCheckList.Name = "layClientCheckList"
        Me.layClientCheckList.Size = New System.Drawing.Size(397, 143)
        Me.layClientCheckList.Text = "layClientCheckList"
        Me.layClientCheckList.TextLocation = DevExpress.Utils.Locations.Left
        Me.layClientCheckList.TextSize = New System.Drawing.Size(0, 0)
        Me.layClientCheckList.TextToControlDistance = 0
        Me.layClientCheckList.TextVisible = False
        '
        'tabProviders
        '
        Me.tabProviders.Controls.Add(Me.LayoutControl4)
        Me.tabProviders.Name = "tabProviders"
        Me.tabProviders.PageVisible = False
        Me.tabProviders.Size = New System.Drawing.Size(531, 286)
        Me.tabProviders.Text = "Providers"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.AllowCustomizationMenu = False
        Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl4.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl4.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl4.Controls.Add(Me.btnClearAllProviders)
        Me.LayoutControl4.Controls.Add(Me.btnSelectAllProviders)
        Me.LayoutControl4.Controls.Add(Me.radProvidersIncluded)
        Me.LayoutControl4.Controls.Add(Me.chkLstProviders)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup5
        Me.LayoutControl4.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'btnClearAllProviders
        '
        Me.btnClearAllProviders.Location = New System.Drawing.Point(410, 140)
        Me.btnClearAllProviders.Name = "btnClearAllProviders"
        Me.btnClearAllProviders.Size = New System.Drawing.Size(109, 22)
        Me.btnClearAllProviders.StyleController = Me.LayoutControl4
        Me.btnClearAllProviders.TabIndex = 9
        Me.btnClearAllProviders.Text = "Clear All"
        '
        'btnSelectAllProviders
        '
        Me.btnSelectAllProviders.Location = New System.Drawing.Point(410, 107)
        Me.btnSelectAllProviders.Name = "btnSelectAllProviders"
        Me.btnSelectAllProviders.Size = New System.Drawing.Size(109, 22)
        Me.btnSelectAllProviders.StyleController = Me.LayoutControl4
        Me.btnSelectAllProviders.TabIndex = 8
        Me.btnSelectAllProviders.Text = "Select All"
        '
        'radProvidersIncluded
        '
        Me.radProvidersIncluded.Location = New System.Drawing.Point(10, 28)
        Me.radProvidersIncluded.Name = "radProvidersIncluded"
        Me.radProvidersIncluded.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Providers"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Providers Only")})
        Me.radProvidersIncluded.Size = New System.Drawing.Size(512, 47)
        Me.radProvidersIncluded.StyleController = Me.LayoutControl4
        Me.radProvidersIncluded.TabIndex = 7
        '
        'chkLstProviders
        '
        Me.chkLstProviders.CheckOnClick = True
        Me.chkLstProviders.DataSource = Me.ProvidersBindingSource
        Me.chkLstProviders.DisplayMember = "Name"
        Me.chkLstProviders.Location = New System.Drawing.Point(13, 107)
        Me.chkLstProviders.Name = "chkLstProviders"
        Me.chkLstProviders.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.chkLstProviders.Size = New System.Drawing.Size(386, 167)
        Me.chkLstProviders.StyleController = Me.LayoutControl4
        Me.chkLstProviders.TabIndex = 4
        Me.chkLstProviders.ValueMember = "Provider ID"
        '
        'ProvidersBindingSource
        '
        Me.ProvidersBindingSource.DataMember = "Providers"
        Me.ProvidersBindingSource.DataSource = Me.FilterListDS1
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layProvidersIncluded})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControlGroup5.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'layProvidersIncluded
        '
        Me.layProvidersIncluded.CustomizationFormText = "Which providers would you like to include in this report?"
        Me.layProvidersIncluded.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layProviderRadGrp, Me.layGrpProviderList})
        Me.layProvidersIncluded.Location = New System.Drawing.Point(0, 0)
        Me.layProvidersIncluded.Name = "layProvidersIncluded"
        Me.layProvidersIncluded.Size = New System.Drawing.Size(529, 284)
        Me.layProvidersIncluded.Text = "Which providers would you like to include in this report?"
        '
        'layProviderRadGrp
        '
        Me.layProviderRadGrp.Control = Me.radProvidersIncluded
        Me.layProviderRadGrp.CustomizationFormText = "layProviderCheckList"
        Me.layProviderRadGrp.Location = New System.Drawing.Point(0, 0)
        Me.layProviderRadGrp.MaxSize = New System.Drawing.Size(0, 58)
        Me.layProviderRadGrp.MinSize = New System.Drawing.Size(61, 58)
        Me.layProviderRadGrp.Name = "layProviderRadGrp"
        Me.layProviderRadGrp.Size = New System.Drawing.Size(523, 58)
        Me.layProviderRadGrp.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layProviderRadGrp.Text = "layProviderRadGrp"
        Me.layProviderRadGrp.TextLocation = DevExpress.Utils.Locations.Left
        Me.layProviderRadGrp.TextSize = New System.Drawing.Size(0, 0)
        Me.layProviderRadGrp.TextToControlDistance = 0
        Me.layProviderRadGrp.TextVisible = False
        '
        'layGrpProviderList
        '
        Me.layGrpProviderList.CustomizationFormText = "Providers List"
        Me.layGrpProviderList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layProviderCheckList, Me.LayoutControlItem22, Me.LayoutControlItem23})
        Me.layGrpProviderList.Location = New System.Drawing.Point(0, 58)
        Me.layGrpProviderList.Name = "layGrpProviderList"
        Me.layGrpProviderList.Size = New System.Drawing.Size(523, 202)
        Me.layGrpProviderList.Text = "Providers List"
        Me.layGrpProviderList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'layProviderCheckList
        '
        Me.layProviderCheckList.Control = Me.chkLstProviders
        Me.layProviderCheckList.CustomizationFormText = "LayoutControlItem22"
        Me.layProviderCheckList.Location = New System.Drawing.Point(0, 0)
        Me.layProviderCheckList.Name = "layProviderCheckList"
        Me.layProviderCheckList.Size = New System.Drawing.Size(397, 178)
        Me.layProviderCheckList.Text = "layProviderCheckList"
        Me.layProviderCheckList.TextLocation = DevExpress.Utils.Locations.Left
        Me.layProviderCheckList.TextSize = New System.Drawing.Size(0, 0)
        Me.layProviderCheckList.TextToControlDistance = 0
        Me.layProviderCheckList.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.btnSelectAllProviders
        Me.LayoutControlItem22.CustomizationFormText = "LayoutControlItem22"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(397, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(120, 33)
        Me.LayoutControlItem22.Text = "LayoutControlItem22"
        Me.LayoutControlItem22.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextToControlDistance = 0
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.btnClearAllProviders
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem23"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(397, 33)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(120, 145)
        Me.LayoutControlItem23.Text = "LayoutControlItem23"
        Me.LayoutControlItem23.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextToControlDistance = 0
        Me.LayoutControlItem23.TextVisible = False
        '
        'tabInsuranceCompanies
        '
        Me.tabInsuranceCompanies.Controls.Add(Me.LayoutControl5)
        Me.tabInsuranceCompanies.Name = "tabInsuranceCompanies"
        Me.tabInsuranceCompanies.PageVisible = False
        Me.tabInsuranceCompanies.Size = New System.Drawing.Size(531, 286)
        Me.tabInsuranceCompanies.Text = "Insurance Companies"
        '
        'LayoutControl5
        '
        Me.LayoutControl5.AllowCustomizationMenu = False
        Me.LayoutControl5.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl5.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl5.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl5.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl5.Controls.Add(Me.btnClearAllInsCompanies)
        Me.LayoutControl5.Controls.Add(Me.btnSelectAllInsCompanies)
        Me.LayoutControl5.Controls.Add(Me.radInsCompaniesIncluded)
        Me.LayoutControl5.Controls.Add(Me.chkLstInsuranceCompanies)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup8
        Me.LayoutControl5.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl5.TabIndex = 0
        Me.LayoutControl5.Text = "LayoutControl5"
        '
        'btnClearAllInsCompanies
        '
        Me.btnClearAllInsCompanies.Location = New System.Drawing.Point(409, 140)
        Me.btnClearAllInsCompanies.Name = "btnClearAllInsCompanies"
        Me.btnClearAllInsCompanies.Size = New System.Drawing.Size(110, 22)
        Me.btnClearAllInsCompanies.StyleController = Me.LayoutControl5
        Me.btnClearAllInsCompanies.TabIndex = 9
        Me.btnClearAllInsCompanies.Text = "Clear All"
        '
        'btnSelectAllInsCompanies
        '
        Me.btnSelectAllInsCompanies.Location = New System.Drawing.Point(409, 107)
        Me.btnSelectAllInsCompanies.Name = "btnSelectAllInsCompanies"
        Me.btnSelectAllInsCompanies.Size = New System.Drawing.Size(110, 22)
        Me.btnSelectAllInsCompanies.StyleController = Me.LayoutControl5
        Me.btnSelectAllInsCompanies.TabIndex = 8
        Me.btnSelectAllInsCompanies.Text = "Select All"
        '
        'radInsCompaniesIncluded
        '
        Me.radInsCompaniesIncluded.Location = New System.Drawing.Point(10, 28)
        Me.radInsCompaniesIncluded.Name = "radInsCompaniesIncluded"
        Me.radInsCompaniesIncluded.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Insurance Companies"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Insurance Companies Only")})
        Me.radInsCompaniesIncluded.Size = New System.Drawing.Size(512, 47)
        Me.radInsCompaniesIncluded.StyleController = Me.LayoutControl5
        Me.radInsCompaniesIncluded.TabIndex = 7
        '
        'chkLstInsuranceCompanies
        '
        Me.chkLstInsuranceCompanies.CheckOnClick = True
        Me.chkLstInsuranceCompanies.DataSource = Me.InsuranceCompaniesBindingSource
        Me.chkLstInsuranceCompanies.DisplayMember = "Name"
        Me.chkLstInsuranceCompanies.Location = New System.Drawing.Point(13, 107)
        Me.chkLstInsuranceCompanies.Name = "chkLstInsuranceCompanies"
        Me.chkLstInsuranceCompanies.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.chkLstInsuranceCompanies.Size = New System.Drawing.Size(385, 167)
        Me.chkLstInsuranceCompanies.StyleController = Me.LayoutControl5
        Me.chkLstInsuranceCompanies.TabIndex = 4
        Me.chkLstInsuranceCompanies.ValueMember = "Insurance Company ID"
        '
        'InsuranceCompaniesBindingSource
        '
        Me.InsuranceCompaniesBindingSource.DataMember = "InsuranceCompanies"
        Me.InsuranceCompaniesBindingSource.DataSource = Me.FilterListDS1
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControlGroup8.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup8.Text = "LayoutControlGroup8"
        Me.LayoutControlGroup8.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Which insurance companies would you like to include in this report?"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.layGrpInsCompaniesList})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(529, 284)
        Me.LayoutControlGroup4.Text = "Which insurance companies would you like to include in this report?"
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.radInsCompaniesIncluded
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(0, 58)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(61, 58)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(523, 58)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'layGrpInsCompaniesList
        '
        Me.layGrpInsCompaniesList.CustomizationFormText = "Insurance Companies List"
        Me.layGrpInsCompaniesList.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layInsCompanyCheckList, Me.LayoutControlItem25, Me.LayoutControlItem24})
        Me.layGrpInsCompaniesList.Location = New System.Drawing.Point(0, 58)
        Me.layGrpInsCompaniesList.Name = "layGrpInsCompaniesList"
        Me.layGrpInsCompaniesList.Size = New System.Drawing.Size(523, 202)
        Me.layGrpInsCompaniesList.Text = "Insurance Companies List"
        Me.layGrpInsCompaniesList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'layInsCompanyCheckList
        '
        Me.layInsCompanyCheckList.Control = Me.chkLstInsuranceCompanies
        Me.layInsCompanyCheckList.CustomizationFormText = "LayoutControlItem25"
        Me.layInsCompanyCheckList.Location = New System.Drawing.Point(0, 0)
        Me.layInsCompanyCheckList.Name = "layInsCompanyCheckList"
        Me.layInsCompanyCheckList.Size = New System.Drawing.Size(396, 178)
        Me.layInsCompanyCheckList.Text = "layInsCompanyCheckList"
        Me.layInsCompanyCheckList.TextLocation = DevExpress.Utils.Locations.Left
        Me.layInsCompanyCheckList.TextSize = New System.Drawing.Size(0, 0)
        Me.layInsCompanyCheckList.TextToControlDistance = 0
        Me.layInsCompanyCheckList.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.btnClearAllInsCompanies
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem25"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(396, 33)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(121, 145)
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlItem25.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextToControlDistance = 0
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.btnSelectAllInsCompanies
        Me.LayoutControlItem24.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(396, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(121, 33)
        Me.LayoutControlItem24.Text = "LayoutControlItem24"
        Me.LayoutControlItem24.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextToControlDistance = 0
        Me.LayoutControlItem24.TextVisible = False
        '
        'tabActions
        '
        Me.tabActions.Controls.Add(Me.LayoutControl6)
        Me.tabActions.Name = "tabActions"
        Me.tabActions.PageVisible = False
        Me.tabActions.Size = New System.Drawing.Size(531, 286)
        Me.tabActions.Text = "Charge Types"
        '
        'LayoutControl6
        '
        Me.LayoutControl6.AllowCustomizationMenu = False
        Me.LayoutControl6.Appearance.DisabledLayoutGroupCaption.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl6.Appearance.DisabledLayoutGroupCaption.Options.UseForeColor = True
        Me.LayoutControl6.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LayoutControl6.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl6.Controls.Add(Me.btnClearAllActions)
        Me.LayoutControl6.Controls.Add(Me.btnSelectAllActions)
        Me.LayoutControl6.Controls.Add(Me.radActionsIncluded)
        Me.LayoutControl6.Controls.Add(Me.grdActions)
        Me.LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl6.Name = "LayoutControl6"
        Me.LayoutControl6.Root = Me.LayoutControlGroup10
        Me.LayoutControl6.Size = New System.Drawing.Size(531, 286)
        Me.LayoutControl6.TabIndex = 0
        Me.LayoutControl6.Text = "LayoutControl6"
        '
        'btnClearAllActions
        '
        Me.btnClearAllActions.Location = New System.Drawing.Point(409, 140)
        Me.btnClearAllActions.Name = "btnClearAllActions"
        Me.btnClearAllActions.Size = New System.Drawing.Size(110, 22)
        Me.btnClearAllActions.StyleController = Me.LayoutControl6
        Me.btnClearAllActions.TabIndex = 9
        Me.btnClearAllActions.Text = "Clear All"
        '
        'btnSelectAllActions
        '
        Me.btnSelectAllActions.Location = New System.Drawing.Point(409, 107)
        Me.btnSelectAllActions.Name = "btnSelectAllActions"
        Me.btnSelectAllActions.Size = New System.Drawing.Size(110, 22)
        Me.btnSelectAllActions.StyleController = Me.LayoutControl6
        Me.btnSelectAllActions.TabIndex = 8
        Me.btnSelectAllActions.Text = "SelectAll"
        '
        'radActionsIncluded
        '
        Me.radActionsIncluded.Location = New System.Drawing.Point(10, 28)
        Me.radActionsIncluded.Name = "radActionsIncluded"
        Me.radActionsIncluded.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Actions"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Selected Charge Types Only")})
    End Sub

End Class
