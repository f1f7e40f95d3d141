Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'imgMeasCont1
        '
        Me.imgMeasCont1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont1.ImagePressed = CType(resources.GetObject("imgMeasCont1.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont1.Location = New System.Drawing.Point(37, 32)
        Me.imgMeasCont1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont1.Name = "imgMeasCont1"
        Me.imgMeasCont1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont1.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont1.TabIndex = 6
        Me.imgMeasCont1.Tag = "0"
        Me.imgMeasCont1.TextDefault = "mV RMS"
        Me.imgMeasCont1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlPrintMenu
        '
        Me.pnlPrintMenu.Controls.Add(Me.imgSequencePrintDetails)
        Me.pnlPrintMenu.Controls.Add(Me.imgSequencePrint)
        Me.pnlPrintMenu.Controls.Add(Me.imgSequencePrintCancel)
        Me.pnlPrintMenu.Controls.Add(Me.Label119)
        Me.pnlPrintMenu.Location = New System.Drawing.Point(359, 286)
        Me.pnlPrintMenu.Name = "pnlPrintMenu"
        Me.pnlPrintMenu.Size = New System.Drawing.Size(320, 240)
        '
        'imgSequencePrintDetails
        '
        Me.imgSequencePrintDetails.AutoTransparent = False
        Me.imgSequencePrintDetails.BackColor = System.Drawing.Color.Transparent
        Me.imgSequencePrintDetails.BorderColor = System.Drawing.Color.DarkGray
        Me.imgSequencePrintDetails.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundedAll
        Me.imgSequencePrintDetails.Checked = False
        Me.imgSequencePrintDetails.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePrintDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePrintDetails.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrintDetails.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrintDetails.ImageDefault = CType(resources.GetObject("imgSequencePrintDetails.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePrintDetails.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePrintDetails.ImagePressed = CType(resources.GetObject("imgSequencePrintDetails.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePrintDetails.Location = New System.Drawing.Point(181, 96)
        Me.imgSequencePrintDetails.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePrintDetails.Name = "imgSequencePrintDetails"
        Me.imgSequencePrintDetails.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePrintDetails.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePrintDetails.Size = New System.Drawing.Size(110, 48)
        Me.imgSequencePrintDetails.TabIndex = 251
        Me.imgSequencePrintDetails.Tag = ""
        Me.imgSequencePrintDetails.TextDefault = "Print Details"
        Me.imgSequencePrintDetails.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePrintDetails.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSequencePrint
        '
        Me.imgSequencePrint.AutoTransparent = False
        Me.imgSequencePrint.BackColor = System.Drawing.Color.Transparent
        Me.imgSequencePrint.BorderColor = System.Drawing.Color.DarkGray
        Me.imgSequencePrint.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundedAll
        Me.imgSequencePrint.Checked = False
        Me.imgSequencePrint.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePrint.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrint.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrint.ImageDefault = CType(resources.GetObject("imgSequencePrint.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePrint.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePrint.ImagePressed = CType(resources.GetObject("imgSequencePrint.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePrint.Location = New System.Drawing.Point(34, 96)
        Me.imgSequencePrint.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePrint.Name = "imgSequencePrint"
        Me.imgSequencePrint.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePrint.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePrint.Size = New System.Drawing.Size(110, 48)
        Me.imgSequencePrint.TabIndex = 250
        Me.imgSequencePrint.Tag = ""
        Me.imgSequencePrint.TextDefault = "Print Summary"
        Me.imgSequencePrint.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePrint.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSequencePrintCancel
        '
        Me.imgSequencePrintCancel.AutoTransparent = False
        Me.imgSequencePrintCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgSequencePrintCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgSequencePrintCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundedAll
        Me.imgSequencePrintCancel.Checked = False
        Me.imgSequencePrintCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePrintCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePrintCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrintCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgSequencePrintCancel.ImageDefault = CType(resources.GetObject("imgSequencePrintCancel.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePrintCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePrintCancel.ImagePressed = CType(resources.GetObject("imgSequencePrintCancel.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePrintCancel.Location = New System.Drawing.Point(132, 171)
        Me.imgSequencePrintCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePrintCancel.Name = "imgSequencePrintCancel"
        Me.imgSequencePrintCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePrintCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePrintCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgSequencePrintCancel.TabIndex = 103
        Me.imgSequencePrintCancel.Tag = ""
        Me.imgSequencePrintCancel.TextDefault = "Cancel"
        Me.imgSequencePrintCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSequencePrintCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label119.Location = New System.Drawing.Point(49, 43)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(228, 34)
        Me.Label119.Text = "Select Print Mode  "
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgCopyStep
        '
        Me.imgCopyStep.AutoTransparent = False
        Me.imgCopyStep.BackColor = System.Drawing.Color.Transparent
        Me.imgCopyStep.BorderColor = System.Drawing.Color.Empty
        Me.imgCopyStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundedAll
        Me.imgCopyStep.Checked = False
        Me.imgCopyStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgCopyStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCopyStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgCopyStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalDownwards)
        Me.imgCopyStep.ImageDefault = CType(resources.GetObject("imgCopyStep.ImageDefault"), System.Drawing.Image)
        Me.imgCopyStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCopyStep.ImagePressed = CType(resources.GetObject("imgCopyStep.ImagePressed"), System.Drawing.Image)
        Me.imgCopyStep.Location = New System.Drawing.Point(168, 210)
        Me.imgCopyStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCopyStep.Name = "imgCopyStep"
        Me.imgCopyStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCopyStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCopyStep.Size = New System.Drawing.Size(61, 27)
        Me.imgCopyStep.TabIndex = 101
        Me.imgCopyStep.Tag = ""
        Me.imgCopyStep.TextDefault = "Copy"
        Me.imgCopyStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCopyStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlDutUpdate
        '
        Me.pnlDutUpdate.Controls.Add(Me.pgbConfigureDUT)
        Me.pnlDutUpdate.Controls.Add(Me.Label65)
        Me.pnlDutUpdate.Location = New System.Drawing.Point(1090, 249)
        Me.pnlDutUpdate.Name = "pnlDutUpdate"
        Me.pnlDutUpdate.Size = New System.Drawing.Size(267, 141)
        Me.pnlDutUpdate.Visible = False
        '
        'pgbConfigureDUT
        '
        Me.pgbConfigureDUT.Location = New System.Drawing.Point(37, 84)
        Me.pgbConfigureDUT.Name = "pgbConfigureDUT"
        Me.pgbConfigureDUT.Size = New System.Drawing.Size(192, 18)
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label65.Location = New System.Drawing.Point(44, 38)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(178, 25)
        Me.Label65.Text = "Configuring DUT"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlConnecting
        '
        Me.pnlConnecting.Controls.Add(Me.Label23)
        Me.pnlConnecting.Controls.Add(Me.Label120)
        Me.pnlConnecting.Location = New System.Drawing.Point(1137, 432)
        Me.pnlConnecting.Name = "pnlConnecting"
        Me.pnlConnecting.Size = New System.Drawing.Size(263, 145)
        Me.pnlConnecting.Visible = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(3, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(257, 31)
        Me.Label23.Text = "Please Wait"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label120.Location = New System.Drawing.Point(3, 33)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(257, 41)
        Me.Label120.Text = "Searching for a connected ForceTriad"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctLeakage3NewLB
        '
        Me.pctLeakage3NewLB.Image = CType(resources.GetObject("pctLeakage3NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage3NewLB.Location = New System.Drawing.Point(1088, 37)
        Me.pctLeakage3NewLB.Name = "pctLeakage3NewLB"
        Me.pctLeakage3NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'pctLeakage2NewLB
        '
        Me.pctLeakage2NewLB.Image = CType(resources.GetObject("pctLeakage2NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage2NewLB.Location = New System.Drawing.Point(1098, 9)
        Me.pctLeakage2NewLB.Name = "pctLeakage2NewLB"
        Me.pctLeakage2NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'frmAutoSequence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1511, 854)
        Me.ControlBox = False
        Me.Controls.Add(Me.pctLeakage3NewLB)
        Me.Controls.Add(Me.pctLeakage2NewLB)
        Me.Controls.Add(Me.pnlConnecting)
        Me.Controls.Add(Me.pnlDutUpdate)
        Me.Controls.Add(Me.pnlPrintProgress)
        Me.Controls.Add(Me.pnlPrintMenu)
        Me.Controls.Add(Me.pctLeakage1B)
        Me.Controls.Add(Me.pctLeakage3)
        Me.Controls.Add(Me.pctLeakage1a)
        Me.Controls.Add(Me.pctLeakage2)
        Me.Controls.Add(Me.pnlMeasureMent)
        Me.Controls.Add(Me.pctRfMeasure)
        Me.Controls.Add(Me.pnlMeasureMentCont)
        Me.Controls.Add(Me.pnlStepConfig)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.pnlMenu)
        Me.Controls.Add(Me.pnlInsertStep)
        Me.Controls.Add(Me.imgNewSequence)
        Me.Controls.Add(Me.imgStartAutoSequence)
        Me.Controls.Add(Me.imgInsertStep)
        Me.Controls.Add(Me.imgDeleteStep)
        Me.Controls.Add(Me.imgEditStep)
        Me.Controls.Add(Me.AdvancedList1)
        Me.Controls.Add(Me.lblSequenceName)
        Me.Controls.Add(Me.imgPrintAutoSequence)
        Me.Controls.Add(Me.imgLoadSequence)
        Me.Controls.Add(Me.imgSaveSequence)
        Me.Controls.Add(Me.imgCopyStep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAutoSequence"
        Me.Text = "Auto"
        Me.pnlStepConfig.ResumeLayout(False)
        Me.pnlDutSetup.ResumeLayout(False)
        Me.pnlDutControl.ResumeLayout(False)
        Me.pnlDutSetupModel.ResumeLayout(False)
        Me.pnlDutSetupManual.ResumeLayout(False)
        Me.pnlStepRfMeasure.ResumeLayout(False)
        Me.pnlLimitConfig.ResumeLayout(False)
        Me.pnlToleranceEqual.ResumeLayout(False)
        Me.pnlInputMode.ResumeLayout(False)
        Me.pnlInputRange.ResumeLayout(False)
        Me.pnlFilterSpeed.ResumeLayout(False)
        Me.pnlLeakageMode.ResumeLayout(False)
        Me.pnlScreenSelect.ResumeLayout(False)
        Me.pnlLoadConfig.ResumeLayout(False)
        Me.pnlAllMeasCont.ResumeLayout(False)
        Me.pnlToleranceSelect.ResumeLayout(False)
        Me.pnlAllMeas.ResumeLayout(False)
        Me.pnlOneMeas.ResumeLayout(False)
        Me.pnlTwoMeas.ResumeLayout(False)
        Me.pnlThreeMeas.ResumeLayout(False)
        Me.pnlFourMeas.ResumeLayout(False)
        Me.pnlFiveMeas.ResumeLayout(False)
        Me.pnlStepCqm.ResumeLayout(False)
        Me.pnlCqmAutoTolerance.ResumeLayout(False)
        Me.pnlCqmManual.ResumeLayout(False)
        Me.pnlCqmAuto.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.pnlCqmDutControl.ResumeLayout(False)
        Me.pnlCqmDutModel.ResumeLayout(False)
        Me.pnlCqmDutManual.ResumeLayout(False)
        Me.pnlStepLoadCurve.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.pnlConfig.ResumeLayout(False)
        Me.pnlStepLoads.ResumeLayout(False)
        Me.pnlTableLoads.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.pnlMultiplePower.ResumeLayout(False)
        Me.pnlMultiPowerSteps.ResumeLayout(False)
        Me.pnlMultiPowerList.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.pnlInsertStep.ResumeLayout(False)
        Me.pnlMeasureMent.ResumeLayout(False)
        Me.pnlPrintProgress.ResumeLayout(False)
        Me.pnlMenu.ResumeLayout(False)
        Me.pnlMeasureMentCont.ResumeLayout(False)
        Me.pnlPrintMenu.ResumeLayout(False)
        Me.pnlDutUpdate.ResumeLayout(False)
        Me.pnlConnecting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
