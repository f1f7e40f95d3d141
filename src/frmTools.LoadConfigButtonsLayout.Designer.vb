Partial Class frmTools
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTools))
        '
        'imgLoadConfigDelete
        '
        Me.imgLoadConfigDelete.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoadConfigDelete.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgLoadConfigDelete.Checked = False
        Me.imgLoadConfigDelete.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigDelete.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigDelete.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigDelete.ImageDefault = CType(resources.GetObject("imgLoadConfigDelete.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigDelete.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigDelete.ImagePressed = CType(resources.GetObject("imgLoadConfigDelete.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfigDelete.Location = New System.Drawing.Point(157, 5)
        Me.imgLoadConfigDelete.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigDelete.Name = "imgLoadConfigDelete"
        Me.imgLoadConfigDelete.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgLoadConfigDelete.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgLoadConfigDelete.Size = New System.Drawing.Size(23, 23)
        Me.imgLoadConfigDelete.TabIndex = 100
        Me.imgLoadConfigDelete.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigDelete.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadConfigOpen
        '
        Me.imgLoadConfigOpen.AutoTransparent = False
        Me.imgLoadConfigOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigOpen.BorderEnabled = True
        Me.imgLoadConfigOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgLoadConfigOpen.Checked = False
        Me.imgLoadConfigOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigOpen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigOpen.ImageDefault = CType(resources.GetObject("imgLoadConfigOpen.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigOpen.ImagePressed = CType(resources.GetObject("imgLoadConfigOpen.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfigOpen.Location = New System.Drawing.Point(84, 3)
        Me.imgLoadConfigOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigOpen.Name = "imgLoadConfigOpen"
        Me.imgLoadConfigOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigOpen.Size = New System.Drawing.Size(27, 27)
        Me.imgLoadConfigOpen.TabIndex = 99
        Me.imgLoadConfigOpen.Tag = ""
        Me.imgLoadConfigOpen.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadConfigSave
        '
        Me.imgLoadConfigSave.AutoTransparent = False
        Me.imgLoadConfigSave.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigSave.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigSave.BorderEnabled = True
        Me.imgLoadConfigSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgLoadConfigSave.Checked = False
        Me.imgLoadConfigSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigSave.ImageDefault = CType(resources.GetObject("imgLoadConfigSave.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigSave.ImagePressed = CType(resources.GetObject("imgLoadConfigSave.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfigSave.Location = New System.Drawing.Point(120, 3)
        Me.imgLoadConfigSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigSave.Name = "imgLoadConfigSave"
        Me.imgLoadConfigSave.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigSave.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigSave.Size = New System.Drawing.Size(27, 27)
        Me.imgLoadConfigSave.TabIndex = 98
        Me.imgLoadConfigSave.Tag = ""
        Me.imgLoadConfigSave.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadConfigAdd
        '
        Me.imgLoadConfigAdd.AutoTransparent = False
        Me.imgLoadConfigAdd.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadConfigAdd.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigAdd.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.NormalButton
        Me.imgLoadConfigAdd.Checked = False
        Me.imgLoadConfigAdd.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadConfigAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadConfigAdd.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigAdd.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftInner)
        Me.imgLoadConfigAdd.ImageDefault = CType(resources.GetObject("imgLoadConfigAdd.ImageDefault"), System.Drawing.Image)
        Me.imgLoadConfigAdd.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadConfigAdd.ImagePressed = CType(resources.GetObject("imgLoadConfigAdd.ImagePressed"), System.Drawing.Image)
        Me.imgLoadConfigAdd.Location = New System.Drawing.Point(256, 3)
        Me.imgLoadConfigAdd.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadConfigAdd.Name = "imgLoadConfigAdd"
        Me.imgLoadConfigAdd.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadConfigAdd.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadConfigAdd.Size = New System.Drawing.Size(61, 27)
        Me.imgLoadConfigAdd.TabIndex = 97
        Me.imgLoadConfigAdd.Tag = "Enter CQM Ohms Step Change"
        Me.imgLoadConfigAdd.TextDefault = "Add"
        Me.imgLoadConfigAdd.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoadConfigAdd.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(5, 218)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(135, 27)
        Me.Label31.Text = "Set Load Based on:"
        '
        'tmrTerminalRead
        '
        Me.tmrTerminalRead.Interval = 500
        '
        'frmTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1462, 792)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlLoadConfig)
        Me.Controls.Add(Me.pnlTools2)
        Me.Controls.Add(Me.pnlTerminal)
        Me.Controls.Add(Me.pnlRevisionLog)
        Me.Controls.Add(Me.pnlSetupDisplay)
        Me.Controls.Add(Me.imgMain)
        Me.Controls.Add(Me.pnlUpdateProgress)
        Me.Controls.Add(Me.pnlRemoteSetup)
        Me.Controls.Add(Me.pnlRestore)
        Me.Controls.Add(Me.pnlCalibrateOptions)
        Me.Controls.Add(Me.pnlUpdate)
        Me.Controls.Add(Me.pnlFirmwareVersion)
        Me.Controls.Add(Me.pnlTools)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTools"
        Me.Text = "Tools"
        Me.pnlUpdate.ResumeLayout(False)
        Me.pnlFtpUpdate.ResumeLayout(False)
        Me.pnlFtpUpdateStatus.ResumeLayout(False)
        Me.pnlFtpUpdateSelection.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlTools.ResumeLayout(False)
        Me.pnlTools0.ResumeLayout(False)
        Me.pnlTools1.ResumeLayout(False)
        Me.pnlTools2.ResumeLayout(False)
        Me.pnlFirmwareVersion.ResumeLayout(False)
        Me.pnlUpdateProgress.ResumeLayout(False)
        Me.pnlRestore.ResumeLayout(False)
        Me.tabRestore.ResumeLayout(False)
        Me.tbpRestoreFirmware.ResumeLayout(False)
        Me.tbpRestoreSoftware.ResumeLayout(False)
        Me.tbpOs.ResumeLayout(False)
        Me.pnlRemoteSetup.ResumeLayout(False)
        Me.pnlCalibrateOptions.ResumeLayout(False)
        Me.pnlSetupDisplay.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlTerminal.ResumeLayout(False)
        Me.pnlTerminalSetup.ResumeLayout(False)
        Me.pnlRevisionLog.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.pnlLoadConfig.ResumeLayout(False)
        Me.pnlLoadCompensationNew.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
