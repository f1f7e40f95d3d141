Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'Label84
        '
        Me.Label84.Size = New System.Drawing.Size(241, 23)
        Me.Label84.Text = "DUT Output Trigger Configuration"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgEditOk
        '
        Me.imgEditOk.AutoTransparent = False
        Me.imgEditOk.BackColor = System.Drawing.Color.Transparent
        Me.imgEditOk.BorderColor = System.Drawing.Color.Empty
        Me.imgEditOk.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgEditOk.Checked = False
        Me.imgEditOk.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditOk.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgEditOk.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgEditOk.ImageDefault = CType(resources.GetObject("imgEditOk.ImageDefault"), System.Drawing.Image)
        Me.imgEditOk.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditOk.ImagePressed = CType(resources.GetObject("imgEditOk.ImagePressed"), System.Drawing.Image)
        Me.imgEditOk.Location = New System.Drawing.Point(187, 212)
        Me.imgEditOk.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditOk.Name = "imgEditOk"
        Me.imgEditOk.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditOk.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditOk.Size = New System.Drawing.Size(61, 27)
        Me.imgEditOk.TabIndex = 106
        Me.imgEditOk.Tag = ""
        Me.imgEditOk.TextDefault = "Done"
        Me.imgEditOk.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditOk.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStepSetup
        '
        Me.imgStepSetup.AutoTransparent = False
        Me.imgStepSetup.BackColor = System.Drawing.Color.Transparent
        Me.imgStepSetup.BorderColor = System.Drawing.Color.Empty
        Me.imgStepSetup.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgStepSetup.Checked = False
        Me.imgStepSetup.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepSetup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepSetup.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgStepSetup.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgStepSetup.ImageDefault = CType(resources.GetObject("imgStepSetup.ImageDefault"), System.Drawing.Image)
        Me.imgStepSetup.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepSetup.ImagePressed = CType(resources.GetObject("imgStepSetup.ImagePressed"), System.Drawing.Image)
        Me.imgStepSetup.Location = New System.Drawing.Point(98, 212)
        Me.imgStepSetup.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepSetup.Name = "imgStepSetup"
        Me.imgStepSetup.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepSetup.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepSetup.Size = New System.Drawing.Size(83, 27)
        Me.imgStepSetup.TabIndex = 53
        Me.imgStepSetup.TextDefault = "Meter Setup"
        Me.imgStepSetup.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepSetup.Visible = False
        Me.imgStepSetup.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlStepRfMeasure
        '
        Me.pnlStepRfMeasure.Controls.Add(Me.imgStepRfMeasureBack)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlLimitConfig)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgDisplayMode)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgRange)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgAveraging)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgLoad)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgPulsed)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlInputMode)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlInputRange)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlFilterSpeed)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlLeakageMode)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlScreenSelect)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlLoadConfig)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlAllMeasCont)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlToleranceSelect)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlAllMeas)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlOneMeas)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlTwoMeas)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlThreeMeas)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlFourMeas)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgLeakageSelect)
        Me.pnlStepRfMeasure.Controls.Add(Me.imgShowConnection)
        Me.pnlStepRfMeasure.Controls.Add(Me.pnlFiveMeas)
        Me.pnlStepRfMeasure.Location = New System.Drawing.Point(231, 113)
        Me.pnlStepRfMeasure.Name = "pnlStepRfMeasure"
        Me.pnlStepRfMeasure.Size = New System.Drawing.Size(320, 240)
        Me.pnlStepRfMeasure.Visible = False
        '
        'imgStepRfMeasureBack
        '
        Me.imgStepRfMeasureBack.AutoTransparent = False
        Me.imgStepRfMeasureBack.BackColor = System.Drawing.Color.Transparent
        Me.imgStepRfMeasureBack.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepRfMeasureBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgStepRfMeasureBack.Checked = False
        Me.imgStepRfMeasureBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepRfMeasureBack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepRfMeasureBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgStepRfMeasureBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgStepRfMeasureBack.ImageDefault = CType(resources.GetObject("imgStepRfMeasureBack.ImageDefault"), System.Drawing.Image)
        Me.imgStepRfMeasureBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepRfMeasureBack.Location = New System.Drawing.Point(0, -1)
        Me.imgStepRfMeasureBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepRfMeasureBack.Name = "imgStepRfMeasureBack"
        Me.imgStepRfMeasureBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepRfMeasureBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepRfMeasureBack.Size = New System.Drawing.Size(30, 30)
        Me.imgStepRfMeasureBack.StretchImage = True
        Me.imgStepRfMeasureBack.TabIndex = 245
        Me.imgStepRfMeasureBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepRfMeasureBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlLimitConfig
        '
        Me.pnlLimitConfig.Controls.Add(Me.chkAllowOperatorPassFail)
        Me.pnlLimitConfig.Controls.Add(Me.pnlToleranceEqual)
        Me.pnlLimitConfig.Controls.Add(Me.cboToleranceType)
        Me.pnlLimitConfig.Controls.Add(Me.cboBrirodorType)
        Me.pnlLimitConfig.Controls.Add(Me.Label83)
        Me.pnlLimitConfig.Controls.Add(Me.cboBrirodorMode)
        Me.pnlLimitConfig.Controls.Add(Me.imgBrirodorSetting)
        Me.pnlLimitConfig.Controls.Add(Me.Label37)
        Me.pnlLimitConfig.Controls.Add(Me.imgBrirodorExpected)
        Me.pnlLimitConfig.Controls.Add(Me.imgBrirodorExpectedUnits)
        Me.pnlLimitConfig.Controls.Add(Me.Label64)
        Me.pnlLimitConfig.Controls.Add(Me.Label82)
        Me.pnlLimitConfig.Controls.Add(Me.Label36)
        Me.pnlLimitConfig.Location = New System.Drawing.Point(221, 225)
        Me.pnlLimitConfig.Name = "pnlLimitConfig"
        Me.pnlLimitConfig.Size = New System.Drawing.Size(320, 207)
        Me.pnlLimitConfig.Visible = False
        '
        'chkAllowOperatorPassFail
        '
        Me.chkAllowOperatorPassFail.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAllowOperatorPassFail.Location = New System.Drawing.Point(25, 187)
        Me.chkAllowOperatorPassFail.Name = "chkAllowOperatorPassFail"
        Me.chkAllowOperatorPassFail.Size = New System.Drawing.Size(274, 20)
        Me.chkAllowOperatorPassFail.TabIndex = 148
        Me.chkAllowOperatorPassFail.Text = "Allow operator to select Pass/Fail Status"
        '
        'pnlToleranceEqual
        '
        Me.pnlToleranceEqual.Controls.Add(Me.lblBrirodorLowLimit)
        Me.pnlToleranceEqual.Controls.Add(Me.lblBrirodorHighLimit)
        Me.pnlToleranceEqual.Controls.Add(Me.imgBrirodorLowLimit)
        Me.pnlToleranceEqual.Controls.Add(Me.Label63)
        Me.pnlToleranceEqual.Controls.Add(Me.Label54)
        Me.pnlToleranceEqual.Controls.Add(Me.Label40)
        Me.pnlToleranceEqual.Controls.Add(Me.Label39)
        Me.pnlToleranceEqual.Controls.Add(Me.imgBrirodorHighLimit)
        Me.pnlToleranceEqual.Controls.Add(Me.Label55)
        Me.pnlToleranceEqual.Controls.Add(Me.Label38)
        Me.pnlToleranceEqual.Location = New System.Drawing.Point(8, 131)
        Me.pnlToleranceEqual.Name = "pnlToleranceEqual"
        Me.pnlToleranceEqual.Size = New System.Drawing.Size(304, 54)
        '
        'lblBrirodorLowLimit
        '
        Me.lblBrirodorLowLimit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBrirodorLowLimit.Location = New System.Drawing.Point(201, 32)
        Me.lblBrirodorLowLimit.Name = "lblBrirodorLowLimit"
        Me.lblBrirodorLowLimit.Size = New System.Drawing.Size(94, 22)
        Me.lblBrirodorLowLimit.Text = "(90 Watts)"
        Me.lblBrirodorLowLimit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBrirodorHighLimit
        '
        Me.lblBrirodorHighLimit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBrirodorHighLimit.Location = New System.Drawing.Point(201, 3)
        Me.lblBrirodorHighLimit.Name = "lblBrirodorHighLimit"
        Me.lblBrirodorHighLimit.Size = New System.Drawing.Size(94, 22)
        Me.lblBrirodorHighLimit.Text = "(110 Watts)"
        Me.lblBrirodorHighLimit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgBrirodorLowLimit
        '
        Me.imgBrirodorLowLimit.AutoTransparent = False
        Me.imgBrirodorLowLimit.BackColor = System.Drawing.Color.Transparent
        Me.imgBrirodorLowLimit.BorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorLowLimit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgBrirodorLowLimit.Checked = False
        Me.imgBrirodorLowLimit.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrirodorLowLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrirodorLowLimit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorLowLimit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorLowLimit.ImageDefault = CType(resources.GetObject("imgBrirodorLowLimit.ImageDefault"), System.Drawing.Image)
        Me.imgBrirodorLowLimit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorLowLimit.ImagePressed = CType(resources.GetObject("imgBrirodorLowLimit.ImagePressed"), System.Drawing.Image)
        Me.imgBrirodorLowLimit.Location = New System.Drawing.Point(131, 30)
        Me.imgBrirodorLowLimit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrirodorLowLimit.Name = "imgBrirodorLowLimit"
        Me.imgBrirodorLowLimit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrirodorLowLimit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorLowLimit.Size = New System.Drawing.Size(45, 22)
        Me.imgBrirodorLowLimit.TabIndex = 92
        Me.imgBrirodorLowLimit.Tag = ""
        Me.imgBrirodorLowLimit.TextDefault = "10"
        Me.imgBrirodorLowLimit.TextLocation = New System.Drawing.Point(-1, 4)
        Me.imgBrirodorLowLimit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label63.Location = New System.Drawing.Point(119, 30)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 22)
        Me.Label63.Text = "-"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.Location = New System.Drawing.Point(178, 30)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(26, 22)
        Me.Label54.Text = "%"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(178, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 22)
        Me.Label40.Text = "%"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(10, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 22)
        Me.Label39.Text = "Low Limit"
        '
        'imgBrirodorHighLimit
        '
        Me.imgBrirodorHighLimit.AutoTransparent = False
        Me.imgBrirodorHighLimit.BackColor = System.Drawing.Color.Transparent
        Me.imgBrirodorHighLimit.BorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorHighLimit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgBrirodorHighLimit.Checked = False
        Me.imgBrirodorHighLimit.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrirodorHighLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrirodorHighLimit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorHighLimit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorHighLimit.ImageDefault = CType(resources.GetObject("imgBrirodorHighLimit.ImageDefault"), System.Drawing.Image)
        Me.imgBrirodorHighLimit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorHighLimit.ImagePressed = CType(resources.GetObject("imgBrirodorHighLimit.ImagePressed"), System.Drawing.Image)
        Me.imgBrirodorHighLimit.Location = New System.Drawing.Point(131, 1)
        Me.imgBrirodorHighLimit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrirodorHighLimit.Name = "imgBrirodorHighLimit"
        Me.imgBrirodorHighLimit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrirodorHighLimit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorHighLimit.Size = New System.Drawing.Size(45, 22)
        Me.imgBrirodorHighLimit.TabIndex = 91
        Me.imgBrirodorHighLimit.Tag = ""
        Me.imgBrirodorHighLimit.TextDefault = "10"
        Me.imgBrirodorHighLimit.TextLocation = New System.Drawing.Point(-1, 4)
        Me.imgBrirodorHighLimit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.Location = New System.Drawing.Point(115, 1)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 22)
        Me.Label55.Text = "+"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label38.Location = New System.Drawing.Point(10, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 22)
        Me.Label38.Text = "High Limit"
        '
        'cboToleranceType
        '
        Me.cboToleranceType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboToleranceType.Items.Add("Equal To (%)")
        Me.cboToleranceType.Items.Add("Less Than")
        Me.cboToleranceType.Items.Add("Greater Than")
        Me.cboToleranceType.Items.Add("Equal To (Value)")
        Me.cboToleranceType.Location = New System.Drawing.Point(7, 104)
        Me.cboToleranceType.Name = "cboToleranceType"
        Me.cboToleranceType.Size = New System.Drawing.Size(129, 22)
        Me.cboToleranceType.TabIndex = 142
        '
        'cboBrirodorType
        '
        Me.cboBrirodorType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBrirodorType.Items.Add("Pure")
        Me.cboBrirodorType.Items.Add("Cut")
        Me.cboBrirodorType.Items.Add("Blend")
        Me.cboBrirodorType.Items.Add("Blend 1")
        Me.cboBrirodorType.Items.Add("Blend 2")
        Me.cboBrirodorType.Items.Add("Blend Max")
        Me.cboBrirodorType.Items.Add("Blend Min")
        Me.cboBrirodorType.Items.Add("Micro")
        Me.cboBrirodorType.Items.Add("Macro")
        Me.cboBrirodorType.Items.Add("Coag")
        Me.cboBrirodorType.Items.Add("Standard")
        Me.cboBrirodorType.Items.Add("Precise")
        Me.cboBrirodorType.Items.Add("Low")
        Me.cboBrirodorType.Items.Add("Soft")
        Me.cboBrirodorType.Items.Add("Spray")
        Me.cboBrirodorType.Items.Add("Dessicate")
        Me.cboBrirodorType.Items.Add("Fulgurate")
        Me.cboBrirodorType.Items.Add("Tube Cut")
        Me.cboBrirodorType.Items.Add("Hemostat 1")
        Me.cboBrirodorType.Items.Add("Hemostat 2")
        Me.cboBrirodorType.Items.Add("Hemostat 3")
        Me.cboBrirodorType.Items.Add("Pinpoint")
        Me.cboBrirodorType.Items.Add("Mode 1")
        Me.cboBrirodorType.Items.Add("Mode 2")
        Me.cboBrirodorType.Items.Add("Mode 3")
        Me.cboBrirodorType.Items.Add("Mode 4")
        Me.cboBrirodorType.Items.Add("Mode 5")
        Me.cboBrirodorType.Items.Add("Coag 1")
        Me.cboBrirodorType.Items.Add("Coag 2")
        Me.cboBrirodorType.Items.Add("Valleylab")
        Me.cboBrirodorType.Location = New System.Drawing.Point(150, 35)
        Me.cboBrirodorType.Name = "cboBrirodorType"
        Me.cboBrirodorType.Size = New System.Drawing.Size(154, 22)
        Me.cboBrirodorType.TabIndex = 122
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label83.Location = New System.Drawing.Point(169, 17)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(116, 22)
        Me.Label83.Text = "DUT Mode"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboBrirodorMode
        '
        Me.cboBrirodorMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBrirodorMode.Items.Add("Monopolar")
        Me.cboBrirodorMode.Items.Add("Bipolar")
        Me.cboBrirodorMode.Items.Add("Monopolar Cut")
        Me.cboBrirodorMode.Items.Add("Monopolar Coag")
        Me.cboBrirodorMode.Items.Add("Bipolar Cut")
        Me.cboBrirodorMode.Items.Add("Bipolar Coag")
        Me.cboBrirodorMode.Items.Add("LigaSure")
        Me.cboBrirodorMode.Items.Add("Cut")
        Me.cboBrirodorMode.Items.Add("Coag")
        Me.cboBrirodorMode.Location = New System.Drawing.Point(6, 35)
        Me.cboBrirodorMode.Name = "cboBrirodorMode"
        Me.cboBrirodorMode.Size = New System.Drawing.Size(138, 22)
        Me.cboBrirodorMode.TabIndex = 118
        '
        'imgBrirodorSetting
        '
        Me.imgBrirodorSetting.AutoTransparent = False
        Me.imgBrirodorSetting.BackColor = System.Drawing.Color.Transparent
        Me.imgBrirodorSetting.BorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorSetting.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgBrirodorSetting.Checked = False
        Me.imgBrirodorSetting.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrirodorSetting.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrirodorSetting.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorSetting.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorSetting.ImageDefault = CType(resources.GetObject("imgBrirodorSetting.ImageDefault"), System.Drawing.Image)
        Me.imgBrirodorSetting.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorSetting.ImagePressed = CType(resources.GetObject("imgBrirodorSetting.ImagePressed"), System.Drawing.Image)
        Me.imgBrirodorSetting.Location = New System.Drawing.Point(139, 63)
        Me.imgBrirodorSetting.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrirodorSetting.Name = "imgBrirodorSetting"
        Me.imgBrirodorSetting.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrirodorSetting.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorSetting.Size = New System.Drawing.Size(45, 22)
        Me.imgBrirodorSetting.TabIndex = 108
        Me.imgBrirodorSetting.Tag = ""
        Me.imgBrirodorSetting.TextDefault = "100"
        Me.imgBrirodorSetting.TextLocation = New System.Drawing.Point(-1, 4)
        Me.imgBrirodorSetting.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(9, 65)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(122, 22)
        Me.Label37.Text = "DUT Power Setting"
        '
        'imgBrirodorExpected
        '
        Me.imgBrirodorExpected.AutoTransparent = False
        Me.imgBrirodorExpected.BackColor = System.Drawing.Color.Transparent
        Me.imgBrirodorExpected.BorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorExpected.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgBrirodorExpected.Checked = False
        Me.imgBrirodorExpected.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrirodorExpected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrirodorExpected.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorExpected.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorExpected.ImageDefault = CType(resources.GetObject("imgBrirodorExpected.ImageDefault"), System.Drawing.Image)
        Me.imgBrirodorExpected.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorExpected.ImagePressed = CType(resources.GetObject("imgBrirodorExpected.ImagePressed"), System.Drawing.Image)
        Me.imgBrirodorExpected.Location = New System.Drawing.Point(139, 104)
        Me.imgBrirodorExpected.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrirodorExpected.Name = "imgBrirodorExpected"
        Me.imgBrirodorExpected.PressedBackColor = System.Drawing.Color.Empty
        Me.imgBrirodorExpected.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBrirodorExpected.Size = New System.Drawing.Size(45, 22)
        Me.imgBrirodorExpected.TabIndex = 90
        Me.imgBrirodorExpected.Tag = ""
        Me.imgBrirodorExpected.TextDefault = "100"
        Me.imgBrirodorExpected.TextLocation = New System.Drawing.Point(-1, 4)
        Me.imgBrirodorExpected.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgBrirodorExpectedUnits
        '
        Me.imgBrirodorExpectedUnits.AutoTransparent = False
        Me.imgBrirodorExpectedUnits.BackColor = System.Drawing.Color.Transparent
        Me.imgBrirodorExpectedUnits.BorderColor = System.Drawing.Color.DarkGray
        Me.imgBrirodorExpectedUnits.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgBrirodorExpectedUnits.Checked = False
        Me.imgBrirodorExpectedUnits.FocusedColor = System.Drawing.Color.Empty
        Me.imgBrirodorExpectedUnits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgBrirodorExpectedUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgBrirodorExpectedUnits.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorExpectedUnits.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgBrirodorExpectedUnits.ImageDefault = CType(resources.GetObject("imgBrirodorExpectedUnits.ImageDefault"), System.Drawing.Image)
        Me.imgBrirodorExpectedUnits.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorExpectedUnits.ImagePressed = CType(resources.GetObject("imgBrirodorExpectedUnits.ImagePressed"), System.Drawing.Image)
        Me.imgBrirodorExpectedUnits.Location = New System.Drawing.Point(204, 104)
        Me.imgBrirodorExpectedUnits.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBrirodorExpectedUnits.Name = "imgBrirodorExpectedUnits"
        Me.imgBrirodorExpectedUnits.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgBrirodorExpectedUnits.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgBrirodorExpectedUnits.Size = New System.Drawing.Size(99, 22)
        Me.imgBrirodorExpectedUnits.TabIndex = 24
        Me.imgBrirodorExpectedUnits.Tag = "2"
        Me.imgBrirodorExpectedUnits.TextDefault = "Watts RMS"
        Me.imgBrirodorExpectedUnits.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgBrirodorExpectedUnits.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label64.Location = New System.Drawing.Point(9, 86)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(126, 17)
        Me.Label64.Text = "Expected Reading"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label82.Location = New System.Drawing.Point(14, 17)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(123, 22)
        Me.Label82.Text = "DUT Output"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(56, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(197, 20)
        Me.Label36.Text = "RF Measurement Limits"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgDisplayMode
        '
        Me.imgDisplayMode.AutoTransparent = False
        Me.imgDisplayMode.BackColor = System.Drawing.Color.Transparent
        Me.imgDisplayMode.BorderColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideTextDownImage
        Me.imgDisplayMode.Checked = False
        Me.imgDisplayMode.FocusedColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgDisplayMode.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgDisplayMode.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgDisplayMode.ImageDefault = CType(resources.GetObject("imgDisplayMode.ImageDefault"), System.Drawing.Image)
        Me.imgDisplayMode.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDisplayMode.ImagePressed = CType(resources.GetObject("imgDisplayMode.ImagePressed"), System.Drawing.Image)
        Me.imgDisplayMode.Location = New System.Drawing.Point(253, 1)
        Me.imgDisplayMode.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDisplayMode.Name = "imgDisplayMode"
        Me.imgDisplayMode.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Size = New System.Drawing.Size(68, 32)
        Me.imgDisplayMode.TabIndex = 226
        Me.imgDisplayMode.Tag = ""
        Me.imgDisplayMode.TextDefault = "Display Mode"
        Me.imgDisplayMode.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgDisplayMode.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRange
        '
        Me.imgRange.AutoTransparent = False
        Me.imgRange.BackColor = System.Drawing.Color.Transparent
        Me.imgRange.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideTextDownImage
        Me.imgRange.Checked = False
        Me.imgRange.FocusedColor = System.Drawing.Color.Empty
        Me.imgRange.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgRange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgRange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgRange.ImageDefault = CType(resources.GetObject("imgRange.ImageDefault"), System.Drawing.Image)
        Me.imgRange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRange.ImagePressed = CType(resources.GetObject("imgRange.ImagePressed"), System.Drawing.Image)
        Me.imgRange.Location = New System.Drawing.Point(253, 86)
        Me.imgRange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRange.Name = "imgRange"
        Me.imgRange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRange.Size = New System.Drawing.Size(68, 32)
        Me.imgRange.TabIndex = 217
        Me.imgRange.Tag = ""
        Me.imgRange.TextDefault = "AUTO"
        Me.imgRange.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAveraging
        '
        Me.imgAveraging.AutoTransparent = False
        Me.imgAveraging.BackColor = System.Drawing.Color.Transparent
        Me.imgAveraging.BorderColor = System.Drawing.Color.DarkGray
        Me.imgAveraging.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideTextDownImage
        Me.imgAveraging.Checked = False
        Me.imgAveraging.FocusedColor = System.Drawing.Color.Empty
        Me.imgAveraging.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgAveraging.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAveraging.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgAveraging.ImageDefault = CType(resources.GetObject("imgAveraging.ImageDefault"), System.Drawing.Image)
        Me.imgAveraging.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAveraging.ImagePressed = CType(resources.GetObject("imgAveraging.ImagePressed"), System.Drawing.Image)
        Me.imgAveraging.Location = New System.Drawing.Point(253, 42)
        Me.imgAveraging.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAveraging.Name = "imgAveraging"
        Me.imgAveraging.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAveraging.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAveraging.Size = New System.Drawing.Size(68, 32)
        Me.imgAveraging.TabIndex = 218
        Me.imgAveraging.Tag = ""
        Me.imgAveraging.TextDefault = "FAST"
        Me.imgAveraging.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgAveraging.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoad
        '
        Me.imgLoad.AutoTransparent = False
        Me.imgLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideTextDownImage
        Me.imgLoad.Checked = False
        Me.imgLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoad.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgLoad.ImageDefault = CType(resources.GetObject("imgLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.ImagePressed = CType(resources.GetObject("imgLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(253, 175)
        Me.imgLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoad.Size = New System.Drawing.Size(68, 32)
        Me.imgLoad.TabIndex = 212
        Me.imgLoad.TextDefault = "200"
        Me.imgLoad.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPulsed
        '
        Me.imgPulsed.AutoTransparent = False
        Me.imgPulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgPulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgPulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideTextDownImage
        Me.imgPulsed.Checked = False
        Me.imgPulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgPulsed.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgPulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgPulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgPulsed.ImageDefault = CType(resources.GetObject("imgPulsed.ImageDefault"), System.Drawing.Image)
        Me.imgPulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPulsed.ImagePressed = CType(resources.GetObject("imgPulsed.ImagePressed"), System.Drawing.Image)
        Me.imgPulsed.Location = New System.Drawing.Point(253, 131)
        Me.imgPulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPulsed.Name = "imgPulsed"
        Me.imgPulsed.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPulsed.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPulsed.Size = New System.Drawing.Size(68, 32)
        Me.imgPulsed.TabIndex = 216
        Me.imgPulsed.Tag = ""
        Me.imgPulsed.TextDefault = "CONT"
        Me.imgPulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInputMode
        '
        Me.pnlInputMode.Controls.Add(Me.Label62)
        Me.pnlInputMode.Controls.Add(Me.imgModeContinuous)
        Me.pnlInputMode.Controls.Add(Me.imgModePulsed)
        Me.pnlInputMode.Controls.Add(Me.imgModeAuto)
        Me.pnlInputMode.Location = New System.Drawing.Point(54, 38)
        Me.pnlInputMode.Name = "pnlInputMode"
        Me.pnlInputMode.Size = New System.Drawing.Size(117, 98)
        Me.pnlInputMode.Visible = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.Location = New System.Drawing.Point(4, 6)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(109, 15)
        Me.Label62.Text = "Select Input Mode"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgModeContinuous
        '
        Me.imgModeContinuous.AutoTransparent = False
        Me.imgModeContinuous.BackColor = System.Drawing.Color.Transparent
        Me.imgModeContinuous.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeContinuous.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgModeContinuous.Checked = False
        Me.imgModeContinuous.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeContinuous.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeContinuous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeContinuous.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgModeContinuous.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgModeContinuous.ImageDefault = CType(resources.GetObject("imgModeContinuous.ImageDefault"), System.Drawing.Image)
        Me.imgModeContinuous.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.ImagePressed = CType(resources.GetObject("imgModeContinuous.ImagePressed"), System.Drawing.Image)
        Me.imgModeContinuous.Location = New System.Drawing.Point(10, 65)
        Me.imgModeContinuous.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeContinuous.Name = "imgModeContinuous"
        Me.imgModeContinuous.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeContinuous.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeContinuous.Size = New System.Drawing.Size(99, 22)
        Me.imgModeContinuous.TabIndex = 18
        Me.imgModeContinuous.Tag = "0"
        Me.imgModeContinuous.TextDefault = "CONTINUOUS"
        Me.imgModeContinuous.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModePulsed
        '
        Me.imgModePulsed.AutoTransparent = False
        Me.imgModePulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgModePulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModePulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SlideDoubleTextUp
        Me.imgModePulsed.Checked = False
        Me.imgModePulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgModePulsed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModePulsed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModePulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgModePulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgModePulsed.ImageDefault = CType(resources.GetObject("imgModePulsed.ImageDefault"), System.Drawing.Image)
        Me.imgModePulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.ImagePressed = CType(resources.GetObject("imgModePulsed.ImagePressed"), System.Drawing.Image)
        Me.imgModePulsed.Location = New System.Drawing.Point(10, 30)
        Me.imgModePulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModePulsed.Name = "imgModePulsed"
        Me.imgModePulsed.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModePulsed.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModePulsed.Size = New System.Drawing.Size(99, 22)
        Me.imgModePulsed.TabIndex = 17
        Me.imgModePulsed.Tag = "1"
        Me.imgModePulsed.TextDefault = "PULSED"
        Me.imgModePulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModeAuto
        '
        Me.imgModeAuto.AutoTransparent = False
        Me.imgModeAuto.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
