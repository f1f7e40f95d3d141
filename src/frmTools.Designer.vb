Partial Class frmTools
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        Me.pnlUpdate = New System.Windows.Forms.Panel()
        Me.pnlFtpUpdate = New System.Windows.Forms.Panel()
        Me.pnlFtpUpdateStatus = New System.Windows.Forms.Panel()
        Me.lblDownloadType = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pgbDownloadStatus = New OpenNETCF.Windows.Forms.ProgressBar2()
        Me.lblBytesDownloaded = New System.Windows.Forms.Label()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.lblFtpUpdateFile = New System.Windows.Forms.Label()
        Me.pnlFtpUpdateSelection = New System.Windows.Forms.Panel()
        Me.chkOs = New System.Windows.Forms.CheckBox()
        Me.chkSoftware = New System.Windows.Forms.CheckBox()
        Me.chkFirmware = New System.Windows.Forms.CheckBox()
        Me.imgFtpDoUpdate = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.imgFtpCancelUpdate = New Resco.Controls.OutlookControls.ImageButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblFtpUpdateStatus = New System.Windows.Forms.Label()
        Me.imgRefresh = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgUpdate = New Resco.Controls.OutlookControls.ImageButton()
        Me.txtRemoteServerReachable = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.imgCancel = New Resco.Controls.OutlookControls.ImageButton()
        Me.label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInternetReachable = New System.Windows.Forms.TextBox()
        Me.txtNetworkConnected = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.imgBrowseOs = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgBrowseFirmware = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgCancelSoftware = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgBrowseSoftware = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.imgCalTouch = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgShowWeb = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgMaintenance = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgFirmwareUpdate = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgMain = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlTools = New System.Windows.Forms.Panel()
        Me.optTools2 = New System.Windows.Forms.RadioButton()
        Me.optTools1 = New System.Windows.Forms.RadioButton()
        Me.optTools0 = New System.Windows.Forms.RadioButton()
        Me.imgPageNext = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgPagePrev = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlTools0 = New System.Windows.Forms.Panel()
        Me.imgNetInfo = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgOpenFile = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgSetTime = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgMeasConfig = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgSystemFirmware = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlTools1 = New System.Windows.Forms.Panel()
        Me.imgRevLog = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalShow = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgCursor = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgRemote = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlTools2 = New System.Windows.Forms.Panel()
        Me.ImageButton1 = New Resco.Controls.OutlookControls.ImageButton()
        Me.ImageButton2 = New Resco.Controls.OutlookControls.ImageButton()
        Me.ImageButton3 = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfig = New Resco.Controls.OutlookControls.ImageButton()
        Me.ImageButton5 = New Resco.Controls.OutlookControls.ImageButton()
        Me.ImageButton6 = New Resco.Controls.OutlookControls.ImageButton()
        Me.lblSerialNumber = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.nudVolume = New Resco.Controls.NumericUpDown.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.imgAvgWindow = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.imgAvgFast = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.imgAvgMedium = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.imgAvgSlow = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlFirmwareVersion = New System.Windows.Forms.Panel()
        Me.imgShowRestore = New Resco.Controls.OutlookControls.ImageButton()
        Me.lblOsVersion = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblSoftware = New System.Windows.Forms.Label()
        Me.lblFirmware = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlUpdateProgress = New System.Windows.Forms.Panel()
        Me.txtUpdateInfo = New System.Windows.Forms.TextBox()
        Me.lblUpdateStatus = New System.Windows.Forms.Label()
        Me.pgbUpdateStatus = New System.Windows.Forms.ProgressBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pgbNewUpdate = New OpenNETCF.Windows.Forms.ProgressBar2()
        Me.pnlRestore = New System.Windows.Forms.Panel()
        Me.tabRestore = New System.Windows.Forms.TabControl()
        Me.tbpRestoreFirmware = New System.Windows.Forms.TabPage()
        Me.alFirmware = New Resco.Controls.AdvancedList.AdvancedList()
        Me.tbpRestoreSoftware = New System.Windows.Forms.TabPage()
        Me.alSoftware = New Resco.Controls.AdvancedList.AdvancedList()
        Me.tbpOs = New System.Windows.Forms.TabPage()
        Me.alOperatingSystem = New Resco.Controls.AdvancedList.AdvancedList()
        Me.imgRestore = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgCancelRestore = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlRemoteSetup = New System.Windows.Forms.Panel()
        Me.pctRemoteSetup2 = New System.Windows.Forms.PictureBox()
        Me.txtRemoteScreenshot = New System.Windows.Forms.TextBox()
        Me.txtRemoteSetup = New System.Windows.Forms.TextBox()
        Me.imgRemoteNext = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgRemoteCancel = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pctRemoteSetup = New System.Windows.Forms.PictureBox()
        Me.pnlCalibrateOptions = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.imgTouchCalStart = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTouchCalCancel = New Resco.Controls.OutlookControls.ImageButton()
        Me.optTouchCal20 = New System.Windows.Forms.RadioButton()
        Me.optTouchCal7 = New System.Windows.Forms.RadioButton()
        Me.optTouchCal4 = New System.Windows.Forms.RadioButton()
        Me.optTouchCal3 = New System.Windows.Forms.RadioButton()
        Me.pnlSetupDisplay = New System.Windows.Forms.Panel()
        Me.cmdMain = New Resco.Controls.OutlookControls.ImageButton()
        Me.GroupBox3 = New OpenNETCF.Windows.Forms.GroupBox()
        Me.imgProfileDefault = New Resco.Controls.OutlookControls.ImageButton()
        Me.txtProfileName = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.imgProfileLoad = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgProfileSave = New Resco.Controls.OutlookControls.ImageButton()
        Me.GroupBox2 = New OpenNETCF.Windows.Forms.GroupBox()
        Me.cboStartupScreen = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New OpenNETCF.Windows.Forms.GroupBox()
        Me.imgHelpSpan = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgHelpFast = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgHelpMedium = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgHelpSlow = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlTerminal = New System.Windows.Forms.Panel()
        Me.pnlTerminalSetup = New System.Windows.Forms.Panel()
        Me.cboTerminalBaudRate = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboTerminalHandShaking = New System.Windows.Forms.ComboBox()
        Me.cboTerminalParity = New System.Windows.Forms.ComboBox()
        Me.cboTerminalStopBits = New System.Windows.Forms.ComboBox()
        Me.cboTerminalDataBits = New System.Windows.Forms.ComboBox()
        Me.chkTerminalLocalEcho = New OpenNETCF.Windows.Forms.CheckBox2()
        Me.imgTerminalSetupCancel = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalSetupOK = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblTerminalMeasurement = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.imgTerminalLoad = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtTerminal = New System.Windows.Forms.TextBox()
        Me.imgTerminalClear = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalSave = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalSetup = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalHelp = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgTerminalExit = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlRevisionLog = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtRevFirmware = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtRevSoftware = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtRevOS = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.imgRevLogExit = New Resco.Controls.OutlookControls.ImageButton()
        Me.pnlLoadConfig = New System.Windows.Forms.Panel()
        Me.pnlLoadCompensationNew = New System.Windows.Forms.Panel()
        Me.imgLoadCompImpedance = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadCompOhms = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadCompCancel = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadCompOK = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.imgLoadConfigExit = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfigEdit = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfigHelp = New Resco.Controls.OutlookControls.ImageButton()
        Me.alLoadConfigTable = New Resco.Controls.AdvancedList.AdvancedList()
        Me.optLoadConfigImpedance = New System.Windows.Forms.RadioButton()
        Me.optLoadConfigResistance = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.imgLoadConfigDelete = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfigOpen = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfigSave = New Resco.Controls.OutlookControls.ImageButton()
        Me.imgLoadConfigAdd = New Resco.Controls.OutlookControls.ImageButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tmrTerminalRead = New System.Windows.Forms.Timer()
        Me.pnlUpdate.SuspendLayout()
        Me.pnlFtpUpdate.SuspendLayout()
        Me.pnlFtpUpdateStatus.SuspendLayout()
        Me.pnlFtpUpdateSelection.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlTools.SuspendLayout()
        Me.pnlTools0.SuspendLayout()
        Me.pnlTools1.SuspendLayout()
        Me.pnlTools2.SuspendLayout()
        Me.pnlFirmwareVersion.SuspendLayout()
        Me.pnlUpdateProgress.SuspendLayout()
        Me.pnlRestore.SuspendLayout()
        Me.tabRestore.SuspendLayout()
        Me.tbpRestoreFirmware.SuspendLayout()
        Me.tbpRestoreSoftware.SuspendLayout()
        Me.tbpOs.SuspendLayout()
        Me.pnlRemoteSetup.SuspendLayout()
        Me.pnlCalibrateOptions.SuspendLayout()
        Me.pnlSetupDisplay.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlTerminal.SuspendLayout()
        Me.pnlTerminalSetup.SuspendLayout()
        Me.pnlRevisionLog.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlLoadConfig.SuspendLayout()
        Me.pnlLoadCompensationNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlUpdate
        '
        Me.pnlUpdate.Controls.Add(Me.pnlFtpUpdate)
        Me.pnlUpdate.Controls.Add(Me.TabControl1)
        Me.pnlUpdate.Controls.Add(Me.Label1)
        Me.pnlUpdate.Location = New System.Drawing.Point(355, 529)
        Me.pnlUpdate.Name = "pnlUpdate"
        Me.pnlUpdate.Size = New System.Drawing.Size(320, 240)
        Me.pnlUpdate.Visible = False
        '
        'pnlFtpUpdate
        '
        Me.pnlFtpUpdate.Controls.Add(Me.pnlFtpUpdateStatus)
        Me.pnlFtpUpdate.Controls.Add(Me.pnlFtpUpdateSelection)
        Me.pnlFtpUpdate.Controls.Add(Me.imgFtpDoUpdate)
        Me.pnlFtpUpdate.Controls.Add(Me.Label18)
        Me.pnlFtpUpdate.Controls.Add(Me.imgFtpCancelUpdate)
        Me.pnlFtpUpdate.Location = New System.Drawing.Point(258, 15)
        Me.pnlFtpUpdate.Name = "pnlFtpUpdate"
        Me.pnlFtpUpdate.Size = New System.Drawing.Size(295, 188)
        '
        'pnlFtpUpdateStatus
        '
        Me.pnlFtpUpdateStatus.Controls.Add(Me.lblDownloadType)
        Me.pnlFtpUpdateStatus.Controls.Add(Me.Label20)
        Me.pnlFtpUpdateStatus.Controls.Add(Me.pgbDownloadStatus)
        Me.pnlFtpUpdateStatus.Controls.Add(Me.lblBytesDownloaded)
        Me.pnlFtpUpdateStatus.Controls.Add(Me.lblFileSize)
        Me.pnlFtpUpdateStatus.Controls.Add(Me.lblFtpUpdateFile)
        Me.pnlFtpUpdateStatus.Location = New System.Drawing.Point(11, 36)
        Me.pnlFtpUpdateStatus.Name = "pnlFtpUpdateStatus"
        Me.pnlFtpUpdateStatus.Size = New System.Drawing.Size(277, 138)
        Me.pnlFtpUpdateStatus.Visible = False
        '
        'lblDownloadType
        '
        Me.lblDownloadType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDownloadType.Location = New System.Drawing.Point(28, 47)
        Me.lblDownloadType.Name = "lblDownloadType"
        Me.lblDownloadType.Size = New System.Drawing.Size(128, 20)
        Me.lblDownloadType.Text = "Bytes Downloaded:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(27, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 17)
        Me.Label20.Text = "File Size:"
        '
        'pgbDownloadStatus
        '
        Me.pgbDownloadStatus.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pgbDownloadStatus.BackColor = System.Drawing.SystemColors.Control
        Me.pgbDownloadStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pgbDownloadStatus.Location = New System.Drawing.Point(3, 76)
        Me.pgbDownloadStatus.Maximum = 100
        Me.pgbDownloadStatus.Name = "pgbDownloadStatus"
        Me.pgbDownloadStatus.ShowPercentValueText = True
        Me.pgbDownloadStatus.ShowValueText = True
        Me.pgbDownloadStatus.Size = New System.Drawing.Size(269, 20)
        Me.pgbDownloadStatus.TabIndex = 106
        '
        'lblBytesDownloaded
        '
        Me.lblBytesDownloaded.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBytesDownloaded.Location = New System.Drawing.Point(173, 48)
        Me.lblBytesDownloaded.Name = "lblBytesDownloaded"
        Me.lblBytesDownloaded.Size = New System.Drawing.Size(76, 19)
        Me.lblBytesDownloaded.Text = "0"
        Me.lblBytesDownloaded.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFileSize
        '
        Me.lblFileSize.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFileSize.Location = New System.Drawing.Point(173, 22)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(76, 19)
        Me.lblFileSize.Text = "0"
        Me.lblFileSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFtpUpdateFile
        '
        Me.lblFtpUpdateFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFtpUpdateFile.Location = New System.Drawing.Point(9, 4)
        Me.lblFtpUpdateFile.Name = "lblFtpUpdateFile"
        Me.lblFtpUpdateFile.Size = New System.Drawing.Size(258, 22)
        Me.lblFtpUpdateFile.Text = "Downloading Updates"
        Me.lblFtpUpdateFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlFtpUpdateSelection
        '
        Me.pnlFtpUpdateSelection.Controls.Add(Me.chkOs)
        Me.pnlFtpUpdateSelection.Controls.Add(Me.chkSoftware)
        Me.pnlFtpUpdateSelection.Controls.Add(Me.chkFirmware)
        Me.pnlFtpUpdateSelection.Location = New System.Drawing.Point(11, 46)
        Me.pnlFtpUpdateSelection.Name = "pnlFtpUpdateSelection"
        Me.pnlFtpUpdateSelection.Size = New System.Drawing.Size(295, 86)
        '
        'chkOs
        '
        Me.chkOs.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkOs.Location = New System.Drawing.Point(32, 62)
        Me.chkOs.Name = "chkOs"
        Me.chkOs.Size = New System.Drawing.Size(243, 24)
        Me.chkOs.TabIndex = 2
        Me.chkOs.Text = "chkOS"
        '
        'chkSoftware
        '
        Me.chkSoftware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSoftware.Location = New System.Drawing.Point(32, 32)
        Me.chkSoftware.Name = "chkSoftware"
        Me.chkSoftware.Size = New System.Drawing.Size(243, 24)
        Me.chkSoftware.TabIndex = 1
        Me.chkSoftware.Text = "chkSoftware"
        '
        'chkFirmware
        '
        Me.chkFirmware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkFirmware.Location = New System.Drawing.Point(32, 2)
        Me.chkFirmware.Name = "chkFirmware"
        Me.chkFirmware.Size = New System.Drawing.Size(244, 24)
        Me.chkFirmware.TabIndex = 0
        Me.chkFirmware.Text = "chkFirmware"
        '
        'imgFtpDoUpdate
        '
        Me.imgFtpDoUpdate.AutoTransparent = False
        Me.imgFtpDoUpdate.BackColor = System.Drawing.Color.Transparent
        Me.imgFtpDoUpdate.BorderColor = System.Drawing.Color.Empty
        Me.imgFtpDoUpdate.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgFtpDoUpdate.Checked = False
        Me.imgFtpDoUpdate.FocusedColor = System.Drawing.Color.Empty
        Me.imgFtpDoUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFtpDoUpdate.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgFtpDoUpdate.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgFtpDoUpdate.ImageDefault = CType(resources.GetObject("imgFtpDoUpdate.ImageDefault"), System.Drawing.Image)
        Me.imgFtpDoUpdate.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFtpDoUpdate.ImagePressed = CType(resources.GetObject("imgFtpDoUpdate.ImagePressed"), System.Drawing.Image)
        Me.imgFtpDoUpdate.Location = New System.Drawing.Point(44, 147)
        Me.imgFtpDoUpdate.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFtpDoUpdate.Name = "imgFtpDoUpdate"
        Me.imgFtpDoUpdate.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFtpDoUpdate.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFtpDoUpdate.Size = New System.Drawing.Size(110, 27)
        Me.imgFtpDoUpdate.TabIndex = 93
        Me.imgFtpDoUpdate.Tag = "Enter CQM Ohms Step Change"
        Me.imgFtpDoUpdate.TextDefault = "Update Selected"
        Me.imgFtpDoUpdate.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgFtpDoUpdate.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(15, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(254, 26)
        Me.Label18.Text = "Available Updates"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFtpCancelUpdate
        '
        Me.imgFtpCancelUpdate.AutoTransparent = False
        Me.imgFtpCancelUpdate.BackColor = System.Drawing.Color.Transparent
        Me.imgFtpCancelUpdate.BorderColor = System.Drawing.Color.Empty
        Me.imgFtpCancelUpdate.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgFtpCancelUpdate.Checked = False
        Me.imgFtpCancelUpdate.FocusedColor = System.Drawing.Color.Empty
        Me.imgFtpCancelUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFtpCancelUpdate.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgFtpCancelUpdate.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgFtpCancelUpdate.ImageDefault = CType(resources.GetObject("imgFtpCancelUpdate.ImageDefault"), System.Drawing.Image)
        Me.imgFtpCancelUpdate.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFtpCancelUpdate.ImagePressed = CType(resources.GetObject("imgFtpCancelUpdate.ImagePressed"), System.Drawing.Image)
        Me.imgFtpCancelUpdate.Location = New System.Drawing.Point(190, 147)
        Me.imgFtpCancelUpdate.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFtpCancelUpdate.Name = "imgFtpCancelUpdate"
        Me.imgFtpCancelUpdate.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFtpCancelUpdate.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFtpCancelUpdate.Size = New System.Drawing.Size(61, 27)
        Me.imgFtpCancelUpdate.TabIndex = 90
        Me.imgFtpCancelUpdate.Tag = "Enter CQM Ohms Step Change"
        Me.imgFtpCancelUpdate.TextDefault = "Cancel"
        Me.imgFtpCancelUpdate.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgFtpCancelUpdate.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(13, 44)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(295, 188)
        Me.TabControl1.TabIndex = 85
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblFtpUpdateStatus)
        Me.TabPage2.Controls.Add(Me.imgRefresh)
        Me.TabPage2.Controls.Add(Me.imgUpdate)
        Me.TabPage2.Controls.Add(Me.txtRemoteServerReachable)
        Me.TabPage2.Controls.Add(Me.label2)
        Me.TabPage2.Controls.Add(Me.imgCancel)
        Me.TabPage2.Controls.Add(Me.label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtInternetReachable)
        Me.TabPage2.Controls.Add(Me.txtNetworkConnected)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(287, 159)
        Me.TabPage2.Text = "From FTP Site"
        '
        'lblFtpUpdateStatus
        '
        Me.lblFtpUpdateStatus.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFtpUpdateStatus.Location = New System.Drawing.Point(27, 97)
        Me.lblFtpUpdateStatus.Name = "lblFtpUpdateStatus"
        Me.lblFtpUpdateStatus.Size = New System.Drawing.Size(237, 16)
        Me.lblFtpUpdateStatus.Text = "Checking for Updates."
        Me.lblFtpUpdateStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblFtpUpdateStatus.Visible = False
        '
        'imgRefresh
        '
        Me.imgRefresh.AutoTransparent = False
        Me.imgRefresh.BackColor = System.Drawing.Color.Transparent
        Me.imgRefresh.BorderColor = System.Drawing.Color.Empty
        Me.imgRefresh.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgRefresh.Checked = False
        Me.imgRefresh.FocusedColor = System.Drawing.Color.Empty
        Me.imgRefresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRefresh.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRefresh.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRefresh.ImageDefault = CType(resources.GetObject("imgRefresh.ImageDefault"), System.Drawing.Image)
        Me.imgRefresh.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRefresh.ImagePressed = CType(resources.GetObject("imgRefresh.ImagePressed"), System.Drawing.Image)
        Me.imgRefresh.Location = New System.Drawing.Point(29, 124)
        Me.imgRefresh.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRefresh.Name = "imgRefresh"
        Me.imgRefresh.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRefresh.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRefresh.Size = New System.Drawing.Size(61, 27)
        Me.imgRefresh.TabIndex = 93
        Me.imgRefresh.Tag = "Enter CQM Ohms Step Change"
        Me.imgRefresh.TextDefault = "Refresh"
        Me.imgRefresh.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRefresh.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgUpdate
        '
        Me.imgUpdate.AutoTransparent = False
        Me.imgUpdate.BackColor = System.Drawing.Color.Transparent
        Me.imgUpdate.BorderColor = System.Drawing.Color.Empty
        Me.imgUpdate.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgUpdate.Checked = False
        Me.imgUpdate.FocusedColor = System.Drawing.Color.Empty
        Me.imgUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgUpdate.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgUpdate.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgUpdate.ImageDefault = CType(resources.GetObject("imgUpdate.ImageDefault"), System.Drawing.Image)
        Me.imgUpdate.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgUpdate.ImagePressed = CType(resources.GetObject("imgUpdate.ImagePressed"), System.Drawing.Image)
        Me.imgUpdate.Location = New System.Drawing.Point(113, 124)
        Me.imgUpdate.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgUpdate.Name = "imgUpdate"
        Me.imgUpdate.PressedBackColor = System.Drawing.Color.Empty
        Me.imgUpdate.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgUpdate.Size = New System.Drawing.Size(61, 27)
        Me.imgUpdate.TabIndex = 89
        Me.imgUpdate.Tag = "Enter CQM Ohms Step Change"
        Me.imgUpdate.TextDefault = "Update"
        Me.imgUpdate.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgUpdate.Visible = False
        Me.imgUpdate.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtRemoteServerReachable
        '
        Me.txtRemoteServerReachable.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRemoteServerReachable.Location = New System.Drawing.Point(197, 69)
        Me.txtRemoteServerReachable.Name = "txtRemoteServerReachable"
        Me.txtRemoteServerReachable.Size = New System.Drawing.Size(68, 22)
        Me.txtRemoteServerReachable.TabIndex = 19
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.label2.Location = New System.Drawing.Point(33, 43)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(157, 20)
        Me.label2.Text = "Internet Reachable:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'imgCancel
        '
        Me.imgCancel.AutoTransparent = False
        Me.imgCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgCancel.Checked = False
        Me.imgCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancel.ImageDefault = CType(resources.GetObject("imgCancel.ImageDefault"), System.Drawing.Image)
        Me.imgCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCancel.ImagePressed = CType(resources.GetObject("imgCancel.ImagePressed"), System.Drawing.Image)
        Me.imgCancel.Location = New System.Drawing.Point(197, 124)
        Me.imgCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCancel.Name = "imgCancel"
        Me.imgCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgCancel.TabIndex = 84
        Me.imgCancel.Tag = "Enter CQM Ohms Step Change"
        Me.imgCancel.TextDefault = "Cancel"
        Me.imgCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.label3.Location = New System.Drawing.Point(9, 69)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(181, 20)
        Me.label3.Text = "Firmware Server Reachable:"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(33, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 20)
        Me.Label4.Text = "Network Connected:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInternetReachable
        '
        Me.txtInternetReachable.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtInternetReachable.Location = New System.Drawing.Point(197, 42)
        Me.txtInternetReachable.Name = "txtInternetReachable"
        Me.txtInternetReachable.Size = New System.Drawing.Size(68, 22)
        Me.txtInternetReachable.TabIndex = 18
        '
        'txtNetworkConnected
        '
        Me.txtNetworkConnected.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtNetworkConnected.Location = New System.Drawing.Point(197, 15)
        Me.txtNetworkConnected.Name = "txtNetworkConnected"
        Me.txtNetworkConnected.Size = New System.Drawing.Size(68, 22)
        Me.txtNetworkConnected.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.imgBrowseOs)
        Me.TabPage1.Controls.Add(Me.imgBrowseFirmware)
        Me.TabPage1.Controls.Add(Me.imgCancelSoftware)
        Me.TabPage1.Controls.Add(Me.imgBrowseSoftware)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(287, 159)
        Me.TabPage1.Text = "From Flash Disk"
        '
        'imgBrowseOs
        '
        Me.imgBrowseOs.AutoTransparent = False
        Me.imgBrowseOs.BackColor = System.Drawing.Color.Transparent
        Me.imgBrowseOs.BorderColor = System.Drawing.Color.Empty
        Me.imgBrowseOs.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureButton
        Me.imgBrowseOs.Checked = False
        Me.imgBrowseOs.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrowseOs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrowseOs.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseOs.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseOs.ImageDefault = CType(resources.GetObject("imgBrowseOs.ImageDefault"), System.Drawing.Image)
        Me.imgBrowseOs.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrowseOs.ImagePressed = CType(resources.GetObject("imgBrowseOs.ImagePressed"), System.Drawing.Image)
        Me.imgBrowseOs.Location = New System.Drawing.Point(64, 91)
        Me.imgBrowseOs.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrowseOs.Name = "imgBrowseOs"
        Me.imgBrowseOs.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrowseOs.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrowseOs.Size = New System.Drawing.Size(158, 34)
        Me.imgBrowseOs.TabIndex = 103
        Me.imgBrowseOs.Tag = "Enter CQM Ohms Step Change"
        Me.imgBrowseOs.TextDefault = "Update Operating System"
        Me.imgBrowseOs.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgBrowseOs.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgBrowseFirmware
        '
        Me.imgBrowseFirmware.AutoTransparent = False
        Me.imgBrowseFirmware.BackColor = System.Drawing.Color.Transparent
        Me.imgBrowseFirmware.BorderColor = System.Drawing.Color.Empty
        Me.imgBrowseFirmware.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureButton
        Me.imgBrowseFirmware.Checked = False
        Me.imgBrowseFirmware.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrowseFirmware.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrowseFirmware.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseFirmware.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseFirmware.ImageDefault = CType(resources.GetObject("imgBrowseFirmware.ImageDefault"), System.Drawing.Image)
        Me.imgBrowseFirmware.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrowseFirmware.ImagePressed = CType(resources.GetObject("imgBrowseFirmware.ImagePressed"), System.Drawing.Image)
        Me.imgBrowseFirmware.Location = New System.Drawing.Point(64, 6)
        Me.imgBrowseFirmware.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrowseFirmware.Name = "imgBrowseFirmware"
        Me.imgBrowseFirmware.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrowseFirmware.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrowseFirmware.Size = New System.Drawing.Size(158, 34)
        Me.imgBrowseFirmware.TabIndex = 98
        Me.imgBrowseFirmware.Tag = "Enter CQM Ohms Step Change"
        Me.imgBrowseFirmware.TextDefault = "Update Firmware"
        Me.imgBrowseFirmware.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgBrowseFirmware.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCancelSoftware
        '
        Me.imgCancelSoftware.AutoTransparent = False
        Me.imgCancelSoftware.BackColor = System.Drawing.Color.Transparent
        Me.imgCancelSoftware.BorderColor = System.Drawing.Color.Empty
        Me.imgCancelSoftware.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgCancelSoftware.Checked = False
        Me.imgCancelSoftware.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancelSoftware.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancelSoftware.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancelSoftware.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancelSoftware.ImageDefault = CType(resources.GetObject("imgCancelSoftware.ImageDefault"), System.Drawing.Image)
        Me.imgCancelSoftware.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCancelSoftware.ImagePressed = CType(resources.GetObject("imgCancelSoftware.ImagePressed"), System.Drawing.Image)
        Me.imgCancelSoftware.Location = New System.Drawing.Point(113, 131)
        Me.imgCancelSoftware.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCancelSoftware.Name = "imgCancelSoftware"
        Me.imgCancelSoftware.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCancelSoftware.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCancelSoftware.Size = New System.Drawing.Size(61, 27)
        Me.imgCancelSoftware.TabIndex = 96
        Me.imgCancelSoftware.Tag = "Enter CQM Ohms Step Change"
        Me.imgCancelSoftware.TextDefault = "Cancel"
        Me.imgCancelSoftware.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCancelSoftware.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgBrowseSoftware
        '
        Me.imgBrowseSoftware.AutoTransparent = False
        Me.imgBrowseSoftware.BackColor = System.Drawing.Color.Transparent
        Me.imgBrowseSoftware.BorderColor = System.Drawing.Color.Empty
        Me.imgBrowseSoftware.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureButton
        Me.imgBrowseSoftware.Checked = False
        Me.imgBrowseSoftware.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrowseSoftware.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrowseSoftware.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseSoftware.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgBrowseSoftware.ImageDefault = CType(resources.GetObject("imgBrowseSoftware.ImageDefault"), System.Drawing.Image)
        Me.imgBrowseSoftware.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrowseSoftware.ImagePressed = CType(resources.GetObject("imgBrowseSoftware.ImagePressed"), System.Drawing.Image)
        Me.imgBrowseSoftware.Location = New System.Drawing.Point(64, 48)
        Me.imgBrowseSoftware.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrowseSoftware.Name = "imgBrowseSoftware"
        Me.imgBrowseSoftware.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrowseSoftware.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrowseSoftware.Size = New System.Drawing.Size(158, 34)
        Me.imgBrowseSoftware.TabIndex = 92
        Me.imgBrowseSoftware.Tag = "Enter CQM Ohms Step Change"
        Me.imgBrowseSoftware.TextDefault = "Update Software"
        Me.imgBrowseSoftware.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgBrowseSoftware.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline)
        Me.Label1.Location = New System.Drawing.Point(32, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 25)
        Me.Label1.Text = "Update System"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgCalTouch
        '
        Me.imgCalTouch.AutoTransparent = False
        Me.imgCalTouch.BackColor = System.Drawing.Color.Transparent
        Me.imgCalTouch.BorderColor = System.Drawing.Color.Empty
        Me.imgCalTouch.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToggleButton
        Me.imgCalTouch.Checked = False
        Me.imgCalTouch.FocusedColor = System.Drawing.Color.Empty
        Me.imgCalTouch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCalTouch.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCalTouch.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCalTouch.ImageDefault = CType(resources.GetObject("imgCalTouch.ImageDefault"), System.Drawing.Image)
        Me.imgCalTouch.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCalTouch.ImagePressed = CType(resources.GetObject("imgCalTouch.ImagePressed"), System.Drawing.Image)
        Me.imgCalTouch.Location = New System.Drawing.Point(4, 66)
        Me.imgCalTouch.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCalTouch.Name = "imgCalTouch"
        Me.imgCalTouch.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCalTouch.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCalTouch.Size = New System.Drawing.Size(110, 48)
        Me.imgCalTouch.TabIndex = 73
        Me.imgCalTouch.Tag = "Zero Ohms"
        Me.imgCalTouch.TextDefault = "Calibrate Touchscreen"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub


End Class
