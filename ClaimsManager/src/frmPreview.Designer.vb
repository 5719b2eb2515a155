<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreview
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

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PrintControl1 = New DevExpress.XtraPrinting.Control.PrintControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barFieldAlignment = New DevExpress.XtraBars.Bar()
        Me.bsiSelectedField = New DevExpress.XtraBars.BarStaticItem()
        Me.beiXAdjustment = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.beiYAdjustment = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.barGlobalAlignment = New DevExpress.XtraBars.Bar()
        Me.beiGlobalXAdjustment = New DevExpress.XtraBars.BarEditItem()
        Me.beiGlobalYAdjustment = New DevExpress.XtraBars.BarEditItem()
        Me.bbiGlobalSave = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiGlobalReset = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintControl1
        '
        Me.PrintControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintControl1.Location = New System.Drawing.Point(0, 52)
        Me.PrintControl1.Name = "PrintControl1"
        Me.PrintControl1.Size = New System.Drawing.Size(984, 690)
        Me.PrintControl1.TabIndex = 0
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barFieldAlignment, Me.barGlobalAlignment})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bsiSelectedField, Me.beiXAdjustment, Me.beiYAdjustment, Me.BarButtonItem4, Me.BarButtonItem5, Me.beiGlobalXAdjustment, Me.beiGlobalYAdjustment, Me.bbiGlobalSave, Me.bbiGlobalReset, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 10
        '
        'barFieldAlignment
        '
        Me.barFieldAlignment.BarName = "Field Alignment"
        Me.barFieldAlignment.DockCol = 0
        Me.barFieldAlignment.DockRow = 1
        Me.barFieldAlignment.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barFieldAlignment.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bsiSelectedField), New DevExpress.XtraBars.LinkPersistInfo(Me.beiXAdjustment), New DevExpress.XtraBars.LinkPersistInfo(Me.beiYAdjustment), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.barFieldAlignment.Text = "Field Alignment"
        Me.barFieldAlignment.Visible = False
        '
        'bsiSelectedField
        '
        Me.bsiSelectedField.Caption = "Selected Field"
        Me.bsiSelectedField.Id = 0
        Me.bsiSelectedField.Name = "bsiSelectedField"
        '
        'beiXAdjustment
        '
        Me.beiXAdjustment.Caption = "X"
        Me.beiXAdjustment.Edit = Me.RepositoryItemSpinEdit1
        Me.beiXAdjustment.Id = 1
        Me.beiXAdjustment.Name = "beiXAdjustment"
        Me.beiXAdjustment.Width = 60
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'beiYAdjustment
        '
        Me.beiYAdjustment.Caption = "Y"
        Me.beiYAdjustment.Edit = Me.RepositoryItemSpinEdit1
        Me.beiYAdjustment.Id = 2
        Me.beiYAdjustment.Name = "beiYAdjustment"
        Me.beiYAdjustment.Width = 60
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Save Field"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Reset Field"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'barGlobalAlignment
        '
        Me.barGlobalAlignment.BarName = "Global Alignment"
        Me.barGlobalAlignment.DockCol = 0
        Me.barGlobalAlignment.DockRow = 0
        Me.barGlobalAlignment.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.barGlobalAlignment.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.beiGlobalXAdjustment), New DevExpress.XtraBars.LinkPersistInfo(Me.beiGlobalYAdjustment), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiGlobalSave), New DevExpress.XtraBars.LinkPersistInfo(Me.bbiGlobalReset)})
        Me.barGlobalAlignment.Text = "Global Alignment"
        Me.barGlobalAlignment.Visible = False
        '
        'beiGlobalXAdjustment
        '
        Me.beiGlobalXAdjustment.Caption = "Global X"
        Me.beiGlobalXAdjustment.Edit = Me.RepositoryItemSpinEdit1
        Me.beiGlobalXAdjustment.Id = 5
        Me.beiGlobalXAdjustment.Name = "beiGlobalXAdjustment"
        Me.beiGlobalXAdjustment.Width = 60
        '
        'beiGlobalYAdjustment
        '
        Me.beiGlobalYAdjustment.Caption = "Global Y"
        Me.beiGlobalYAdjustment.Edit = Me.RepositoryItemSpinEdit1
        Me.beiGlobalYAdjustment.Id = 6
        Me.beiGlobalYAdjustment.Name = "beiGlobalYAdjustment"
        Me.beiGlobalYAdjustment.Width = 60
        '
        'bbiGlobalSave
        '
        Me.bbiGlobalSave.Caption = "Save Global"
        Me.bbiGlobalSave.Id = 7
        Me.bbiGlobalSave.Name = "bbiGlobalSave"
        '
        'bbiGlobalReset
        '
        Me.bbiGlobalReset.Caption = "Reset Global"
        Me.bbiGlobalReset.Id = 8
        Me.bbiGlobalReset.Name = "bbiGlobalReset"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Alignment Mode"
        Me.BarButtonItem3.Id = 9
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(984, 52)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 742)
        Me.barDockControlBottom.Size = New System.Drawing.Size(984, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 690)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(984, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 690)
        '
        'frmPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 742)
        Me.Controls.Add(Me.PrintControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmPreview"
        Me.Text = "Preview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barFieldAlignment As DevExpress.XtraBars.Bar
    Friend WithEvents barGlobalAlignment As DevExpress.XtraBars.Bar
    Friend WithEvents bsiSelectedField As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiGlobalSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiGlobalReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
End Class
