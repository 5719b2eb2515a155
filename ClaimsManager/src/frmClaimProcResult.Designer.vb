<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClaimProcResult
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
        Me.btnUploadEClaims = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnShowErrorRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMarkAsFiled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShowClaimsLog = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.pbMarquee = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.lblEClaimPath = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPClaim = New System.Windows.Forms.Label()
        Me.btnViewPrintPClaims = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEClaim = New System.Windows.Forms.Label()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcEClaimLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcEClaimPAth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcPClaimLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcUploadbtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcPClaimPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcMarquee = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcOK = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowClaimsLog = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMarkCharges = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciShowErrorRpt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMarquee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcEClaimLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcEClaimPAth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPClaimLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcUploadbtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPClaimPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcMarquee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowClaimsLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMarkCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowErrorRpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUploadEClaims
        '
        Me.btnUploadEClaims.Appearance.Options.UseTextOptions = True
        Me.btnUploadEClaims.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnUploadEClaims.Location = New System.Drawing.Point(303, 12)
        Me.btnUploadEClaims.Name = "btnUploadEClaims"
        Me.btnUploadEClaims.Size = New System.Drawing.Size(141, 27)
        Me.btnUploadEClaims.StyleController = Me.LayoutControl1
        Me.btnUploadEClaims.TabIndex = 1
        Me.btnUploadEClaims.Text = "Upload to Clearinghouse"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Label1)
        Me.LayoutControl1.Controls.Add(Me.btnShowErrorRpt)
        Me.LayoutControl1.Controls.Add(Me.btnMarkAsFiled)
        Me.LayoutControl1.Controls.Add(Me.btnShowClaimsLog)
        Me.LayoutControl1.Controls.Add(Me.txtMessage)
        Me.LayoutControl1.Controls.Add(Me.pbMarquee)
        Me.LayoutControl1.Controls.Add(Me.lblEClaimPath)
        Me.LayoutControl1.Controls.Add(Me.btnOK)
        Me.LayoutControl1.Controls.Add(Me.lblPClaim)
        Me.LayoutControl1.Controls.Add(Me.btnViewPrintPClaims)
        Me.LayoutControl1.Controls.Add(Me.lblEClaim)
        Me.LayoutControl1.Controls.Add(Me.btnUploadEClaims)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2141, 210, 250, 350)
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(567, 344)
        Me.LayoutControl1.TabIndex = 9
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 286)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(543, 46)
        Me.Label1.TabIndex = 16
        '
        'btnShowErrorRpt
        '
        Me.btnShowErrorRpt.Location = New System.Drawing.Point(25, 160)
        Me.btnShowErrorRpt.Name = "btnShowErrorRpt"
        Me.btnShowErrorRpt.Size = New System.Drawing.Size(133, 22)
        Me.btnShowErrorRpt.StyleController = Me.LayoutControl1
        Me.btnShowErrorRpt.TabIndex = 15
        Me.btnShowErrorRpt.Text = "Show Error Report"
        '
        'btnMarkAsFiled
        '
        Me.btnMarkAsFiled.Location = New System.Drawing.Point(188, 123)
        Me.btnMarkAsFiled.Name = "btnMarkAsFiled"
        Me.btnMarkAsFiled.Size = New System.Drawing.Size(115, 22)
        Me.btnMarkAsFiled.StyleController = Me.LayoutControl1
        Me.btnMarkAsFiled.TabIndex = 15
        Me.btnMarkAsFiled.Text = "Mark As Filed"
        '
        'btnShowClaimsLog
        '
        Me.btnShowClaimsLog.Location = New System.Drawing.Point(25, 123)
        Me.btnShowClaimsLog.Name = "btnShowClaimsLog"
        Me.btnShowClaimsLog.Size = New System.Drawing.Size(133, 22)
        Me.btnShowClaimsLog.StyleController = Me.LayoutControl1
        Me.btnShowClaimsLog.TabIndex = 14
        Me.btnShowClaimsLog.Text = "Show Claims Log Report"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(12, 257)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(441, 55)
        Me.txtMessage.StyleController = Me.LayoutControl1
        Me.txtMessage.TabIndex = 13
        '
        'pbMarquee
        '
        Me.pbMarquee.EditValue = 0
        Me.pbMarquee.Location = New System.Drawing.Point(12, 222)
        Me.pbMarquee.Name = "pbMarquee"
        Me.pbMarquee.Properties.ShowTitle = True
        Me.pbMarquee.Size = New System.Drawing.Size(465, 15)
        Me.pbMarquee.StyleController = Me.LayoutControl1
        Me.pbMarquee.TabIndex = 12
        '
        'lblEClaimPath
        '
        Me.lblEClaimPath.Location = New System.Drawing.Point(12, 43)
        Me.lblEClaimPath.Name = "lblEClaimPath"
        Me.lblEClaimPath.Size = New System.Drawing.Size(432, 20)
        Me.lblEClaimPath.TabIndex = 8
        Me.lblEClaimPath.TabStop = True
        Me.lblEClaimPath.Text = "Claim File Path"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(484, 226)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(50, 22)
        Me.btnOK.StyleController = Me.LayoutControl1
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'lblPClaim
        '
        Me.lblPClaim.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPClaim.Location = New System.Drawing.Point(15, 70)
        Me.lblPClaim.Name = "lblPClaim"
        Me.lblPClaim.Size = New System.Drawing.Size(282, 20)
        Me.lblPClaim.TabIndex = 7
        '
        'btnViewPrintPClaims
        '
        Me.btnViewPrintPClaims.Location = New System.Drawing.Point(304, 67)
        Me.btnViewPrintPClaims.Name = "btnViewPrintPClaims"
        Me.btnViewPrintPClaims.Size = New System.Drawing.Size(140, 26)
        Me.btnViewPrintPClaims.StyleController = Me.LayoutControl1
        Me.btnViewPrintPClaims.TabIndex = 3
        Me.btnViewPrintPClaims.Text = "View/Print Paper Claims"
        '
        'lblEClaim
        '
        Me.lblEClaim.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEClaim.Location = New System.Drawing.Point(15, 15)
        Me.lblEClaim.Name = "lblEClaim"
        Me.lblEClaim.Size = New System.Drawing.Size(281, 21)
        Me.lblEClaim.TabIndex = 6
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcEClaimLabel, Me.lcEClaimPAth, Me.lcPClaimLabel, Me.lcUploadbtn, Me.lcPClaimPrint, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.lcMarquee, Me.EmptySpaceItem3, Me.LayoutControlGroup2, Me.EmptySpaceItem5, Me.lcOK, Me.lciShowClaimsLog, Me.lciMarkCharges, Me.EmptySpaceItem6, Me.EmptySpaceItem4, Me.lciShowErrorRpt, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem9, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(567, 344)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lcEClaimLabel
        '
        Me.lcEClaimLabel.Control = Me.lblEClaim
        Me.lcEClaimLabel.CustomizationFormText = "lcEClaimLabel"
        Me.lcEClaimLabel.Location = New System.Drawing.Point(0, 0)
        Me.lcEClaimLabel.MaxSize = New System.Drawing.Size(291, 31)
        Me.lcEClaimLabel.MinSize = New System.Drawing.Size(291, 31)
        Me.lcEClaimLabel.Name = "lcEClaimLabel"
        Me.lcEClaimLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcEClaimLabel.Size = New System.Drawing.Size(291, 31)
        Me.lcEClaimLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcEClaimLabel.Text = "lcEClaimLabel"
        Me.lcEClaimLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.lcEClaimLabel.TextToControlDistance = 0
        Me.lcEClaimLabel.TextVisible = False
        '
        'lcEClaimPAth
        '
        Me.lcEClaimPAth.Control = Me.lblEClaimPath
        Me.lcEClaimPAth.CustomizationFormText = "lcEClaimPAth"
        Me.lcEClaimPAth.Location = New System.Drawing.Point(0, 31)
        Me.lcEClaimPAth.MaxSize = New System.Drawing.Size(436, 24)
        Me.lcEClaimPAth.MinSize = New System.Drawing.Size(436, 24)
        Me.lcEClaimPAth.Name = "lcEClaimPAth"
        Me.lcEClaimPAth.Size = New System.Drawing.Size(529, 24)
        Me.lcEClaimPAth.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcEClaimPAth.Text = "lcEClaimPAth"
        Me.lcEClaimPAth.TextSize = New System.Drawing.Size(0, 0)
        Me.lcEClaimPAth.TextToControlDistance = 0
        Me.lcEClaimPAth.TextVisible = False
        '
        'lcPClaimLabel
        '
        Me.lcPClaimLabel.Control = Me.lblPClaim
        Me.lcPClaimLabel.CustomizationFormText = "lcPClaimLabel"
        Me.lcPClaimLabel.Location = New System.Drawing.Point(0, 55)
        Me.lcPClaimLabel.MaxSize = New System.Drawing.Size(292, 30)
        Me.lcPClaimLabel.MinSize = New System.Drawing.Size(292, 30)
        Me.lcPClaimLabel.Name = "lcPClaimLabel"
        Me.lcPClaimLabel.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcPClaimLabel.Size = New System.Drawing.Size(292, 30)
        Me.lcPClaimLabel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcPClaimLabel.Text = "lcPClaimLabel"
        Me.lcPClaimLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.lcPClaimLabel.TextToControlDistance = 0
        Me.lcPClaimLabel.TextVisible = False
        '
        'lcUploadbtn
        '
        Me.lcUploadbtn.Control = Me.btnUploadEClaims
        Me.lcUploadbtn.CustomizationFormText = "lcUploadbtn"
        Me.lcUploadbtn.Location = New System.Drawing.Point(291, 0)
        Me.lcUploadbtn.MaxSize = New System.Drawing.Size(145, 31)
        Me.lcUploadbtn.MinSize = New System.Drawing.Size(145, 31)
        Me.lcUploadbtn.Name = "lcUploadbtn"
        Me.lcUploadbtn.Size = New System.Drawing.Size(238, 31)
        Me.lcUploadbtn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcUploadbtn.Text = "lcUploadbtn"
        Me.lcUploadbtn.TextSize = New System.Drawing.Size(0, 0)
        Me.lcUploadbtn.TextToControlDistance = 0
        Me.lcUploadbtn.TextVisible = False
        '
        'lcPClaimPrint
        '
        Me.lcPClaimPrint.Control = Me.btnViewPrintPClaims
        Me.lcPClaimPrint.CustomizationFormText = "lcPClaimPrint"
        Me.lcPClaimPrint.Location = New System.Drawing.Point(292, 55)
        Me.lcPClaimPrint.MaxSize = New System.Drawing.Size(144, 30)
        Me.lcPClaimPrint.MinSize = New System.Drawing.Size(144, 30)
        Me.lcPClaimPrint.Name = "lcPClaimPrint"
        Me.lcPClaimPrint.Size = New System.Drawing.Size(237, 30)
        Me.lcPClaimPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcPClaimPrint.Text = "lcPClaimPrint"
        Me.lcPClaimPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.lcPClaimPrint.TextToControlDistance = 0
        Me.lcPClaimPrint.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 174)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(529, 36)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 85)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(444, 26)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(444, 26)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(529, 26)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcMarquee
        '
        Me.lcMarquee.ContentVisible = False
        Me.lcMarquee.Control = Me.pbMarquee
        Me.lcMarquee.CustomizationFormText = "lcMarquee"
        Me.lcMarquee.Location = New System.Drawing.Point(0, 210)
        Me.lcMarquee.MaxSize = New System.Drawing.Size(469, 19)
        Me.lcMarquee.MinSize = New System.Drawing.Size(469, 19)
        Me.lcMarquee.Name = "lcMarquee"
        Me.lcMarquee.Size = New System.Drawing.Size(469, 35)
        Me.lcMarquee.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcMarquee.Text = "lcMarquee"
        Me.lcMarquee.TextSize = New System.Drawing.Size(0, 0)
        Me.lcMarquee.TextToControlDistance = 0
        Me.lcMarquee.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(529, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(18, 274)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "FTP Messages"
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.Expanded = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 245)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(529, 29)
        Me.LayoutControlGroup2.Text = "Upload Details"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtMessage
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(445, 59)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(445, 59)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(445, 59)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(295, 111)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(234, 26)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcOK
        '
        Me.lcOK.Control = Me.btnOK
        Me.lcOK.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.lcOK.CustomizationFormText = "lcOK"
        Me.lcOK.FillControlToClientArea = False
        Me.lcOK.Location = New System.Drawing.Point(469, 210)
        Me.lcOK.MaxSize = New System.Drawing.Size(60, 35)
        Me.lcOK.MinSize = New System.Drawing.Size(60, 35)
        Me.lcOK.Name = "lcOK"
        Me.lcOK.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcOK.Size = New System.Drawing.Size(60, 35)
        Me.lcOK.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcOK.Text = "lcOK"
        Me.lcOK.TextSize = New System.Drawing.Size(0, 0)
        Me.lcOK.TextToControlDistance = 0
        Me.lcOK.TextVisible = False
        '
        'lciShowClaimsLog
        '
        Me.lciShowClaimsLog.Control = Me.btnShowClaimsLog
        Me.lciShowClaimsLog.CustomizationFormText = "LayoutControlItem2"
        Me.lciShowClaimsLog.Location = New System.Drawing.Point(13, 111)
        Me.lciShowClaimsLog.MinSize = New System.Drawing.Size(83, 26)
        Me.lciShowClaimsLog.Name = "lciShowClaimsLog"
        Me.lciShowClaimsLog.Size = New System.Drawing.Size(137, 26)
        Me.lciShowClaimsLog.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciShowClaimsLog.Text = "lciShowClaimsLog"
        Me.lciShowClaimsLog.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowClaimsLog.TextToControlDistance = 0
        Me.lciShowClaimsLog.TextVisible = False
        '
        'lciMarkCharges
        '
        Me.lciMarkCharges.Control = Me.btnMarkAsFiled
        Me.lciMarkCharges.CustomizationFormText = "lciMarkCharges"
        Me.lciMarkCharges.Location = New System.Drawing.Point(176, 111)
        Me.lciMarkCharges.MinSize = New System.Drawing.Size(83, 26)
        Me.lciMarkCharges.Name = "lciMarkCharges"
        Me.lciMarkCharges.Size = New System.Drawing.Size(119, 26)
        Me.lciMarkCharges.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciMarkCharges.Text = "lciMarkCharges"
        Me.lciMarkCharges.TextSize = New System.Drawing.Size(0, 0)
        Me.lciMarkCharges.TextToControlDistance = 0
        Me.lciMarkCharges.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(150, 111)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(26, 26)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 111)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(13, 26)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciShowErrorRpt
        '
        Me.lciShowErrorRpt.Control = Me.btnShowErrorRpt
        Me.lciShowErrorRpt.CustomizationFormText = "LayoutControlItem2"
        Me.lciShowErrorRpt.Location = New System.Drawing.Point(13, 148)
        Me.lciShowErrorRpt.Name = "lciShowErrorRpt"
        Me.lciShowErrorRpt.Size = New System.Drawing.Size(137, 26)
        Me.lciShowErrorRpt.Text = "lciShowErrorRpt"
        Me.lciShowErrorRpt.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowErrorRpt.TextToControlDistance = 0
        Me.lciShowErrorRpt.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(150, 148)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(379, 26)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 148)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(13, 26)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 137)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(529, 11)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.Label1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 274)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(547, 50)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'frmClaimProcResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 344)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClaimProcResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Claim Processing Results"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMarquee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcEClaimLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcEClaimPAth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPClaimLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcUploadbtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPClaimPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcMarquee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowClaimsLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMarkCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowErrorRpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnUploadEClaims As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewPrintPClaims As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEClaim As System.Windows.Forms.Label
    Friend WithEvents lblPClaim As System.Windows.Forms.Label
    Friend WithEvents lblEClaimPath As System.Windows.Forms.LinkLabel
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pbMarquee As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcEClaimLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcEClaimPAth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcPClaimLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcUploadbtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcPClaimPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcOK As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lcMarquee As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnMarkAsFiled As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShowClaimsLog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciShowClaimsLog As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMarkCharges As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnShowErrorRpt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciShowErrorRpt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem

End Class
