<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpload
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbProgress = New System.Windows.Forms.ProgressBar()
        Me.txtRemoteDir = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtLogin = New System.Windows.Forms.TextBox()
        Me.txtHostName = New System.Windows.Forms.TextBox()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLocalFile = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtLocalDir = New DevExpress.XtraEditors.ButtonEdit()
        Me.rdbtnLocalFile = New System.Windows.Forms.RadioButton()
        Me.rdbtnLocalDir = New System.Windows.Forms.RadioButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcitmHost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUser = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPassword = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRemotePath = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMessage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciProgress = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciRadioDir = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcitmDir = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRadioFile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcitmFile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUpload = New DevExpress.XtraLayout.LayoutControlItem()
        Me.dlgFile = New System.Windows.Forms.OpenFileDialog()
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.lcPortNumber = New DevExpress.XtraLayout.LayoutControl()
        Me.lciPort = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcPort = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.lciPortNumber = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtLocalFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalDir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmHost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRemotePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRadioDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRadioFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitmFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcPortNumber.SuspendLayout()
        CType(Me.lciPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbProgress
        '
        Me.pbProgress.Location = New System.Drawing.Point(12, 443)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(425, 20)
        Me.pbProgress.TabIndex = 33
        '
        'txtRemoteDir
        '
        Me.txtRemoteDir.Location = New System.Drawing.Point(78, 212)
        Me.txtRemoteDir.Name = "txtRemoteDir"
        Me.txtRemoteDir.Size = New System.Drawing.Size(359, 23)
        Me.txtRemoteDir.TabIndex = 29
        Me.txtRemoteDir.Text = "/Claims"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(12, 273)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(425, 166)
        Me.txtMessage.TabIndex = 23
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(78, 86)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(359, 20)
        Me.txtPassword.TabIndex = 22
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(78, 62)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(359, 20)
        Me.txtLogin.TabIndex = 21
        Me.txtLogin.Text = "U100"
        '
        'txtHostName
        '
        Me.txtHostName.Location = New System.Drawing.Point(78, 12)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.Size = New System.Drawing.Size(359, 20)
        Me.txtHostName.TabIndex = 18
        Me.txtHostName.Text = "sftp.gatewayedi.com"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnUpload)
        Me.LayoutControl1.Controls.Add(Me.txtLocalFile)
        Me.LayoutControl1.Controls.Add(Me.txtLocalDir)
        Me.LayoutControl1.Controls.Add(Me.rdbtnLocalFile)
        Me.LayoutControl1.Controls.Add(Me.lcPortNumber)
        Me.LayoutControl1.Controls.Add(Me.pbProgress)
        Me.LayoutControl1.Controls.Add(Me.txtMessage)
        Me.LayoutControl1.Controls.Add(Me.txtHostName)
        Me.LayoutControl1.Controls.Add(Me.rdbtnLocalDir)
        Me.LayoutControl1.Controls.Add(Me.txtLogin)
        Me.LayoutControl1.Controls.Add(Me.txtRemoteDir)
        Me.LayoutControl1.Controls.Add(Me.txtPassword)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2355, 322, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(590, 475)
        Me.LayoutControl1.TabIndex = 34
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnUpload
        '
        Me.btnUpload.Location = New System.Drawing.Point(174, 243)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(100, 22)
        Me.btnUpload.StyleController = Me.LayoutControl1
        Me.btnUpload.TabIndex = 39
        Me.btnUpload.Text = "Upload"
        '
        'txtLocalFile
        '
        Me.txtLocalFile.Enabled = False
        Me.txtLocalFile.Location = New System.Drawing.Point(117, 174)
        Me.txtLocalFile.Name = "txtLocalFile"
        Me.txtLocalFile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLocalFile.Size = New System.Drawing.Size(305, 20)
        Me.txtLocalFile.StyleController = Me.LayoutControl1
        Me.txtLocalFile.TabIndex = 38
        '
        'txtLocalDir
        '
        Me.txtLocalDir.Location = New System.Drawing.Point(117, 145)
        Me.txtLocalDir.Name = "txtLocalDir"
        Me.txtLocalDir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLocalDir.Size = New System.Drawing.Size(305, 20)
        Me.txtLocalDir.StyleController = Me.LayoutControl1
        Me.txtLocalDir.TabIndex = 37
        '
        'rdbtnLocalFile
        '
        Me.rdbtnLocalFile.Location = New System.Drawing.Point(24, 171)
        Me.rdbtnLocalFile.Name = "rdbtnLocalFile"
        Me.rdbtnLocalFile.Size = New System.Drawing.Size(20, 25)
        Me.rdbtnLocalFile.TabIndex = 36
        Me.rdbtnLocalFile.UseVisualStyleBackColor = True
        '
        'rdbtnLocalDir
        '
        Me.rdbtnLocalDir.Checked = True
        Me.rdbtnLocalDir.Location = New System.Drawing.Point(24, 142)
        Me.rdbtnLocalDir.Name = "rdbtnLocalDir"
        Me.rdbtnLocalDir.Size = New System.Drawing.Size(20, 25)
        Me.rdbtnLocalDir.TabIndex = 35
        Me.rdbtnLocalDir.TabStop = True
        Me.rdbtnLocalDir.UseVisualStyleBackColor = True
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcitmHost, Me.lciUser, Me.lciPassword, Me.lciRemotePath, Me.lciMessage, Me.lciProgress, Me.EmptySpaceItem1, Me.LayoutControlGroup2, Me.lciUpload, Me.lciPort})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(590, 475)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lcitmHost
        '
        Me.lcitmHost.Control = Me.txtHostName
        Me.lcitmHost.CustomizationFormText = "Hostname"
        Me.lcitmHost.Location = New System.Drawing.Point(0, 0)
        Me.lcitmHost.MaxSize = New System.Drawing.Size(429, 24)
        Me.lcitmHost.MinSize = New System.Drawing.Size(429, 24)
        Me.lcitmHost.Name = "lcitmHost"
        Me.lcitmHost.Size = New System.Drawing.Size(429, 24)
        Me.lcitmHost.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitmHost.Text = "Hostname"
        Me.lcitmHost.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciUser
        '
        Me.lciUser.Control = Me.txtLogin
        Me.lciUser.CustomizationFormText = "Login"
        Me.lciUser.Location = New System.Drawing.Point(0, 50)
        Me.lciUser.MaxSize = New System.Drawing.Size(429, 24)
        Me.lciUser.MinSize = New System.Drawing.Size(429, 24)
        Me.lciUser.Name = "lciUser"
        Me.lciUser.Size = New System.Drawing.Size(429, 24)
        Me.lciUser.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciUser.Text = "Login"
        Me.lciUser.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciPassword
        '
        Me.lciPassword.Control = Me.txtPassword
        Me.lciPassword.CustomizationFormText = "Password"
        Me.lciPassword.Location = New System.Drawing.Point(0, 74)
        Me.lciPassword.MaxSize = New System.Drawing.Size(429, 24)
        Me.lciPassword.MinSize = New System.Drawing.Size(429, 24)
        Me.lciPassword.Name = "lciPassword"
        Me.lciPassword.Size = New System.Drawing.Size(429, 24)
        Me.lciPassword.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPassword.Text = "Password"
        Me.lciPassword.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciRemotePath
        '
        Me.lciRemotePath.Control = Me.txtRemoteDir
        Me.lciRemotePath.CustomizationFormText = "Remote Path"
        Me.lciRemotePath.Location = New System.Drawing.Point(0, 200)
        Me.lciRemotePath.MaxSize = New System.Drawing.Size(429, 27)
        Me.lciRemotePath.MinSize = New System.Drawing.Size(429, 27)
        Me.lciRemotePath.Name = "lciRemotePath"
        Me.lciRemotePath.Size = New System.Drawing.Size(429, 27)
        Me.lciRemotePath.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRemotePath.Text = "Remote Path"
        Me.lciRemotePath.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciMessage
        '
        Me.lciMessage.Control = Me.txtMessage
        Me.lciMessage.CustomizationFormText = "lciMessage"
        Me.lciMessage.Location = New System.Drawing.Point(0, 261)
        Me.lciMessage.MaxSize = New System.Drawing.Size(429, 0)
        Me.lciMessage.MinSize = New System.Drawing.Size(429, 24)
        Me.lciMessage.Name = "lciMessage"
        Me.lciMessage.Size = New System.Drawing.Size(429, 170)
        Me.lciMessage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciMessage.Text = "Details"
        Me.lciMessage.TextSize = New System.Drawing.Size(0, 0)
        Me.lciMessage.TextToControlDistance = 0
        Me.lciMessage.TextVisible = False
        '
        'lciProgress
        '
        Me.lciProgress.ContentVisible = False
        Me.lciProgress.Control = Me.pbProgress
        Me.lciProgress.CustomizationFormText = "lciProgress"
        Me.lciProgress.Location = New System.Drawing.Point(0, 431)
        Me.lciProgress.MaxSize = New System.Drawing.Size(429, 24)
        Me.lciProgress.MinSize = New System.Drawing.Size(429, 24)
        Me.lciProgress.Name = "lciProgress"
        Me.lciProgress.Size = New System.Drawing.Size(429, 24)
        Me.lciProgress.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciProgress.Text = "lciProgress"
        Me.lciProgress.TextSize = New System.Drawing.Size(0, 0)
        Me.lciProgress.TextToControlDistance = 0
        Me.lciProgress.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(429, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(141, 455)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciRadioDir, Me.lcitmDir, Me.lciRadioFile, Me.lcitmFile})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(429, 102)
        Me.LayoutControlGroup2.Text = "File Selection"
        '
        'lciRadioDir
        '
        Me.lciRadioDir.Control = Me.rdbtnLocalDir
        Me.lciRadioDir.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lciRadioDir.CustomizationFormText = "lciRadioDir"
        Me.lciRadioDir.Location = New System.Drawing.Point(0, 0)
        Me.lciRadioDir.MaxSize = New System.Drawing.Size(24, 29)
        Me.lciRadioDir.MinSize = New System.Drawing.Size(24, 29)
        Me.lciRadioDir.Name = "lciRadioDir"
        Me.lciRadioDir.Size = New System.Drawing.Size(24, 29)
        Me.lciRadioDir.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRadioDir.Text = "lciRadioDir"
        Me.lciRadioDir.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRadioDir.TextToControlDistance = 0
        Me.lciRadioDir.TextVisible = False
        '
        'lcitmDir
        '
        Me.lcitmDir.Control = Me.txtLocalDir
        Me.lcitmDir.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lcitmDir.CustomizationFormText = "Local Dir"
        Me.lcitmDir.Location = New System.Drawing.Point(24, 0)
        Me.lcitmDir.MaxSize = New System.Drawing.Size(381, 29)
        Me.lcitmDir.MinSize = New System.Drawing.Size(381, 29)
        Me.lcitmDir.Name = "lcitmDir"
        Me.lcitmDir.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcitmDir.Size = New System.Drawing.Size(381, 29)
        Me.lcitmDir.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitmDir.Text = "Local Dir"
        Me.lcitmDir.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciRadioFile
        '
        Me.lciRadioFile.Control = Me.rdbtnLocalFile
        Me.lciRadioFile.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.lciRadioFile.CustomizationFormText = "lciRadioFile"
        Me.lciRadioFile.Location = New System.Drawing.Point(0, 29)
        Me.lciRadioFile.MaxSize = New System.Drawing.Size(24, 29)
        Me.lciRadioFile.MinSize = New System.Drawing.Size(24, 29)
        Me.lciRadioFile.Name = "lciRadioFile"
        Me.lciRadioFile.Size = New System.Drawing.Size(24, 29)
        Me.lciRadioFile.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRadioFile.Text = "lciRadioFile"
        Me.lciRadioFile.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRadioFile.TextToControlDistance = 0
        Me.lciRadioFile.TextVisible = False
        '
        'lcitmFile
        '
        Me.lcitmFile.Control = Me.txtLocalFile
        Me.lcitmFile.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lcitmFile.CustomizationFormText = "Local File"
        Me.lcitmFile.Location = New System.Drawing.Point(24, 29)
        Me.lcitmFile.MaxSize = New System.Drawing.Size(381, 29)
        Me.lcitmFile.MinSize = New System.Drawing.Size(381, 29)
        Me.lcitmFile.Name = "lcitmFile"
        Me.lcitmFile.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcitmFile.Size = New System.Drawing.Size(381, 29)
        Me.lcitmFile.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitmFile.Text = "Local File"
        Me.lcitmFile.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciUpload
        '
        Me.lciUpload.Control = Me.btnUpload
        Me.lciUpload.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lciUpload.CustomizationFormText = "lciUpload"
        Me.lciUpload.FillControlToClientArea = False
        Me.lciUpload.Location = New System.Drawing.Point(0, 227)
        Me.lciUpload.MaxSize = New System.Drawing.Size(104, 34)
        Me.lciUpload.MinSize = New System.Drawing.Size(104, 34)
        Me.lciUpload.Name = "lciUpload"
        Me.lciUpload.Size = New System.Drawing.Size(429, 34)
        Me.lciUpload.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciUpload.Text = "lciUpload"
        Me.lciUpload.TextSize = New System.Drawing.Size(0, 0)
        Me.lciUpload.TextToControlDistance = 0
        Me.lciUpload.TextVisible = False
        '
        'dlgFile
        '
        Me.dlgFile.Filter = "Claim Files(*.837)|*.837|All Files|*.*"
        '
        'lcPortNumber
        '
        Me.lcPortNumber.Controls.Add(Me.txtPort)
        Me.lcPortNumber.Location = New System.Drawing.Point(10, 34)
        Me.lcPortNumber.Name = "lcPortNumber"
        Me.lcPortNumber.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1074, 206, 250, 350)
        Me.lcPortNumber.Root = Me.lcPort
        Me.lcPortNumber.Size = New System.Drawing.Size(429, 26)
        Me.lcPortNumber.TabIndex = 40
        Me.lcPortNumber.Text = "lciFtpPort"
        '
        'lciPort
        '
        Me.lciPort.Control = Me.lcPortNumber
        Me.lciPort.CustomizationFormText = "lciPort"
        Me.lciPort.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.lciPort.Location = New System.Drawing.Point(0, 24)
        Me.lciPort.Name = "lciPort"
        Me.lciPort.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lciPort.Size = New System.Drawing.Size(429, 26)
        Me.lciPort.Text = "lciPort"
        Me.lciPort.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPort.TextToControlDistance = 0
        Me.lciPort.TextVisible = False
        '
        'lcPort
        '
        Me.lcPort.CustomizationFormText = "lcPort"
        Me.lcPort.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.lcPort.GroupBordersVisible = False
        Me.lcPort.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciPortNumber})
        Me.lcPort.Location = New System.Drawing.Point(0, 0)
        Me.lcPort.Name = "lcPort"
        Me.lcPort.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcPort.Size = New System.Drawing.Size(429, 26)
        Me.lcPort.Text = "lcPort"
        Me.lcPort.TextVisible = False
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(68, 2)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(359, 20)
        Me.txtPort.TabIndex = 4
        Me.txtPort.Text = "22"
        '
        'lciPortNumber
        '
        Me.lciPortNumber.Control = Me.txtPort
        Me.lciPortNumber.CustomizationFormText = "LayoutControlItem1"
        Me.lciPortNumber.Location = New System.Drawing.Point(0, 0)
        Me.lciPortNumber.Name = "lciPortNumber"
        Me.lciPortNumber.Size = New System.Drawing.Size(429, 26)
        Me.lciPortNumber.Text = "Port              "
        Me.lciPortNumber.TextSize = New System.Drawing.Size(62, 13)
        '
        'frmUpload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(590, 475)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmUpload"
        Me.Text = "Upload Claims"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtLocalFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalDir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmHost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRemotePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRadioDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRadioFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitmFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcPortNumber.ResumeLayout(False)
        CType(Me.lciPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pbProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents txtRemoteDir As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents txtHostName As System.Windows.Forms.TextBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lcitmHost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPassword As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRemotePath As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMessage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciProgress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents rdbtnLocalFile As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtnLocalDir As System.Windows.Forms.RadioButton
    Friend WithEvents txtLocalFile As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtLocalDir As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents dlgFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciRadioDir As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitmDir As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRadioFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitmFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciUpload As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcPortNumber As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents lcPort As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciPortNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPort As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup

End Class
