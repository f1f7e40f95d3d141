Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'imgAddLoad
        '
        Me.imgAddLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgAddLoad.TabIndex = 24
        Me.imgAddLoad.TextDefault = "Add Load"
        Me.imgAddLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAddLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSaveList
        '
        Me.imgSaveList.AutoTransparent = False
        Me.imgSaveList.BackColor = System.Drawing.Color.Transparent
        Me.imgSaveList.BorderColor = System.Drawing.Color.Empty
        Me.imgSaveList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysFlat
        Me.imgSaveList.Checked = False
        Me.imgSaveList.FocusedColor = System.Drawing.Color.Empty
        Me.imgSaveList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSaveList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgSaveList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgSaveList.ImageDefault = CType(resources.GetObject("imgSaveList.ImageDefault"), System.Drawing.Image)
        Me.imgSaveList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveList.ImagePressed = CType(resources.GetObject("imgSaveList.ImagePressed"), System.Drawing.Image)
        Me.imgSaveList.Location = New System.Drawing.Point(5, 62)
        Me.imgSaveList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSaveList.Name = "imgSaveList"
        Me.imgSaveList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSaveList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSaveList.Size = New System.Drawing.Size(83, 27)
        Me.imgSaveList.TabIndex = 22
        Me.imgSaveList.TextDefault = "Save List"
        Me.imgSaveList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSaveList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadList
        '
        Me.imgLoadList.AutoTransparent = False
        Me.imgLoadList.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadList.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysFlat
        Me.imgLoadList.Checked = False
        Me.imgLoadList.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadList.ImageDefault = CType(resources.GetObject("imgLoadList.ImageDefault"), System.Drawing.Image)
        Me.imgLoadList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadList.ImagePressed = CType(resources.GetObject("imgLoadList.ImagePressed"), System.Drawing.Image)
        Me.imgLoadList.Location = New System.Drawing.Point(5, 23)
        Me.imgLoadList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadList.Name = "imgLoadList"
        Me.imgLoadList.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadList.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadList.Size = New System.Drawing.Size(83, 27)
        Me.imgLoadList.TabIndex = 21
        Me.imgLoadList.TextDefault = "Open List"
        Me.imgLoadList.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadList.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstLoadList
        '
        Me.lstLoadList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstLoadList.Items.Add("50")
        Me.lstLoadList.Items.Add("100")
        Me.lstLoadList.Items.Add("150")
        Me.lstLoadList.Items.Add("200")
        Me.lstLoadList.Items.Add("250")
        Me.lstLoadList.Items.Add("300")
        Me.lstLoadList.Items.Add("350")
        Me.lstLoadList.Items.Add("400")
        Me.lstLoadList.Items.Add("450")
        Me.lstLoadList.Items.Add("500")
        Me.lstLoadList.Items.Add("550")
        Me.lstLoadList.Items.Add("600")
        Me.lstLoadList.Items.Add("650")
        Me.lstLoadList.Items.Add("700")
        Me.lstLoadList.Items.Add("750")
        Me.lstLoadList.Location = New System.Drawing.Point(98, 19)
        Me.lstLoadList.Name = "lstLoadList"
        Me.lstLoadList.Size = New System.Drawing.Size(103, 107)
        Me.lstLoadList.TabIndex = 1
        '
        'optTableLoads
        '
        Me.optTableLoads.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTableLoads.Location = New System.Drawing.Point(168, -1)
        Me.optTableLoads.Name = "optTableLoads"
        Me.optTableLoads.Size = New System.Drawing.Size(146, 25)
        Me.optTableLoads.TabIndex = 2
        Me.optTableLoads.Text = "List Based Loads"
        '
        'optStepLoads
        '
        Me.optStepLoads.Checked = True
        Me.optStepLoads.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepLoads.Location = New System.Drawing.Point(11, -1)
        Me.optStepLoads.Name = "optStepLoads"
        Me.optStepLoads.Size = New System.Drawing.Size(151, 25)
        Me.optStepLoads.TabIndex = 1
        Me.optStepLoads.Text = "Step Based Loads"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TabControl3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(316, 217)
        Me.TabPage6.Text = " Setup Power"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl3.Location = New System.Drawing.Point(-4, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(316, 180)
        Me.TabControl3.TabIndex = 7
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.imgSinglePower)
        Me.TabPage7.Controls.Add(Me.Label14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(308, 151)
        Me.TabPage7.Text = "Single Power Level"
        '
        'imgSinglePower
        '
        Me.imgSinglePower.AutoTransparent = False
        Me.imgSinglePower.BackColor = System.Drawing.Color.Transparent
        Me.imgSinglePower.BorderColor = System.Drawing.Color.Empty
        Me.imgSinglePower.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgSinglePower.Checked = False
        Me.imgSinglePower.FocusedColor = System.Drawing.Color.Empty
        Me.imgSinglePower.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold)
        Me.imgSinglePower.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgSinglePower.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgSinglePower.ImageDefault = CType(resources.GetObject("imgSinglePower.ImageDefault"), System.Drawing.Image)
        Me.imgSinglePower.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSinglePower.ImagePressed = CType(resources.GetObject("imgSinglePower.ImagePressed"), System.Drawing.Image)
        Me.imgSinglePower.Location = New System.Drawing.Point(58, 53)
        Me.imgSinglePower.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSinglePower.Name = "imgSinglePower"
        Me.imgSinglePower.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSinglePower.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSinglePower.Size = New System.Drawing.Size(203, 76)
        Me.imgSinglePower.TabIndex = 24
        Me.imgSinglePower.Tag = "Enter Load Curve Power Level"
        Me.imgSinglePower.TextDefault = "50"
        Me.imgSinglePower.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSinglePower.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(67, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 46)
        Me.Label14.Text = "Enter DUT Power Setting (Watts)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.pnlMultiplePower)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(308, 151)
        Me.TabPage8.Text = "Multiple Power Levels"
        '
        'pnlMultiplePower
        '
        Me.pnlMultiplePower.Controls.Add(Me.pnlMultiPowerSteps)
        Me.pnlMultiplePower.Controls.Add(Me.pnlMultiPowerList)
        Me.pnlMultiplePower.Controls.Add(Me.optListPower)
        Me.pnlMultiplePower.Controls.Add(Me.optStepPower)
        Me.pnlMultiplePower.Location = New System.Drawing.Point(0, -3)
        Me.pnlMultiplePower.Name = "pnlMultiplePower"
        Me.pnlMultiplePower.Size = New System.Drawing.Size(308, 135)
        '
        'pnlMultiPowerSteps
        '
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStepNum)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStepWatts)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerEnd)
        Me.pnlMultiPowerSteps.Controls.Add(Me.imgMultiPowerStart)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label8)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label9)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label10)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label11)
        Me.pnlMultiPowerSteps.Controls.Add(Me.optPowerByStep)
        Me.pnlMultiPowerSteps.Controls.Add(Me.optPowerByWatts)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label12)
        Me.pnlMultiPowerSteps.Controls.Add(Me.Label13)
        Me.pnlMultiPowerSteps.Location = New System.Drawing.Point(162, 31)
        Me.pnlMultiPowerSteps.Name = "pnlMultiPowerSteps"
        Me.pnlMultiPowerSteps.Size = New System.Drawing.Size(301, 118)
        '
        'imgMultiPowerStepNum
        '
        Me.imgMultiPowerStepNum.AutoTransparent = False
        Me.imgMultiPowerStepNum.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStepNum.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerStepNum.Checked = False
        Me.imgMultiPowerStepNum.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStepNum.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStepNum.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStepNum.ImageDefault = CType(resources.GetObject("imgMultiPowerStepNum.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStepNum.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStepNum.ImagePressed = CType(resources.GetObject("imgMultiPowerStepNum.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStepNum.Location = New System.Drawing.Point(45, 86)
        Me.imgMultiPowerStepNum.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStepNum.Name = "imgMultiPowerStepNum"
        Me.imgMultiPowerStepNum.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepNum.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStepNum.TabIndex = 30
        Me.imgMultiPowerStepNum.Tag = "Enter Total Number of Power Steps"
        Me.imgMultiPowerStepNum.TextDefault = "20"
        Me.imgMultiPowerStepNum.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStepNum.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerStepWatts
        '
        Me.imgMultiPowerStepWatts.AutoTransparent = False
        Me.imgMultiPowerStepWatts.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStepWatts.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerStepWatts.Checked = False
        Me.imgMultiPowerStepWatts.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStepWatts.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStepWatts.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStepWatts.ImageDefault = CType(resources.GetObject("imgMultiPowerStepWatts.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStepWatts.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStepWatts.ImagePressed = CType(resources.GetObject("imgMultiPowerStepWatts.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStepWatts.Location = New System.Drawing.Point(135, 58)
        Me.imgMultiPowerStepWatts.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStepWatts.Name = "imgMultiPowerStepWatts"
        Me.imgMultiPowerStepWatts.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStepWatts.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStepWatts.TabIndex = 29
        Me.imgMultiPowerStepWatts.Tag = "Enter Power Step Size"
        Me.imgMultiPowerStepWatts.TextDefault = "50"
        Me.imgMultiPowerStepWatts.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStepWatts.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerEnd
        '
        Me.imgMultiPowerEnd.AutoTransparent = False
        Me.imgMultiPowerEnd.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerEnd.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerEnd.Checked = False
        Me.imgMultiPowerEnd.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerEnd.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerEnd.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerEnd.ImageDefault = CType(resources.GetObject("imgMultiPowerEnd.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerEnd.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerEnd.ImagePressed = CType(resources.GetObject("imgMultiPowerEnd.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerEnd.Location = New System.Drawing.Point(135, 30)
        Me.imgMultiPowerEnd.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerEnd.Name = "imgMultiPowerEnd"
        Me.imgMultiPowerEnd.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerEnd.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerEnd.TabIndex = 28
        Me.imgMultiPowerEnd.Tag = "Enter Last Power Setting in Sequence"
        Me.imgMultiPowerEnd.TextDefault = "750"
        Me.imgMultiPowerEnd.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerEnd.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerStart
        '
        Me.imgMultiPowerStart.AutoTransparent = False
        Me.imgMultiPowerStart.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerStart.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerStart.Checked = False
        Me.imgMultiPowerStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerStart.ImageDefault = CType(resources.GetObject("imgMultiPowerStart.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerStart.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerStart.ImagePressed = CType(resources.GetObject("imgMultiPowerStart.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerStart.Location = New System.Drawing.Point(135, 2)
        Me.imgMultiPowerStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerStart.Name = "imgMultiPowerStart"
        Me.imgMultiPowerStart.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerStart.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerStart.TabIndex = 27
        Me.imgMultiPowerStart.Tag = "Enter First Power Setting in Sequence"
        Me.imgMultiPowerStart.TextDefault = "50"
        Me.imgMultiPowerStart.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(223, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 19)
        Me.Label8.Text = "Watts"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(223, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 19)
        Me.Label9.Text = "Watts"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(223, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 19)
        Me.Label10.Text = "Watts"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(130, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(146, 19)
        Me.Label11.Text = "Total Steps in Test"
        '
        'optPowerByStep
        '
        Me.optPowerByStep.Location = New System.Drawing.Point(21, 88)
        Me.optPowerByStep.Name = "optPowerByStep"
        Me.optPowerByStep.Size = New System.Drawing.Size(33, 27)
        Me.optPowerByStep.TabIndex = 4
        '
        'optPowerByWatts
        '
        Me.optPowerByWatts.Checked = True
        Me.optPowerByWatts.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optPowerByWatts.Location = New System.Drawing.Point(21, 59)
        Me.optPowerByWatts.Name = "optPowerByWatts"
        Me.optPowerByWatts.Size = New System.Drawing.Size(122, 27)
        Me.optPowerByWatts.TabIndex = 3
        Me.optPowerByWatts.Text = "Step Power By"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(27, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 19)
        Me.Label12.Text = "Last Power"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(27, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 19)
        Me.Label13.Text = "First Power"
        '
        'pnlMultiPowerList
        '
        Me.pnlMultiPowerList.Controls.Add(Me.lblStepPowerFilename)
        Me.pnlMultiPowerList.Controls.Add(Me.Label45)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerDelete)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerClear)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerAdd)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerSave)
        Me.pnlMultiPowerList.Controls.Add(Me.imgMultiPowerOpen)
        Me.pnlMultiPowerList.Controls.Add(Me.lstPowerList)
        Me.pnlMultiPowerList.Location = New System.Drawing.Point(11, 40)
        Me.pnlMultiPowerList.Name = "pnlMultiPowerList"
        Me.pnlMultiPowerList.Size = New System.Drawing.Size(301, 118)
        Me.pnlMultiPowerList.Visible = False
        '
        'lblStepPowerFilename
        '
        Me.lblStepPowerFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepPowerFilename.Location = New System.Drawing.Point(156, 6)
        Me.lblStepPowerFilename.Name = "lblStepPowerFilename"
        Me.lblStepPowerFilename.Size = New System.Drawing.Size(142, 18)
        Me.lblStepPowerFilename.Text = "Default"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label45.Location = New System.Drawing.Point(97, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 18)
        Me.Label45.Text = "Filename:"
        '
        'imgMultiPowerDelete
        '
        Me.imgMultiPowerDelete.AutoTransparent = False
        Me.imgMultiPowerDelete.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerDelete.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerDelete.Checked = False
        Me.imgMultiPowerDelete.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerDelete.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerDelete.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerDelete.ImageDefault = CType(resources.GetObject("imgMultiPowerDelete.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerDelete.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerDelete.ImagePressed = CType(resources.GetObject("imgMultiPowerDelete.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerDelete.Location = New System.Drawing.Point(210, 82)
        Me.imgMultiPowerDelete.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerDelete.Name = "imgMultiPowerDelete"
        Me.imgMultiPowerDelete.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerDelete.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerDelete.TabIndex = 30
        Me.imgMultiPowerDelete.TextDefault = "Delete Power"
        Me.imgMultiPowerDelete.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerDelete.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerClear
        '
        Me.imgMultiPowerClear.AutoTransparent = False
        Me.imgMultiPowerClear.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerClear.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerClear.Checked = False
        Me.imgMultiPowerClear.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerClear.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerClear.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerClear.ImageDefault = CType(resources.GetObject("imgMultiPowerClear.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerClear.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerClear.ImagePressed = CType(resources.GetObject("imgMultiPowerClear.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerClear.Location = New System.Drawing.Point(5, 82)
        Me.imgMultiPowerClear.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerClear.Name = "imgMultiPowerClear"
        Me.imgMultiPowerClear.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerClear.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerClear.TabIndex = 28
        Me.imgMultiPowerClear.TextDefault = "Clear List"
        Me.imgMultiPowerClear.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerClear.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerAdd
        '
        Me.imgMultiPowerAdd.AutoTransparent = False
        Me.imgMultiPowerAdd.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerAdd.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysRaised
        Me.imgMultiPowerAdd.Checked = False
        Me.imgMultiPowerAdd.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerAdd.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerAdd.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerAdd.ImageDefault = CType(resources.GetObject("imgMultiPowerAdd.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerAdd.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerAdd.ImagePressed = CType(resources.GetObject("imgMultiPowerAdd.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerAdd.Location = New System.Drawing.Point(210, 27)
        Me.imgMultiPowerAdd.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerAdd.Name = "imgMultiPowerAdd"
        Me.imgMultiPowerAdd.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerAdd.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerAdd.TabIndex = 29
        Me.imgMultiPowerAdd.TextDefault = "Add Power"
        Me.imgMultiPowerAdd.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerAdd.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerSave
        '
        Me.imgMultiPowerSave.AutoTransparent = False
        Me.imgMultiPowerSave.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerSave.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysFlat
        Me.imgMultiPowerSave.Checked = False
        Me.imgMultiPowerSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerSave.ImageDefault = CType(resources.GetObject("imgMultiPowerSave.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerSave.ImagePressed = CType(resources.GetObject("imgMultiPowerSave.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerSave.Location = New System.Drawing.Point(5, 45)
        Me.imgMultiPowerSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerSave.Name = "imgMultiPowerSave"
        Me.imgMultiPowerSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerSave.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerSave.TabIndex = 27
        Me.imgMultiPowerSave.TextDefault = "Save List"
        Me.imgMultiPowerSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMultiPowerOpen
        '
        Me.imgMultiPowerOpen.AutoTransparent = False
        Me.imgMultiPowerOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgMultiPowerOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysFlat
        Me.imgMultiPowerOpen.Checked = False
        Me.imgMultiPowerOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMultiPowerOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgMultiPowerOpen.ImageDefault = CType(resources.GetObject("imgMultiPowerOpen.ImageDefault"), System.Drawing.Image)
        Me.imgMultiPowerOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMultiPowerOpen.ImagePressed = CType(resources.GetObject("imgMultiPowerOpen.ImagePressed"), System.Drawing.Image)
        Me.imgMultiPowerOpen.Location = New System.Drawing.Point(5, 8)
        Me.imgMultiPowerOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMultiPowerOpen.Name = "imgMultiPowerOpen"
        Me.imgMultiPowerOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMultiPowerOpen.Size = New System.Drawing.Size(83, 27)
        Me.imgMultiPowerOpen.TabIndex = 26
        Me.imgMultiPowerOpen.TextDefault = "Open List"
        Me.imgMultiPowerOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgMultiPowerOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lstPowerList
        '
        Me.lstPowerList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstPowerList.Items.Add("10")
        Me.lstPowerList.Items.Add("50")
        Me.lstPowerList.Items.Add("150")
        Me.lstPowerList.Items.Add("200")
        Me.lstPowerList.Items.Add("300")
        Me.lstPowerList.Location = New System.Drawing.Point(98, 27)
        Me.lstPowerList.Name = "lstPowerList"
        Me.lstPowerList.Size = New System.Drawing.Size(103, 77)
        Me.lstPowerList.TabIndex = 1
        '
        'optListPower
        '
        Me.optListPower.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optListPower.Location = New System.Drawing.Point(167, -2)
        Me.optListPower.Name = "optListPower"
        Me.optListPower.Size = New System.Drawing.Size(138, 27)
        Me.optListPower.TabIndex = 7
        Me.optListPower.Text = "List Based Power"
        '
        'optStepPower
        '
        Me.optStepPower.Checked = True
        Me.optStepPower.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optStepPower.Location = New System.Drawing.Point(3, -1)
        Me.optStepPower.Name = "optStepPower"
        Me.optStepPower.Size = New System.Drawing.Size(154, 27)
        Me.optStepPower.TabIndex = 6
        Me.optStepPower.Text = "Step Based Power"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cboInputMode)
        Me.TabPage1.Controls.Add(Me.cboInputFilter)
        Me.TabPage1.Controls.Add(Me.cboInputRange)
        Me.TabPage1.Controls.Add(Me.Label102)
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.Label100)
        Me.TabPage1.Controls.Add(Me.Label99)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(316, 217)
        Me.TabPage1.Text = "Setup Meter"
        '
        'cboInputMode
        '
        Me.cboInputMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputMode.Items.Add("Continuous")
        Me.cboInputMode.Items.Add("Pulsed")
        Me.cboInputMode.Location = New System.Drawing.Point(151, 92)
        Me.cboInputMode.Name = "cboInputMode"
        Me.cboInputMode.Size = New System.Drawing.Size(121, 22)
        Me.cboInputMode.TabIndex = 13
        '
        'cboInputFilter
        '
        Me.cboInputFilter.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputFilter.Items.Add("Slow")
        Me.cboInputFilter.Items.Add("Medium")
        Me.cboInputFilter.Items.Add("Fast")
        Me.cboInputFilter.Location = New System.Drawing.Point(151, 128)
        Me.cboInputFilter.Name = "cboInputFilter"
        Me.cboInputFilter.Size = New System.Drawing.Size(121, 22)
        Me.cboInputFilter.TabIndex = 12
        '
        'cboInputRange
        '
        Me.cboInputRange.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboInputRange.Items.Add("100 mV")
        Me.cboInputRange.Items.Add("1000 mV")
        Me.cboInputRange.Items.Add("Auto")
        Me.cboInputRange.Location = New System.Drawing.Point(151, 57)
        Me.cboInputRange.Name = "cboInputRange"
        Me.cboInputRange.Size = New System.Drawing.Size(121, 22)
        Me.cboInputRange.TabIndex = 11
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label102.Location = New System.Drawing.Point(44, 130)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(106, 19)
        Me.Label102.Text = "Averaging Rate"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label101.Location = New System.Drawing.Point(44, 94)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(106, 19)
        Me.Label101.Text = "Input Mode"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label100.Location = New System.Drawing.Point(44, 59)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(106, 19)
        Me.Label100.Text = "Input Range"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label99.Location = New System.Drawing.Point(29, 8)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(259, 23)
        Me.Label99.Text = "BRIRODOR-2400 Measurement Configuration"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.imgFilterSlowLC)
        Me.Panel1.Controls.Add(Me.imgFilterMediumLC)
        Me.Panel1.Controls.Add(Me.imgFilterFastLC)
        Me.Panel1.Location = New System.Drawing.Point(214, 142)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(101, 119)
        Me.Panel1.Visible = False
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label96.Location = New System.Drawing.Point(4, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(93, 15)
        Me.Label96.Text = "Averaging Rate"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFilterSlowLC
        '
        Me.imgFilterSlowLC.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterSlowLC.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterSlowLC.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AlwaysFlat
        Me.imgFilterSlowLC.Checked = False
        Me.imgFilterSlowLC.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterSlowLC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterSlowLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgFilterSlowLC.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgFilterSlowLC.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgFilterSlowLC.ImageDefault = CType(resources.GetObject("imgFilterSlowLC.ImageDefault"), System.Drawing.Image)
        Me.imgFilterSlowLC.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlowLC.ImagePressed = CType(resources.GetObject("imgFilterSlowLC.ImagePressed"), System.Drawing.Image)
        Me.imgFilterSlowLC.Location = New System.Drawing.Point(0, 93)
    End Sub

End Class
