<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemitCompare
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
        Me.lblShowAlerts = New System.Windows.Forms.Label
        Me.lblNotes = New System.Windows.Forms.Label
        Me.lblOTInfo = New System.Windows.Forms.Label
        Me.lblERAInfo = New System.Windows.Forms.Label
        Me.txtOTOtherParty = New System.Windows.Forms.TextBox
        Me.txtOTSecondary = New System.Windows.Forms.TextBox
        Me.txtOTPrimary = New System.Windows.Forms.TextBox
        Me.txtOTPatientResponse = New System.Windows.Forms.TextBox
        Me.txtOTAllowedFee = New System.Windows.Forms.TextBox
        Me.txtOTPatientName = New System.Windows.Forms.TextBox
        Me.txtOTProcedureCode = New System.Windows.Forms.TextBox
        Me.txt835PatientResponse = New System.Windows.Forms.TextBox
        Me.txt835AllowedAmt = New System.Windows.Forms.TextBox
        Me.txt835PaymentAmt = New System.Windows.Forms.TextBox
        Me.txt835AdjustmentAmt = New System.Windows.Forms.TextBox
        Me.txt835ChargeAmt = New System.Windows.Forms.TextBox
        Me.txt835PatientName = New System.Windows.Forms.TextBox
        Me.txt835ProcedureCode = New System.Windows.Forms.TextBox
        Me.txt835Date = New System.Windows.Forms.TextBox
        Me.txtOTDate = New System.Windows.Forms.TextBox
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciOTDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835Date = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835ProcedureCode = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835PatientName = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835ChargeAmt = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciAdjustmentAmt = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835PaymentAmt = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835AllowedAmt = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci835PatientResponse = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTProcedureCode = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTPatientName = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTAllowedFee = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTPatientResponse = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTPrimary = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTSecondary = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOTOtherParty = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciShowAlerts = New DevExpress.XtraLayout.LayoutControlItem
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.lnkViewCharges = New System.Windows.Forms.LinkLabel
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lcOK = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciRefresh = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciViewCharge = New DevExpress.XtraLayout.LayoutControlItem
        Me.bsResults = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835ProcedureCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835PatientName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835ChargeAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAdjustmentAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835PaymentAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835AllowedAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci835PatientResponse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTProcedureCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTPatientName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTAllowedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTPatientResponse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTPrimary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTSecondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOTOtherParty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciViewCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lnkRefresh)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl4)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl3)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.lnkViewCharges)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(922, 195, 250, 350)
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(996, 510)
        Me.LayoutControl1.TabIndex = 9
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.Location = New System.Drawing.Point(500, 59)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(484, 20)
        Me.lnkRefresh.TabIndex = 9
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh Information"
        Me.lnkRefresh.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.lblInstructions)
        Me.LayoutControl4.Location = New System.Drawing.Point(12, 12)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl4.Root = Me.LayoutControlGroup3
        Me.LayoutControl4.Size = New System.Drawing.Size(972, 43)
        Me.LayoutControl4.TabIndex = 8
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInstructions.Location = New System.Drawing.Point(2, 2)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(968, 39)
        Me.lblInstructions.TabIndex = 4
        Me.lblInstructions.Text = "The amounts below are for informational purposes only.  To make changes to the Of" & _
            "fice Therapy amounts you can select the ""View Charge"" link."
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(972, 43)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.lblInstructions
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(972, 43)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.lblShowAlerts)
        Me.LayoutControl3.Controls.Add(Me.lblNotes)
        Me.LayoutControl3.Controls.Add(Me.lblOTInfo)
        Me.LayoutControl3.Controls.Add(Me.lblERAInfo)
        Me.LayoutControl3.Controls.Add(Me.txtOTOtherParty)
        Me.LayoutControl3.Controls.Add(Me.txtOTSecondary)
        Me.LayoutControl3.Controls.Add(Me.txtOTPrimary)
        Me.LayoutControl3.Controls.Add(Me.txtOTPatientResponse)
        Me.LayoutControl3.Controls.Add(Me.txtOTAllowedFee)
        Me.LayoutControl3.Controls.Add(Me.txtOTPatientName)
        Me.LayoutControl3.Controls.Add(Me.txtOTProcedureCode)
        Me.LayoutControl3.Controls.Add(Me.txt835PatientResponse)
        Me.LayoutControl3.Controls.Add(Me.txt835AllowedAmt)
        Me.LayoutControl3.Controls.Add(Me.txt835PaymentAmt)
        Me.LayoutControl3.Controls.Add(Me.txt835AdjustmentAmt)
        Me.LayoutControl3.Controls.Add(Me.txt835ChargeAmt)
        Me.LayoutControl3.Controls.Add(Me.txt835PatientName)
        Me.LayoutControl3.Controls.Add(Me.txt835ProcedureCode)
        Me.LayoutControl3.Controls.Add(Me.txt835Date)
        Me.LayoutControl3.Controls.Add(Me.txtOTDate)
        Me.LayoutControl3.Location = New System.Drawing.Point(12, 83)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1330, 188, 250, 350)
        Me.LayoutControl3.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl3.Root = Me.LayoutControlGroup2
        Me.LayoutControl3.Size = New System.Drawing.Size(972, 380)
        Me.LayoutControl3.TabIndex = 7
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'lblShowAlerts
        '
        Me.lblShowAlerts.ForeColor = System.Drawing.Color.Red
        Me.lblShowAlerts.Location = New System.Drawing.Point(2, 278)
        Me.lblShowAlerts.MaximumSize = New System.Drawing.Size(0, 100)
        Me.lblShowAlerts.MinimumSize = New System.Drawing.Size(0, 100)
        Me.lblShowAlerts.Name = "lblShowAlerts"
        Me.lblShowAlerts.Size = New System.Drawing.Size(968, 100)
        Me.lblShowAlerts.TabIndex = 26
        '
        'lblNotes
        '
        Me.lblNotes.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblNotes.Location = New System.Drawing.Point(2, 254)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(968, 20)
        Me.lblNotes.TabIndex = 25
        Me.lblNotes.Text = "Alert/Warning Notes:"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblOTInfo
        '
        Me.lblOTInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblOTInfo.Location = New System.Drawing.Point(453, 28)
        Me.lblOTInfo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.lblOTInfo.Name = "lblOTInfo"
        Me.lblOTInfo.Size = New System.Drawing.Size(517, 30)
        Me.lblOTInfo.TabIndex = 21
        Me.lblOTInfo.Text = "Office Therapy Information"
        '
        'lblERAInfo
        '
        Me.lblERAInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblERAInfo.Location = New System.Drawing.Point(2, 28)
        Me.lblERAInfo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.lblERAInfo.Name = "lblERAInfo"
        Me.lblERAInfo.Size = New System.Drawing.Size(447, 30)
        Me.lblERAInfo.TabIndex = 20
        Me.lblERAInfo.Text = "ERA Information"
        '
        'txtOTOtherParty
        '
        Me.txtOTOtherParty.Enabled = False
        Me.txtOTOtherParty.Location = New System.Drawing.Point(570, 230)
        Me.txtOTOtherParty.Name = "txtOTOtherParty"
        Me.txtOTOtherParty.Size = New System.Drawing.Size(400, 20)
        Me.txtOTOtherParty.TabIndex = 19
        '
        'txtOTSecondary
        '
        Me.txtOTSecondary.Enabled = False
        Me.txtOTSecondary.Location = New System.Drawing.Point(570, 206)
        Me.txtOTSecondary.Name = "txtOTSecondary"
        Me.txtOTSecondary.Size = New System.Drawing.Size(400, 20)
        Me.txtOTSecondary.TabIndex = 18
        '
        'txtOTPrimary
        '
        Me.txtOTPrimary.Enabled = False
        Me.txtOTPrimary.Location = New System.Drawing.Point(570, 182)
        Me.txtOTPrimary.Name = "txtOTPrimary"
        Me.txtOTPrimary.Size = New System.Drawing.Size(400, 20)
        Me.txtOTPrimary.TabIndex = 17
        '
        'txtOTPatientResponse
        '
        Me.txtOTPatientResponse.Enabled = False
        Me.txtOTPatientResponse.Location = New System.Drawing.Point(570, 158)
        Me.txtOTPatientResponse.Name = "txtOTPatientResponse"
        Me.txtOTPatientResponse.Size = New System.Drawing.Size(400, 20)
        Me.txtOTPatientResponse.TabIndex = 16
        '
        'txtOTAllowedFee
        '
        Me.txtOTAllowedFee.Enabled = False
        Me.txtOTAllowedFee.Location = New System.Drawing.Point(570, 134)
        Me.txtOTAllowedFee.Name = "txtOTAllowedFee"
        Me.txtOTAllowedFee.Size = New System.Drawing.Size(400, 20)
        Me.txtOTAllowedFee.TabIndex = 15
        '
        'txtOTPatientName
        '
        Me.txtOTPatientName.Enabled = False
        Me.txtOTPatientName.Location = New System.Drawing.Point(570, 110)
        Me.txtOTPatientName.Name = "txtOTPatientName"
        Me.txtOTPatientName.Size = New System.Drawing.Size(400, 20)
        Me.txtOTPatientName.TabIndex = 14
        '
        'txtOTProcedureCode
        '
        Me.txtOTProcedureCode.Enabled = False
        Me.txtOTProcedureCode.Location = New System.Drawing.Point(570, 86)
        Me.txtOTProcedureCode.Name = "txtOTProcedureCode"
        Me.txtOTProcedureCode.Size = New System.Drawing.Size(400, 20)
        Me.txtOTProcedureCode.TabIndex = 13
        '
        'txt835PatientResponse
        '
        Me.txt835PatientResponse.Enabled = False
        Me.txt835PatientResponse.Location = New System.Drawing.Point(119, 230)
        Me.txt835PatientResponse.Name = "txt835PatientResponse"
        Me.txt835PatientResponse.Size = New System.Drawing.Size(330, 20)
        Me.txt835PatientResponse.TabIndex = 12
        '
        'txt835AllowedAmt
        '
        Me.txt835AllowedAmt.Enabled = False
        Me.txt835AllowedAmt.Location = New System.Drawing.Point(119, 206)
        Me.txt835AllowedAmt.Name = "txt835AllowedAmt"
        Me.txt835AllowedAmt.Size = New System.Drawing.Size(330, 20)
        Me.txt835AllowedAmt.TabIndex = 11
        '
        'txt835PaymentAmt
        '
        Me.txt835PaymentAmt.Enabled = False
        Me.txt835PaymentAmt.Location = New System.Drawing.Point(119, 182)
        Me.txt835PaymentAmt.Name = "txt835PaymentAmt"
        Me.txt835PaymentAmt.Size = New System.Drawing.Size(330, 20)
        Me.txt835PaymentAmt.TabIndex = 10
        '
        'txt835AdjustmentAmt
        '
        Me.txt835AdjustmentAmt.Enabled = False
        Me.txt835AdjustmentAmt.Location = New System.Drawing.Point(119, 158)
        Me.txt835AdjustmentAmt.Name = "txt835AdjustmentAmt"
        Me.txt835AdjustmentAmt.Size = New System.Drawing.Size(330, 20)
        Me.txt835AdjustmentAmt.TabIndex = 9
        '
        'txt835ChargeAmt
        '
        Me.txt835ChargeAmt.Enabled = False
        Me.txt835ChargeAmt.Location = New System.Drawing.Point(119, 134)
        Me.txt835ChargeAmt.Name = "txt835ChargeAmt"
        Me.txt835ChargeAmt.Size = New System.Drawing.Size(330, 20)
        Me.txt835ChargeAmt.TabIndex = 8
        '
        'txt835PatientName
        '
        Me.txt835PatientName.Enabled = False
        Me.txt835PatientName.Location = New System.Drawing.Point(119, 110)
        Me.txt835PatientName.Name = "txt835PatientName"
        Me.txt835PatientName.Size = New System.Drawing.Size(330, 20)
        Me.txt835PatientName.TabIndex = 7
        '
        'txt835ProcedureCode
        '
        Me.txt835ProcedureCode.Enabled = False
        Me.txt835ProcedureCode.Location = New System.Drawing.Point(119, 86)
        Me.txt835ProcedureCode.Name = "txt835ProcedureCode"
        Me.txt835ProcedureCode.Size = New System.Drawing.Size(330, 20)
        Me.txt835ProcedureCode.TabIndex = 6
        '
        'txt835Date
        '
        Me.txt835Date.Enabled = False
        Me.txt835Date.Location = New System.Drawing.Point(119, 62)
        Me.txt835Date.Name = "txt835Date"
        Me.txt835Date.Size = New System.Drawing.Size(330, 20)
        Me.txt835Date.TabIndex = 5
        '
        'txtOTDate
        '
        Me.txtOTDate.Enabled = False
        Me.txtOTDate.Location = New System.Drawing.Point(570, 62)
        Me.txtOTDate.Name = "txtOTDate"
        Me.txtOTDate.Size = New System.Drawing.Size(400, 20)
        Me.txtOTDate.TabIndex = 4
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciOTDate, Me.lci835Date, Me.lci835ProcedureCode, Me.lci835PatientName, Me.lci835ChargeAmt, Me.lciAdjustmentAmt, Me.lci835PaymentAmt, Me.lci835AllowedAmt, Me.lci835PatientResponse, Me.lciOTProcedureCode, Me.lciOTPatientName, Me.lciOTAllowedFee, Me.lciOTPatientResponse, Me.lciOTPrimary, Me.lciOTSecondary, Me.lciOTOtherParty, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem6, Me.lciShowAlerts})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(972, 380)
        Me.LayoutControlGroup2.Text = "Root"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lciOTDate
        '
        Me.lciOTDate.Control = Me.txtOTDate
        Me.lciOTDate.CustomizationFormText = "Date:"
        Me.lciOTDate.Location = New System.Drawing.Point(451, 60)
        Me.lciOTDate.Name = "lciOTDate"
        Me.lciOTDate.Size = New System.Drawing.Size(521, 24)
        Me.lciOTDate.Text = "Date:"
        Me.lciOTDate.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835Date
        '
        Me.lci835Date.Control = Me.txt835Date
        Me.lci835Date.CustomizationFormText = "Service Date:"
        Me.lci835Date.Location = New System.Drawing.Point(0, 60)
        Me.lci835Date.Name = "lci835Date"
        Me.lci835Date.Size = New System.Drawing.Size(451, 24)
        Me.lci835Date.Text = "Service Date:"
        Me.lci835Date.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835ProcedureCode
        '
        Me.lci835ProcedureCode.Control = Me.txt835ProcedureCode
        Me.lci835ProcedureCode.CustomizationFormText = "Procedure Code:"
        Me.lci835ProcedureCode.Location = New System.Drawing.Point(0, 84)
        Me.lci835ProcedureCode.Name = "lci835ProcedureCode"
        Me.lci835ProcedureCode.Size = New System.Drawing.Size(451, 24)
        Me.lci835ProcedureCode.Text = "Procedure Code:"
        Me.lci835ProcedureCode.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835PatientName
        '
        Me.lci835PatientName.Control = Me.txt835PatientName
        Me.lci835PatientName.CustomizationFormText = "Patient Name:"
        Me.lci835PatientName.Location = New System.Drawing.Point(0, 108)
        Me.lci835PatientName.Name = "lci835PatientName"
        Me.lci835PatientName.Size = New System.Drawing.Size(451, 24)
        Me.lci835PatientName.Text = "Patient Name:"
        Me.lci835PatientName.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835ChargeAmt
        '
        Me.lci835ChargeAmt.Control = Me.txt835ChargeAmt
        Me.lci835ChargeAmt.CustomizationFormText = "Charge Amount:"
        Me.lci835ChargeAmt.Location = New System.Drawing.Point(0, 132)
        Me.lci835ChargeAmt.Name = "lci835ChargeAmt"
        Me.lci835ChargeAmt.Size = New System.Drawing.Size(451, 24)
        Me.lci835ChargeAmt.Text = "Charge Amount:"
        Me.lci835ChargeAmt.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciAdjustmentAmt
        '
        Me.lciAdjustmentAmt.Control = Me.txt835AdjustmentAmt
        Me.lciAdjustmentAmt.CustomizationFormText = "Adjustment Amount:"
        Me.lciAdjustmentAmt.Location = New System.Drawing.Point(0, 156)
        Me.lciAdjustmentAmt.Name = "lciAdjustmentAmt"
        Me.lciAdjustmentAmt.Size = New System.Drawing.Size(451, 24)
        Me.lciAdjustmentAmt.Text = "Adjustment Amount:"
        Me.lciAdjustmentAmt.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835PaymentAmt
        '
        Me.lci835PaymentAmt.Control = Me.txt835PaymentAmt
        Me.lci835PaymentAmt.CustomizationFormText = "Payment Amount:"
        Me.lci835PaymentAmt.Location = New System.Drawing.Point(0, 180)
        Me.lci835PaymentAmt.Name = "lci835PaymentAmt"
        Me.lci835PaymentAmt.Size = New System.Drawing.Size(451, 24)
        Me.lci835PaymentAmt.Text = "Payment Amount:"
        Me.lci835PaymentAmt.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835AllowedAmt
        '
        Me.lci835AllowedAmt.Control = Me.txt835AllowedAmt
        Me.lci835AllowedAmt.CustomizationFormText = "Allowed Amount:"
        Me.lci835AllowedAmt.Location = New System.Drawing.Point(0, 204)
        Me.lci835AllowedAmt.Name = "lci835AllowedAmt"
        Me.lci835AllowedAmt.Size = New System.Drawing.Size(451, 24)
        Me.lci835AllowedAmt.Text = "Allowed Amount:"
        Me.lci835AllowedAmt.TextSize = New System.Drawing.Size(113, 13)
        '
        'lci835PatientResponse
        '
        Me.lci835PatientResponse.Control = Me.txt835PatientResponse
        Me.lci835PatientResponse.CustomizationFormText = "Patient Responsibility:"
        Me.lci835PatientResponse.Location = New System.Drawing.Point(0, 228)
        Me.lci835PatientResponse.Name = "lci835PatientResponse"
        Me.lci835PatientResponse.Size = New System.Drawing.Size(451, 24)
        Me.lci835PatientResponse.Text = "Patient Responsibility:"
        Me.lci835PatientResponse.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTProcedureCode
        '
        Me.lciOTProcedureCode.Control = Me.txtOTProcedureCode
        Me.lciOTProcedureCode.CustomizationFormText = "Procedure Code:"
        Me.lciOTProcedureCode.Location = New System.Drawing.Point(451, 84)
        Me.lciOTProcedureCode.Name = "lciOTProcedureCode"
        Me.lciOTProcedureCode.Size = New System.Drawing.Size(521, 24)
        Me.lciOTProcedureCode.Text = "Procedure Code:"
        Me.lciOTProcedureCode.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTPatientName
        '
        Me.lciOTPatientName.Control = Me.txtOTPatientName
        Me.lciOTPatientName.CustomizationFormText = "Patient Name:"
        Me.lciOTPatientName.Location = New System.Drawing.Point(451, 108)
        Me.lciOTPatientName.Name = "lciOTPatientName"
        Me.lciOTPatientName.Size = New System.Drawing.Size(521, 24)
        Me.lciOTPatientName.Text = "Patient Name:"
        Me.lciOTPatientName.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTAllowedFee
        '
        Me.lciOTAllowedFee.Control = Me.txtOTAllowedFee
        Me.lciOTAllowedFee.CustomizationFormText = "Allowed Fee:"
        Me.lciOTAllowedFee.Location = New System.Drawing.Point(451, 132)
        Me.lciOTAllowedFee.Name = "lciOTAllowedFee"
        Me.lciOTAllowedFee.Size = New System.Drawing.Size(521, 24)
        Me.lciOTAllowedFee.Text = "Allowed Fee:"
        Me.lciOTAllowedFee.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTPatientResponse
        '
        Me.lciOTPatientResponse.Control = Me.txtOTPatientResponse
        Me.lciOTPatientResponse.CustomizationFormText = "Patient Responsibility:"
        Me.lciOTPatientResponse.Location = New System.Drawing.Point(451, 156)
        Me.lciOTPatientResponse.Name = "lciOTPatientResponse"
        Me.lciOTPatientResponse.Size = New System.Drawing.Size(521, 24)
        Me.lciOTPatientResponse.Text = "Patient Responsibility:"
        Me.lciOTPatientResponse.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTPrimary
        '
        Me.lciOTPrimary.Control = Me.txtOTPrimary
        Me.lciOTPrimary.CustomizationFormText = "Primary Ins. Balance:"
        Me.lciOTPrimary.Location = New System.Drawing.Point(451, 180)
        Me.lciOTPrimary.Name = "lciOTPrimary"
        Me.lciOTPrimary.Size = New System.Drawing.Size(521, 24)
        Me.lciOTPrimary.Text = "Primary Ins. Balance:"
        Me.lciOTPrimary.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTSecondary
        '
        Me.lciOTSecondary.Control = Me.txtOTSecondary
        Me.lciOTSecondary.CustomizationFormText = "Secondary Ins Balance:"
        Me.lciOTSecondary.Location = New System.Drawing.Point(451, 204)
        Me.lciOTSecondary.Name = "lciOTSecondary"
        Me.lciOTSecondary.Size = New System.Drawing.Size(521, 24)
        Me.lciOTSecondary.Text = "Secondary Ins Balance:"
        Me.lciOTSecondary.TextSize = New System.Drawing.Size(113, 13)
        '
        'lciOTOtherParty
        '
        Me.lciOTOtherParty.Control = Me.txtOTOtherParty
        Me.lciOTOtherParty.CustomizationFormText = "Other Party Balance:"
        Me.lciOTOtherParty.Location = New System.Drawing.Point(451, 228)
        Me.lciOTOtherParty.Name = "lciOTOtherParty"
        Me.lciOTOtherParty.Size = New System.Drawing.Size(521, 24)
        Me.lciOTOtherParty.Text = "Other Party Balance:"
        Me.lciOTOtherParty.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lblERAInfo
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(451, 34)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.lblOTInfo
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(451, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(521, 34)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(972, 26)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.lblNotes
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 252)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(972, 24)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lciShowAlerts
        '
        Me.lciShowAlerts.Control = Me.lblShowAlerts
        Me.lciShowAlerts.CustomizationFormText = "lciShowAlerts"
        Me.lciShowAlerts.Location = New System.Drawing.Point(0, 276)
        Me.lciShowAlerts.Name = "lciShowAlerts"
        Me.lciShowAlerts.Size = New System.Drawing.Size(972, 104)
        Me.lciShowAlerts.Text = "lciShowAlerts"
        Me.lciShowAlerts.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowAlerts.TextToControlDistance = 0
        Me.lciShowAlerts.TextVisible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(931, 471)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Close"
        '
        'lnkViewCharges
        '
        Me.lnkViewCharges.Location = New System.Drawing.Point(12, 59)
        Me.lnkViewCharges.Name = "lnkViewCharges"
        Me.lnkViewCharges.Size = New System.Drawing.Size(484, 20)
        Me.lnkViewCharges.TabIndex = 23
        Me.lnkViewCharges.TabStop = True
        Me.lnkViewCharges.Text = "View Charge"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcOK, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.lciRefresh, Me.lciViewCharge})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(996, 510)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lcOK
        '
        Me.lcOK.Control = Me.btnCancel
        Me.lcOK.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lcOK.CustomizationFormText = "lcOK"
        Me.lcOK.FillControlToClientArea = False
        Me.lcOK.Location = New System.Drawing.Point(0, 455)
        Me.lcOK.MaxSize = New System.Drawing.Size(60, 35)
        Me.lcOK.MinSize = New System.Drawing.Size(60, 35)
        Me.lcOK.Name = "lcOK"
        Me.lcOK.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcOK.Size = New System.Drawing.Size(976, 35)
        Me.lcOK.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcOK.Text = "lcOK"
        Me.lcOK.TextSize = New System.Drawing.Size(0, 0)
        Me.lcOK.TextToControlDistance = 0
        Me.lcOK.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LayoutControl3
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(286, 308)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(976, 384)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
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
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(28, 28)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(976, 47)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciRefresh
        '
        Me.lciRefresh.Control = Me.lnkRefresh
        Me.lciRefresh.CustomizationFormText = "lciRefresh"
        Me.lciRefresh.ImageAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lciRefresh.Location = New System.Drawing.Point(488, 47)
        Me.lciRefresh.Name = "lciRefresh"
        Me.lciRefresh.Size = New System.Drawing.Size(488, 24)
        Me.lciRefresh.Text = "lciRefresh"
        Me.lciRefresh.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRefresh.TextToControlDistance = 0
        Me.lciRefresh.TextVisible = False
        '
        'lciViewCharge
        '
        Me.lciViewCharge.Control = Me.lnkViewCharges
        Me.lciViewCharge.ControlAlignment = System.Drawing.ContentAlignment.TopRight
        Me.lciViewCharge.CustomizationFormText = "lciViewCharge"
        Me.lciViewCharge.ImageAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lciViewCharge.Location = New System.Drawing.Point(0, 47)
        Me.lciViewCharge.Name = "lciViewCharge"
        Me.lciViewCharge.Size = New System.Drawing.Size(488, 24)
        Me.lciViewCharge.Text = "lciViewCharge"
        Me.lciViewCharge.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciViewCharge.TextSize = New System.Drawing.Size(0, 0)
        Me.lciViewCharge.TextToControlDistance = 0
        Me.lciViewCharge.TextVisible = False
        '
        'frmRemitCompare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 510)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRemitCompare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Compare ERA and Office Therapy"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835ProcedureCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835PatientName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835ChargeAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAdjustmentAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835PaymentAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835AllowedAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci835PatientResponse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTProcedureCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTPatientName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTAllowedFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTPatientResponse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTPrimary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTSecondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOTOtherParty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciViewCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcOK As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents bsResults As System.Windows.Forms.BindingSource
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtOTOtherParty As System.Windows.Forms.TextBox
    Friend WithEvents txtOTSecondary As System.Windows.Forms.TextBox
    Friend WithEvents txtOTPrimary As System.Windows.Forms.TextBox
    Friend WithEvents txtOTPatientResponse As System.Windows.Forms.TextBox
    Friend WithEvents txtOTAllowedFee As System.Windows.Forms.TextBox
    Friend WithEvents txtOTPatientName As System.Windows.Forms.TextBox
    Friend WithEvents txtOTProcedureCode As System.Windows.Forms.TextBox
    Friend WithEvents txt835PatientResponse As System.Windows.Forms.TextBox
    Friend WithEvents txt835AllowedAmt As System.Windows.Forms.TextBox
    Friend WithEvents txt835PaymentAmt As System.Windows.Forms.TextBox
    Friend WithEvents txt835AdjustmentAmt As System.Windows.Forms.TextBox
    Friend WithEvents txt835ChargeAmt As System.Windows.Forms.TextBox
    Friend WithEvents txt835PatientName As System.Windows.Forms.TextBox
    Friend WithEvents txt835ProcedureCode As System.Windows.Forms.TextBox
    Friend WithEvents txt835Date As System.Windows.Forms.TextBox
    Friend WithEvents txtOTDate As System.Windows.Forms.TextBox
    Friend WithEvents lciOTDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835Date As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835ProcedureCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835PatientName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835ChargeAmt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAdjustmentAmt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835PaymentAmt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835AllowedAmt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci835PatientResponse As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTProcedureCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTPatientName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTAllowedFee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTPatientResponse As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTPrimary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTSecondary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciOTOtherParty As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblOTInfo As System.Windows.Forms.Label
    Friend WithEvents lblERAInfo As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lnkViewCharges As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents lciRefresh As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblShowAlerts As System.Windows.Forms.Label
    Friend WithEvents lciShowAlerts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciViewCharge As DevExpress.XtraLayout.LayoutControlItem
End Class
