<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
        Me.barLoading = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.lblAppName = New DevExpress.XtraEditors.LabelControl
        Me.lblVersion = New DevExpress.XtraEditors.LabelControl
        Me.lblCopyright = New DevExpress.XtraEditors.LabelControl
        CType(Me.barLoading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barLoading
        '
        Me.barLoading.EditValue = "Loading Claims Manager.."
        Me.barLoading.Location = New System.Drawing.Point(12, 176)
        Me.barLoading.Name = "barLoading"
        Me.barLoading.Properties.LookAndFeel.SkinName = "Blue"
        Me.barLoading.Properties.MarqueeAnimationSpeed = 45
        Me.barLoading.Properties.ShowTitle = True
        Me.barLoading.Size = New System.Drawing.Size(506, 18)
        Me.barLoading.TabIndex = 0
        '
        'lblAppName
        '
        Me.lblAppName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblAppName.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAppName.Location = New System.Drawing.Point(12, 12)
        Me.lblAppName.Name = "lblAppName"
        Me.lblAppName.Size = New System.Drawing.Size(506, 37)
        Me.lblAppName.TabIndex = 1
        Me.lblAppName.Text = "Office Therapy® Claims Manager"
        '
        'lblVersion
        '
        Me.lblVersion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(13, 132)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(94, 18)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "Version: 1.0.0"
        '
        'lblCopyright
        '
        Me.lblCopyright.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCopyright.Location = New System.Drawing.Point(13, 156)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(251, 15)
        Me.lblCopyright.TabIndex = 3
        Me.lblCopyright.Text = "Copyright SelvaVo, Inc.  All rights reserved."
        '
        'frmSplash
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.photo_2
        Me.ClientSize = New System.Drawing.Size(533, 207)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblAppName)
        Me.Controls.Add(Me.barLoading)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Blue"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.barLoading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents barLoading As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents lblAppName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopyright As DevExpress.XtraEditors.LabelControl
End Class
