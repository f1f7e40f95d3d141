Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunSequence))
        Dim Margin1 As Resco.Controls.CompactChart.MarginPadding = New Resco.Controls.CompactChart.MarginPadding(45, 8, 18, 30)
        Dim SeriesByColumn1 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn()
        Dim SeriesByColumn2 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn()
        Me.txtInstruction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstruction.Size = New System.Drawing.Size(301, 165)
        Me.txtInstruction.TabIndex = 0
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(12, 1)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(298, 21)
        Me.lblTitle.Text = "lblTitle"
        Me.Label1.Location = New System.Drawing.Point(189, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 19)
        Me.Label13.Location = New System.Drawing.Point(189, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 19)
        Me.tmrDebounce.Interval = 500
        Me.pnlCurveGraph.Controls.Add(Me.pnlLoadCurveTriggerDelay)
        Me.pnlCurveGraph.Controls.Add(Me.pnlStepLoadCurveInstructions)
        Me.pnlCurveGraph.Controls.Add(Me.DataGrid1)
        Me.pnlCurveGraph.Controls.Add(Me.imgRerunCurve)
        Me.pnlCurveGraph.Controls.Add(Me.pnlStartCurve)
        Me.pnlCurveGraph.Controls.Add(Me.pnlDeactivate)
        Me.pnlCurveGraph.Controls.Add(Me.Label6)
        Me.pnlCurveGraph.Controls.Add(Me.PictureBox1)
        Me.pnlCurveGraph.Controls.Add(Me.imgView)
        Me.pnlCurveGraph.Controls.Add(Me.imgSave)
        Me.pnlCurveGraph.Controls.Add(Me.txtResponse)
        Me.pnlCurveGraph.Controls.Add(Me.imgAbort)
        Me.pnlCurveGraph.Controls.Add(Me.pnlSetBRIRODOR)
        Me.pnlCurveGraph.Controls.Add(Me.pnlActivate)
        Me.pnlCurveGraph.Controls.Add(Me.chtPowerCurve)
        Me.pnlCurveGraph.Location = New System.Drawing.Point(329, 242)
        Me.pnlCurveGraph.Name = "pnlCurveGraph"
        Me.pnlCurveGraph.Size = New System.Drawing.Size(320, 249)
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.lblLoadCurveTriggerDelay)
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.Label45)
        Me.pnlLoadCurveTriggerDelay.Controls.Add(Me.Label39)
        Me.pnlLoadCurveTriggerDelay.Location = New System.Drawing.Point(47, 140)
        Me.pnlLoadCurveTriggerDelay.Name = "pnlLoadCurveTriggerDelay"
        Me.pnlLoadCurveTriggerDelay.Size = New System.Drawing.Size(206, 113)
        Me.pnlLoadCurveTriggerDelay.Visible = False
        Me.lblLoadCurveTriggerDelay.Location = New System.Drawing.Point(30, 71)
        Me.lblLoadCurveTriggerDelay.Name = "lblLoadCurveTriggerDelay"
        Me.lblLoadCurveTriggerDelay.Size = New System.Drawing.Size(147, 19)
        Me.lblLoadCurveTriggerDelay.Text = "3 Seconds"
        Me.lblLoadCurveTriggerDelay.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label45.Location = New System.Drawing.Point(30, 43)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(147, 19)
        Me.Label45.Text = "Next Trigger In"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label39.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(22, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(163, 26)
        Me.Label39.Text = "Duty Cycle Delay"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pnlStepLoadCurveInstructions.Controls.Add(Me.txtStepLoadCurveInstructions)
        Me.pnlStepLoadCurveInstructions.Controls.Add(Me.lblStepLoadCurveTitle)
        Me.pnlStepLoadCurveInstructions.Location = New System.Drawing.Point(283, 193)
        Me.pnlStepLoadCurveInstructions.Name = "pnlStepLoadCurveInstructions"
        Me.pnlStepLoadCurveInstructions.Size = New System.Drawing.Size(320, 190)
        Me.txtStepLoadCurveInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtStepLoadCurveInstructions.Location = New System.Drawing.Point(10, 19)
        Me.txtStepLoadCurveInstructions.Multiline = True
        Me.txtStepLoadCurveInstructions.Name = "txtStepLoadCurveInstructions"
        Me.txtStepLoadCurveInstructions.ReadOnly = True
        Me.txtStepLoadCurveInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStepLoadCurveInstructions.Size = New System.Drawing.Size(301, 165)
        Me.txtStepLoadCurveInstructions.TabIndex = 3
        Me.txtStepLoadCurveInstructions.Text = "txtStepLoadCurveInstruction"
        Me.lblStepLoadCurveTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStepLoadCurveTitle.Location = New System.Drawing.Point(13, 1)
        Me.lblStepLoadCurveTitle.Name = "lblStepLoadCurveTitle"
        Me.lblStepLoadCurveTitle.Size = New System.Drawing.Size(298, 21)
        Me.lblStepLoadCurveTitle.Text = "lblStepLoadCurveTitle"
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid1.Location = New System.Drawing.Point(136, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(143, 187)
        Me.DataGrid1.TabIndex = 14
        Me.DataGrid1.Visible = False
        Me.imgRerunCurve.AutoTransparent = False
        Me.imgRerunCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgRerunCurve.BorderColor = System.Drawing.Color.Empty
        Me.imgRerunCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Custom
        Me.imgRerunCurve.Checked = False
        Me.imgRerunCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgRerunCurve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgRerunCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRerunCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgRerunCurve.ImageDefault = CType(resources.GetObject("imgRerunCurve.ImageDefault"), System.Drawing.Image)
        Me.imgRerunCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRerunCurve.ImagePressed = CType(resources.GetObject("imgRerunCurve.ImagePressed"), System.Drawing.Image)
        Me.imgRerunCurve.Location = New System.Drawing.Point(182, 158)
        Me.imgRerunCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRerunCurve.Name = "imgRerunCurve"
        Me.imgRerunCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRerunCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRerunCurve.Size = New System.Drawing.Size(83, 27)
        Me.imgRerunCurve.TabIndex = 32
        Me.imgRerunCurve.TextDefault = "Rerun Test"
        Me.imgRerunCurve.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgRerunCurve.Visible = False
        Me.imgRerunCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlStartCurve.BackColor = System.Drawing.Color.Blue
        Me.pnlStartCurve.Controls.Add(Me.imgStartCurve)
        Me.pnlStartCurve.Controls.Add(Me.Label44)
        Me.pnlStartCurve.Location = New System.Drawing.Point(285, 11)
        Me.pnlStartCurve.Name = "pnlStartCurve"
        Me.pnlStartCurve.Size = New System.Drawing.Size(206, 113)
        Me.pnlStartCurve.Visible = False
        Me.imgStartCurve.AutoTransparent = False
        Me.imgStartCurve.BackColor = System.Drawing.Color.Transparent
        Me.imgStartCurve.BorderColor = System.Drawing.Color.DarkGray
        Me.imgStartCurve.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgStartCurve.Checked = False
        Me.imgStartCurve.FocusedColor = System.Drawing.Color.Empty
        Me.imgStartCurve.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular)
        Me.imgStartCurve.ForeColor = System.Drawing.Color.Black
        Me.imgStartCurve.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartCurve.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartCurve.ImageDefault = CType(resources.GetObject("imgStartCurve.ImageDefault"), System.Drawing.Image)
        Me.imgStartCurve.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartCurve.ImagePressed = CType(resources.GetObject("imgStartCurve.ImagePressed"), System.Drawing.Image)
        Me.imgStartCurve.Location = New System.Drawing.Point(53, 75)
        Me.imgStartCurve.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStartCurve.Name = "imgStartCurve"
        Me.imgStartCurve.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStartCurve.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStartCurve.Size = New System.Drawing.Size(100, 27)
        Me.imgStartCurve.TabIndex = 13
        Me.imgStartCurve.Tag = "9"
        Me.imgStartCurve.TextDefault = "Start Test"
        Me.imgStartCurve.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartCurve.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label44.BackColor = System.Drawing.Color.Blue
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(24, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(159, 48)
        Me.Label44.Text = "Ready to Begin Load Curve"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pnlDeactivate.BackColor = System.Drawing.Color.Red
        Me.pnlDeactivate.Controls.Add(Me.Label33)
        Me.pnlDeactivate.Controls.Add(Me.Label35)
        Me.pnlDeactivate.Location = New System.Drawing.Point(296, 129)
        Me.pnlDeactivate.Name = "pnlDeactivate"
        Me.pnlDeactivate.Size = New System.Drawing.Size(206, 113)
        Me.pnlDeactivate.Visible = False
        Me.Label33.BackColor = System.Drawing.Color.Red
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(9, 46)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(185, 45)
        Me.Label33.Text = "Deactivate Generator to Proceed."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label35.BackColor = System.Drawing.Color.Red
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(24, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(159, 21)
        Me.Label35.Text = "Reading Taken"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(96, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.Text = "Resistance (Ohms)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 82)
        Me.imgView.AutoTransparent = False
        Me.imgView.BackColor = System.Drawing.Color.Transparent
        Me.imgView.BorderColor = System.Drawing.Color.Empty
        Me.imgView.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Custom
        Me.imgView.Checked = False
        Me.imgView.FocusedColor = System.Drawing.Color.Empty
        Me.imgView.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgView.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgView.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgView.ImageDefault = CType(resources.GetObject("imgView.ImageDefault"), System.Drawing.Image)
        Me.imgView.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgView.ImagePressed = CType(resources.GetObject("imgView.ImagePressed"), System.Drawing.Image)
        Me.imgView.Location = New System.Drawing.Point(55, 158)
        Me.imgView.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgView.Name = "imgView"
        Me.imgView.PressedBackColor = System.Drawing.Color.Empty
        Me.imgView.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgView.Size = New System.Drawing.Size(83, 27)
        Me.imgView.TabIndex = 28
        Me.imgView.TextDefault = "View Data"
        Me.imgView.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgView.Visible = False
        Me.imgView.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgSave.AutoTransparent = False
        Me.imgSave.BackColor = System.Drawing.Color.Transparent
        Me.imgSave.BorderColor = System.Drawing.Color.Empty
        Me.imgSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgSave.Checked = False
        Me.imgSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSave.ImageDefault = CType(resources.GetObject("imgSave.ImageDefault"), System.Drawing.Image)
        Me.imgSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSave.ImagePressed = CType(resources.GetObject("imgSave.ImagePressed"), System.Drawing.Image)
        Me.imgSave.Location = New System.Drawing.Point(17, 204)
        Me.imgSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSave.Name = "imgSave"
        Me.imgSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSave.Size = New System.Drawing.Size(83, 27)
        Me.imgSave.TabIndex = 27
        Me.imgSave.TextDefault = "Save Data"
        Me.imgSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSave.Visible = False
        Me.imgSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.txtResponse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtResponse.Location = New System.Drawing.Point(5, 153)
        Me.txtResponse.Multiline = True
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.ReadOnly = True
        Me.txtResponse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponse.Size = New System.Drawing.Size(217, 34)
        Me.txtResponse.TabIndex = 9
        Me.txtResponse.Visible = False
        Me.imgAbort.AutoTransparent = False
        Me.imgAbort.BackColor = System.Drawing.Color.Transparent
        Me.imgAbort.BorderColor = System.Drawing.Color.Empty
        Me.imgAbort.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgAbort.Checked = False
        Me.imgAbort.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAbort.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbort.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbort.ImageDefault = CType(resources.GetObject("imgAbort.ImageDefault"), System.Drawing.Image)
        Me.imgAbort.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbort.ImagePressed = CType(resources.GetObject("imgAbort.ImagePressed"), System.Drawing.Image)
        Me.imgAbort.Location = New System.Drawing.Point(203, 208)
        Me.imgAbort.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbort.Name = "imgAbort"
        Me.imgAbort.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAbort.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbort.Size = New System.Drawing.Size(83, 27)
        Me.imgAbort.TabIndex = 26
        Me.imgAbort.TextDefault = "Abort"
        Me.imgAbort.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbort.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlSetBRIRODOR.BackColor = System.Drawing.Color.Blue
        Me.pnlSetBRIRODOR.Controls.Add(Me.imgContinue)
        Me.pnlSetBRIRODOR.Controls.Add(Me.lblSetPower)
        Me.pnlSetBRIRODOR.Controls.Add(Me.Label25)
        Me.pnlSetBRIRODOR.Location = New System.Drawing.Point(53, 47)
        Me.pnlSetBRIRODOR.Name = "pnlSetBRIRODOR"
        Me.pnlSetBRIRODOR.Size = New System.Drawing.Size(206, 113)
        Me.pnlSetBRIRODOR.Visible = False
        Me.imgContinue.AutoTransparent = False
        Me.imgContinue.BackColor = System.Drawing.Color.Transparent
        Me.imgContinue.BorderColor = System.Drawing.Color.DarkGray
        Me.imgContinue.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgContinue.Checked = False
        Me.imgContinue.FocusedColor = System.Drawing.Color.Empty
        Me.imgContinue.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular)
        Me.imgContinue.ForeColor = System.Drawing.Color.Black
        Me.imgContinue.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgContinue.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgContinue.ImageDefault = CType(resources.GetObject("imgContinue.ImageDefault"), System.Drawing.Image)
        Me.imgContinue.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgContinue.ImagePressed = CType(resources.GetObject("imgContinue.ImagePressed"), System.Drawing.Image)
        Me.imgContinue.Location = New System.Drawing.Point(53, 75)
        Me.imgContinue.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgContinue.Name = "imgContinue"
        Me.imgContinue.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgContinue.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgContinue.Size = New System.Drawing.Size(100, 27)
        Me.imgContinue.TabIndex = 13
        Me.imgContinue.Tag = "9"
        Me.imgContinue.TextDefault = "Start Test"
        Me.imgContinue.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgContinue.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.lblSetPower.BackColor = System.Drawing.Color.Blue
        Me.lblSetPower.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSetPower.ForeColor = System.Drawing.Color.White
        Me.lblSetPower.Location = New System.Drawing.Point(25, 46)
        Me.lblSetPower.Name = "lblSetPower"
        Me.lblSetPower.Size = New System.Drawing.Size(156, 21)
        Me.lblSetPower.Text = "0.0"
        Me.lblSetPower.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label25.BackColor = System.Drawing.Color.Blue
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(24, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(159, 21)
        Me.Label25.Text = "Set Generator to "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pnlActivate.BackColor = System.Drawing.Color.Green
        Me.pnlActivate.Controls.Add(Me.Label27)
        Me.pnlActivate.Controls.Add(Me.lblPowerSetting)
        Me.pnlActivate.Controls.Add(Me.Label31)
        Me.pnlActivate.Location = New System.Drawing.Point(77, 20)
        Me.pnlActivate.Name = "pnlActivate"
        Me.pnlActivate.Size = New System.Drawing.Size(206, 113)
        Me.pnlActivate.Visible = False
        Me.Label27.BackColor = System.Drawing.Color.Green
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(11, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(185, 34)
        Me.Label27.Text = "Activate when ready."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPowerSetting.BackColor = System.Drawing.Color.Green
        Me.lblPowerSetting.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPowerSetting.ForeColor = System.Drawing.Color.White
        Me.lblPowerSetting.Location = New System.Drawing.Point(23, 46)
        Me.lblPowerSetting.Name = "lblPowerSetting"
        Me.lblPowerSetting.Size = New System.Drawing.Size(160, 21)
        Me.lblPowerSetting.Text = "0.0"
        Me.lblPowerSetting.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label31.BackColor = System.Drawing.Color.Green
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(24, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(159, 21)
        Me.Label31.Text = "Set Generator to "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chtPowerCurve.BackColor = System.Drawing.Color.White
        Me.chtPowerCurve.BarChart.MainAxis.CrossingValue = 1
        Me.chtPowerCurve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.chtPowerCurve.CandleStickChart.MainAxis.CrossingValue = 0.5
        Me.chtPowerCurve.ChartType = Resco.Controls.CompactChart.ChartType.Scatter
        Me.chtPowerCurve.GradientBackColor = New Resco.Controls.CompactChart.GradientColor(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), Resco.Controls.CompactChart.FillDirection.Vertical)
        Me.chtPowerCurve.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        Me.chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.MainAxis.Maximum = 2500
        Me.chtPowerCurve.LineChart.MainAxis.Unit = 500
        Me.chtPowerCurve.LineChart.MarkerStyle = CType(-1, Resco.Controls.CompactChart.MarkerStyle)
        Me.chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        Me.chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.PrimaryAxis.Maximum = 300
        Me.chtPowerCurve.LineChart.PrimaryAxis.Unit = 50
        Me.chtPowerCurve.LineChart.XSeriesName = "Power"
        Me.chtPowerCurve.Location = New System.Drawing.Point(2, 0)
        Me.chtPowerCurve.Margin = Margin1
        Me.chtPowerCurve.Name = "chtPowerCurve"
        SeriesByColumn1.ColumnName = "Load"
        SeriesByColumn1.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.MarkerLine
        SeriesByColumn1.Name = "Power"
        SeriesByColumn2.ColumnName = "Power"
        SeriesByColumn2.Name = "Reading"
        Me.chtPowerCurve.Series.Add(SeriesByColumn1)
        Me.chtPowerCurve.Series.Add(SeriesByColumn2)
        Me.chtPowerCurve.Size = New System.Drawing.Size(316, 152)
        Me.chtPowerCurve.TabIndex = 15
        Me.pnlStepCQM.Controls.Add(Me.pnlCqmAutoRun)
        Me.pnlStepCQM.Controls.Add(Me.imgCqm)
        Me.pnlStepCQM.Controls.Add(Me.txtRunCqmInstructions)
        Me.pnlStepCQM.Controls.Add(Me.lblRunCqmTitle)
        Me.pnlStepCQM.Controls.Add(Me.Label37)
        Me.pnlStepCQM.Controls.Add(Me.pnlAllowUserEdit)
        Me.pnlStepCQM.Location = New System.Drawing.Point(408, 17)
        Me.pnlStepCQM.Name = "pnlStepCQM"
        Me.pnlStepCQM.Size = New System.Drawing.Size(320, 189)
        Me.pnlCqmAutoRun.Controls.Add(Me.imgCqmAutoTestStart)
        Me.pnlCqmAutoRun.Controls.Add(Me.imgCqmAutoStop)
        Me.pnlCqmAutoRun.Controls.Add(Me.lblCqmAutoStop)
        Me.pnlCqmAutoRun.Controls.Add(Me.Label38)
        Me.pnlCqmAutoRun.Controls.Add(Me.imgCqmAuto)
        Me.pnlCqmAutoRun.Controls.Add(Me.Label11)
        Me.pnlCqmAutoRun.Location = New System.Drawing.Point(5, 23)
        Me.pnlCqmAutoRun.Name = "pnlCqmAutoRun"
        Me.pnlCqmAutoRun.Size = New System.Drawing.Size(320, 79)
        Me.pnlCqmAutoRun.Visible = False
        Me.imgCqmAutoTestStart.AutoTransparent = False
        Me.imgCqmAutoTestStart.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoTestStart.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTestStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgCqmAutoTestStart.Checked = False
        Me.imgCqmAutoTestStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTestStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoTestStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoTestStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoTestStart.ImageDefault = CType(resources.GetObject("imgCqmAutoTestStart.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoTestStart.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoTestStart.ImagePressed = CType(resources.GetObject("imgCqmAutoTestStart.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoTestStart.Location = New System.Drawing.Point(145, 35)
        Me.imgCqmAutoTestStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoTestStart.Name = "imgCqmAutoTestStart"
        Me.imgCqmAutoTestStart.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTestStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTestStart.Size = New System.Drawing.Size(158, 34)
        Me.imgCqmAutoTestStart.TabIndex = 27
        Me.imgCqmAutoTestStart.TextDefault = "Start Auto CQM Test"
        Me.imgCqmAutoTestStart.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgCqmAutoTestStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgCqmAutoStop.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStop.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStop.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgCqmAutoStop.Checked = False
        Me.imgCqmAutoStop.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStop.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStop.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStop.ImageDefault = CType(resources.GetObject("imgCqmAutoStop.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStop.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStop.ImagePressed = CType(resources.GetObject("imgCqmAutoStop.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStop.Location = New System.Drawing.Point(270, 33)
        Me.imgCqmAutoStop.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStop.Name = "imgCqmAutoStop"
        Me.imgCqmAutoStop.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStop.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStop.Size = New System.Drawing.Size(32, 32)
        Me.imgCqmAutoStop.StretchImage = True
        Me.imgCqmAutoStop.TabIndex = 134
        Me.imgCqmAutoStop.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStop.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.lblCqmAutoStop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblCqmAutoStop.Location = New System.Drawing.Point(145, 36)
        Me.lblCqmAutoStop.Name = "lblCqmAutoStop"
        Me.lblCqmAutoStop.Size = New System.Drawing.Size(111, 32)
        Me.lblCqmAutoStop.Text = "Press Stop when the CQM is Normal"
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(9, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(303, 19)
        Me.Label38.Text = "Automated CQM Sequence"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.imgCqmAuto.AutoTransparent = False
        Me.imgCqmAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAuto.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgCqmAuto.Checked = False
        Me.imgCqmAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAuto.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAuto.ImageDefault = CType(resources.GetObject("imgCqmAuto.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAuto.ImagePressed = CType(resources.GetObject("imgCqmAuto.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAuto.Location = New System.Drawing.Point(28, 35)
        Me.imgCqmAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAuto.Name = "imgCqmAuto"
        Me.imgCqmAuto.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAuto.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAuto.Size = New System.Drawing.Size(68, 32)
        Me.imgCqmAuto.TabIndex = 128
        Me.imgCqmAuto.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgCqmAuto.TextDefault = "50"
        Me.imgCqmAuto.TextLocation = New System.Drawing.Point(-1, 6)
        Me.imgCqmAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(13, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 19)
        Me.Label11.Text = "CQM Resistance:"
        Me.imgCqm.AutoTransparent = False
        Me.imgCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgCqm.Checked = False
        Me.imgCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.ImageDefault = CType(resources.GetObject("imgCqm.ImageDefault"), System.Drawing.Image)
        Me.imgCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqm.ImagePressed = CType(resources.GetObject("imgCqm.ImagePressed"), System.Drawing.Image)
        Me.imgCqm.Location = New System.Drawing.Point(112, 118)
        Me.imgCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqm.Name = "imgCqm"
        Me.imgCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqm.Size = New System.Drawing.Size(68, 32)
        Me.imgCqm.TabIndex = 126
        Me.imgCqm.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgCqm.TextDefault = "50"
        Me.imgCqm.TextLocation = New System.Drawing.Point(-1, 6)
        Me.imgCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.txtRunCqmInstructions.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtRunCqmInstructions.Location = New System.Drawing.Point(10, 19)
        Me.txtRunCqmInstructions.Multiline = True
        Me.txtRunCqmInstructions.Name = "txtRunCqmInstructions"
        Me.txtRunCqmInstructions.ReadOnly = True
        Me.txtRunCqmInstructions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRunCqmInstructions.Size = New System.Drawing.Size(301, 88)
        Me.txtRunCqmInstructions.TabIndex = 129
        Me.lblRunCqmTitle.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblRunCqmTitle.Location = New System.Drawing.Point(13, 1)
        Me.lblRunCqmTitle.Name = "lblRunCqmTitle"
        Me.lblRunCqmTitle.Size = New System.Drawing.Size(301, 17)
        Me.lblRunCqmTitle.Text = "lblRunCqmTitle"
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(5, 125)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(118, 19)
        Me.Label37.Text = "CQM Resistance:"
        Me.pnlAllowUserEdit.BackColor = System.Drawing.SystemColors.Control
        Me.pnlAllowUserEdit.Controls.Add(Me.imgOhmsChange)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgOhmsDown)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgOhmsUp)
        Me.pnlAllowUserEdit.Controls.Add(Me.Label41)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgOpenCqm)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgZero)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgPercentChange)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgRunPercentDown)
        Me.pnlAllowUserEdit.Controls.Add(Me.imgPercentUp)
        Me.pnlAllowUserEdit.Controls.Add(Me.Label40)
        Me.pnlAllowUserEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlAllowUserEdit.Location = New System.Drawing.Point(0, 106)
        Me.pnlAllowUserEdit.Name = "pnlAllowUserEdit"
        Me.pnlAllowUserEdit.Size = New System.Drawing.Size(320, 81)
        Me.pnlAllowUserEdit.TabIndex = 132
        Me.imgOhmsChange.AutoTransparent = False
        Me.imgOhmsChange.BackColor = System.Drawing.Color.Transparent
        Me.imgOhmsChange.BorderColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Windows
        Me.imgOhmsChange.Checked = False
        Me.imgOhmsChange.FocusedColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOhmsChange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsChange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgOhmsChange.ImageDefault = CType(resources.GetObject("imgOhmsChange.ImageDefault"), System.Drawing.Image)
        Me.imgOhmsChange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOhmsChange.ImagePressed = CType(resources.GetObject("imgOhmsChange.ImagePressed"), System.Drawing.Image)
        Me.imgOhmsChange.Location = New System.Drawing.Point(193, 13)
        Me.imgOhmsChange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOhmsChange.Name = "imgOhmsChange"
        Me.imgOhmsChange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOhmsChange.Size = New System.Drawing.Size(61, 27)
        Me.imgOhmsChange.TabIndex = 68
        Me.imgOhmsChange.Tag = "Enter CQM Ohms Step Change"
    End Sub

End Class
