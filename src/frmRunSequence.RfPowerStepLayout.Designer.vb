Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunSequence))
        '
        'imgPrevious
        '
        Me.imgPrevious.AutoTransparent = False
        Me.imgPrevious.BackColor = System.Drawing.Color.Transparent
        Me.imgPrevious.BorderColor = System.Drawing.Color.Empty
        Me.imgPrevious.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgPrevious.Checked = False
        Me.imgPrevious.FocusedColor = System.Drawing.Color.Empty
        Me.imgPrevious.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgPrevious.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgPrevious.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgPrevious.ImageDefault = CType(resources.GetObject("imgPrevious.ImageDefault"), System.Drawing.Image)
        Me.imgPrevious.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPrevious.ImagePressed = CType(resources.GetObject("imgPrevious.ImagePressed"), System.Drawing.Image)
        Me.imgPrevious.Location = New System.Drawing.Point(0, 209)
        Me.imgPrevious.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPrevious.Name = "imgPrevious"
        Me.imgPrevious.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPrevious.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPrevious.Size = New System.Drawing.Size(33, 27)
        Me.imgPrevious.TabIndex = 109
        Me.imgPrevious.Tag = ""
        Me.imgPrevious.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgPrevious.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNextStep
        '
        Me.imgNextStep.AutoTransparent = False
        Me.imgNextStep.BackColor = System.Drawing.Color.Transparent
        Me.imgNextStep.BorderColor = System.Drawing.Color.Empty
        Me.imgNextStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgNextStep.Checked = False
        Me.imgNextStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgNextStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNextStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgNextStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgNextStep.ImageDefault = CType(resources.GetObject("imgNextStep.ImageDefault"), System.Drawing.Image)
        Me.imgNextStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNextStep.ImagePressed = CType(resources.GetObject("imgNextStep.ImagePressed"), System.Drawing.Image)
        Me.imgNextStep.Location = New System.Drawing.Point(287, 210)
        Me.imgNextStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNextStep.Name = "imgNextStep"
        Me.imgNextStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNextStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNextStep.Size = New System.Drawing.Size(33, 27)
        Me.imgNextStep.TabIndex = 110
        Me.imgNextStep.Tag = ""
        Me.imgNextStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgNextStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlRFPower
        '
        Me.pnlRFPower.Controls.Add(Me.pnlStepRfMeasureInstructions)
        Me.pnlRFPower.Controls.Add(Me.imgLoad)
        Me.pnlRFPower.Controls.Add(Me.imgPulsed)
        Me.pnlRFPower.Controls.Add(Me.imgAveraging)
        Me.pnlRFPower.Controls.Add(Me.imgRange)
        Me.pnlRFPower.Controls.Add(Me.imgLeakageSelect)
        Me.pnlRFPower.Controls.Add(Me.imgShowConnection)
        Me.pnlRFPower.Controls.Add(Me.imgCapture)
        Me.pnlRFPower.Controls.Add(Me.pnlLoadConfig)
        Me.pnlRFPower.Controls.Add(Me.pnlAllMeasCont)
        Me.pnlRFPower.Controls.Add(Me.pnlOneMeas)
        Me.pnlRFPower.Controls.Add(Me.pnlAllMeas)
        Me.pnlRFPower.Controls.Add(Me.pnlThreeMeas)
        Me.pnlRFPower.Controls.Add(Me.pnlFourMeas)
        Me.pnlRFPower.Controls.Add(Me.pnlTwoMeas)
        Me.pnlRFPower.Controls.Add(Me.pnlFiveMeas)
        Me.pnlRFPower.Location = New System.Drawing.Point(0, 16)
        Me.pnlRFPower.Name = "pnlRFPower"
        Me.pnlRFPower.Size = New System.Drawing.Size(320, 189)
        '
        'pnlStepRfMeasureInstructions
        '
        Me.pnlStepRfMeasureInstructions.Controls.Add(Me.txtStepRfMeasureInstructions)
        Me.pnlStepRfMeasureInstructions.Controls.Add(Me.lblStepRfMeasureTitle)
        Me.pnlStepRfMeasureInstructions.Location = New System.Drawing.Point(231, 177)
        Me.pnlStepRfMeasureInstructions.Name = "pnlStepRfMeasureInstructions"
        Me.pnlStepRfMeasureInstructions.Size = New System.Drawing.Size(320, 190)
        '
        'txtStepRfMeasureInstructions
        '
        Me.txtStepRfMeasureInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtStepRfMeasureInstructions.Location = New System.Drawing.Point(10, 19)
        Me.txtStepRfMeasureInstructions.Multiline = True
        Me.txtStepRfMeasureInstructions.Name = "txtStepRfMeasureInstructions"
        Me.txtStepRfMeasureInstructions.ReadOnly = True
        Me.txtStepRfMeasureInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStepRfMeasureInstructions.Size = New System.Drawing.Size(301, 165)
        Me.txtStepRfMeasureInstructions.TabIndex = 1
        Me.txtStepRfMeasureInstructions.Text = "txtStepRfMeasureInstruction"
        '
        'lblStepRfMeasureTitle
        '
        Me.lblStepRfMeasureTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStepRfMeasureTitle.Location = New System.Drawing.Point(13, 1)
        Me.lblStepRfMeasureTitle.Name = "lblStepRfMeasureTitle"
        Me.lblStepRfMeasureTitle.Size = New System.Drawing.Size(298, 21)
        Me.lblStepRfMeasureTitle.Text = "lblStepRfMeasureTitle"
        '
        'imgLoad
        '
        Me.imgLoad.AutoTransparent = False
        Me.imgLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgLoad.Checked = False
        Me.imgLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoad.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLoad.ImageDefault = CType(resources.GetObject("imgLoad.ImageDefault"), System.Drawing.Image)
        Me.imgLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.ImagePressed = CType(resources.GetObject("imgLoad.ImagePressed"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(252, 155)
        Me.imgLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoad.Size = New System.Drawing.Size(68, 32)
        Me.imgLoad.TabIndex = 228
        Me.imgLoad.TextDefault = "200"
        Me.imgLoad.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgPulsed
        '
        Me.imgPulsed.AutoTransparent = False
        Me.imgPulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgPulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgPulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgPulsed.Checked = False
        Me.imgPulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgPulsed.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgPulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgPulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgPulsed.ImageDefault = CType(resources.GetObject("imgPulsed.ImageDefault"), System.Drawing.Image)
        Me.imgPulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPulsed.ImagePressed = CType(resources.GetObject("imgPulsed.ImagePressed"), System.Drawing.Image)
        Me.imgPulsed.Location = New System.Drawing.Point(252, 117)
        Me.imgPulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPulsed.Name = "imgPulsed"
        Me.imgPulsed.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPulsed.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPulsed.Size = New System.Drawing.Size(68, 32)
        Me.imgPulsed.TabIndex = 229
        Me.imgPulsed.Tag = ""
        Me.imgPulsed.TextDefault = "CONT"
        Me.imgPulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgPulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAveraging
        '
        Me.imgAveraging.AutoTransparent = False
        Me.imgAveraging.BackColor = System.Drawing.Color.Transparent
        Me.imgAveraging.BorderColor = System.Drawing.Color.DarkGray
        Me.imgAveraging.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgAveraging.Checked = False
        Me.imgAveraging.FocusedColor = System.Drawing.Color.Empty
        Me.imgAveraging.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgAveraging.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgAveraging.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgAveraging.ImageDefault = CType(resources.GetObject("imgAveraging.ImageDefault"), System.Drawing.Image)
        Me.imgAveraging.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAveraging.ImagePressed = CType(resources.GetObject("imgAveraging.ImagePressed"), System.Drawing.Image)
        Me.imgAveraging.Location = New System.Drawing.Point(252, 40)
        Me.imgAveraging.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAveraging.Name = "imgAveraging"
        Me.imgAveraging.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAveraging.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAveraging.Size = New System.Drawing.Size(68, 32)
        Me.imgAveraging.TabIndex = 231
        Me.imgAveraging.Tag = ""
        Me.imgAveraging.TextDefault = "FAST"
        Me.imgAveraging.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgAveraging.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRange
        '
        Me.imgRange.AutoTransparent = False
        Me.imgRange.BackColor = System.Drawing.Color.Transparent
        Me.imgRange.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgRange.Checked = False
        Me.imgRange.FocusedColor = System.Drawing.Color.Empty
        Me.imgRange.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgRange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgRange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgRange.ImageDefault = CType(resources.GetObject("imgRange.ImageDefault"), System.Drawing.Image)
        Me.imgRange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRange.ImagePressed = CType(resources.GetObject("imgRange.ImagePressed"), System.Drawing.Image)
        Me.imgRange.Location = New System.Drawing.Point(252, 79)
        Me.imgRange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRange.Name = "imgRange"
        Me.imgRange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRange.Size = New System.Drawing.Size(68, 32)
        Me.imgRange.TabIndex = 230
        Me.imgRange.Tag = ""
        Me.imgRange.TextDefault = "AUTO"
        Me.imgRange.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgRange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeakageSelect
        '
        Me.imgLeakageSelect.AutoTransparent = False
        Me.imgLeakageSelect.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakageSelect.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakageSelect.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgLeakageSelect.Checked = False
        Me.imgLeakageSelect.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakageSelect.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLeakageSelect.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLeakageSelect.ImageDefault = CType(resources.GetObject("imgLeakageSelect.ImageDefault"), System.Drawing.Image)
        Me.imgLeakageSelect.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakageSelect.ImagePressed = CType(resources.GetObject("imgLeakageSelect.ImagePressed"), System.Drawing.Image)
        Me.imgLeakageSelect.Location = New System.Drawing.Point(134, 1)
        Me.imgLeakageSelect.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakageSelect.Name = "imgLeakageSelect"
        Me.imgLeakageSelect.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.Size = New System.Drawing.Size(83, 32)
        Me.imgLeakageSelect.TabIndex = 234
        Me.imgLeakageSelect.Tag = ""
        Me.imgLeakageSelect.TextDefault = "Leakage 1a"
        Me.imgLeakageSelect.TextLocation = New System.Drawing.Point(-1, 7)
        Me.imgLeakageSelect.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShowConnection
        '
        Me.imgShowConnection.AutoTransparent = False
        Me.imgShowConnection.BackColor = System.Drawing.Color.Transparent
        Me.imgShowConnection.BorderColor = System.Drawing.Color.Empty
        Me.imgShowConnection.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgShowConnection.Checked = False
        Me.imgShowConnection.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowConnection.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgShowConnection.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgShowConnection.ImageDefault = CType(resources.GetObject("imgShowConnection.ImageDefault"), System.Drawing.Image)
        Me.imgShowConnection.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.ImagePressed = CType(resources.GetObject("imgShowConnection.ImagePressed"), System.Drawing.Image)
        Me.imgShowConnection.Location = New System.Drawing.Point(252, 1)
        Me.imgShowConnection.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowConnection.Name = "imgShowConnection"
        Me.imgShowConnection.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowConnection.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Size = New System.Drawing.Size(68, 32)
        Me.imgShowConnection.TabIndex = 232
        Me.imgShowConnection.Tag = ""
        Me.imgShowConnection.TextDefault = "Test Setup"
        Me.imgShowConnection.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCapture
        '
        Me.imgCapture.AutoTransparent = False
        Me.imgCapture.BackColor = System.Drawing.Color.Transparent
        Me.imgCapture.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCapture.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgCapture.Checked = False
        Me.imgCapture.FocusedColor = System.Drawing.Color.Empty
        Me.imgCapture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCapture.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgCapture.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgCapture.ImageDefault = CType(resources.GetObject("imgCapture.ImageDefault"), System.Drawing.Image)
        Me.imgCapture.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCapture.ImagePressed = CType(resources.GetObject("imgCapture.ImagePressed"), System.Drawing.Image)
        Me.imgCapture.Location = New System.Drawing.Point(13, 1)
        Me.imgCapture.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCapture.Name = "imgCapture"
        Me.imgCapture.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCapture.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCapture.Size = New System.Drawing.Size(83, 32)
        Me.imgCapture.TabIndex = 112
        Me.imgCapture.TextDefault = "Capture"
        Me.imgCapture.TextLocation = New System.Drawing.Point(-1, 7)
        Me.imgCapture.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlLoadConfig
        '
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadOK)
        Me.pnlLoadConfig.Controls.Add(Me.lblCombinedLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label47)
        Me.pnlLoadConfig.Controls.Add(Me.Label48)
        Me.pnlLoadConfig.Controls.Add(Me.Label49)
        Me.pnlLoadConfig.Controls.Add(Me.imgExtLoad)
        Me.pnlLoadConfig.Controls.Add(Me.imgIntLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label50)
        Me.pnlLoadConfig.Controls.Add(Me.Label51)
        Me.pnlLoadConfig.Controls.Add(Me.optIntExt)
        Me.pnlLoadConfig.Controls.Add(Me.optExternal)
        Me.pnlLoadConfig.Controls.Add(Me.optInternal)
        Me.pnlLoadConfig.Controls.Add(Me.Label52)
        Me.pnlLoadConfig.Location = New System.Drawing.Point(4, 174)
        Me.pnlLoadConfig.Name = "pnlLoadConfig"
        Me.pnlLoadConfig.Size = New System.Drawing.Size(243, 132)
        Me.pnlLoadConfig.Visible = False
        '
        'imgLoadOK
        '
        Me.imgLoadOK.AutoTransparent = False
        Me.imgLoadOK.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadOK.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoadOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgLoadOK.Checked = False
        Me.imgLoadOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLoadOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgLoadOK.ImageDefault = CType(resources.GetObject("imgLoadOK.ImageDefault"), System.Drawing.Image)
        Me.imgLoadOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.ImagePressed = CType(resources.GetObject("imgLoadOK.ImagePressed"), System.Drawing.Image)
        Me.imgLoadOK.Location = New System.Drawing.Point(216, 5)
        Me.imgLoadOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadOK.Name = "imgLoadOK"
        Me.imgLoadOK.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoadOK.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoadOK.Size = New System.Drawing.Size(21, 21)
        Me.imgLoadOK.TabIndex = 63
        Me.imgLoadOK.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblCombinedLoad
        '
        Me.lblCombinedLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblCombinedLoad.Location = New System.Drawing.Point(7, 109)
        Me.lblCombinedLoad.Name = "lblCombinedLoad"
        Me.lblCombinedLoad.Size = New System.Drawing.Size(59, 18)
        Me.lblCombinedLoad.Text = "200"
        Me.lblCombinedLoad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label47.Location = New System.Drawing.Point(74, 109)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 18)
        Me.Label47.Text = "Total Load"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label48.Location = New System.Drawing.Point(74, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(73, 18)
        Me.Label48.Text = "External Load"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label49.Location = New System.Drawing.Point(74, 52)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(73, 18)
        Me.Label49.Text = "Internal Load"
        '
        'imgExtLoad
        '
        Me.imgExtLoad.AutoTransparent = False
        Me.imgExtLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgExtLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgExtLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgExtLoad.Checked = False
        Me.imgExtLoad.Enabled = False
        Me.imgExtLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgExtLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgExtLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgExtLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgExtLoad.ImageDefault = CType(resources.GetObject("imgExtLoad.ImageDefault"), System.Drawing.Image)
        Me.imgExtLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgExtLoad.ImagePressed = CType(resources.GetObject("imgExtLoad.ImagePressed"), System.Drawing.Image)
        Me.imgExtLoad.Location = New System.Drawing.Point(5, 77)
        Me.imgExtLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgExtLoad.Name = "imgExtLoad"
        Me.imgExtLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgExtLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgExtLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgExtLoad.TabIndex = 54
        Me.imgExtLoad.TextDefault = "0"
        Me.imgExtLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgExtLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgIntLoad
        '
        Me.imgIntLoad.AutoTransparent = False
        Me.imgIntLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgIntLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgIntLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgIntLoad.Checked = False
        Me.imgIntLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgIntLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgIntLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgIntLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgIntLoad.ImageDefault = CType(resources.GetObject("imgIntLoad.ImageDefault"), System.Drawing.Image)
        Me.imgIntLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgIntLoad.ImagePressed = CType(resources.GetObject("imgIntLoad.ImagePressed"), System.Drawing.Image)
        Me.imgIntLoad.Location = New System.Drawing.Point(5, 46)
        Me.imgIntLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgIntLoad.Name = "imgIntLoad"
        Me.imgIntLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgIntLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgIntLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgIntLoad.TabIndex = 53
        Me.imgIntLoad.TextDefault = "200"
        Me.imgIntLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgIntLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label50.Location = New System.Drawing.Point(29, 29)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(73, 18)
        Me.Label50.Text = "Load Values:"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label51.Location = New System.Drawing.Point(170, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 18)
        Me.Label51.Text = "Load Mode:"
        '
        'optIntExt
        '
        Me.optIntExt.Enabled = False
        Me.optIntExt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optIntExt.Location = New System.Drawing.Point(163, 103)
        Me.optIntExt.Name = "optIntExt"
        Me.optIntExt.Size = New System.Drawing.Size(71, 20)
        Me.optIntExt.TabIndex = 3
        Me.optIntExt.TabStop = False
        Me.optIntExt.Text = "Int\Ext"
        '
        'optExternal
        '
        Me.optExternal.Enabled = False
        Me.optExternal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optExternal.Location = New System.Drawing.Point(163, 77)
        Me.optExternal.Name = "optExternal"
        Me.optExternal.Size = New System.Drawing.Size(74, 20)
        Me.optExternal.TabIndex = 2
        Me.optExternal.TabStop = False
        Me.optExternal.Text = "External"
        '
        'optInternal
        '
        Me.optInternal.Checked = True
        Me.optInternal.Enabled = False
        Me.optInternal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInternal.Location = New System.Drawing.Point(163, 51)
        Me.optInternal.Name = "optInternal"
        Me.optInternal.Size = New System.Drawing.Size(74, 20)
        Me.optInternal.TabIndex = 1
        Me.optInternal.Text = "Internal"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(57, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(123, 18)
        Me.Label52.Text = "Load Configuration"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlAllMeasCont
        '
        Me.pnlAllMeasCont.Controls.Add(Me.Label56)
        Me.pnlAllMeasCont.Controls.Add(Me.Label58)
        Me.pnlAllMeasCont.Controls.Add(Me.Label57)
        Me.pnlAllMeasCont.Controls.Add(Me.Label88)
        Me.pnlAllMeasCont.Controls.Add(Me.Label89)
        Me.pnlAllMeasCont.Controls.Add(Me.Label90)
        Me.pnlAllMeasCont.Controls.Add(Me.Label91)
        Me.pnlAllMeasCont.Controls.Add(Me.Label92)
        Me.pnlAllMeasCont.Controls.Add(Me.Label93)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z9Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z8Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z7Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z6Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z5Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z4Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z3Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z2Cont)
        Me.pnlAllMeasCont.Controls.Add(Me.lblS6Z1Cont)
        Me.pnlAllMeasCont.Location = New System.Drawing.Point(15, 37)
        Me.pnlAllMeasCont.Name = "pnlAllMeasCont"
        Me.pnlAllMeasCont.Size = New System.Drawing.Size(245, 161)
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label56.Location = New System.Drawing.Point(56, 128)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 14)
        Me.Label56.Text = "kHz"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label58.Location = New System.Drawing.Point(56, 97)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 14)
        Me.Label58.Text = "Crest Factor"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label57.Location = New System.Drawing.Point(182, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 14)
        Me.Label57.Text = "mV Pk+"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label88.Location = New System.Drawing.Point(182, 70)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(70, 14)
        Me.Label88.Text = "mV Pk / P-P"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label89.Location = New System.Drawing.Point(182, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(70, 14)
        Me.Label89.Text = "mV Pk-Pk"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label90.Location = New System.Drawing.Point(182, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(70, 14)
        Me.Label90.Text = "mV Peak"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label91.Location = New System.Drawing.Point(54, 70)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 14)
        Me.Label91.Text = " Watts RMS"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label92.Location = New System.Drawing.Point(56, 42)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 14)
        Me.Label92.Text = "mA RMS"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label93.Location = New System.Drawing.Point(56, 15)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 14)
        Me.Label93.Text = "mV RMS"
        '
        'lblS6Z9Cont
        '
        Me.lblS6Z9Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z9Cont.Location = New System.Drawing.Point(-4, 128)
        Me.lblS6Z9Cont.Name = "lblS6Z9Cont"
        Me.lblS6Z9Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z9Cont.Text = "000.0"
        Me.lblS6Z9Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z8Cont
        '
        Me.lblS6Z8Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z8Cont.Location = New System.Drawing.Point(-4, 97)
        Me.lblS6Z8Cont.Name = "lblS6Z8Cont"
        Me.lblS6Z8Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z8Cont.Text = "000.0"
        Me.lblS6Z8Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z7Cont
        '
        Me.lblS6Z7Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z7Cont.Location = New System.Drawing.Point(121, 95)
        Me.lblS6Z7Cont.Name = "lblS6Z7Cont"
        Me.lblS6Z7Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z7Cont.Text = "000.0"
        Me.lblS6Z7Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z6Cont
        '
        Me.lblS6Z6Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z6Cont.Location = New System.Drawing.Point(121, 68)
        Me.lblS6Z6Cont.Name = "lblS6Z6Cont"
        Me.lblS6Z6Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z6Cont.Text = "000.0"
        Me.lblS6Z6Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z5Cont
        '
        Me.lblS6Z5Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z5Cont.Location = New System.Drawing.Point(121, 40)
        Me.lblS6Z5Cont.Name = "lblS6Z5Cont"
        Me.lblS6Z5Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z5Cont.Text = "000.0"
        Me.lblS6Z5Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z4Cont
        '
        Me.lblS6Z4Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z4Cont.Location = New System.Drawing.Point(121, 13)
        Me.lblS6Z4Cont.Name = "lblS6Z4Cont"
        Me.lblS6Z4Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z4Cont.Text = "000.0"
        Me.lblS6Z4Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z3Cont
        '
        Me.lblS6Z3Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z3Cont.Location = New System.Drawing.Point(-4, 68)
        Me.lblS6Z3Cont.Name = "lblS6Z3Cont"
        Me.lblS6Z3Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z3Cont.Text = "000.0"
        Me.lblS6Z3Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z2Cont
        '
        Me.lblS6Z2Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z2Cont.Location = New System.Drawing.Point(-4, 40)
        Me.lblS6Z2Cont.Name = "lblS6Z2Cont"
        Me.lblS6Z2Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z2Cont.Text = "000.0"
        Me.lblS6Z2Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z1Cont
        '
        Me.lblS6Z1Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z1Cont.Location = New System.Drawing.Point(-4, 13)
        Me.lblS6Z1Cont.Name = "lblS6Z1Cont"
        Me.lblS6Z1Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z1Cont.Text = "000.0"
        Me.lblS6Z1Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'imgDisplayMode
        '
        Me.imgDisplayMode.AutoTransparent = False
        Me.imgDisplayMode.BackColor = System.Drawing.Color.Transparent
        Me.imgDisplayMode.BorderColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OneClick
        Me.imgDisplayMode.Checked = False
        Me.imgDisplayMode.FocusedColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgDisplayMode.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgDisplayMode.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DownToUp)
        Me.imgDisplayMode.ImageDefault = CType(resources.GetObject("imgDisplayMode.ImageDefault"), System.Drawing.Image)
        Me.imgDisplayMode.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDisplayMode.ImagePressed = CType(resources.GetObject("imgDisplayMode.ImagePressed"), System.Drawing.Image)
        Me.imgDisplayMode.Location = New System.Drawing.Point(296, 51)
        Me.imgDisplayMode.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDisplayMode.Name = "imgDisplayMode"
        Me.imgDisplayMode.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Size = New System.Drawing.Size(68, 32)
        Me.imgDisplayMode.TabIndex = 233
        Me.imgDisplayMode.Tag = ""
        Me.imgDisplayMode.TextDefault = "Display Mode"
        Me.imgDisplayMode.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgDisplayMode.Visible = False
        Me.imgDisplayMode.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlInstruction
        '
        Me.pnlInstruction.Controls.Add(Me.txtInstruction)
        Me.pnlInstruction.Controls.Add(Me.lblTitle)
        Me.pnlInstruction.Location = New System.Drawing.Point(325, 541)
        Me.pnlInstruction.Name = "pnlInstruction"
        Me.pnlInstruction.Size = New System.Drawing.Size(320, 190)
        '
        'txtInstruction
        '
        Me.txtInstruction.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtInstruction.Location = New System.Drawing.Point(9, 19)
        Me.txtInstruction.Multiline = True
        Me.txtInstruction.Name = "txtInstruction"
        Me.txtInstruction.ReadOnly = True
    End Sub

End Class
