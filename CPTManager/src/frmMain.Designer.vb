<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnAddCPT = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnStandCharge = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAppointments = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.tabManager = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageCollection1
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAddCPT, Me.btnStandCharge, Me.btnAppointments, Me.btnHelp})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 10
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.Appearance.Options.UseTextOptions = True
        Me.Bar2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Left
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Left
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAddCPT, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnStandCharge), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAppointments), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'btnAddCPT
        '
        Me.btnAddCPT.Caption = "Add CPT Codes"
        Me.btnAddCPT.Id = 2
        Me.btnAddCPT.ImageIndex = 4
        Me.btnAddCPT.Name = "btnAddCPT"
        '
        'btnStandCharge
        '
        Me.btnStandCharge.Appearance.Options.UseTextOptions = True
        Me.btnStandCharge.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnStandCharge.Caption = "Adjust Standard Charges"
        Me.btnStandCharge.Id = 7
        Me.btnStandCharge.ImageIndex = 11
        Me.btnStandCharge.Name = "btnStandCharge"
        Me.btnStandCharge.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'btnAppointments
        '
        Me.btnAppointments.Caption = "Adjust Appointment Charges"
        Me.btnAppointments.Id = 8
        Me.btnAppointments.ImageIndex = 19
        Me.btnAppointments.Name = "btnAppointments"
        Me.btnAppointments.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'btnHelp
        '
        Me.btnHelp.Caption = "Help"
        Me.btnHelp.Id = 9
        Me.btnHelp.ImageIndex = 14
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(977, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 606)
        Me.barDockControlBottom.Size = New System.Drawing.Size(977, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(148, 606)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(977, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 606)
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "Documents Search.png")
        Me.ImageCollection1.Images.SetKeyName(1, "Documents Up.png")
        Me.ImageCollection1.Images.SetKeyName(2, "Documents Down.png")
        Me.ImageCollection1.Images.SetKeyName(3, "Documents.png")
        Me.ImageCollection1.Images.SetKeyName(4, "Documents Add.png")
        Me.ImageCollection1.Images.SetKeyName(5, "Documents Back.png")
        Me.ImageCollection1.Images.SetKeyName(6, "Documents Check.png")
        Me.ImageCollection1.Images.SetKeyName(7, "Documents Check-in.png")
        Me.ImageCollection1.Images.SetKeyName(8, "Documents Check-Out.png")
        Me.ImageCollection1.Images.SetKeyName(9, "Documents Delete.png")
        Me.ImageCollection1.Images.SetKeyName(10, "Documents Down.png")
        Me.ImageCollection1.Images.SetKeyName(11, "Documents Edit.png")
        Me.ImageCollection1.Images.SetKeyName(12, "Documents Error.png")
        Me.ImageCollection1.Images.SetKeyName(13, "Documents Forward.png")
        Me.ImageCollection1.Images.SetKeyName(14, "Documents Help.png")
        Me.ImageCollection1.Images.SetKeyName(15, "Documents Idea.png")
        Me.ImageCollection1.Images.SetKeyName(16, "Documents Information.png")
        Me.ImageCollection1.Images.SetKeyName(17, "Documents Refresh.png")
        Me.ImageCollection1.Images.SetKeyName(18, "Documents Restricted.png")
        Me.ImageCollection1.Images.SetKeyName(19, "Documents Search.png")
        Me.ImageCollection1.Images.SetKeyName(20, "Documents Secured.png")
        Me.ImageCollection1.Images.SetKeyName(21, "Documents Up.png")
        Me.ImageCollection1.Images.SetKeyName(22, "Documents Warning.png")
        '
        'tabManager
        '
        Me.tabManager.MdiParent = Me
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(977, 629)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Blue"
        Me.Name = "frmMain"
        Me.Text = "Office Therapy® CPT Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnAddCPT As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents tabManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents btnStandCharge As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAppointments As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
End Class
