<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStdCharges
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStdCharges))
        Me.btnUpdateCodes = New DevExpress.XtraEditors.SimpleButton()
        Me.lueCurrent = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsCurrent = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAvailable = New System.Windows.Forms.BindingSource(Me.components)
        Me.lueAvailable = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblCurrent = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvailable = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.lueCurrent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueAvailable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUpdateCodes
        '
        Me.btnUpdateCodes.Location = New System.Drawing.Point(140, 208)
        Me.btnUpdateCodes.Name = "btnUpdateCodes"
        Me.btnUpdateCodes.Size = New System.Drawing.Size(174, 34)
        Me.btnUpdateCodes.TabIndex = 12
        Me.btnUpdateCodes.Text = "Update Standard Charges"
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
        Me.lblInfo.Size = New System.Drawing.Size(473, 65)
        Me.lblInfo.TabIndex = 20
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'frmStdCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 276)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblCurrent)
        Me.Controls.Add(Me.lueAvailable)
        Me.Controls.Add(Me.lueCurrent)
        Me.Controls.Add(Me.btnUpdateCodes)
        Me.Name = "frmStdCharges"
        Me.Text = "Update Standard Charges"
        CType(Me.lueCurrent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueAvailable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
End Class
