Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'lblS2Z2
        '
        Me.lblS2Z2.Size = New System.Drawing.Size(190, 55)
        Me.lblS2Z2.Text = "000.0"
        Me.lblS2Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS2Z1
        '
        Me.lblS2Z1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblS2Z1.Location = New System.Drawing.Point(-3, -7)
        Me.lblS2Z1.Name = "lblS2Z1"
        Me.lblS2Z1.Size = New System.Drawing.Size(190, 55)
        Me.lblS2Z1.Text = "000.0"
        Me.lblS2Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlThreeMeas
        '
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z3)
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z2)
        Me.pnlThreeMeas.Controls.Add(Me.imgS3Z1)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z1)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z2)
        Me.pnlThreeMeas.Controls.Add(Me.lblS3Z3)
        Me.pnlThreeMeas.Location = New System.Drawing.Point(274, 77)
        Me.pnlThreeMeas.Name = "pnlThreeMeas"
        Me.pnlThreeMeas.Size = New System.Drawing.Size(239, 142)
        '
        'imgS3Z3
        '
        Me.imgS3Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS3Z3.Checked = False
        Me.imgS3Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z3.ImageDefault = CType(resources.GetObject("imgS3Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z3.ImagePressed = CType(resources.GetObject("imgS3Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z3.Location = New System.Drawing.Point(137, 106)
        Me.imgS3Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z3.Name = "imgS3Z3"
        Me.imgS3Z3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS3Z3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS3Z3.Size = New System.Drawing.Size(104, 23)
        Me.imgS3Z3.TabIndex = 14
        Me.imgS3Z3.Tag = "2,2"
        Me.imgS3Z3.TextDefault = "mvRMS"
        Me.imgS3Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS3Z2
        '
        Me.imgS3Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS3Z2.Checked = False
        Me.imgS3Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z2.ImageDefault = CType(resources.GetObject("imgS3Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z2.ImagePressed = CType(resources.GetObject("imgS3Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z2.Location = New System.Drawing.Point(137, 53)
        Me.imgS3Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z2.Name = "imgS3Z2"
        Me.imgS3Z2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS3Z2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS3Z2.Size = New System.Drawing.Size(104, 23)
        Me.imgS3Z2.TabIndex = 13
        Me.imgS3Z2.Tag = "2,1"
        Me.imgS3Z2.TextDefault = "mvRMS"
        Me.imgS3Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS3Z1
        '
        Me.imgS3Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS3Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS3Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS3Z1.Checked = False
        Me.imgS3Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS3Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS3Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS3Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS3Z1.ImageDefault = CType(resources.GetObject("imgS3Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS3Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.ImagePressed = CType(resources.GetObject("imgS3Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS3Z1.Location = New System.Drawing.Point(135, 2)
        Me.imgS3Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS3Z1.Name = "imgS3Z1"
        Me.imgS3Z1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS3Z1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS3Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS3Z1.TabIndex = 12
        Me.imgS3Z1.Tag = "2,0"
        Me.imgS3Z1.TextDefault = "mvRMS"
        Me.imgS3Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS3Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS3Z1
        '
        Me.lblS3Z1.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z1.Location = New System.Drawing.Point(-51, -8)
        Me.lblS3Z1.Name = "lblS3Z1"
        Me.lblS3Z1.Size = New System.Drawing.Size(190, 59)
        Me.lblS3Z1.Text = "000.0"
        Me.lblS3Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z2
        '
        Me.lblS3Z2.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z2.Location = New System.Drawing.Point(-51, 43)
        Me.lblS3Z2.Name = "lblS3Z2"
        Me.lblS3Z2.Size = New System.Drawing.Size(190, 60)
        Me.lblS3Z2.Text = "000.0"
        Me.lblS3Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS3Z3
        '
        Me.lblS3Z3.Font = New System.Drawing.Font("Arial", 34.0!, System.Drawing.FontStyle.Regular)
        Me.lblS3Z3.Location = New System.Drawing.Point(-51, 97)
        Me.lblS3Z3.Name = "lblS3Z3"
        Me.lblS3Z3.Size = New System.Drawing.Size(190, 61)
        Me.lblS3Z3.Text = "000.0"
        Me.lblS3Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlFourMeas
        '
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z4)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z3)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z2)
        Me.pnlFourMeas.Controls.Add(Me.imgS4Z1)
        Me.pnlFourMeas.Controls.Add(Me.lbS4Z1)
        Me.pnlFourMeas.Controls.Add(Me.lbS4Z2)
        Me.pnlFourMeas.Controls.Add(Me.lbS4Z3)
        Me.pnlFourMeas.Controls.Add(Me.lbS4Z4)
        Me.pnlFourMeas.Location = New System.Drawing.Point(260, 89)
        Me.pnlFourMeas.Name = "pnlFourMeas"
        Me.pnlFourMeas.Size = New System.Drawing.Size(239, 142)
        '
        'imgS4Z4
        '
        Me.imgS4Z4.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS4Z4.Checked = False
        Me.imgS4Z4.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z4.ImageDefault = CType(resources.GetObject("imgS4Z4.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z4.ImagePressed = CType(resources.GetObject("imgS4Z4.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z4.Location = New System.Drawing.Point(137, 119)
        Me.imgS4Z4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z4.Name = "imgS4Z4"
        Me.imgS4Z4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS4Z4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS4Z4.Size = New System.Drawing.Size(104, 23)
        Me.imgS4Z4.TabIndex = 27
        Me.imgS4Z4.Tag = "3,3"
        Me.imgS4Z4.TextDefault = "mvRMS"
        Me.imgS4Z4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z3
        '
        Me.imgS4Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS4Z3.Checked = False
        Me.imgS4Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z3.ImageDefault = CType(resources.GetObject("imgS4Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z3.ImagePressed = CType(resources.GetObject("imgS4Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z3.Location = New System.Drawing.Point(3, 119)
        Me.imgS4Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z3.Name = "imgS4Z3"
        Me.imgS4Z3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS4Z3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS4Z3.Size = New System.Drawing.Size(104, 23)
        Me.imgS4Z3.TabIndex = 26
        Me.imgS4Z3.Tag = "3,2"
        Me.imgS4Z3.TextDefault = "mvRMS"
        Me.imgS4Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z2
        '
        Me.imgS4Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS4Z2.Checked = False
        Me.imgS4Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z2.ImageDefault = CType(resources.GetObject("imgS4Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z2.ImagePressed = CType(resources.GetObject("imgS4Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z2.Location = New System.Drawing.Point(137, 43)
        Me.imgS4Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z2.Name = "imgS4Z2"
        Me.imgS4Z2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS4Z2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS4Z2.Size = New System.Drawing.Size(104, 23)
        Me.imgS4Z2.TabIndex = 25
        Me.imgS4Z2.Tag = "3,1"
        Me.imgS4Z2.TextDefault = "mvRMS"
        Me.imgS4Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS4Z1
        '
        Me.imgS4Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS4Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS4Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS4Z1.Checked = False
        Me.imgS4Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS4Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS4Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS4Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS4Z1.ImageDefault = CType(resources.GetObject("imgS4Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS4Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.ImagePressed = CType(resources.GetObject("imgS4Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS4Z1.Location = New System.Drawing.Point(3, 43)
        Me.imgS4Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS4Z1.Name = "imgS4Z1"
        Me.imgS4Z1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS4Z1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS4Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS4Z1.TabIndex = 24
        Me.imgS4Z1.Tag = "3,0"
        Me.imgS4Z1.TextDefault = "mvRMS"
        Me.imgS4Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS4Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lbS4Z1
        '
        Me.lbS4Z1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular)
        Me.lbS4Z1.Location = New System.Drawing.Point(-13, -2)
        Me.lbS4Z1.Name = "lbS4Z1"
        Me.lbS4Z1.Size = New System.Drawing.Size(129, 59)
        Me.lbS4Z1.Text = "000.0"
        Me.lbS4Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbS4Z2
        '
        Me.lbS4Z2.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular)
        Me.lbS4Z2.Location = New System.Drawing.Point(109, -2)
        Me.lbS4Z2.Name = "lbS4Z2"
        Me.lbS4Z2.Size = New System.Drawing.Size(133, 60)
        Me.lbS4Z2.Text = "000.0"
        Me.lbS4Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbS4Z3
        '
        Me.lbS4Z3.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular)
        Me.lbS4Z3.Location = New System.Drawing.Point(-13, 78)
        Me.lbS4Z3.Name = "lbS4Z3"
        Me.lbS4Z3.Size = New System.Drawing.Size(129, 61)
        Me.lbS4Z3.Text = "000.0"
        Me.lbS4Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbS4Z4
        '
        Me.lbS4Z4.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular)
        Me.lbS4Z4.Location = New System.Drawing.Point(109, 78)
        Me.lbS4Z4.Name = "lbS4Z4"
        Me.lbS4Z4.Size = New System.Drawing.Size(133, 60)
        Me.lbS4Z4.Text = "000.0"
        Me.lbS4Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'imgLeakageSelect
        '
        Me.imgLeakageSelect.AutoTransparent = False
        Me.imgLeakageSelect.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakageSelect.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakageSelect.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ButtonLikeLabel
        Me.imgLeakageSelect.Checked = False
        Me.imgLeakageSelect.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakageSelect.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakageSelect.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakageSelect.ImageDefault = CType(resources.GetObject("imgLeakageSelect.ImageDefault"), System.Drawing.Image)
        Me.imgLeakageSelect.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakageSelect.ImagePressed = CType(resources.GetObject("imgLeakageSelect.ImagePressed"), System.Drawing.Image)
        Me.imgLeakageSelect.Location = New System.Drawing.Point(52, 1)
        Me.imgLeakageSelect.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakageSelect.Name = "imgLeakageSelect"
        Me.imgLeakageSelect.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.Size = New System.Drawing.Size(83, 32)
        Me.imgLeakageSelect.TabIndex = 227
        Me.imgLeakageSelect.Tag = ""
        Me.imgLeakageSelect.TextDefault = "Leakage 1a"
        Me.imgLeakageSelect.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakageSelect.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShowConnection
        '
        Me.imgShowConnection.AutoTransparent = False
        Me.imgShowConnection.BackColor = System.Drawing.Color.Transparent
        Me.imgShowConnection.BorderColor = System.Drawing.Color.Empty
        Me.imgShowConnection.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ButtonLikeLabel
        Me.imgShowConnection.Checked = False
        Me.imgShowConnection.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowConnection.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgShowConnection.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgShowConnection.ImageDefault = CType(resources.GetObject("imgShowConnection.ImageDefault"), System.Drawing.Image)
        Me.imgShowConnection.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.ImagePressed = CType(resources.GetObject("imgShowConnection.ImagePressed"), System.Drawing.Image)
        Me.imgShowConnection.Location = New System.Drawing.Point(151, 1)
        Me.imgShowConnection.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowConnection.Name = "imgShowConnection"
        Me.imgShowConnection.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowConnection.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Size = New System.Drawing.Size(68, 32)
        Me.imgShowConnection.TabIndex = 222
        Me.imgShowConnection.Tag = ""
        Me.imgShowConnection.TextDefault = "Test Setup"
        Me.imgShowConnection.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlFiveMeas
        '
        Me.pnlFiveMeas.Controls.Add(Me.imgS5Z3)
        Me.pnlFiveMeas.Controls.Add(Me.imgS5Z4)
        Me.pnlFiveMeas.Controls.Add(Me.imgS5Z5)
        Me.pnlFiveMeas.Controls.Add(Me.imgS5Z2)
        Me.pnlFiveMeas.Controls.Add(Me.imgS5Z1)
        Me.pnlFiveMeas.Controls.Add(Me.lbS5Z3)
        Me.pnlFiveMeas.Controls.Add(Me.lbS5Z4)
        Me.pnlFiveMeas.Controls.Add(Me.lbS5Z5)
        Me.pnlFiveMeas.Controls.Add(Me.lblS5Z2)
        Me.pnlFiveMeas.Controls.Add(Me.lblS5Z1)
        Me.pnlFiveMeas.Location = New System.Drawing.Point(213, 39)
        Me.pnlFiveMeas.Name = "pnlFiveMeas"
        Me.pnlFiveMeas.Size = New System.Drawing.Size(239, 142)
        '
        'imgS5Z3
        '
        Me.imgS5Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS5Z3.Checked = False
        Me.imgS5Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z3.ImageDefault = CType(resources.GetObject("imgS5Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z3.ImagePressed = CType(resources.GetObject("imgS5Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z3.Location = New System.Drawing.Point(0, 111)
        Me.imgS5Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z3.Name = "imgS5Z3"
        Me.imgS5Z3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS5Z3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS5Z3.Size = New System.Drawing.Size(70, 23)
        Me.imgS5Z3.TabIndex = 27
        Me.imgS5Z3.Tag = "4,2"
        Me.imgS5Z3.TextDefault = "mvRMS"
        Me.imgS5Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z4
        '
        Me.imgS5Z4.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS5Z4.Checked = False
        Me.imgS5Z4.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z4.ImageDefault = CType(resources.GetObject("imgS5Z4.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z4.ImagePressed = CType(resources.GetObject("imgS5Z4.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z4.Location = New System.Drawing.Point(84, 111)
        Me.imgS5Z4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z4.Name = "imgS5Z4"
        Me.imgS5Z4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS5Z4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS5Z4.Size = New System.Drawing.Size(70, 23)
        Me.imgS5Z4.TabIndex = 26
        Me.imgS5Z4.Tag = "4,3"
        Me.imgS5Z4.TextDefault = "mvRMS"
        Me.imgS5Z4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z5
        '
        Me.imgS5Z5.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS5Z5.Checked = False
        Me.imgS5Z5.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z5.ImageDefault = CType(resources.GetObject("imgS5Z5.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z5.ImagePressed = CType(resources.GetObject("imgS5Z5.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z5.Location = New System.Drawing.Point(167, 111)
        Me.imgS5Z5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z5.Name = "imgS5Z5"
        Me.imgS5Z5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS5Z5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS5Z5.Size = New System.Drawing.Size(70, 23)
        Me.imgS5Z5.TabIndex = 25
        Me.imgS5Z5.Tag = "4,4"
        Me.imgS5Z5.TextDefault = "mvRMS"
        Me.imgS5Z5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z2
        '
        Me.imgS5Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS5Z2.Checked = False
        Me.imgS5Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z2.ImageDefault = CType(resources.GetObject("imgS5Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z2.ImagePressed = CType(resources.GetObject("imgS5Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z2.Location = New System.Drawing.Point(158, 33)
        Me.imgS5Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z2.Name = "imgS5Z2"
        Me.imgS5Z2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS5Z2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS5Z2.Size = New System.Drawing.Size(78, 23)
        Me.imgS5Z2.TabIndex = 24
        Me.imgS5Z2.Tag = "4,1"
        Me.imgS5Z2.TextDefault = "mvRMS"
        Me.imgS5Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z1
        '
        Me.imgS5Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgS5Z1.Checked = False
        Me.imgS5Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgS5Z1.ImageDefault = CType(resources.GetObject("imgS5Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z1.ImagePressed = CType(resources.GetObject("imgS5Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z1.Location = New System.Drawing.Point(23, 40)
        Me.imgS5Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z1.Name = "imgS5Z1"
        Me.imgS5Z1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgS5Z1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgS5Z1.Size = New System.Drawing.Size(104, 23)
        Me.imgS5Z1.TabIndex = 23
        Me.imgS5Z1.Tag = "4,0"
        Me.imgS5Z1.TextDefault = "mvRMS"
        Me.imgS5Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lbS5Z3
        '
        Me.lbS5Z3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lbS5Z3.Location = New System.Drawing.Point(1, 81)
        Me.lbS5Z3.Name = "lbS5Z3"
        Me.lbS5Z3.Size = New System.Drawing.Size(73, 36)
        Me.lbS5Z3.Text = "000.0"
        Me.lbS5Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbS5Z4
        '
        Me.lbS5Z4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lbS5Z4.Location = New System.Drawing.Point(84, 81)
        Me.lbS5Z4.Name = "lbS5Z4"
        Me.lbS5Z4.Size = New System.Drawing.Size(73, 36)
        Me.lbS5Z4.Text = "000.0"
        Me.lbS5Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbS5Z5
        '
        Me.lbS5Z5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lbS5Z5.Location = New System.Drawing.Point(166, 81)
        Me.lbS5Z5.Name = "lbS5Z5"
        Me.lbS5Z5.Size = New System.Drawing.Size(73, 36)
        Me.lbS5Z5.Text = "000.0"
        Me.lbS5Z5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z2
        '
        Me.lblS5Z2.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z2.Location = New System.Drawing.Point(141, 4)
        Me.lblS5Z2.Name = "lblS5Z2"
        Me.lblS5Z2.Size = New System.Drawing.Size(98, 36)
        Me.lblS5Z2.Text = "000.0"
        Me.lblS5Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z1
        '
        Me.lblS5Z1.Font = New System.Drawing.Font("Arial", 32.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z1.Location = New System.Drawing.Point(-9, -4)
        Me.lblS5Z1.Name = "lblS5Z1"
        Me.lblS5Z1.Size = New System.Drawing.Size(136, 49)
        Me.lblS5Z1.Text = "000.0"
        Me.lblS5Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlStepCqm
        '
        Me.pnlStepCqm.Controls.Add(Me.chkCqmAutoAdvance)
        Me.pnlStepCqm.Controls.Add(Me.pnlCqmAutoTolerance)
        Me.pnlStepCqm.Controls.Add(Me.chkCqmAutoCapture)
        Me.pnlStepCqm.Controls.Add(Me.pnlCqmManual)
        Me.pnlStepCqm.Controls.Add(Me.pnlCqmAuto)
        Me.pnlStepCqm.Controls.Add(Me.optCqmAuto)
        Me.pnlStepCqm.Controls.Add(Me.optCqmManual)
        Me.pnlStepCqm.Controls.Add(Me.imgStepCqmBack)
        Me.pnlStepCqm.Location = New System.Drawing.Point(250, 85)
        Me.pnlStepCqm.Name = "pnlStepCqm"
        Me.pnlStepCqm.Size = New System.Drawing.Size(320, 240)
        Me.pnlStepCqm.Visible = False
        '
        'chkCqmAutoAdvance
        '
        Me.chkCqmAutoAdvance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkCqmAutoAdvance.Location = New System.Drawing.Point(5, 203)
        Me.chkCqmAutoAdvance.Name = "chkCqmAutoAdvance"
        Me.chkCqmAutoAdvance.Size = New System.Drawing.Size(317, 17)
        Me.chkCqmAutoAdvance.TabIndex = 250
        Me.chkCqmAutoAdvance.Text = "Auto Advance on Pass"
        '
        'pnlCqmAutoTolerance
        '
        Me.pnlCqmAutoTolerance.Controls.Add(Me.imgCqmAutoToleranceOK)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.imgCqmAutoLimitLow)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label117)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label118)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.imgCqmAutoLimitHigh)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label115)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label116)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label114)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.imgCqmAutoTrip)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label111)
        Me.pnlCqmAutoTolerance.Controls.Add(Me.Label113)
        Me.pnlCqmAutoTolerance.Location = New System.Drawing.Point(161, 233)
        Me.pnlCqmAutoTolerance.Name = "pnlCqmAutoTolerance"
        Me.pnlCqmAutoTolerance.Size = New System.Drawing.Size(311, 149)
        Me.pnlCqmAutoTolerance.Visible = False
        '
        'imgCqmAutoToleranceOK
        '
        Me.imgCqmAutoToleranceOK.AutoTransparent = False
        Me.imgCqmAutoToleranceOK.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoToleranceOK.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoToleranceOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgCqmAutoToleranceOK.Checked = False
        Me.imgCqmAutoToleranceOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoToleranceOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoToleranceOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoToleranceOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoToleranceOK.ImageDefault = CType(resources.GetObject("imgCqmAutoToleranceOK.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoToleranceOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoToleranceOK.ImagePressed = CType(resources.GetObject("imgCqmAutoToleranceOK.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoToleranceOK.Location = New System.Drawing.Point(259, 119)
        Me.imgCqmAutoToleranceOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoToleranceOK.Name = "imgCqmAutoToleranceOK"
        Me.imgCqmAutoToleranceOK.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoToleranceOK.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoToleranceOK.Size = New System.Drawing.Size(47, 27)
        Me.imgCqmAutoToleranceOK.TabIndex = 102
        Me.imgCqmAutoToleranceOK.Tag = ""
        Me.imgCqmAutoToleranceOK.TextDefault = "OK"
        Me.imgCqmAutoToleranceOK.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoToleranceOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoLimitLow
        '
        Me.imgCqmAutoLimitLow.AutoTransparent = False
        Me.imgCqmAutoLimitLow.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoLimitLow.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitLow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgCqmAutoLimitLow.Checked = False
        Me.imgCqmAutoLimitLow.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitLow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoLimitLow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoLimitLow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoLimitLow.ImageDefault = CType(resources.GetObject("imgCqmAutoLimitLow.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoLimitLow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoLimitLow.ImagePressed = CType(resources.GetObject("imgCqmAutoLimitLow.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoLimitLow.Location = New System.Drawing.Point(123, 107)
        Me.imgCqmAutoLimitLow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoLimitLow.Name = "imgCqmAutoLimitLow"
        Me.imgCqmAutoLimitLow.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitLow.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitLow.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoLimitLow.TabIndex = 38
        Me.imgCqmAutoLimitLow.Tag = "Enter Lower Threshold Limit"
        Me.imgCqmAutoLimitLow.TextDefault = "130"
        Me.imgCqmAutoLimitLow.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoLimitLow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label117.Location = New System.Drawing.Point(211, 113)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(75, 19)
        Me.Label117.Text = "Ohms"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label118.Location = New System.Drawing.Point(15, 112)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(104, 19)
        Me.Label118.Text = "Trip Lower Limit"
        '
        'imgCqmAutoLimitHigh
        '
        Me.imgCqmAutoLimitHigh.AutoTransparent = False
        Me.imgCqmAutoLimitHigh.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoLimitHigh.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitHigh.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Normal
        Me.imgCqmAutoLimitHigh.Checked = False
        Me.imgCqmAutoLimitHigh.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitHigh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoLimitHigh.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoLimitHigh.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgCqmAutoLimitHigh.ImageDefault = CType(resources.GetObject("imgCqmAutoLimitHigh.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoLimitHigh.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoLimitHigh.ImagePressed = CType(resources.GetObject("imgCqmAutoLimitHigh.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoLimitHigh.Location = New System.Drawing.Point(123, 67)
        Me.imgCqmAutoLimitHigh.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoLimitHigh.Name = "imgCqmAutoLimitHigh"
        Me.imgCqmAutoLimitHigh.PressedBackColor = System.Drawing.Color.Empty
    End Sub

End Class
