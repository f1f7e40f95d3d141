Partial Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        Label101.Size = New System.Drawing.Size(130, 17)
        Label101.Text = "Cycles Remaining"
        '
        'imgBurnInStartAuto
        '
        imgBurnInStartAuto.AutoTransparent = False
        Me.imgBurnInStartAuto.BackColor = System.Drawing.Color.Transparent
        imgBurnInStartAuto.BorderColor = System.Drawing.Color.Empty
        imgBurnInStartAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgBurnInStartAuto.Checked = False
        imgBurnInStartAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgBurnInStartAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgBurnInStartAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInStartAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInStartAuto.ImageDefault = CType(resources.GetObject("imgBurnInStartAuto.ImageDefault"), System.Drawing.Image)
        imgBurnInStartAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        imgBurnInStartAuto.ImagePressed = CType(resources.GetObject("imgBurnInStartAuto.ImagePressed"), System.Drawing.Image)
        Me.imgBurnInStartAuto.Location = New System.Drawing.Point(72, 157)
        imgBurnInStartAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBurnInStartAuto.Name = "imgBurnInStartAuto"
        imgBurnInStartAuto.PressedBackColor = System.Drawing.Color.Empty
        imgBurnInStartAuto.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBurnInStartAuto.Size = New System.Drawing.Size(158, 34)
        Me.imgBurnInStartAuto.TabIndex = 212
        Me.imgBurnInStartAuto.Tag = "syst:fanc"
        imgBurnInStartAuto.TextDefault = "Start Burn In "
        imgBurnInStartAuto.TextLocation = New System.Drawing.Point(-1, 8)
        imgBurnInStartAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optBurnInAuto
        '
        Me.optBurnInAuto.Location = New System.Drawing.Point(183, 3)
        Me.optBurnInAuto.Name = "optBurnInAuto"
        Me.optBurnInAuto.Size = New System.Drawing.Size(104, 17)
        Me.optBurnInAuto.TabIndex = 231
        Me.optBurnInAuto.TabStop = False
        Me.optBurnInAuto.Text = "Auto Burn In"
        '
        'optBurnInManual
        '
        Me.optBurnInManual.Checked = True
        Me.optBurnInManual.Location = New System.Drawing.Point(45, 3)
        Me.optBurnInManual.Name = "optBurnInManual"
        Me.optBurnInManual.Size = New System.Drawing.Size(117, 17)
        Me.optBurnInManual.TabIndex = 230
        Me.optBurnInManual.Text = "Manual Burn In"
        '
        'pnlBurnInManual
        '
        Me.pnlBurnInManual.Controls.Add(Me.lblBurnInInstructions)
        Me.pnlBurnInManual.Controls.Add(Me.cboBurnInOutput)
        Me.pnlBurnInManual.Controls.Add(Me.Label83)
        Me.pnlBurnInManual.Controls.Add(Me.imgBurnInOffTime)
        Me.pnlBurnInManual.Controls.Add(Me.Label82)
        Me.pnlBurnInManual.Controls.Add(Me.imgBurnInOnTime)
        Me.pnlBurnInManual.Controls.Add(Me.Label81)
        Me.pnlBurnInManual.Controls.Add(Me.imgBurnInCycles)
        Me.pnlBurnInManual.Controls.Add(Me.Label79)
        Me.pnlBurnInManual.Controls.Add(Me.Label78)
        Me.pnlBurnInManual.Controls.Add(Me.cboBurnInLoad)
        Me.pnlBurnInManual.Controls.Add(Me.Label76)
        Me.pnlBurnInManual.Controls.Add(Me.pnlBurnInStatus)
        Me.pnlBurnInManual.Controls.Add(Me.imgBurnInStart)
        Me.pnlBurnInManual.Location = New System.Drawing.Point(21, 45)
        Me.pnlBurnInManual.Name = "pnlBurnInManual"
        Me.pnlBurnInManual.Size = New System.Drawing.Size(307, 195)
        '
        'lblBurnInInstructions
        '
        Me.lblBurnInInstructions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblBurnInInstructions.Location = New System.Drawing.Point(164, 18)
        Me.lblBurnInInstructions.Name = "lblBurnInInstructions"
        Me.lblBurnInInstructions.Size = New System.Drawing.Size(125, 114)
        Me.lblBurnInInstructions.Text = "lblBurnInInstructions"
        '
        'cboBurnInOutput
        '
        Me.cboBurnInOutput.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBurnInOutput.Items.Add("1")
        Me.cboBurnInOutput.Items.Add("2")
        Me.cboBurnInOutput.Items.Add("3")
        Me.cboBurnInOutput.Items.Add("4")
        Me.cboBurnInOutput.Items.Add("5")
        Me.cboBurnInOutput.Location = New System.Drawing.Point(85, 18)
        Me.cboBurnInOutput.Name = "cboBurnInOutput"
        Me.cboBurnInOutput.Size = New System.Drawing.Size(65, 22)
        Me.cboBurnInOutput.TabIndex = 221
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label83.Location = New System.Drawing.Point(85, 1)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 18)
        Me.Label83.Text = "FootSwitch"
        '
        'imgBurnInOffTime
        '
        imgBurnInOffTime.AutoTransparent = False
        Me.imgBurnInOffTime.BackColor = System.Drawing.Color.Transparent
        imgBurnInOffTime.BorderColor = System.Drawing.Color.DarkGray
        imgBurnInOffTime.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgBurnInOffTime.Checked = False
        imgBurnInOffTime.FocusedColor = System.Drawing.Color.Empty
        Me.imgBurnInOffTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgBurnInOffTime.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInOffTime.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInOffTime.ImageDefault = CType(resources.GetObject("imgBurnInOffTime.ImageDefault"), System.Drawing.Image)
        imgBurnInOffTime.ImageLocation = New System.Drawing.Point(-1, -1)
        imgBurnInOffTime.ImagePressed = CType(resources.GetObject("imgBurnInOffTime.ImagePressed"), System.Drawing.Image)
        Me.imgBurnInOffTime.Location = New System.Drawing.Point(86, 81)
        imgBurnInOffTime.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBurnInOffTime.Name = "imgBurnInOffTime"
        imgBurnInOffTime.PressedBackColor = System.Drawing.Color.Empty
        imgBurnInOffTime.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBurnInOffTime.Size = New System.Drawing.Size(61, 27)
        Me.imgBurnInOffTime.TabIndex = 218
        Me.imgBurnInOffTime.Tag = "Enter Burn In Off Time in Seconds"
        imgBurnInOffTime.TextDefault = "20"
        imgBurnInOffTime.TextLocation = New System.Drawing.Point(-1, 5)
        imgBurnInOffTime.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label82.Location = New System.Drawing.Point(7, 85)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(82, 18)
        Me.Label82.Text = "Off Time"
        '
        'imgBurnInOnTime
        '
        imgBurnInOnTime.AutoTransparent = False
        Me.imgBurnInOnTime.BackColor = System.Drawing.Color.Transparent
        imgBurnInOnTime.BorderColor = System.Drawing.Color.DarkGray
        imgBurnInOnTime.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgBurnInOnTime.Checked = False
        imgBurnInOnTime.FocusedColor = System.Drawing.Color.Empty
        Me.imgBurnInOnTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgBurnInOnTime.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInOnTime.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInOnTime.ImageDefault = CType(resources.GetObject("imgBurnInOnTime.ImageDefault"), System.Drawing.Image)
        imgBurnInOnTime.ImageLocation = New System.Drawing.Point(-1, -1)
        imgBurnInOnTime.ImagePressed = CType(resources.GetObject("imgBurnInOnTime.ImagePressed"), System.Drawing.Image)
        Me.imgBurnInOnTime.Location = New System.Drawing.Point(86, 46)
        imgBurnInOnTime.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBurnInOnTime.Name = "imgBurnInOnTime"
        imgBurnInOnTime.PressedBackColor = System.Drawing.Color.Empty
        imgBurnInOnTime.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBurnInOnTime.Size = New System.Drawing.Size(61, 27)
        Me.imgBurnInOnTime.TabIndex = 215
        Me.imgBurnInOnTime.Tag = "Enter Burn In On Time in Seconds"
        imgBurnInOnTime.TextDefault = "10"
        imgBurnInOnTime.TextLocation = New System.Drawing.Point(-1, 5)
        imgBurnInOnTime.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label81.Location = New System.Drawing.Point(7, 50)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 18)
        Me.Label81.Text = "On Time"
        '
        'imgBurnInCycles
        '
        imgBurnInCycles.AutoTransparent = False
        Me.imgBurnInCycles.BackColor = System.Drawing.Color.Transparent
        imgBurnInCycles.BorderColor = System.Drawing.Color.DarkGray
        imgBurnInCycles.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgBurnInCycles.Checked = False
        imgBurnInCycles.FocusedColor = System.Drawing.Color.Empty
        Me.imgBurnInCycles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgBurnInCycles.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInCycles.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInCycles.ImageDefault = CType(resources.GetObject("imgBurnInCycles.ImageDefault"), System.Drawing.Image)
        imgBurnInCycles.ImageLocation = New System.Drawing.Point(-1, -1)
        imgBurnInCycles.ImagePressed = CType(resources.GetObject("imgBurnInCycles.ImagePressed"), System.Drawing.Image)
        Me.imgBurnInCycles.Location = New System.Drawing.Point(86, 118)
        imgBurnInCycles.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBurnInCycles.Name = "imgBurnInCycles"
        imgBurnInCycles.PressedBackColor = System.Drawing.Color.Empty
        imgBurnInCycles.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBurnInCycles.Size = New System.Drawing.Size(61, 27)
        Me.imgBurnInCycles.TabIndex = 211
        Me.imgBurnInCycles.Tag = "Enter Burn In Cycle Count"
        imgBurnInCycles.TextDefault = "10"
        imgBurnInCycles.TextLocation = New System.Drawing.Point(-1, 5)
        imgBurnInCycles.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label79.Location = New System.Drawing.Point(7, 122)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(82, 18)
        Me.Label79.Text = "Cycle Count"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label78.Location = New System.Drawing.Point(162, 1)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(131, 24)
        Me.Label78.Text = "Instructions"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboBurnInLoad
        '
        Me.cboBurnInLoad.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBurnInLoad.Items.Add("1")
        Me.cboBurnInLoad.Items.Add("2")
        Me.cboBurnInLoad.Items.Add("4")
        Me.cboBurnInLoad.Items.Add("8")
        Me.cboBurnInLoad.Items.Add("16")
        Me.cboBurnInLoad.Items.Add("25")
        Me.cboBurnInLoad.Items.Add("50")
        Me.cboBurnInLoad.Items.Add("100")
        Me.cboBurnInLoad.Items.Add("200")
        Me.cboBurnInLoad.Items.Add("400")
        Me.cboBurnInLoad.Items.Add("800")
        Me.cboBurnInLoad.Items.Add("1600")
        Me.cboBurnInLoad.Items.Add("3200")
        Me.cboBurnInLoad.Location = New System.Drawing.Point(0, 18)
        Me.cboBurnInLoad.Name = "cboBurnInLoad"
        Me.cboBurnInLoad.Size = New System.Drawing.Size(79, 22)
        Me.cboBurnInLoad.TabIndex = 1
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label76.Location = New System.Drawing.Point(0, 1)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(79, 18)
        Me.Label76.Text = "Select Load"
        '
        'pnlBurnInStatus
        '
        Me.pnlBurnInStatus.Controls.Add(Me.Label87)
        Me.pnlBurnInStatus.Controls.Add(Me.Label86)
        Me.pnlBurnInStatus.Controls.Add(Me.lblBurnInWatts)
        Me.pnlBurnInStatus.Controls.Add(Me.lblBurnInMa)
        Me.pnlBurnInStatus.Controls.Add(Me.lblTimeRemaining)
        Me.pnlBurnInStatus.Controls.Add(Me.Label85)
        Me.pnlBurnInStatus.Controls.Add(Me.imgAbortBurnIn)
        Me.pnlBurnInStatus.Controls.Add(Me.lblCyclesRemaining)
        Me.pnlBurnInStatus.Controls.Add(Me.Label80)
        Me.pnlBurnInStatus.Location = New System.Drawing.Point(12, 129)
        Me.pnlBurnInStatus.Name = "pnlBurnInStatus"
        Me.pnlBurnInStatus.Size = New System.Drawing.Size(293, 62)
        Me.pnlBurnInStatus.Visible = False
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label87.Location = New System.Drawing.Point(272, 3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(19, 17)
        Me.Label87.Text = "W"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label86.Location = New System.Drawing.Point(192, 3)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 17)
        Me.Label86.Text = "mA"
        '
        'lblBurnInWatts
        '
        Me.lblBurnInWatts.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBurnInWatts.Location = New System.Drawing.Point(228, 3)
        Me.lblBurnInWatts.Name = "lblBurnInWatts"
        Me.lblBurnInWatts.Size = New System.Drawing.Size(42, 17)
        Me.lblBurnInWatts.Text = "10"
        Me.lblBurnInWatts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBurnInMa
        '
        Me.lblBurnInMa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBurnInMa.Location = New System.Drawing.Point(148, 3)
        Me.lblBurnInMa.Name = "lblBurnInMa"
        Me.lblBurnInMa.Size = New System.Drawing.Size(42, 17)
        Me.lblBurnInMa.Text = "10"
        Me.lblBurnInMa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTimeRemaining
        '
        Me.lblTimeRemaining.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTimeRemaining.Location = New System.Drawing.Point(131, 44)
        Me.lblTimeRemaining.Name = "lblTimeRemaining"
        Me.lblTimeRemaining.Size = New System.Drawing.Size(52, 17)
        Me.lblTimeRemaining.Text = "10"
        Me.lblTimeRemaining.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label85.Location = New System.Drawing.Point(12, 44)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(130, 17)
        Me.Label85.Text = "Time Remaining"
        '
        'imgAbortBurnIn
        '
        imgAbortBurnIn.AutoTransparent = False
        Me.imgAbortBurnIn.BackColor = System.Drawing.Color.Transparent
        imgAbortBurnIn.BorderColor = System.Drawing.Color.DarkGray
        imgAbortBurnIn.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgAbortBurnIn.Checked = False
        imgAbortBurnIn.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbortBurnIn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgAbortBurnIn.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgAbortBurnIn.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgAbortBurnIn.ImageDefault = CType(resources.GetObject("imgAbortBurnIn.ImageDefault"), System.Drawing.Image)
        imgAbortBurnIn.ImageLocation = New System.Drawing.Point(-1, -1)
        imgAbortBurnIn.ImagePressed = CType(resources.GetObject("imgAbortBurnIn.ImagePressed"), System.Drawing.Image)
        Me.imgAbortBurnIn.Location = New System.Drawing.Point(206, 32)
        imgAbortBurnIn.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbortBurnIn.Name = "imgAbortBurnIn"
        imgAbortBurnIn.PressedBackColor = System.Drawing.Color.Empty
        imgAbortBurnIn.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbortBurnIn.Size = New System.Drawing.Size(61, 27)
        Me.imgAbortBurnIn.TabIndex = 212
        Me.imgAbortBurnIn.Tag = "Enter Low Range Zero Offset"
        imgAbortBurnIn.TextDefault = "Abort"
        imgAbortBurnIn.TextLocation = New System.Drawing.Point(-1, 5)
        imgAbortBurnIn.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblCyclesRemaining
        '
        Me.lblCyclesRemaining.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCyclesRemaining.Location = New System.Drawing.Point(131, 24)
        Me.lblCyclesRemaining.Name = "lblCyclesRemaining"
        Me.lblCyclesRemaining.Size = New System.Drawing.Size(52, 17)
        Me.lblCyclesRemaining.Text = "10"
        Me.lblCyclesRemaining.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label80.Location = New System.Drawing.Point(12, 24)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(130, 17)
        Me.Label80.Text = "Cycles Remaining"
        '
        'imgBurnInStart
        '
        imgBurnInStart.AutoTransparent = False
        Me.imgBurnInStart.BackColor = System.Drawing.Color.Transparent
        imgBurnInStart.BorderColor = System.Drawing.Color.Empty
        imgBurnInStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgBurnInStart.Checked = False
        imgBurnInStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgBurnInStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgBurnInStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgBurnInStart.ImageDefault = CType(resources.GetObject("imgBurnInStart.ImageDefault"), System.Drawing.Image)
        imgBurnInStart.ImageLocation = New System.Drawing.Point(-1, -1)
        imgBurnInStart.ImagePressed = CType(resources.GetObject("imgBurnInStart.ImagePressed"), System.Drawing.Image)
        Me.imgBurnInStart.Location = New System.Drawing.Point(72, 157)
        imgBurnInStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgBurnInStart.Name = "imgBurnInStart"
        imgBurnInStart.PressedBackColor = System.Drawing.Color.Empty
        imgBurnInStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgBurnInStart.Size = New System.Drawing.Size(158, 34)
        Me.imgBurnInStart.TabIndex = 212
        Me.imgBurnInStart.Tag = "syst:fanc"
        imgBurnInStart.TextDefault = "Start Burn In "
        imgBurnInStart.TextLocation = New System.Drawing.Point(-1, 8)
        imgBurnInStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.imgRlySetAll)
        Me.TabPage1.Controls.Add(Me.imgRlyClrAll)
        Me.TabPage1.Controls.Add(Me.imgRlyWrite)
        Me.TabPage1.Controls.Add(Me.imgRlyRead)
        Me.TabPage1.Controls.Add(Me.CheckBox25)
        Me.TabPage1.Controls.Add(Me.CheckBox26)
        Me.TabPage1.Controls.Add(Me.CheckBox27)
        Me.TabPage1.Controls.Add(Me.CheckBox28)
        Me.TabPage1.Controls.Add(Me.CheckBox29)
        Me.TabPage1.Controls.Add(Me.CheckBox30)
        Me.TabPage1.Controls.Add(Me.CheckBox31)
        Me.TabPage1.Controls.Add(Me.CheckBox32)
        Me.TabPage1.Controls.Add(Me.CheckBox17)
        Me.TabPage1.Controls.Add(Me.CheckBox18)
        Me.TabPage1.Controls.Add(Me.CheckBox19)
        Me.TabPage1.Controls.Add(Me.CheckBox20)
        Me.TabPage1.Controls.Add(Me.CheckBox21)
        Me.TabPage1.Controls.Add(Me.CheckBox22)
        Me.TabPage1.Controls.Add(Me.CheckBox23)
        Me.TabPage1.Controls.Add(Me.CheckBox24)
        Me.TabPage1.Controls.Add(Me.CheckBox9)
        Me.TabPage1.Controls.Add(Me.CheckBox10)
        Me.TabPage1.Controls.Add(Me.CheckBox11)
        Me.TabPage1.Controls.Add(Me.CheckBox12)
        Me.TabPage1.Controls.Add(Me.CheckBox13)
        Me.TabPage1.Controls.Add(Me.CheckBox14)
        Me.TabPage1.Controls.Add(Me.CheckBox15)
        Me.TabPage1.Controls.Add(Me.CheckBox16)
        Me.TabPage1.Controls.Add(Me.CheckBox7)
        Me.TabPage1.Controls.Add(Me.CheckBox8)
        Me.TabPage1.Controls.Add(Me.CheckBox5)
        Me.TabPage1.Controls.Add(Me.CheckBox6)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.CheckBox4)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(314, 213)
        Me.TabPage1.Text = "Relays"
        '
        'imgRlySetAll
        '
        imgRlySetAll.AutoTransparent = False
        Me.imgRlySetAll.BackColor = System.Drawing.Color.Transparent
        imgRlySetAll.BorderColor = System.Drawing.Color.DarkGray
        imgRlySetAll.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgRlySetAll.Checked = False
        imgRlySetAll.FocusedColor = System.Drawing.Color.Empty
        Me.imgRlySetAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgRlySetAll.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlySetAll.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlySetAll.ImageDefault = CType(resources.GetObject("imgRlySetAll.ImageDefault"), System.Drawing.Image)
        imgRlySetAll.ImageLocation = New System.Drawing.Point(-1, -1)
        imgRlySetAll.ImagePressed = CType(resources.GetObject("imgRlySetAll.ImagePressed"), System.Drawing.Image)
        Me.imgRlySetAll.Location = New System.Drawing.Point(3, 183)
        imgRlySetAll.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRlySetAll.Name = "imgRlySetAll"
        imgRlySetAll.PressedBackColor = System.Drawing.Color.PowderBlue
        imgRlySetAll.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRlySetAll.Size = New System.Drawing.Size(61, 27)
        Me.imgRlySetAll.TabIndex = 212
        Me.imgRlySetAll.Tag = "syst.almt"
        imgRlySetAll.TextDefault = "Set All"
        imgRlySetAll.TextLocation = New System.Drawing.Point(-1, 5)
        imgRlySetAll.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRlyClrAll
        '
        imgRlyClrAll.AutoTransparent = False
        Me.imgRlyClrAll.BackColor = System.Drawing.Color.Transparent
        imgRlyClrAll.BorderColor = System.Drawing.Color.DarkGray
        imgRlyClrAll.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgRlyClrAll.Checked = False
        imgRlyClrAll.FocusedColor = System.Drawing.Color.Empty
        Me.imgRlyClrAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgRlyClrAll.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyClrAll.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyClrAll.ImageDefault = CType(resources.GetObject("imgRlyClrAll.ImageDefault"), System.Drawing.Image)
        imgRlyClrAll.ImageLocation = New System.Drawing.Point(-1, -1)
        imgRlyClrAll.ImagePressed = CType(resources.GetObject("imgRlyClrAll.ImagePressed"), System.Drawing.Image)
        Me.imgRlyClrAll.Location = New System.Drawing.Point(85, 183)
        imgRlyClrAll.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRlyClrAll.Name = "imgRlyClrAll"
        imgRlyClrAll.PressedBackColor = System.Drawing.Color.PowderBlue
        imgRlyClrAll.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRlyClrAll.Size = New System.Drawing.Size(61, 27)
        Me.imgRlyClrAll.TabIndex = 211
        Me.imgRlyClrAll.Tag = "syst.almt"
        imgRlyClrAll.TextDefault = "Clear All"
        imgRlyClrAll.TextLocation = New System.Drawing.Point(-1, 5)
        imgRlyClrAll.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRlyWrite
        '
        imgRlyWrite.AutoTransparent = False
        Me.imgRlyWrite.BackColor = System.Drawing.Color.Transparent
        imgRlyWrite.BorderColor = System.Drawing.Color.DarkGray
        imgRlyWrite.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgRlyWrite.Checked = False
        imgRlyWrite.FocusedColor = System.Drawing.Color.Empty
        Me.imgRlyWrite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgRlyWrite.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyWrite.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyWrite.ImageDefault = CType(resources.GetObject("imgRlyWrite.ImageDefault"), System.Drawing.Image)
        imgRlyWrite.ImageLocation = New System.Drawing.Point(-1, -1)
        imgRlyWrite.ImagePressed = CType(resources.GetObject("imgRlyWrite.ImagePressed"), System.Drawing.Image)
        Me.imgRlyWrite.Location = New System.Drawing.Point(247, 183)
        imgRlyWrite.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRlyWrite.Name = "imgRlyWrite"
        imgRlyWrite.PressedBackColor = System.Drawing.Color.PowderBlue
        imgRlyWrite.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRlyWrite.Size = New System.Drawing.Size(61, 27)
        Me.imgRlyWrite.TabIndex = 178
        Me.imgRlyWrite.Tag = "syst.almt"
        imgRlyWrite.TextDefault = "Write"
        imgRlyWrite.TextLocation = New System.Drawing.Point(-1, 5)
        imgRlyWrite.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRlyRead
        '
        imgRlyRead.AutoTransparent = False
        Me.imgRlyRead.BackColor = System.Drawing.Color.Transparent
        imgRlyRead.BorderColor = System.Drawing.Color.DarkGray
        imgRlyRead.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Gradient
        imgRlyRead.Checked = False
        imgRlyRead.FocusedColor = System.Drawing.Color.Empty
        Me.imgRlyRead.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgRlyRead.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyRead.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        imgRlyRead.ImageDefault = CType(resources.GetObject("imgRlyRead.ImageDefault"), System.Drawing.Image)
        imgRlyRead.ImageLocation = New System.Drawing.Point(-1, -1)
        imgRlyRead.ImagePressed = CType(resources.GetObject("imgRlyRead.ImagePressed"), System.Drawing.Image)
        Me.imgRlyRead.Location = New System.Drawing.Point(167, 183)
        imgRlyRead.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRlyRead.Name = "imgRlyRead"
        imgRlyRead.PressedBackColor = System.Drawing.Color.PowderBlue
        imgRlyRead.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgRlyRead.Size = New System.Drawing.Size(61, 27)
        Me.imgRlyRead.TabIndex = 177
        Me.imgRlyRead.Tag = "syst.almt"
        imgRlyRead.TextDefault = "Read"
        imgRlyRead.TextLocation = New System.Drawing.Point(-1, 5)
        imgRlyRead.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'CheckBox25
        '
        Me.CheckBox25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox25.Location = New System.Drawing.Point(242, 158)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox25.TabIndex = 210
        Me.CheckBox25.Tag = "1,128"
        Me.CheckBox25.Text = "EXT_8"
        '
        'CheckBox26
        '
        Me.CheckBox26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox26.Location = New System.Drawing.Point(242, 136)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox26.TabIndex = 209
        Me.CheckBox26.Tag = "1,64"
        Me.CheckBox26.Text = "EXT_7"
        '
        'CheckBox27
        '
        Me.CheckBox27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox27.Location = New System.Drawing.Point(242, 114)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox27.TabIndex = 208
        Me.CheckBox27.Tag = "1,32"
        Me.CheckBox27.Text = "EXT_6"
        '
        'CheckBox28
        '
        Me.CheckBox28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox28.Location = New System.Drawing.Point(242, 92)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox28.TabIndex = 207
        Me.CheckBox28.Tag = "1,16"
        Me.CheckBox28.Text = "EXT_5"
        '
        'CheckBox29
        '
        Me.CheckBox29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox29.Location = New System.Drawing.Point(242, 70)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox29.TabIndex = 206
        Me.CheckBox29.Tag = "1,8"
        Me.CheckBox29.Text = "EXT_4"
        '
        'CheckBox30
        '
        Me.CheckBox30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox30.Location = New System.Drawing.Point(242, 48)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox30.TabIndex = 205
        Me.CheckBox30.Tag = "1,4"
        Me.CheckBox30.Text = "EXT_3"
        '
        'CheckBox31
        '
        Me.CheckBox31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox31.Location = New System.Drawing.Point(242, 26)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox31.TabIndex = 204
        Me.CheckBox31.Tag = "1,2"
        Me.CheckBox31.Text = "EXT_2"
        '
        'CheckBox32
        '
        Me.CheckBox32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox32.Location = New System.Drawing.Point(242, 4)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox32.TabIndex = 203
        Me.CheckBox32.Tag = "1,1"
        Me.CheckBox32.Text = "EXT_1"
        '
        'CheckBox17
        '
        Me.CheckBox17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox17.Location = New System.Drawing.Point(146, 157)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox17.TabIndex = 202
        Me.CheckBox17.Tag = "1,32768"
        Me.CheckBox17.Text = "Disp_Short"
        '
        'CheckBox18
        '
        Me.CheckBox18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox18.Location = New System.Drawing.Point(146, 135)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox18.TabIndex = 201
        Me.CheckBox18.Tag = "1,16384"
        Me.CheckBox18.Text = "Liga_En"
        '
        'CheckBox19
        '
        Me.CheckBox19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox19.Location = New System.Drawing.Point(146, 113)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox19.TabIndex = 200
        Me.CheckBox19.Tag = "1,8192"
        Me.CheckBox19.Text = "Act_Meas"
        '
        'CheckBox20
        '
        Me.CheckBox20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox20.Location = New System.Drawing.Point(146, 91)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox20.TabIndex = 199
        Me.CheckBox20.Tag = "1,4096"
        Me.CheckBox20.Text = "DISP2"
        '
        'CheckBox21
        '
        Me.CheckBox21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox21.Location = New System.Drawing.Point(146, 69)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox21.TabIndex = 198
        Me.CheckBox21.Tag = "1,2048"
        Me.CheckBox21.Text = "N/C"
        '
        'CheckBox22
        '
        Me.CheckBox22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox22.Location = New System.Drawing.Point(146, 47)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox22.TabIndex = 197
        Me.CheckBox22.Tag = "1,1024"
        Me.CheckBox22.Text = "Disp_Meas"
        '
        'CheckBox23
        '
        Me.CheckBox23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox23.Location = New System.Drawing.Point(146, 25)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox23.TabIndex = 196
        Me.CheckBox23.Tag = "1,512"
        Me.CheckBox23.Text = "Lkg_3"
        '
        'CheckBox24
        '
        Me.CheckBox24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox24.Location = New System.Drawing.Point(146, 3)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox24.TabIndex = 195
        Me.CheckBox24.Tag = "1,256"
        Me.CheckBox24.Text = "Lkg_Earth"
        '
        'CheckBox9
        '
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox9.Location = New System.Drawing.Point(63, 158)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(83, 21)
        Me.CheckBox9.TabIndex = 194
        Me.CheckBox9.Tag = "0,128"
        Me.CheckBox9.Text = "Lkg_2"
        '
        'CheckBox10
        '
        Me.CheckBox10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox10.Location = New System.Drawing.Point(63, 136)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(83, 21)
        Me.CheckBox10.TabIndex = 193
        Me.CheckBox10.Tag = "0,64"
        Me.CheckBox10.Text = "Aux_En"
        '
        'CheckBox11
        '
        Me.CheckBox11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox11.Location = New System.Drawing.Point(63, 114)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(83, 21)
        Me.CheckBox11.TabIndex = 192
        Me.CheckBox11.Tag = "0,32"
        Me.CheckBox11.Text = "BB_SH"
    End Sub

End Class
