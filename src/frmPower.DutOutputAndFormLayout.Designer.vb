Partial Class frmPower
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        '
        'imgOutputGndReferenced
        '
        Me.imgOutputGndReferenced.ImageDefault = CType(resources.GetObject("imgOutputGndReferenced.ImageDefault"), System.Drawing.Image)
        Me.imgOutputGndReferenced.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOutputGndReferenced.ImagePressed = CType(resources.GetObject("imgOutputGndReferenced.ImagePressed"), System.Drawing.Image)
        Me.imgOutputGndReferenced.Location = New System.Drawing.Point(15, 79)
        Me.imgOutputGndReferenced.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOutputGndReferenced.Name = "imgOutputGndReferenced"
        Me.imgOutputGndReferenced.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOutputGndReferenced.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOutputGndReferenced.Size = New System.Drawing.Size(158, 34)
        Me.imgOutputGndReferenced.TabIndex = 257
        Me.imgOutputGndReferenced.TextDefault = "Ground Referenced Output"
        Me.imgOutputGndReferenced.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgOutputGndReferenced.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgOutputIsolated
        '
        Me.imgOutputIsolated.AutoTransparent = False
        Me.imgOutputIsolated.BackColor = System.Drawing.Color.Transparent
        Me.imgOutputIsolated.BorderColor = System.Drawing.Color.Empty
        Me.imgOutputIsolated.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Simple
        Me.imgOutputIsolated.Checked = False
        Me.imgOutputIsolated.FocusedColor = System.Drawing.Color.Empty
        Me.imgOutputIsolated.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOutputIsolated.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.imgOutputIsolated.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.imgOutputIsolated.ImageDefault = CType(resources.GetObject("imgOutputIsolated.ImageDefault"), System.Drawing.Image)
        Me.imgOutputIsolated.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgOutputIsolated.ImagePressed = CType(resources.GetObject("imgOutputIsolated.ImagePressed"), System.Drawing.Image)
        Me.imgOutputIsolated.Location = New System.Drawing.Point(15, 35)
        Me.imgOutputIsolated.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgOutputIsolated.Name = "imgOutputIsolated"
        Me.imgOutputIsolated.PressedBackColor = System.Drawing.Color.Empty
        Me.imgOutputIsolated.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgOutputIsolated.Size = New System.Drawing.Size(158, 34)
        Me.imgOutputIsolated.TabIndex = 256
        Me.imgOutputIsolated.TextDefault = "Isolated RF Output"
        Me.imgOutputIsolated.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgOutputIsolated.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpDutType
        '
        Me.imgHelpDutType.AutoTransparent = False
        Me.imgHelpDutType.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpDutType.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpDutType.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Simple
        Me.imgHelpDutType.Checked = False
        Me.imgHelpDutType.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpDutType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpDutType.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.imgHelpDutType.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, CType(1, Resco.Controls.OutlookControls.FillDirection))
        Me.imgHelpDutType.ImageDefault = CType(resources.GetObject("imgHelpDutType.ImageDefault"), System.Drawing.Image)
        Me.imgHelpDutType.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpDutType.Location = New System.Drawing.Point(163, 4)
        Me.imgHelpDutType.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpDutType.Name = "imgHelpDutType"
        Me.imgHelpDutType.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpDutType.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpDutType.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpDutType.StretchImage = True
        Me.imgHelpDutType.TabIndex = 255
        Me.imgHelpDutType.Tag = "8"
        Me.imgHelpDutType.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpDutType.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(28, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(133, 15)
        Me.Label22.Text = "Select DUT Output Type"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRfMeasureGnd
        '
        Me.lblRfMeasureGnd.BackColor = System.Drawing.Color.White
        Me.lblRfMeasureGnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblRfMeasureGnd.Location = New System.Drawing.Point(347, 74)
        Me.lblRfMeasureGnd.Name = "lblRfMeasureGnd"
        Me.lblRfMeasureGnd.Size = New System.Drawing.Size(247, 13)
        Me.lblRfMeasureGnd.Text = "RF Measurement (Ground Referenced)"
        Me.lblRfMeasureGnd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctLeakage2NewLB
        '
        Me.pctLeakage2NewLB.Image = CType(resources.GetObject("pctLeakage2NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage2NewLB.Location = New System.Drawing.Point(448, 27)
        Me.pctLeakage2NewLB.Name = "pctLeakage2NewLB"
        Me.pctLeakage2NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'pctLeakage3NewLB
        '
        Me.pctLeakage3NewLB.Image = CType(resources.GetObject("pctLeakage3NewLB.Image"), System.Drawing.Image)
        Me.pctLeakage3NewLB.Location = New System.Drawing.Point(438, 55)
        Me.pctLeakage3NewLB.Name = "pctLeakage3NewLB"
        Me.pctLeakage3NewLB.Size = New System.Drawing.Size(247, 204)
        '
        'frmPower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1016, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.pctLeakage3NewLB)
        Me.Controls.Add(Me.pctLeakage2NewLB)
        Me.Controls.Add(Me.lblRfMeasureGnd)
        Me.Controls.Add(Me.pnlMeasureDutType)
        Me.Controls.Add(Me.pnlFootSwitchConfig)
        Me.Controls.Add(Me.pnlUpdateProgress)
        Me.Controls.Add(Me.pnlGraph)
        Me.Controls.Add(Me.pnlMeasureMentCont)
        Me.Controls.Add(Me.pnlMeasureMent)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.pnlLampTest)
        Me.Controls.Add(Me.pnlScreenSelect)
        Me.Controls.Add(Me.pnlConfiguring)
        Me.Controls.Add(Me.pctLeakage2)
        Me.Controls.Add(Me.pctRfMeasure)
        Me.Controls.Add(Me.pctLeakage1B)
        Me.Controls.Add(Me.pctLeakage3)
        Me.Controls.Add(Me.pctLeakage1a)
        Me.Controls.Add(Me.pnlFilterSpeed)
        Me.Controls.Add(Me.pnlInputRange)
        Me.Controls.Add(Me.pnlInputMode)
        Me.Controls.Add(Me.imgGraph)
        Me.Controls.Add(Me.imgAveraging)
        Me.Controls.Add(Me.imgRange)
        Me.Controls.Add(Me.imgPulsed)
        Me.Controls.Add(Me.imgLoad)
        Me.Controls.Add(Me.imgDisplayMode)
        Me.Controls.Add(Me.pnlLeakageMode)
        Me.Controls.Add(Me.pnlLoadConfig)
        Me.Controls.Add(Me.panel6Cont)
        Me.Controls.Add(Me.imgShowConnection)
        Me.Controls.Add(Me.cboLoadMode)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.imgHold)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.imgLampTest)
        Me.Controls.Add(Me.imgFootSwitchConfigure)
        Me.Controls.Add(Me.imgFootSwitchTrigger)
        Me.Controls.Add(Me.pnlDutType)
        Me.Controls.Add(Me.lblRfMeasure)
        Me.Controls.Add(Me.imgLeakageSelect)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPower"
        Me.Text = "Power"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.pnlGraph.ResumeLayout(False)
        Me.pnlMeasureMent.ResumeLayout(False)
        Me.pnlFilterSpeed.ResumeLayout(False)
        Me.pnlInputRange.ResumeLayout(False)
        Me.pnlInputMode.ResumeLayout(False)
        Me.pnlScreenSelect.ResumeLayout(False)
        Me.pnlLeakageMode.ResumeLayout(False)
        Me.pnlLoadConfig.ResumeLayout(False)
        Me.pnlUpdateProgress.ResumeLayout(False)
        Me.pnlConfiguring.ResumeLayout(False)
        Me.pnlLampTest.ResumeLayout(False)
        Me.pnlMeasureMentCont.ResumeLayout(False)
        Me.panel6Cont.ResumeLayout(False)
        Me.pnlFootSwitchConfig.ResumeLayout(False)
        Me.pnlDutType.ResumeLayout(False)
        Me.pnlMeasureDutType.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
