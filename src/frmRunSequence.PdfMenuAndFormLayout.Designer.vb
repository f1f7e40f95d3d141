Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunSequence))
        Me.imgSequencePdfDetails.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SizeToImage
        Me.imgSequencePdfDetails.Checked = False
        Me.imgSequencePdfDetails.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePdfDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePdfDetails.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfDetails.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfDetails.ImageDefault = CType(resources.GetObject("imgSequencePdfDetails.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePdfDetails.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePdfDetails.ImagePressed = CType(resources.GetObject("imgSequencePdfDetails.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePdfDetails.Location = New System.Drawing.Point(181, 96)
        Me.imgSequencePdfDetails.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePdfDetails.Name = "imgSequencePdfDetails"
        Me.imgSequencePdfDetails.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePdfDetails.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePdfDetails.Size = New System.Drawing.Size(110, 48)
        Me.imgSequencePdfDetails.TabIndex = 251
        Me.imgSequencePdfDetails.Tag = ""
        Me.imgSequencePdfDetails.TextDefault = "Save Details"
        Me.imgSequencePdfDetails.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePdfDetails.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgSequencePdfSummary.AutoTransparent = False
        Me.imgSequencePdfSummary.BackColor = System.Drawing.Color.Transparent
        Me.imgSequencePdfSummary.BorderColor = System.Drawing.Color.DarkGray
        Me.imgSequencePdfSummary.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SizeToImage
        Me.imgSequencePdfSummary.Checked = False
        Me.imgSequencePdfSummary.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePdfSummary.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePdfSummary.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfSummary.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfSummary.ImageDefault = CType(resources.GetObject("imgSequencePdfSummary.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePdfSummary.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePdfSummary.ImagePressed = CType(resources.GetObject("imgSequencePdfSummary.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePdfSummary.Location = New System.Drawing.Point(34, 96)
        Me.imgSequencePdfSummary.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePdfSummary.Name = "imgSequencePdfSummary"
        Me.imgSequencePdfSummary.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePdfSummary.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePdfSummary.Size = New System.Drawing.Size(110, 48)
        Me.imgSequencePdfSummary.TabIndex = 250
        Me.imgSequencePdfSummary.Tag = ""
        Me.imgSequencePdfSummary.TextDefault = "Save Summary"
        Me.imgSequencePdfSummary.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePdfSummary.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgSequencePdfCancel.AutoTransparent = False
        Me.imgSequencePdfCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgSequencePdfCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgSequencePdfCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.SizeToImage
        Me.imgSequencePdfCancel.Checked = False
        Me.imgSequencePdfCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgSequencePdfCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSequencePdfCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgSequencePdfCancel.ImageDefault = CType(resources.GetObject("imgSequencePdfCancel.ImageDefault"), System.Drawing.Image)
        Me.imgSequencePdfCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSequencePdfCancel.ImagePressed = CType(resources.GetObject("imgSequencePdfCancel.ImagePressed"), System.Drawing.Image)
        Me.imgSequencePdfCancel.Location = New System.Drawing.Point(132, 171)
        Me.imgSequencePdfCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSequencePdfCancel.Name = "imgSequencePdfCancel"
        Me.imgSequencePdfCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSequencePdfCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSequencePdfCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgSequencePdfCancel.TabIndex = 103
        Me.imgSequencePdfCancel.Tag = ""
        Me.imgSequencePdfCancel.TextDefault = "Cancel"
        Me.imgSequencePdfCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSequencePdfCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label119.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label119.Location = New System.Drawing.Point(49, 43)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(228, 34)
        Me.Label119.Text = "Select Data to Save"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctLeakage3NewLB
        '
        Me.pctLeakage3NewLB.Image = CType(resources.GetObject("pctLeakage3NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage3NewLB.Location = New System.Drawing.Point(1138, 46)
        Me.pctLeakage3NewLB.Name = "pctLeakage3NewLB"
        Me.pctLeakage3NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'pctLeakage2NewLB
        '
        Me.pctLeakage2NewLB.Image = CType(resources.GetObject("pctLeakage2NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage2NewLB.Location = New System.Drawing.Point(1148, 18)
        Me.pctLeakage2NewLB.Name = "pctLeakage2NewLB"
        Me.pctLeakage2NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'frmRunSequence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1489, 841)
        Me.ControlBox = False
        Me.Controls.Add(Me.pctLeakage3NewLB)
        Me.Controls.Add(Me.pctLeakage2NewLB)
        Me.Controls.Add(Me.pnlPdfMenu)
        Me.Controls.Add(Me.pnlDutUpdate)
        Me.Controls.Add(Me.pnlPrintProgress)
        Me.Controls.Add(Me.pnlComplete)
        Me.Controls.Add(Me.pnlMeasureMent)
        Me.Controls.Add(Me.pnlMeasureMentCont)
        Me.Controls.Add(Me.pnlNotes)
        Me.Controls.Add(Me.imgAttach)
        Me.Controls.Add(Me.lblStepInfo)
        Me.Controls.Add(Me.optStepShowMeter)
        Me.Controls.Add(Me.optStepShowText)
        Me.Controls.Add(Me.chkStepPass)
        Me.Controls.Add(Me.chkStepFail)
        Me.Controls.Add(Me.pnlConfiguring)
        Me.Controls.Add(Me.pnlCurveGraph)
        Me.Controls.Add(Me.imgDisplayMode)
        Me.Controls.Add(Me.pctRfMeasure)
        Me.Controls.Add(Me.pctLeakage1B)
        Me.Controls.Add(Me.pctLeakage3)
        Me.Controls.Add(Me.pctLeakage2)
        Me.Controls.Add(Me.pctLeakage1a)
        Me.Controls.Add(Me.pnlInstruction)
        Me.Controls.Add(Me.pnlStepCQM)
        Me.Controls.Add(Me.pnlRFPower)
        Me.Controls.Add(Me.imgNextStep)
        Me.Controls.Add(Me.imgPrevious)
        Me.Controls.Add(Me.imgAbortSequence)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRunSequence"
        Me.Text = "Power"
        Me.pnlOneMeas.ResumeLayout(False)
        Me.pnlTwoMeas.ResumeLayout(False)
        Me.pnlThreeMeas.ResumeLayout(False)
        Me.pnlFourMeas.ResumeLayout(False)
        Me.pnlAllMeas.ResumeLayout(False)
        Me.pnlFiveMeas.ResumeLayout(False)
        Me.pnlMeasureMent.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.pnlRFPower.ResumeLayout(False)
        Me.pnlStepRfMeasureInstructions.ResumeLayout(False)
        Me.pnlLoadConfig.ResumeLayout(False)
        Me.pnlAllMeasCont.ResumeLayout(False)
        Me.pnlInstruction.ResumeLayout(False)
        Me.pnlCurveGraph.ResumeLayout(False)
        Me.pnlLoadCurveTriggerDelay.ResumeLayout(False)
        Me.pnlStepLoadCurveInstructions.ResumeLayout(False)
        Me.pnlStartCurve.ResumeLayout(False)
        Me.pnlDeactivate.ResumeLayout(False)
        Me.pnlSetBRIRODOR.ResumeLayout(False)
        Me.pnlActivate.ResumeLayout(False)
        Me.pnlStepCQM.ResumeLayout(False)
        Me.pnlCqmAutoRun.ResumeLayout(False)
        Me.pnlAllowUserEdit.ResumeLayout(False)
        Me.pnlConfiguring.ResumeLayout(False)
        Me.pnlComplete.ResumeLayout(False)
        Me.pnlNotes.ResumeLayout(False)
        Me.pnlPrintProgress.ResumeLayout(False)
        Me.pnlMeasureMentCont.ResumeLayout(False)
        Me.pnlDutUpdate.ResumeLayout(False)
        Me.pnlPdfMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
