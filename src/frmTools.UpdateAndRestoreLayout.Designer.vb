Partial Class frmTools
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        Dim RowTemplate13 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell37 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate14 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell38 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate15 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell39 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate16 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell40 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate17 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell41 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate18 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell42 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate19 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell43 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate20 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell44 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        Dim RowTemplate21 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate
        Dim TextCell45 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 20)
        Me.Label17.Text = "Serial Number"
        '
        'nudVolume
        '
        Me.nudVolume.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.nudVolume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudVolume.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.nudVolume.ForeColor = System.Drawing.Color.Black
        Me.nudVolume.Location = New System.Drawing.Point(11, 33)
        Me.nudVolume.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudVolume.MinusButton.AdornmentSize = 5
        Me.nudVolume.MinusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Triangle
        Me.nudVolume.MinusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudVolume.MinusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Flat
        Me.nudVolume.MinusButton.GradientColors = New Resco.Controls.DetailView.GradientColor(System.Drawing.Color.SkyBlue, System.Drawing.Color.Blue, Resco.Controls.DetailView.FillDirection.LeftRight)
        Me.nudVolume.MinusButton.ImageDefault = CType(resources.GetObject("nudVolume.MinusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudVolume.MinusButton.ImagePressed = CType(resources.GetObject("nudVolume.MinusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudVolume.MinusButton.RepeatIncreaseRate = 1
        Me.nudVolume.MinusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.Office2003Blue
        Me.nudVolume.Name = "nudVolume"
        Me.nudVolume.PlusButton.AdornmentSize = 5
        Me.nudVolume.PlusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Plus
        Me.nudVolume.PlusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudVolume.PlusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Square
        Me.nudVolume.PlusButton.ImageDefault = CType(resources.GetObject("nudVolume.PlusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudVolume.PlusButton.ImagePressed = CType(resources.GetObject("nudVolume.PlusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudVolume.PlusButton.RepeatIncreaseRate = 1
        Me.nudVolume.PlusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.Office2003Blue
        Me.nudVolume.Size = New System.Drawing.Size(100, 27)
        Me.nudVolume.TabIndex = 234
        Me.nudVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudVolume.UpDownAlign = Resco.Controls.NumericUpDown.UpDownAlignment.Far
        Me.nudVolume.UpDownStyle = Resco.Controls.NumericUpDown.UpDownStyle.[Default]
        Me.nudVolume.UpDownWidth = 27
        Me.nudVolume.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(11, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 20)
        Me.Label11.Text = "Volume"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(27, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 20)
        Me.Label9.Text = "Filter Span"
        '
        'imgAvgWindow
        '
        Me.imgAvgWindow.AutoTransparent = False
        Me.imgAvgWindow.BackColor = System.Drawing.Color.Transparent
        Me.imgAvgWindow.BorderColor = System.Drawing.Color.Empty
        Me.imgAvgWindow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgAvgWindow.Checked = False
        Me.imgAvgWindow.FocusedColor = System.Drawing.Color.Empty
        Me.imgAvgWindow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAvgWindow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgWindow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgWindow.ImageDefault = CType(resources.GetObject("imgAvgWindow.ImageDefault"), System.Drawing.Image)
        Me.imgAvgWindow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAvgWindow.ImagePressed = CType(resources.GetObject("imgAvgWindow.ImagePressed"), System.Drawing.Image)
        Me.imgAvgWindow.Location = New System.Drawing.Point(99, 130)
        Me.imgAvgWindow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAvgWindow.Name = "imgAvgWindow"
        Me.imgAvgWindow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAvgWindow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAvgWindow.Size = New System.Drawing.Size(61, 27)
        Me.imgAvgWindow.TabIndex = 102
        Me.imgAvgWindow.Tag = "Enter Averaging Window Limit"
        Me.imgAvgWindow.TextDefault = "10.0"
        Me.imgAvgWindow.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAvgWindow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(27, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 20)
        Me.Label8.Text = "Fast"
        '
        'imgAvgFast
        '
        Me.imgAvgFast.AutoTransparent = False
        Me.imgAvgFast.BackColor = System.Drawing.Color.Transparent
        Me.imgAvgFast.BorderColor = System.Drawing.Color.Empty
        Me.imgAvgFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgAvgFast.Checked = False
        Me.imgAvgFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgAvgFast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAvgFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgFast.ImageDefault = CType(resources.GetObject("imgAvgFast.ImageDefault"), System.Drawing.Image)
        Me.imgAvgFast.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAvgFast.ImagePressed = CType(resources.GetObject("imgAvgFast.ImagePressed"), System.Drawing.Image)
        Me.imgAvgFast.Location = New System.Drawing.Point(99, 94)
        Me.imgAvgFast.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAvgFast.Name = "imgAvgFast"
        Me.imgAvgFast.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAvgFast.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAvgFast.Size = New System.Drawing.Size(61, 27)
        Me.imgAvgFast.TabIndex = 99
        Me.imgAvgFast.Tag = "Enter Fast Averaging Setting"
        Me.imgAvgFast.TextDefault = "4"
        Me.imgAvgFast.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAvgFast.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(27, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 20)
        Me.Label7.Text = "Medium"
        '
        'imgAvgMedium
        '
        Me.imgAvgMedium.AutoTransparent = False
        Me.imgAvgMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgAvgMedium.BorderColor = System.Drawing.Color.Empty
        Me.imgAvgMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgAvgMedium.Checked = False
        Me.imgAvgMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgAvgMedium.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAvgMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgMedium.ImageDefault = CType(resources.GetObject("imgAvgMedium.ImageDefault"), System.Drawing.Image)
        Me.imgAvgMedium.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAvgMedium.ImagePressed = CType(resources.GetObject("imgAvgMedium.ImagePressed"), System.Drawing.Image)
        Me.imgAvgMedium.Location = New System.Drawing.Point(99, 57)
        Me.imgAvgMedium.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAvgMedium.Name = "imgAvgMedium"
        Me.imgAvgMedium.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAvgMedium.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAvgMedium.Size = New System.Drawing.Size(61, 27)
        Me.imgAvgMedium.TabIndex = 96
        Me.imgAvgMedium.Tag = "Enter Medium Averaging Setting"
        Me.imgAvgMedium.TextDefault = "15"
        Me.imgAvgMedium.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAvgMedium.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(27, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 20)
        Me.Label6.Text = "Slow"
        '
        'imgAvgSlow
        '
        Me.imgAvgSlow.AutoTransparent = False
        Me.imgAvgSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgAvgSlow.BorderColor = System.Drawing.Color.Empty
        Me.imgAvgSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgAvgSlow.Checked = False
        Me.imgAvgSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgAvgSlow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAvgSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgAvgSlow.ImageDefault = CType(resources.GetObject("imgAvgSlow.ImageDefault"), System.Drawing.Image)
        Me.imgAvgSlow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAvgSlow.ImagePressed = CType(resources.GetObject("imgAvgSlow.ImagePressed"), System.Drawing.Image)
        Me.imgAvgSlow.Location = New System.Drawing.Point(99, 20)
        Me.imgAvgSlow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAvgSlow.Name = "imgAvgSlow"
        Me.imgAvgSlow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAvgSlow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAvgSlow.Size = New System.Drawing.Size(61, 27)
        Me.imgAvgSlow.TabIndex = 90
        Me.imgAvgSlow.Tag = "Enter New Slow Averaging Setting"
        Me.imgAvgSlow.TextDefault = "150"
        Me.imgAvgSlow.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAvgSlow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlFirmwareVersion
        '
        Me.pnlFirmwareVersion.Controls.Add(Me.imgShowRestore)
        Me.pnlFirmwareVersion.Controls.Add(Me.lblOsVersion)
        Me.pnlFirmwareVersion.Controls.Add(Me.Label15)
        Me.pnlFirmwareVersion.Controls.Add(Me.lblSoftware)
        Me.pnlFirmwareVersion.Controls.Add(Me.lblFirmware)
        Me.pnlFirmwareVersion.Controls.Add(Me.Label14)
        Me.pnlFirmwareVersion.Controls.Add(Me.Label13)
        Me.pnlFirmwareVersion.Controls.Add(Me.Label12)
        Me.pnlFirmwareVersion.Controls.Add(Me.imgFirmwareUpdate)
        Me.pnlFirmwareVersion.Location = New System.Drawing.Point(354, 771)
        Me.pnlFirmwareVersion.Name = "pnlFirmwareVersion"
        Me.pnlFirmwareVersion.Size = New System.Drawing.Size(320, 240)
        '
        'imgShowRestore
        '
        Me.imgShowRestore.AutoTransparent = False
        Me.imgShowRestore.BackColor = System.Drawing.Color.Transparent
        Me.imgShowRestore.BorderColor = System.Drawing.Color.Empty
        Me.imgShowRestore.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgShowRestore.Checked = False
        Me.imgShowRestore.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowRestore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowRestore.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgShowRestore.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgShowRestore.ImageDefault = CType(resources.GetObject("imgShowRestore.ImageDefault"), System.Drawing.Image)
        Me.imgShowRestore.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowRestore.ImagePressed = CType(resources.GetObject("imgShowRestore.ImagePressed"), System.Drawing.Image)
        Me.imgShowRestore.Location = New System.Drawing.Point(161, 186)
        Me.imgShowRestore.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowRestore.Name = "imgShowRestore"
        Me.imgShowRestore.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowRestore.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowRestore.Size = New System.Drawing.Size(158, 34)
        Me.imgShowRestore.TabIndex = 84
        Me.imgShowRestore.Tag = "Zero Ohms"
        Me.imgShowRestore.TextDefault = "Restore Previous Version"
        Me.imgShowRestore.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgShowRestore.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblOsVersion
        '
        Me.lblOsVersion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOsVersion.Location = New System.Drawing.Point(204, 143)
        Me.lblOsVersion.Name = "lblOsVersion"
        Me.lblOsVersion.Size = New System.Drawing.Size(115, 22)
        Me.lblOsVersion.Text = "lblOsVersion"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(32, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(175, 20)
        Me.Label15.Text = "Operating System Version:"
        '
        'lblSoftware
        '
        Me.lblSoftware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoftware.Location = New System.Drawing.Point(204, 105)
        Me.lblSoftware.Name = "lblSoftware"
        Me.lblSoftware.Size = New System.Drawing.Size(115, 22)
        Me.lblSoftware.Text = "lblSoftware"
        '
        'lblFirmware
        '
        Me.lblFirmware.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFirmware.Location = New System.Drawing.Point(204, 69)
        Me.lblFirmware.Name = "lblFirmware"
        Me.lblFirmware.Size = New System.Drawing.Size(115, 22)
        Me.lblFirmware.Text = "lblFirmware"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(32, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 20)
        Me.Label14.Text = "Software Version:"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(28, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 20)
        Me.Label13.Text = " Firmware Version:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline)
        Me.Label12.Location = New System.Drawing.Point(32, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(257, 25)
        Me.Label12.Text = "Current System Version"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlUpdateProgress
        '
        Me.pnlUpdateProgress.Controls.Add(Me.txtUpdateInfo)
        Me.pnlUpdateProgress.Controls.Add(Me.lblUpdateStatus)
        Me.pnlUpdateProgress.Controls.Add(Me.pgbUpdateStatus)
        Me.pnlUpdateProgress.Controls.Add(Me.Label16)
        Me.pnlUpdateProgress.Location = New System.Drawing.Point(941, 539)
        Me.pnlUpdateProgress.Name = "pnlUpdateProgress"
        Me.pnlUpdateProgress.Size = New System.Drawing.Size(291, 129)
        Me.pnlUpdateProgress.Visible = False
        '
        'txtUpdateInfo
        '
        Me.txtUpdateInfo.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtUpdateInfo.Location = New System.Drawing.Point(11, 74)
        Me.txtUpdateInfo.Multiline = True
        Me.txtUpdateInfo.Name = "txtUpdateInfo"
        Me.txtUpdateInfo.Size = New System.Drawing.Size(266, 40)
        Me.txtUpdateInfo.TabIndex = 3
        Me.txtUpdateInfo.Text = "When updating is complete, the screen will go blank briefly while the firmware re" & _
            "boots."
        '
        'lblUpdateStatus
        '
        Me.lblUpdateStatus.Location = New System.Drawing.Point(54, 68)
        Me.lblUpdateStatus.Name = "lblUpdateStatus"
        Me.lblUpdateStatus.Size = New System.Drawing.Size(223, 26)
        Me.lblUpdateStatus.Text = "lblUpdateStatus"
        Me.lblUpdateStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblUpdateStatus.Visible = False
        '
        'pgbUpdateStatus
        '
        Me.pgbUpdateStatus.Location = New System.Drawing.Point(13, 36)
        Me.pgbUpdateStatus.Name = "pgbUpdateStatus"
        Me.pgbUpdateStatus.Size = New System.Drawing.Size(264, 26)
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label16.Location = New System.Drawing.Point(38, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(214, 25)
        Me.Label16.Text = "Update Progress"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pgbNewUpdate
        '
        Me.pgbNewUpdate.AutoScroll = True
        Me.pgbNewUpdate.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pgbNewUpdate.BackColor = System.Drawing.Color.White
        Me.pgbNewUpdate.BarColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.pgbNewUpdate.BarGradientColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.pgbNewUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pgbNewUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pgbNewUpdate.Location = New System.Drawing.Point(13, 117)
        Me.pgbNewUpdate.Maximum = 100
        Me.pgbNewUpdate.Name = "pgbNewUpdate"
        Me.pgbNewUpdate.Size = New System.Drawing.Size(264, 26)
        Me.pgbNewUpdate.TabIndex = 88
        Me.pgbNewUpdate.Visible = False
        '
        'pnlRestore
        '
        Me.pnlRestore.Controls.Add(Me.tabRestore)
        Me.pnlRestore.Controls.Add(Me.imgRestore)
        Me.pnlRestore.Controls.Add(Me.imgCancelRestore)
        Me.pnlRestore.Controls.Add(Me.Label19)
        Me.pnlRestore.Location = New System.Drawing.Point(707, 556)
        Me.pnlRestore.Name = "pnlRestore"
        Me.pnlRestore.Size = New System.Drawing.Size(320, 240)
        Me.pnlRestore.Visible = False
        '
        'tabRestore
        '
        Me.tabRestore.Controls.Add(Me.tbpRestoreFirmware)
        Me.tabRestore.Controls.Add(Me.tbpRestoreSoftware)
        Me.tabRestore.Controls.Add(Me.tbpOs)
        Me.tabRestore.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tabRestore.Location = New System.Drawing.Point(13, 44)
        Me.tabRestore.Name = "tabRestore"
        Me.tabRestore.SelectedIndex = 0
        Me.tabRestore.Size = New System.Drawing.Size(295, 163)
        Me.tabRestore.TabIndex = 85
        '
        'tbpRestoreFirmware
        '
        Me.tbpRestoreFirmware.Controls.Add(Me.alFirmware)
        Me.tbpRestoreFirmware.Location = New System.Drawing.Point(4, 25)
        Me.tbpRestoreFirmware.Name = "tbpRestoreFirmware"
        Me.tbpRestoreFirmware.Size = New System.Drawing.Size(287, 134)
        Me.tbpRestoreFirmware.Text = "Firmware"
        '
        'alFirmware
        '
        Me.alFirmware.AutoScroll = True
        Me.alFirmware.BackColor = System.Drawing.Color.White
        Me.alFirmware.HeaderRow = New Resco.Controls.AdvancedList.HeaderRow(0, New String() {resources.GetString("alFirmware.HeaderRow")})
        Me.alFirmware.Location = New System.Drawing.Point(0, 4)
        Me.alFirmware.Name = "alFirmware"
        Me.alFirmware.ScrollbarOverlap = False
        Me.alFirmware.ScrollbarWidth = 25
        Me.alFirmware.SelectedTemplateIndex = 2
        Me.alFirmware.ShowHeader = True
        Me.alFirmware.Size = New System.Drawing.Size(284, 128)
        Me.alFirmware.TabIndex = 89
        Me.alFirmware.TemplateIndex = 1
        TextCell37.BackColor = System.Drawing.SystemColors.Control
        TextCell37.Border = Resco.Controls.AdvancedList.BorderType.Flat
        TextCell37.ForeColor = System.Drawing.Color.Black
        TextCell37.Location = New System.Drawing.Point(0, 0)
        TextCell37.Size = New System.Drawing.Size(-1, 16)
        TextCell37.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate13.CellTemplates.Add(TextCell37)
        RowTemplate13.Name = "HeaderTemplate"
        RowTemplate14.BackColor = System.Drawing.Color.White
        TextCell38.Location = New System.Drawing.Point(0, 0)
        TextCell38.Size = New System.Drawing.Size(-1, 16)
        TextCell38.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate14.CellTemplates.Add(TextCell38)
        RowTemplate14.ForeColor = System.Drawing.Color.Black
        RowTemplate14.Name = "FileTemplate"
        RowTemplate15.BackColor = System.Drawing.SystemColors.Highlight
        TextCell39.Location = New System.Drawing.Point(0, 0)
        TextCell39.Size = New System.Drawing.Size(-1, 16)
        TextCell39.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate15.CellTemplates.Add(TextCell39)
        RowTemplate15.ForeColor = System.Drawing.SystemColors.HighlightText
        RowTemplate15.Name = "SelectedFileTemplate"
        Me.alFirmware.Templates.Add(RowTemplate13)
        Me.alFirmware.Templates.Add(RowTemplate14)
        Me.alFirmware.Templates.Add(RowTemplate15)
        '
        'tbpRestoreSoftware
        '
        Me.tbpRestoreSoftware.Controls.Add(Me.alSoftware)
        Me.tbpRestoreSoftware.Location = New System.Drawing.Point(4, 25)
        Me.tbpRestoreSoftware.Name = "tbpRestoreSoftware"
        Me.tbpRestoreSoftware.Size = New System.Drawing.Size(287, 134)
        Me.tbpRestoreSoftware.Text = "Software"
        '
        'alSoftware
        '
        Me.alSoftware.AutoScroll = True
        Me.alSoftware.BackColor = System.Drawing.Color.White
        Me.alSoftware.HeaderRow = New Resco.Controls.AdvancedList.HeaderRow(0, New String() {resources.GetString("alSoftware.HeaderRow")})
        Me.alSoftware.Location = New System.Drawing.Point(0, 4)
        Me.alSoftware.Name = "alSoftware"
        Me.alSoftware.ScrollbarOverlap = False
        Me.alSoftware.ScrollbarWidth = 25
        Me.alSoftware.SelectedTemplateIndex = 2
        Me.alSoftware.ShowHeader = True
        Me.alSoftware.Size = New System.Drawing.Size(284, 128)
        Me.alSoftware.TabIndex = 90
        Me.alSoftware.TemplateIndex = 1
        TextCell40.BackColor = System.Drawing.SystemColors.Control
        TextCell40.Border = Resco.Controls.AdvancedList.BorderType.Flat
        TextCell40.ForeColor = System.Drawing.Color.Black
        TextCell40.Location = New System.Drawing.Point(0, 0)
        TextCell40.Size = New System.Drawing.Size(-1, 16)
        TextCell40.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate16.CellTemplates.Add(TextCell40)
        RowTemplate16.Name = "HeaderTemplate"
        RowTemplate17.BackColor = System.Drawing.Color.White
        TextCell41.Location = New System.Drawing.Point(0, 0)
        TextCell41.Size = New System.Drawing.Size(-1, 16)
        TextCell41.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate17.CellTemplates.Add(TextCell41)
        RowTemplate17.ForeColor = System.Drawing.Color.Black
        RowTemplate17.Name = "FileTemplate"
        RowTemplate18.BackColor = System.Drawing.SystemColors.Highlight
        TextCell42.Location = New System.Drawing.Point(0, 0)
        TextCell42.Size = New System.Drawing.Size(-1, 16)
        TextCell42.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate18.CellTemplates.Add(TextCell42)
        RowTemplate18.ForeColor = System.Drawing.SystemColors.HighlightText
        RowTemplate18.Name = "SelectedFileTemplate"
        Me.alSoftware.Templates.Add(RowTemplate16)
        Me.alSoftware.Templates.Add(RowTemplate17)
        Me.alSoftware.Templates.Add(RowTemplate18)
        '
        'tbpOs
        '
        Me.tbpOs.Controls.Add(Me.alOperatingSystem)
        Me.tbpOs.Location = New System.Drawing.Point(4, 25)
        Me.tbpOs.Name = "tbpOs"
        Me.tbpOs.Size = New System.Drawing.Size(287, 134)
        Me.tbpOs.Text = "Operating System"
        '
        'alOperatingSystem
        '
        Me.alOperatingSystem.AutoScroll = True
        Me.alOperatingSystem.BackColor = System.Drawing.Color.White
        Me.alOperatingSystem.HeaderRow = New Resco.Controls.AdvancedList.HeaderRow(0, New String() {resources.GetString("alOperatingSystem.HeaderRow")})
        Me.alOperatingSystem.Location = New System.Drawing.Point(0, 4)
        Me.alOperatingSystem.Name = "alOperatingSystem"
        Me.alOperatingSystem.ScrollbarOverlap = False
        Me.alOperatingSystem.ScrollbarWidth = 25
        Me.alOperatingSystem.SelectedTemplateIndex = 2
        Me.alOperatingSystem.ShowHeader = True
        Me.alOperatingSystem.Size = New System.Drawing.Size(284, 128)
        Me.alOperatingSystem.TabIndex = 90
        Me.alOperatingSystem.TemplateIndex = 1
        TextCell43.BackColor = System.Drawing.SystemColors.Control
        TextCell43.Border = Resco.Controls.AdvancedList.BorderType.Flat
        TextCell43.ForeColor = System.Drawing.Color.Black
        TextCell43.Location = New System.Drawing.Point(0, 0)
        TextCell43.Size = New System.Drawing.Size(-1, 16)
        TextCell43.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate19.CellTemplates.Add(TextCell43)
        RowTemplate19.Name = "HeaderTemplate"
        RowTemplate20.BackColor = System.Drawing.Color.White
        TextCell44.Location = New System.Drawing.Point(0, 0)
        TextCell44.Size = New System.Drawing.Size(-1, 16)
        TextCell44.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate20.CellTemplates.Add(TextCell44)
        RowTemplate20.ForeColor = System.Drawing.Color.Black
        RowTemplate20.Name = "FileTemplate"
        RowTemplate21.BackColor = System.Drawing.SystemColors.Highlight
        TextCell45.Location = New System.Drawing.Point(0, 0)
        TextCell45.Size = New System.Drawing.Size(-1, 16)
        TextCell45.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate21.CellTemplates.Add(TextCell45)
        RowTemplate21.ForeColor = System.Drawing.SystemColors.HighlightText
        RowTemplate21.Name = "SelectedFileTemplate"
        Me.alOperatingSystem.Templates.Add(RowTemplate19)
        Me.alOperatingSystem.Templates.Add(RowTemplate20)
        Me.alOperatingSystem.Templates.Add(RowTemplate21)
        '
        'imgRestore
        '
        Me.imgRestore.AutoTransparent = False
        Me.imgRestore.BackColor = System.Drawing.Color.Transparent
        Me.imgRestore.BorderColor = System.Drawing.Color.Empty
        Me.imgRestore.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgRestore.Checked = False
        Me.imgRestore.FocusedColor = System.Drawing.Color.Empty
        Me.imgRestore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRestore.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRestore.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRestore.ImageDefault = CType(resources.GetObject("imgRestore.ImageDefault"), System.Drawing.Image)
        Me.imgRestore.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRestore.ImagePressed = CType(resources.GetObject("imgRestore.ImagePressed"), System.Drawing.Image)
        Me.imgRestore.Location = New System.Drawing.Point(77, 209)
        Me.imgRestore.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRestore.Name = "imgRestore"
        Me.imgRestore.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRestore.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRestore.Size = New System.Drawing.Size(61, 27)
        Me.imgRestore.TabIndex = 89
        Me.imgRestore.Tag = "Enter CQM Ohms Step Change"
        Me.imgRestore.TextDefault = "Restore"
        Me.imgRestore.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRestore.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCancelRestore
        '
        Me.imgCancelRestore.AutoTransparent = False
        Me.imgCancelRestore.BackColor = System.Drawing.Color.Transparent
        Me.imgCancelRestore.BorderColor = System.Drawing.Color.Empty
        Me.imgCancelRestore.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgCancelRestore.Checked = False
        Me.imgCancelRestore.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancelRestore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancelRestore.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancelRestore.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgCancelRestore.ImageDefault = CType(resources.GetObject("imgCancelRestore.ImageDefault"), System.Drawing.Image)
        Me.imgCancelRestore.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCancelRestore.ImagePressed = CType(resources.GetObject("imgCancelRestore.ImagePressed"), System.Drawing.Image)
        Me.imgCancelRestore.Location = New System.Drawing.Point(198, 209)
        Me.imgCancelRestore.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCancelRestore.Name = "imgCancelRestore"
        Me.imgCancelRestore.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCancelRestore.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCancelRestore.Size = New System.Drawing.Size(61, 27)
        Me.imgCancelRestore.TabIndex = 84
        Me.imgCancelRestore.Tag = "Enter CQM Ohms Step Change"
        Me.imgCancelRestore.TextDefault = "Cancel"
        Me.imgCancelRestore.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCancelRestore.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline)
        Me.Label19.Location = New System.Drawing.Point(32, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(257, 25)
        Me.Label19.Text = "Restore System"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlRemoteSetup
        '
        Me.pnlRemoteSetup.Controls.Add(Me.pctRemoteSetup2)
        Me.pnlRemoteSetup.Controls.Add(Me.txtRemoteScreenshot)
        Me.pnlRemoteSetup.Controls.Add(Me.txtRemoteSetup)
        Me.pnlRemoteSetup.Controls.Add(Me.imgRemoteNext)
        Me.pnlRemoteSetup.Controls.Add(Me.imgRemoteCancel)
        Me.pnlRemoteSetup.Controls.Add(Me.Label10)
        Me.pnlRemoteSetup.Controls.Add(Me.pctRemoteSetup)
        Me.pnlRemoteSetup.Location = New System.Drawing.Point(647, 19)
        Me.pnlRemoteSetup.Name = "pnlRemoteSetup"
        Me.pnlRemoteSetup.Size = New System.Drawing.Size(320, 240)
        '
        'pctRemoteSetup2
        '
        Me.pctRemoteSetup2.Image = CType(resources.GetObject("pctRemoteSetup2.Image"), System.Drawing.Image)
        Me.pctRemoteSetup2.Location = New System.Drawing.Point(3, 19)
        Me.pctRemoteSetup2.Name = "pctRemoteSetup2"
        Me.pctRemoteSetup2.Size = New System.Drawing.Size(161, 218)
        Me.pctRemoteSetup2.Visible = False
        '
        'txtRemoteScreenshot
        '
        Me.txtRemoteScreenshot.Enabled = False
        Me.txtRemoteScreenshot.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRemoteScreenshot.Location = New System.Drawing.Point(171, 19)
        Me.txtRemoteScreenshot.Multiline = True
        Me.txtRemoteScreenshot.Name = "txtRemoteScreenshot"
        Me.txtRemoteScreenshot.ReadOnly = True
        Me.txtRemoteScreenshot.Size = New System.Drawing.Size(145, 57)
        Me.txtRemoteScreenshot.TabIndex = 99
        Me.txtRemoteScreenshot.Text = "The PC program should look like the image shown to the left."
        '
        'txtRemoteSetup
        '
        Me.txtRemoteSetup.Enabled = False
        Me.txtRemoteSetup.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRemoteSetup.Location = New System.Drawing.Point(171, 78)
        Me.txtRemoteSetup.Multiline = True
        Me.txtRemoteSetup.Name = "txtRemoteSetup"
        Me.txtRemoteSetup.ReadOnly = True
        Me.txtRemoteSetup.Size = New System.Drawing.Size(145, 124)
        Me.txtRemoteSetup.TabIndex = 97
        Me.txtRemoteSetup.Text = "txtRemoteSetup"
        '
        'imgRemoteNext
        '
        Me.imgRemoteNext.AutoTransparent = False
        Me.imgRemoteNext.BackColor = System.Drawing.Color.Transparent
        Me.imgRemoteNext.BorderColor = System.Drawing.Color.Empty
        Me.imgRemoteNext.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgRemoteNext.Checked = False
        Me.imgRemoteNext.FocusedColor = System.Drawing.Color.Empty
        Me.imgRemoteNext.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRemoteNext.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRemoteNext.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRemoteNext.ImageDefault = CType(resources.GetObject("imgRemoteNext.ImageDefault"), System.Drawing.Image)
        Me.imgRemoteNext.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRemoteNext.ImagePressed = CType(resources.GetObject("imgRemoteNext.ImagePressed"), System.Drawing.Image)
        Me.imgRemoteNext.Location = New System.Drawing.Point(255, 207)
        Me.imgRemoteNext.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRemoteNext.Name = "imgRemoteNext"
        Me.imgRemoteNext.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRemoteNext.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRemoteNext.Size = New System.Drawing.Size(61, 27)
        Me.imgRemoteNext.TabIndex = 96
        Me.imgRemoteNext.Tag = "Enter CQM Ohms Step Change"
        Me.imgRemoteNext.TextDefault = "Next"
        Me.imgRemoteNext.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRemoteNext.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRemoteCancel
        '
        Me.imgRemoteCancel.AutoTransparent = False
        Me.imgRemoteCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgRemoteCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgRemoteCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgRemoteCancel.Checked = False
        Me.imgRemoteCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgRemoteCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRemoteCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRemoteCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftRight)
        Me.imgRemoteCancel.ImageDefault = CType(resources.GetObject("imgRemoteCancel.ImageDefault"), System.Drawing.Image)
        Me.imgRemoteCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRemoteCancel.ImagePressed = CType(resources.GetObject("imgRemoteCancel.ImagePressed"), System.Drawing.Image)
        Me.imgRemoteCancel.Location = New System.Drawing.Point(171, 207)
        Me.imgRemoteCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRemoteCancel.Name = "imgRemoteCancel"
        Me.imgRemoteCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRemoteCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRemoteCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgRemoteCancel.TabIndex = 95
        Me.imgRemoteCancel.Tag = "Enter CQM Ohms Step Change"
        Me.imgRemoteCancel.TextDefault = "Cancel"
        Me.imgRemoteCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRemoteCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(44, 0)
        Me.Label10.Name = "Label10"

    End Sub

End Class
