Partial Class frmMaintenance
    Inherits System.Windows.Forms.Form

#Region "Windows Form Execute Generated Code"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        imgOffsetWrite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgOffsetWrite.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgOffsetWrite.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgOffsetWrite.ImageDefault = CType(resources.GetObject("imgOffsetWrite.ImageDefault"), System.Drawing.Image)
        imgOffsetWrite.ImageLocation = New System.Drawing.Point(-1, -1)
        imgOffsetWrite.ImagePressed = CType(resources.GetObject("imgOffsetWrite.ImagePressed"), System.Drawing.Image)
        imgOffsetWrite.Location = New System.Drawing.Point(73, 186)
        imgOffsetWrite.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        imgOffsetWrite.Name = "imgOffsetWrite"
        imgOffsetWrite.PressedBackColor = System.Drawing.Color.PowderBlue
        imgOffsetWrite.PressedBorderColor = System.Drawing.Color.SteelBlue
        imgOffsetWrite.Size = New System.Drawing.Size(61, 27)
        imgOffsetWrite.TabIndex = 224
        imgOffsetWrite.Tag = ""
        imgOffsetWrite.TextDefault = "Write"
        imgOffsetWrite.TextLocation = New System.Drawing.Point(-1, 5)
        imgOffsetWrite.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        imgOffsetRead.AutoTransparent = False
        imgOffsetRead.BackColor = System.Drawing.Color.Transparent
        imgOffsetRead.BorderColor = System.Drawing.Color.DarkGray
        imgOffsetRead.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        imgOffsetRead.Checked = False
        imgOffsetRead.FocusedColor = System.Drawing.Color.Empty
        imgOffsetRead.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgOffsetRead.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgOffsetRead.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgOffsetRead.ImageDefault = CType(resources.GetObject("imgOffsetRead.ImageDefault"), System.Drawing.Image)
        imgOffsetRead.ImageLocation = New System.Drawing.Point(-1, -1)
        imgOffsetRead.ImagePressed = CType(resources.GetObject("imgOffsetRead.ImagePressed"), System.Drawing.Image)
        imgOffsetRead.Location = New System.Drawing.Point(5, 186)
        imgOffsetRead.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        imgOffsetRead.Name = "imgOffsetRead"
        imgOffsetRead.PressedBackColor = System.Drawing.Color.PowderBlue
        imgOffsetRead.PressedBorderColor = System.Drawing.Color.SteelBlue
        imgOffsetRead.Size = New System.Drawing.Size(61, 27)
        imgOffsetRead.TabIndex = 223
        imgOffsetRead.Tag = ""
        imgOffsetRead.TextDefault = "Read"
        imgOffsetRead.TextLocation = New System.Drawing.Point(-1, 5)
        imgOffsetRead.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid1.GridLineColor = System.Drawing.Color.White
        Me.DataGrid1.Location = New System.Drawing.Point(5, 3)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(307, 181)
        Me.DataGrid1.TabIndex = 3
        Me.chkEnableOffsets.Location = New System.Drawing.Point(205, 189)
        Me.chkEnableOffsets.Name = "chkEnableOffsets"
        Me.chkEnableOffsets.Size = New System.Drawing.Size(115, 21)
        Me.chkEnableOffsets.TabIndex = 2
        Me.chkEnableOffsets.Text = "Enable Offsets"
        Me.lblOffsetName.Location = New System.Drawing.Point(392, 174)
        Me.lblOffsetName.Name = "lblOffsetName"
        Me.lblOffsetName.Size = New System.Drawing.Size(157, 21)
        Me.lblOffsetName.Text = "lblOffsetName"
        Me.lblOffsetName.Visible = False
        cmdMain.BackColor = System.Drawing.Color.Transparent
        cmdMain.BorderColor = System.Drawing.SystemColors.Control
        cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        cmdMain.Checked = False
        cmdMain.FocusedColor = System.Drawing.SystemColors.Control
        cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        cmdMain.Location = New System.Drawing.Point(-1, -1)
        cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        cmdMain.Name = "cmdMain"
        cmdMain.PressedBackColor = System.Drawing.SystemColors.Control
        cmdMain.PressedBorderColor = System.Drawing.SystemColors.Control
        cmdMain.Size = New System.Drawing.Size(30, 30)
        cmdMain.StretchImage = True
        cmdMain.TabIndex = 214
        cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlRefresh.Controls.Add(Me.pgbRefresh)
        Me.pnlRefresh.Controls.Add(Me.Label35)
        Me.pnlRefresh.Location = New System.Drawing.Point(134, 246)
        Me.pnlRefresh.Name = "pnlRefresh"
        Me.pnlRefresh.Size = New System.Drawing.Size(253, 125)
        Me.pnlRefresh.Visible = False
        Me.pgbRefresh.Location = New System.Drawing.Point(20, 73)
        Me.pgbRefresh.Maximum = 26
        Me.pgbRefresh.Name = "pgbRefresh"
        Me.pgbRefresh.Size = New System.Drawing.Size(207, 27)
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(16, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(221, 39)
        Me.Label35.Text = "Refreshing Calibration Values."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tmrRead.Interval = 500
        imgLoadBankGeneration.AutoTransparent = False
        imgLoadBankGeneration.BackColor = System.Drawing.Color.Transparent
        imgLoadBankGeneration.BorderColor = System.Drawing.Color.Empty
        imgLoadBankGeneration.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        imgLoadBankGeneration.Checked = False
        imgLoadBankGeneration.FocusedColor = System.Drawing.Color.Empty
        imgLoadBankGeneration.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgLoadBankGeneration.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgLoadBankGeneration.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalRight)
        imgLoadBankGeneration.ImageDefault = CType(resources.GetObject("imgLoadBankGeneration.ImageDefault"), System.Drawing.Image)
        imgLoadBankGeneration.ImageLocation = New System.Drawing.Point(-1, -1)
        imgLoadBankGeneration.ImagePressed = CType(resources.GetObject("imgLoadBankGeneration.ImagePressed"), System.Drawing.Image)
        imgLoadBankGeneration.Location = New System.Drawing.Point(129, 214)
        imgLoadBankGeneration.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        imgLoadBankGeneration.Name = "imgLoadBankGeneration"
        imgLoadBankGeneration.PressedBackColor = System.Drawing.Color.Empty
        imgLoadBankGeneration.PressedBorderColor = System.Drawing.Color.Empty
        imgLoadBankGeneration.Size = New System.Drawing.Size(158, 34)
        imgLoadBankGeneration.TabIndex = 277
        imgLoadBankGeneration.Tag = "syst:fanc"
        imgLoadBankGeneration.TextDefault = "Load Bank Generation"
        imgLoadBankGeneration.TextLocation = New System.Drawing.Point(-1, 8)
        imgLoadBankGeneration.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(507, 414)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblOffsetName)
        Me.Controls.Add(Me.pnlRefresh)
        Me.Controls.Add(Me.cmdMain)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaintenance"
        Me.Text = "Tools"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.pnlBurnInAuto.ResumeLayout(False)
        Me.pnlBurnInStatusAuto.ResumeLayout(False)
        Me.pnlBurnInManual.ResumeLayout(False)
        Me.pnlBurnInStatus.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.pnlRefresh.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
