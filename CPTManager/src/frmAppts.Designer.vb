<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppts))
        Me.btnUpdateCodes = New DevExpress.XtraEditors.SimpleButton()
        Me.lueCurrent = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsCurrent = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAvailable = New System.Windows.Forms.BindingSource(Me.components)
        Me.lueAvailable = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblCurrent = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvailable = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.lciProcessedFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.txtEndDate = New DevExpress.XtraEditors.DateEdit()
        CType(Me.lueCurrent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueAvailable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProcessedFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUpdateCodes
        '
        Me.btnUpdateCodes.Location = New System.Drawing.Point(138, 270)
        Me.btnUpdateCodes.Name = "btnUpdateCodes"
        Me.btnUpdateCodes.Size = New System.Drawing.Size(204, 34)
        Me.btnUpdateCodes.TabIndex = 12
        Me.btnUpdateCodes.Text = "Update Appointment Charge Types"
        '
        'lueCurrent
        '
        Me.lueCurrent.Location = New System.Drawing.Point(27, 131)
        Me.lueCurrent.Name = "lueCurrent"
        Me.lueCurrent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueCurrent.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TranName", "Tran Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lueCurrent.Properties.DataSource = Me.bsCurrent
        Me.lueCurrent.Properties.DisplayMember = "TranName"
        Me.lueCurrent.Properties.NullText = "Please select a current charge type"
        Me.lueCurrent.Properties.ValueMember = "TranId"
        Me.lueCurrent.Size = New System.Drawing.Size(205, 20)
        Me.lueCurrent.TabIndex = 15
        '
        'lueAvailable
        '
        Me.lueAvailable.Location = New System.Drawing.Point(258, 131)
        Me.lueAvailable.Name = "lueAvailable"
        Me.lueAvailable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueAvailable.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TranName", "Tran Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lueAvailable.Properties.DataSource = Me.bsAvailable
        Me.lueAvailable.Properties.DisplayMember = "TranName"
        Me.lueAvailable.Properties.NullText = "Please select a new charge type"
        Me.lueAvailable.Properties.ValueMember = "TranId"
        Me.lueAvailable.Size = New System.Drawing.Size(184, 20)
        Me.lueAvailable.TabIndex = 16
        '
        'lblCurrent
        '
        Me.lblCurrent.Location = New System.Drawing.Point(27, 111)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(107, 13)
        Me.lblCurrent.TabIndex = 17
        Me.lblCurrent.Text = "Current Charge Types"
        '
        'lblAvailable
        '
        Me.lblAvailable.Location = New System.Drawing.Point(258, 111)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(113, 13)
        Me.lblAvailable.TabIndex = 18
        Me.lblAvailable.Text = "Available Charge Types"
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInfo.Location = New System.Drawing.Point(12, 12)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(473, 78)
        Me.lblInfo.TabIndex = 20
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'lciProcessedFrom
        '
        Me.lciProcessedFrom.CustomizationFormText = "Processed From:"
        Me.lciProcessedFrom.Location = New System.Drawing.Point(0, 63)
        Me.lciProcessedFrom.MaxSize = New System.Drawing.Size(333, 0)
        Me.lciProcessedFrom.MinSize = New System.Drawing.Size(333, 24)
        Me.lciProcessedFrom.Name = "lciProcessedFrom"
        Me.lciProcessedFrom.Size = New System.Drawing.Size(333, 24)
        Me.lciProcessedFrom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciProcessedFrom.Text = "Processed From:"
        Me.lciProcessedFrom.TextSize = New System.Drawing.Size(100, 13)
        Me.lciProcessedFrom.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.CustomizationFormText = "Processed From:"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 63)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(333, 0)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(333, 24)
        Me.LayoutControlItem1.Name = "lciProcessedFrom"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(333, 24)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "Processed From:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'txtStartDate
        '
        Me.txtStartDate.EditValue = Nothing
        Me.txtStartDate.Location = New System.Drawing.Point(27, 200)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtStartDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtStartDate.Size = New System.Drawing.Size(127, 20)
        Me.txtStartDate.TabIndex = 21
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(27, 181)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(114, 13)
        Me.lblStartDate.TabIndex = 22
        Me.lblStartDate.Text = "Appointment Start Date"
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(257, 181)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(108, 13)
        Me.lblEndDate.TabIndex = 24
        Me.lblEndDate.Text = "Appointment End Date"
        '
        'txtEndDate
        '
        Me.txtEndDate.EditValue = Nothing
        Me.txtEndDate.Location = New System.Drawing.Point(257, 200)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEndDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEndDate.Size = New System.Drawing.Size(127, 20)
        Me.txtEndDate.TabIndex = 23
        '
        'frmAppts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 327)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.txtEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.txtStartDate)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblCurrent)
        Me.Controls.Add(Me.lueAvailable)
        Me.Controls.Add(Me.lueCurrent)
        Me.Controls.Add(Me.btnUpdateCodes)
        Me.Name = "frmAppts"
        Me.Text = "Update Appointment Charge Types"
        CType(Me.lueCurrent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueAvailable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProcessedFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUpdateCodes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lueCurrent As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsCurrent As System.Windows.Forms.BindingSource
    Friend WithEvents bsAvailable As System.Windows.Forms.BindingSource
    Friend WithEvents lueAvailable As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblCurrent As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAvailable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lciProcessedFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEndDate As DevExpress.XtraEditors.DateEdit
End Class
