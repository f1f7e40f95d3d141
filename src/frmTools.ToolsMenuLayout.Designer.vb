Partial Class frmTools
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        '
        'imgCalTouch
        '
        Me.imgCalTouch.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCalTouch.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShowWeb
        '
        Me.imgShowWeb.AutoTransparent = False
        Me.imgShowWeb.BackColor = System.Drawing.Color.Transparent
        Me.imgShowWeb.BorderColor = System.Drawing.Color.Empty
        Me.imgShowWeb.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgShowWeb.Checked = False
        Me.imgShowWeb.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowWeb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowWeb.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgShowWeb.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgShowWeb.ImageDefault = CType(resources.GetObject("imgShowWeb.ImageDefault"), System.Drawing.Image)
        Me.imgShowWeb.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowWeb.ImagePressed = CType(resources.GetObject("imgShowWeb.ImagePressed"), System.Drawing.Image)
        Me.imgShowWeb.Location = New System.Drawing.Point(140, 6)
        Me.imgShowWeb.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowWeb.Name = "imgShowWeb"
        Me.imgShowWeb.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowWeb.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowWeb.Size = New System.Drawing.Size(110, 48)
        Me.imgShowWeb.TabIndex = 75
        Me.imgShowWeb.Tag = "Zero Ohms"
        Me.imgShowWeb.TextDefault = "Go to Internet"
        Me.imgShowWeb.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowWeb.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMaintenance
        '
        Me.imgMaintenance.AutoTransparent = False
        Me.imgMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.imgMaintenance.BorderColor = System.Drawing.Color.Empty
        Me.imgMaintenance.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgMaintenance.Checked = False
        Me.imgMaintenance.FocusedColor = System.Drawing.Color.Empty
        Me.imgMaintenance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMaintenance.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMaintenance.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMaintenance.ImageDefault = CType(resources.GetObject("imgMaintenance.ImageDefault"), System.Drawing.Image)
        Me.imgMaintenance.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMaintenance.ImagePressed = CType(resources.GetObject("imgMaintenance.ImagePressed"), System.Drawing.Image)
        Me.imgMaintenance.Location = New System.Drawing.Point(4, 126)
        Me.imgMaintenance.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMaintenance.Name = "imgMaintenance"
        Me.imgMaintenance.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMaintenance.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMaintenance.Size = New System.Drawing.Size(110, 48)
        Me.imgMaintenance.TabIndex = 77
        Me.imgMaintenance.Tag = "Zero Ohms"
        Me.imgMaintenance.TextDefault = "System Maintenance"
        Me.imgMaintenance.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMaintenance.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFirmwareUpdate
        '
        Me.imgFirmwareUpdate.AutoTransparent = False
        Me.imgFirmwareUpdate.BackColor = System.Drawing.Color.Transparent
        Me.imgFirmwareUpdate.BorderColor = System.Drawing.Color.Empty
        Me.imgFirmwareUpdate.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgFirmwareUpdate.Checked = False
        Me.imgFirmwareUpdate.FocusedColor = System.Drawing.Color.Empty
        Me.imgFirmwareUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFirmwareUpdate.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFirmwareUpdate.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFirmwareUpdate.ImageDefault = CType(resources.GetObject("imgFirmwareUpdate.ImageDefault"), System.Drawing.Image)
        Me.imgFirmwareUpdate.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFirmwareUpdate.ImagePressed = CType(resources.GetObject("imgFirmwareUpdate.ImagePressed"), System.Drawing.Image)
        Me.imgFirmwareUpdate.Location = New System.Drawing.Point(1, 186)
        Me.imgFirmwareUpdate.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFirmwareUpdate.Name = "imgFirmwareUpdate"
        Me.imgFirmwareUpdate.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFirmwareUpdate.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFirmwareUpdate.Size = New System.Drawing.Size(158, 34)
        Me.imgFirmwareUpdate.TabIndex = 79
        Me.imgFirmwareUpdate.Tag = "Zero Ohms"
        Me.imgFirmwareUpdate.TextDefault = "Update System"
        Me.imgFirmwareUpdate.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgFirmwareUpdate.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Transparent
        Me.imgMain.BorderColor = System.Drawing.SystemColors.Control
        Me.imgMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgMain.Checked = False
        Me.imgMain.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMain.ImageDefault = CType(resources.GetObject("imgMain.ImageDefault"), System.Drawing.Image)
        Me.imgMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMain.Location = New System.Drawing.Point(1, 1)
        Me.imgMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMain.Name = "imgMain"
        Me.imgMain.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgMain.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgMain.Size = New System.Drawing.Size(35, 35)
        Me.imgMain.TabIndex = 84
        Me.imgMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlTools
        '
        Me.pnlTools.Controls.Add(Me.optTools2)
        Me.pnlTools.Controls.Add(Me.optTools1)
        Me.pnlTools.Controls.Add(Me.optTools0)
        Me.pnlTools.Controls.Add(Me.imgPageNext)
        Me.pnlTools.Controls.Add(Me.imgPagePrev)
        Me.pnlTools.Controls.Add(Me.pnlTools0)
        Me.pnlTools.Controls.Add(Me.pnlTools1)
        Me.pnlTools.Location = New System.Drawing.Point(7, 18)
        Me.pnlTools.Name = "pnlTools"
        Me.pnlTools.Size = New System.Drawing.Size(629, 240)
        '
        'optTools2
        '
        Me.optTools2.Location = New System.Drawing.Point(186, 201)
        Me.optTools2.Name = "optTools2"
        Me.optTools2.Size = New System.Drawing.Size(19, 19)
        Me.optTools2.TabIndex = MAX_PATH
        Me.optTools2.TabStop = False
        Me.optTools2.Visible = False
        '
        'optTools1
        '
        Me.optTools1.Location = New System.Drawing.Point(169, 201)
        Me.optTools1.Name = "optTools1"
        Me.optTools1.Size = New System.Drawing.Size(19, 19)
        Me.optTools1.TabIndex = 255
        Me.optTools1.TabStop = False
        '
        'optTools0
        '
        Me.optTools0.Checked = True
        Me.optTools0.Location = New System.Drawing.Point(131, 201)
        Me.optTools0.Name = "optTools0"
        Me.optTools0.Size = New System.Drawing.Size(19, 19)
        Me.optTools0.TabIndex = 254
        '
        'imgPageNext
        '
        Me.imgPageNext.AutoTransparent = False
        Me.imgPageNext.BackColor = System.Drawing.Color.Transparent
        Me.imgPageNext.BorderColor = System.Drawing.Color.Empty
        Me.imgPageNext.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgPageNext.Checked = False
        Me.imgPageNext.FocusedColor = System.Drawing.Color.Empty
        Me.imgPageNext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPageNext.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPageNext.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPageNext.ImageDefault = CType(resources.GetObject("imgPageNext.ImageDefault"), System.Drawing.Image)
        Me.imgPageNext.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPageNext.ImagePressed = CType(resources.GetObject("imgPageNext.ImagePressed"), System.Drawing.Image)
        Me.imgPageNext.Location = New System.Drawing.Point(251, 199)
        Me.imgPageNext.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPageNext.Name = "imgPageNext"
        Me.imgPageNext.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPageNext.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPageNext.Size = New System.Drawing.Size(33, 27)
        Me.imgPageNext.TabIndex = 253
        Me.imgPageNext.Tag = ""
        Me.imgPageNext.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgPageNext.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPagePrev
        '
        Me.imgPagePrev.AutoTransparent = False
        Me.imgPagePrev.BackColor = System.Drawing.Color.Transparent
        Me.imgPagePrev.BorderColor = System.Drawing.Color.Empty
        Me.imgPagePrev.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgPagePrev.Checked = False
        Me.imgPagePrev.FocusedColor = System.Drawing.Color.Empty
        Me.imgPagePrev.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPagePrev.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPagePrev.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgPagePrev.ImageDefault = CType(resources.GetObject("imgPagePrev.ImageDefault"), System.Drawing.Image)
        Me.imgPagePrev.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPagePrev.ImagePressed = CType(resources.GetObject("imgPagePrev.ImagePressed"), System.Drawing.Image)
        Me.imgPagePrev.Location = New System.Drawing.Point(30, 198)
        Me.imgPagePrev.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPagePrev.Name = "imgPagePrev"
        Me.imgPagePrev.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPagePrev.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPagePrev.Size = New System.Drawing.Size(33, 27)
        Me.imgPagePrev.TabIndex = 252
        Me.imgPagePrev.Tag = ""
        Me.imgPagePrev.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgPagePrev.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlTools0
        '
        Me.pnlTools0.Controls.Add(Me.imgCalTouch)
        Me.pnlTools0.Controls.Add(Me.imgNetInfo)
        Me.pnlTools0.Controls.Add(Me.imgOpenFile)
        Me.pnlTools0.Controls.Add(Me.imgSetTime)
        Me.pnlTools0.Controls.Add(Me.imgMeasConfig)
        Me.pnlTools0.Controls.Add(Me.imgSystemFirmware)
        Me.pnlTools0.Location = New System.Drawing.Point(30, 15)
        Me.pnlTools0.Name = "pnlTools0"
        Me.pnlTools0.Size = New System.Drawing.Size(254, 180)
        '
        'imgNetInfo
        '
        Me.imgNetInfo.AutoTransparent = False
        Me.imgNetInfo.BackColor = System.Drawing.Color.Transparent
        Me.imgNetInfo.BorderColor = System.Drawing.Color.DarkGray
        Me.imgNetInfo.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgNetInfo.Checked = False
        Me.imgNetInfo.FocusedColor = System.Drawing.Color.Empty
        Me.imgNetInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNetInfo.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNetInfo.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNetInfo.ImageDefault = CType(resources.GetObject("imgNetInfo.ImageDefault"), System.Drawing.Image)
        Me.imgNetInfo.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNetInfo.ImagePressed = CType(resources.GetObject("imgNetInfo.ImagePressed"), System.Drawing.Image)
        Me.imgNetInfo.Location = New System.Drawing.Point(140, 126)
        Me.imgNetInfo.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNetInfo.Name = "imgNetInfo"
        Me.imgNetInfo.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNetInfo.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNetInfo.Size = New System.Drawing.Size(110, 48)
        Me.imgNetInfo.TabIndex = 213
        Me.imgNetInfo.Tag = ""
        Me.imgNetInfo.TextDefault = "Networking"
        Me.imgNetInfo.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgNetInfo.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOpenFile
        '
        Me.imgOpenFile.AutoTransparent = False
        Me.imgOpenFile.BackColor = System.Drawing.Color.Transparent
        Me.imgOpenFile.BorderColor = System.Drawing.Color.Empty
        Me.imgOpenFile.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgOpenFile.Checked = False
        Me.imgOpenFile.FocusedColor = System.Drawing.Color.Empty
        Me.imgOpenFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOpenFile.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenFile.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOpenFile.ImageDefault = CType(resources.GetObject("imgOpenFile.ImageDefault"), System.Drawing.Image)
        Me.imgOpenFile.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOpenFile.ImagePressed = CType(resources.GetObject("imgOpenFile.ImagePressed"), System.Drawing.Image)
        Me.imgOpenFile.Location = New System.Drawing.Point(4, 6)
        Me.imgOpenFile.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOpenFile.Name = "imgOpenFile"
        Me.imgOpenFile.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOpenFile.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOpenFile.Size = New System.Drawing.Size(110, 48)
        Me.imgOpenFile.TabIndex = 250
        Me.imgOpenFile.Tag = "Zero Ohms"
        Me.imgOpenFile.TextDefault = "Transfer Files"
        Me.imgOpenFile.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgOpenFile.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSetTime
        '
        Me.imgSetTime.AutoTransparent = False
        Me.imgSetTime.BackColor = System.Drawing.Color.Transparent
        Me.imgSetTime.BorderColor = System.Drawing.Color.DarkGray
        Me.imgSetTime.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgSetTime.Checked = False
        Me.imgSetTime.FocusedColor = System.Drawing.Color.Empty
        Me.imgSetTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSetTime.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSetTime.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSetTime.ImageDefault = CType(resources.GetObject("imgSetTime.ImageDefault"), System.Drawing.Image)
        Me.imgSetTime.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSetTime.ImagePressed = CType(resources.GetObject("imgSetTime.ImagePressed"), System.Drawing.Image)
        Me.imgSetTime.Location = New System.Drawing.Point(140, 6)
        Me.imgSetTime.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSetTime.Name = "imgSetTime"
        Me.imgSetTime.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSetTime.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSetTime.Size = New System.Drawing.Size(110, 48)
        Me.imgSetTime.TabIndex = 212
        Me.imgSetTime.Tag = ""
        Me.imgSetTime.TextDefault = "Set Time"
        Me.imgSetTime.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSetTime.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeasConfig
        '
        Me.imgMeasConfig.AutoTransparent = False
        Me.imgMeasConfig.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasConfig.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasConfig.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgMeasConfig.Checked = False
        Me.imgMeasConfig.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasConfig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasConfig.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasConfig.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasConfig.ImageDefault = CType(resources.GetObject("imgMeasConfig.ImageDefault"), System.Drawing.Image)
        Me.imgMeasConfig.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasConfig.ImagePressed = CType(resources.GetObject("imgMeasConfig.ImagePressed"), System.Drawing.Image)
        Me.imgMeasConfig.Location = New System.Drawing.Point(140, 66)
        Me.imgMeasConfig.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasConfig.Name = "imgMeasConfig"
        Me.imgMeasConfig.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeasConfig.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeasConfig.Size = New System.Drawing.Size(110, 48)
        Me.imgMeasConfig.TabIndex = 248
        Me.imgMeasConfig.Tag = ""
        Me.imgMeasConfig.TextDefault = "Display Averaging"
        Me.imgMeasConfig.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasConfig.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSystemFirmware
        '
        Me.imgSystemFirmware.AutoTransparent = False
        Me.imgSystemFirmware.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemFirmware.BorderColor = System.Drawing.Color.Empty
        Me.imgSystemFirmware.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgSystemFirmware.Checked = False
        Me.imgSystemFirmware.FocusedColor = System.Drawing.Color.Empty
        Me.imgSystemFirmware.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSystemFirmware.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSystemFirmware.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSystemFirmware.ImageDefault = CType(resources.GetObject("imgSystemFirmware.ImageDefault"), System.Drawing.Image)
        Me.imgSystemFirmware.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSystemFirmware.ImagePressed = CType(resources.GetObject("imgSystemFirmware.ImagePressed"), System.Drawing.Image)
        Me.imgSystemFirmware.Location = New System.Drawing.Point(4, 126)
        Me.imgSystemFirmware.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSystemFirmware.Name = "imgSystemFirmware"
        Me.imgSystemFirmware.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSystemFirmware.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSystemFirmware.Size = New System.Drawing.Size(110, 48)
        Me.imgSystemFirmware.TabIndex = 120
        Me.imgSystemFirmware.Tag = "Zero Ohms"
        Me.imgSystemFirmware.TextDefault = "System Version & Updates"
        Me.imgSystemFirmware.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSystemFirmware.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlTools1
        '
        Me.pnlTools1.Controls.Add(Me.imgRevLog)
        Me.pnlTools1.Controls.Add(Me.imgTerminalShow)
        Me.pnlTools1.Controls.Add(Me.imgCursor)
        Me.pnlTools1.Controls.Add(Me.imgRemote)
        Me.pnlTools1.Controls.Add(Me.imgMaintenance)
        Me.pnlTools1.Controls.Add(Me.imgShowWeb)
        Me.pnlTools1.Location = New System.Drawing.Point(360, 6)
        Me.pnlTools1.Name = "pnlTools1"
        Me.pnlTools1.Size = New System.Drawing.Size(254, 180)
        '
        'imgRevLog
        '
        Me.imgRevLog.AutoTransparent = False
        Me.imgRevLog.BackColor = System.Drawing.Color.Transparent
        Me.imgRevLog.BorderColor = System.Drawing.Color.Empty
        Me.imgRevLog.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgRevLog.Checked = False
        Me.imgRevLog.FocusedColor = System.Drawing.Color.Empty
        Me.imgRevLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRevLog.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRevLog.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRevLog.ImageDefault = CType(resources.GetObject("imgRevLog.ImageDefault"), System.Drawing.Image)
        Me.imgRevLog.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRevLog.ImagePressed = CType(resources.GetObject("imgRevLog.ImagePressed"), System.Drawing.Image)
        Me.imgRevLog.Location = New System.Drawing.Point(140, 126)
        Me.imgRevLog.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRevLog.Name = "imgRevLog"
        Me.imgRevLog.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRevLog.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRevLog.Size = New System.Drawing.Size(110, 48)
        Me.imgRevLog.TabIndex = 244
        Me.imgRevLog.Tag = "Zero Ohms"
        Me.imgRevLog.TextDefault = "Revision Log"
        Me.imgRevLog.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRevLog.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgTerminalShow
        '
        Me.imgTerminalShow.AutoTransparent = False
        Me.imgTerminalShow.BackColor = System.Drawing.Color.Transparent
        Me.imgTerminalShow.BorderColor = System.Drawing.Color.Empty
        Me.imgTerminalShow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgTerminalShow.Checked = False
        Me.imgTerminalShow.FocusedColor = System.Drawing.Color.Empty
        Me.imgTerminalShow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgTerminalShow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgTerminalShow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgTerminalShow.ImageDefault = CType(resources.GetObject("imgTerminalShow.ImageDefault"), System.Drawing.Image)
        Me.imgTerminalShow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalShow.ImagePressed = CType(resources.GetObject("imgTerminalShow.ImagePressed"), System.Drawing.Image)
        Me.imgTerminalShow.Location = New System.Drawing.Point(4, 66)
        Me.imgTerminalShow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgTerminalShow.Name = "imgTerminalShow"
        Me.imgTerminalShow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgTerminalShow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgTerminalShow.Size = New System.Drawing.Size(110, 48)
        Me.imgTerminalShow.TabIndex = 243
        Me.imgTerminalShow.Tag = "Zero Ohms"
        Me.imgTerminalShow.TextDefault = "Terminal Window"
        Me.imgTerminalShow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgTerminalShow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCursor
        '
        Me.imgCursor.AutoTransparent = False
        Me.imgCursor.BackColor = System.Drawing.Color.Transparent
        Me.imgCursor.BorderColor = System.Drawing.Color.Empty
        Me.imgCursor.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgCursor.Checked = False
        Me.imgCursor.FocusedColor = System.Drawing.Color.Empty
        Me.imgCursor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCursor.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCursor.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCursor.ImageDefault = CType(resources.GetObject("imgCursor.ImageDefault"), System.Drawing.Image)
        Me.imgCursor.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCursor.ImagePressed = CType(resources.GetObject("imgCursor.ImagePressed"), System.Drawing.Image)
        Me.imgCursor.Location = New System.Drawing.Point(140, 66)
        Me.imgCursor.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCursor.Name = "imgCursor"
        Me.imgCursor.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCursor.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCursor.Size = New System.Drawing.Size(110, 48)
        Me.imgCursor.TabIndex = 242
        Me.imgCursor.Tag = "Zero Ohms"
        Me.imgCursor.TextDefault = "Show Cursor"
        Me.imgCursor.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCursor.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRemote
        '
        Me.imgRemote.AutoTransparent = False
        Me.imgRemote.BackColor = System.Drawing.Color.Transparent
        Me.imgRemote.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRemote.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgRemote.Checked = False
        Me.imgRemote.FocusedColor = System.Drawing.Color.Empty
        Me.imgRemote.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRemote.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRemote.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRemote.ImageDefault = CType(resources.GetObject("imgRemote.ImageDefault"), System.Drawing.Image)
        Me.imgRemote.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRemote.ImagePressed = CType(resources.GetObject("imgRemote.ImagePressed"), System.Drawing.Image)
        Me.imgRemote.Location = New System.Drawing.Point(4, 6)
        Me.imgRemote.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRemote.Name = "imgRemote"
        Me.imgRemote.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRemote.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRemote.Size = New System.Drawing.Size(110, 48)
        Me.imgRemote.TabIndex = 241
        Me.imgRemote.Tag = ""
        Me.imgRemote.TextDefault = "Remote Mode"
        Me.imgRemote.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRemote.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlTools2
        '
        Me.pnlTools2.Controls.Add(Me.ImageButton1)
        Me.pnlTools2.Controls.Add(Me.ImageButton2)
        Me.pnlTools2.Controls.Add(Me.ImageButton3)
        Me.pnlTools2.Controls.Add(Me.imgLoadConfig)
        Me.pnlTools2.Controls.Add(Me.ImageButton5)
        Me.pnlTools2.Controls.Add(Me.ImageButton6)
        Me.pnlTools2.Location = New System.Drawing.Point(115, 18)
        Me.pnlTools2.Name = "pnlTools2"
        Me.pnlTools2.Size = New System.Drawing.Size(254, 180)
        Me.pnlTools2.Visible = False
        '
        'ImageButton1
        '
        Me.ImageButton1.AutoTransparent = False
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.ImageButton1.Checked = False
        Me.ImageButton1.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton1.ImageDefault = CType(resources.GetObject("ImageButton1.ImageDefault"), System.Drawing.Image)
        Me.ImageButton1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton1.ImagePressed = CType(resources.GetObject("ImageButton1.ImagePressed"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(140, 126)
        Me.ImageButton1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton1.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton1.Size = New System.Drawing.Size(110, 48)
        Me.ImageButton1.TabIndex = 244
        Me.ImageButton1.Tag = "Zero Ohms"
        Me.ImageButton1.TextDefault = "Spare"
        Me.ImageButton1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton1.Visible = False
        Me.ImageButton1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton2
        '
        Me.ImageButton2.AutoTransparent = False
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.ImageButton2.Checked = False
        Me.ImageButton2.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton2.ImageDefault = CType(resources.GetObject("ImageButton2.ImageDefault"), System.Drawing.Image)
        Me.ImageButton2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton2.ImagePressed = CType(resources.GetObject("ImageButton2.ImagePressed"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(4, 66)
        Me.ImageButton2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton2.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton2.Size = New System.Drawing.Size(110, 48)
        Me.ImageButton2.TabIndex = 243
        Me.ImageButton2.Tag = "Zero Ohms"
        Me.ImageButton2.TextDefault = "Spare"
        Me.ImageButton2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton2.Visible = False
        Me.ImageButton2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton3
        '
        Me.ImageButton3.AutoTransparent = False
        Me.ImageButton3.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton3.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.ImageButton3.Checked = False
        Me.ImageButton3.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton3.ImageDefault = CType(resources.GetObject("ImageButton3.ImageDefault"), System.Drawing.Image)
        Me.ImageButton3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton3.ImagePressed = CType(resources.GetObject("ImageButton3.ImagePressed"), System.Drawing.Image)
        Me.ImageButton3.Location = New System.Drawing.Point(140, 66)
        Me.ImageButton3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton3.Name = "ImageButton3"
        Me.ImageButton3.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton3.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton3.Size = New System.Drawing.Size(110, 48)
        Me.ImageButton3.TabIndex = 242
        Me.ImageButton3.Tag = "Zero Ohms"
        Me.ImageButton3.TextDefault = "Spare"
        Me.ImageButton3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton3.Visible = False
        Me.ImageButton3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadConfig
        '
        Me.imgLoadConfig.AutoTransparent = False
        Me.imgLoadConfig.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfig.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoadConfig.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.imgLoadConfig.Checked = False
        Me.imgLoadConfig.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfig.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadConfig.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadConfig.ImageDefault = CType(resources.GetObject("imgLoadConfig.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfig.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfig.ImagePressed = CType(resources.GetObject("imgLoadConfig.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfig.Location = New System.Drawing.Point(4, 6)
        Me.imgLoadConfig.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfig.Name = "imgLoadConfig"
        Me.imgLoadConfig.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfig.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfig.Size = New System.Drawing.Size(110, 48)
        Me.imgLoadConfig.TabIndex = 241
        Me.imgLoadConfig.Tag = ""
        Me.imgLoadConfig.TextDefault = "Load Configuration"
        Me.imgLoadConfig.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfig.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton5
        '
        Me.ImageButton5.AutoTransparent = False
        Me.ImageButton5.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton5.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.ImageButton5.Checked = False
        Me.ImageButton5.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton5.ImageDefault = CType(resources.GetObject("ImageButton5.ImageDefault"), System.Drawing.Image)
        Me.ImageButton5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton5.ImagePressed = CType(resources.GetObject("ImageButton5.ImagePressed"), System.Drawing.Image)
        Me.ImageButton5.Location = New System.Drawing.Point(4, 126)
        Me.ImageButton5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton5.Name = "ImageButton5"
        Me.ImageButton5.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton5.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton5.Size = New System.Drawing.Size(110, 48)
        Me.ImageButton5.TabIndex = 77
        Me.ImageButton5.Tag = "Zero Ohms"
        Me.ImageButton5.TextDefault = "Spare"
        Me.ImageButton5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton5.Visible = False
        Me.ImageButton5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton6
        '
        Me.ImageButton6.AutoTransparent = False
        Me.ImageButton6.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton6.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Square
        Me.ImageButton6.Checked = False
        Me.ImageButton6.FocusedColor = System.Drawing.Color.Empty
        Me.ImageButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton6.ImageDefault = CType(resources.GetObject("ImageButton6.ImageDefault"), System.Drawing.Image)
        Me.ImageButton6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton6.ImagePressed = CType(resources.GetObject("ImageButton6.ImagePressed"), System.Drawing.Image)
        Me.ImageButton6.Location = New System.Drawing.Point(140, 6)
        Me.ImageButton6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton6.Name = "ImageButton6"
        Me.ImageButton6.PressedBackColor = System.Drawing.Color.Empty
        Me.ImageButton6.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImageButton6.Size = New System.Drawing.Size(110, 48)
        Me.ImageButton6.TabIndex = 75
        Me.ImageButton6.Tag = "Zero Ohms"
        Me.ImageButton6.TextDefault = "Spare"
        Me.ImageButton6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton6.Visible = False
        Me.ImageButton6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerialNumber.Location = New System.Drawing.Point(11, 150)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(105, 18)
        Me.lblSerialNumber.Text = "1000"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(11, 133)
    End Sub

End Class
