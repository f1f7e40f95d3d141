Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'imgCqmAutoLimitHigh
        '
        Me.imgCqmAutoLimitHigh.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoLimitHigh.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoLimitHigh.TabIndex = 33
        Me.imgCqmAutoLimitHigh.Tag = "Enter Upper Threshold Limit"
        Me.imgCqmAutoLimitHigh.TextDefault = "140"
        Me.imgCqmAutoLimitHigh.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoLimitHigh.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label115.Location = New System.Drawing.Point(211, 73)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(75, 19)
        Me.Label115.Text = "Ohms"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label116.Location = New System.Drawing.Point(15, 72)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(104, 19)
        Me.Label116.Text = "Trip Upper Limit"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label114.Location = New System.Drawing.Point(24, 2)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(252, 19)
        Me.Label114.Text = "Setup CQM Validation Requirements"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgCqmAutoTrip
        '
        Me.imgCqmAutoTrip.AutoTransparent = False
        Me.imgCqmAutoTrip.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoTrip.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTrip.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoTrip.Checked = False
        Me.imgCqmAutoTrip.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoTrip.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoTrip.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoTrip.ImageDefault = CType(resources.GetObject("imgCqmAutoTrip.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoTrip.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoTrip.ImagePressed = CType(resources.GetObject("imgCqmAutoTrip.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoTrip.Location = New System.Drawing.Point(123, 27)
        Me.imgCqmAutoTrip.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoTrip.Name = "imgCqmAutoTrip"
        Me.imgCqmAutoTrip.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTrip.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoTrip.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoTrip.TabIndex = 26
        Me.imgCqmAutoTrip.Tag = "Enter Target CQM Resistance"
        Me.imgCqmAutoTrip.TextDefault = "135"
        Me.imgCqmAutoTrip.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoTrip.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label111.Location = New System.Drawing.Point(211, 33)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(75, 19)
        Me.Label111.Text = "Ohms"
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label113.Location = New System.Drawing.Point(15, 32)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(102, 19)
        Me.Label113.Text = "CQM Trip Point"
        '
        'chkCqmAutoCapture
        '
        Me.chkCqmAutoCapture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkCqmAutoCapture.Location = New System.Drawing.Point(5, 222)
        Me.chkCqmAutoCapture.Name = "chkCqmAutoCapture"
        Me.chkCqmAutoCapture.Size = New System.Drawing.Size(317, 17)
        Me.chkCqmAutoCapture.TabIndex = 251
        Me.chkCqmAutoCapture.Text = "Auto Start CQM Test"
        '
        'pnlCqmManual
        '
        Me.pnlCqmManual.Controls.Add(Me.chkAllowEdit)
        Me.pnlCqmManual.Controls.Add(Me.imgCqmSetupOpen)
        Me.pnlCqmManual.Controls.Add(Me.Label85)
        Me.pnlCqmManual.Controls.Add(Me.imgCqm)
        Me.pnlCqmManual.Location = New System.Drawing.Point(162, 222)
        Me.pnlCqmManual.Name = "pnlCqmManual"
        Me.pnlCqmManual.Size = New System.Drawing.Size(313, 169)
        '
        'chkAllowEdit
        '
        Me.chkAllowEdit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkAllowEdit.Location = New System.Drawing.Point(10, 138)
        Me.chkAllowEdit.Name = "chkAllowEdit"
        Me.chkAllowEdit.Size = New System.Drawing.Size(302, 29)
        Me.chkAllowEdit.TabIndex = 123
        Me.chkAllowEdit.Text = "Allow user to modify CQM resistance during test"
        '
        'imgCqmSetupOpen
        '
        Me.imgCqmSetupOpen.AutoTransparent = False
        Me.imgCqmSetupOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmSetupOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.GlowingButton
        Me.imgCqmSetupOpen.Checked = False
        Me.imgCqmSetupOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmSetupOpen.ForeColor = System.Drawing.Color.Black
        Me.imgCqmSetupOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetupOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmSetupOpen.ImageDefault = CType(resources.GetObject("imgCqmSetupOpen.ImageDefault"), System.Drawing.Image)
        Me.imgCqmSetupOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmSetupOpen.ImagePressed = CType(resources.GetObject("imgCqmSetupOpen.ImagePressed"), System.Drawing.Image)
        Me.imgCqmSetupOpen.Location = New System.Drawing.Point(200, 90)
        Me.imgCqmSetupOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmSetupOpen.Name = "imgCqmSetupOpen"
        Me.imgCqmSetupOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmSetupOpen.Size = New System.Drawing.Size(100, 27)
        Me.imgCqmSetupOpen.TabIndex = 122
        Me.imgCqmSetupOpen.Tag = "Zero Ohms"
        Me.imgCqmSetupOpen.TextDefault = "Open Circuit"
        Me.imgCqmSetupOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmSetupOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label85.Location = New System.Drawing.Point(12, -1)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(284, 15)
        Me.Label85.Text = "Enter CQM Resistance Below"
        '
        'imgCqm
        '
        Me.imgCqm.AutoTransparent = False
        Me.imgCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqm.Checked = False
        Me.imgCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqm.Font = New System.Drawing.Font("Arial", 56.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqm.ImageDefault = CType(resources.GetObject("imgCqm.ImageDefault"), System.Drawing.Image)
        Me.imgCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqm.ImagePressed = CType(resources.GetObject("imgCqm.ImagePressed"), System.Drawing.Image)
        Me.imgCqm.Location = New System.Drawing.Point(10, 18)
        Me.imgCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqm.Name = "imgCqm"
        Me.imgCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqm.Size = New System.Drawing.Size(185, 101)
        Me.imgCqm.TabIndex = 69
        Me.imgCqm.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgCqm.TextDefault = "50"
        Me.imgCqm.TextLocation = New System.Drawing.Point(-1, 7)
        Me.imgCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlCqmAuto
        '
        Me.pnlCqmAuto.Controls.Add(Me.TabControl1)
        Me.pnlCqmAuto.Location = New System.Drawing.Point(5, 28)
        Me.pnlCqmAuto.Name = "pnlCqmAuto"
        Me.pnlCqmAuto.Size = New System.Drawing.Size(313, 182)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(323, 179)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.optCqmAutoSingleNormal)
        Me.TabPage2.Controls.Add(Me.optCqmAutoSingleAlarm)
        Me.TabPage2.Controls.Add(Me.imgCqmAutoSingleOpen)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.imgCqmAutoSingleCqm)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(315, 150)
        Me.TabPage2.Text = "Single Value"
        '
        'optCqmAutoSingleNormal
        '
        Me.optCqmAutoSingleNormal.Checked = True
        Me.optCqmAutoSingleNormal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoSingleNormal.Location = New System.Drawing.Point(67, 97)
        Me.optCqmAutoSingleNormal.Name = "optCqmAutoSingleNormal"
        Me.optCqmAutoSingleNormal.Size = New System.Drawing.Size(168, 21)
        Me.optCqmAutoSingleNormal.TabIndex = 128
        Me.optCqmAutoSingleNormal.Text = "Normal CQM Expected"
        '
        'optCqmAutoSingleAlarm
        '
        Me.optCqmAutoSingleAlarm.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoSingleAlarm.Location = New System.Drawing.Point(67, 124)
        Me.optCqmAutoSingleAlarm.Name = "optCqmAutoSingleAlarm"
        Me.optCqmAutoSingleAlarm.Size = New System.Drawing.Size(168, 21)
        Me.optCqmAutoSingleAlarm.TabIndex = 127
        Me.optCqmAutoSingleAlarm.TabStop = False
        Me.optCqmAutoSingleAlarm.Text = "Alarm CQM Expected"
        '
        'imgCqmAutoSingleOpen
        '
        Me.imgCqmAutoSingleOpen.AutoTransparent = False
        Me.imgCqmAutoSingleOpen.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoSingleOpen.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleOpen.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.GlowingButton
        Me.imgCqmAutoSingleOpen.Checked = False
        Me.imgCqmAutoSingleOpen.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoSingleOpen.ForeColor = System.Drawing.Color.Black
        Me.imgCqmAutoSingleOpen.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSingleOpen.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSingleOpen.ImageDefault = CType(resources.GetObject("imgCqmAutoSingleOpen.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoSingleOpen.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoSingleOpen.ImagePressed = CType(resources.GetObject("imgCqmAutoSingleOpen.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoSingleOpen.Location = New System.Drawing.Point(197, 65)
        Me.imgCqmAutoSingleOpen.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoSingleOpen.Name = "imgCqmAutoSingleOpen"
        Me.imgCqmAutoSingleOpen.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleOpen.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleOpen.Size = New System.Drawing.Size(100, 27)
        Me.imgCqmAutoSingleOpen.TabIndex = 125
        Me.imgCqmAutoSingleOpen.Tag = "Zero Ohms"
        Me.imgCqmAutoSingleOpen.TextDefault = "Open Circuit"
        Me.imgCqmAutoSingleOpen.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoSingleOpen.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label104.Location = New System.Drawing.Point(8, -1)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(284, 15)
        Me.Label104.Text = "Enter CQM Resistance Below"
        '
        'imgCqmAutoSingleCqm
        '
        Me.imgCqmAutoSingleCqm.AutoTransparent = False
        Me.imgCqmAutoSingleCqm.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoSingleCqm.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleCqm.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoSingleCqm.Checked = False
        Me.imgCqmAutoSingleCqm.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleCqm.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoSingleCqm.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSingleCqm.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoSingleCqm.ImageDefault = CType(resources.GetObject("imgCqmAutoSingleCqm.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoSingleCqm.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoSingleCqm.ImagePressed = CType(resources.GetObject("imgCqmAutoSingleCqm.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoSingleCqm.Location = New System.Drawing.Point(6, 14)
        Me.imgCqmAutoSingleCqm.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoSingleCqm.Name = "imgCqmAutoSingleCqm"
        Me.imgCqmAutoSingleCqm.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleCqm.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoSingleCqm.Size = New System.Drawing.Size(185, 78)
        Me.imgCqmAutoSingleCqm.TabIndex = 124
        Me.imgCqmAutoSingleCqm.Tag = "Enter New CQM Resistance in Ohms"
        Me.imgCqmAutoSingleCqm.TextDefault = "50"
        Me.imgCqmAutoSingleCqm.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoSingleCqm.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.imgCqmAutoStepTolerance)
        Me.TabPage3.Controls.Add(Me.optCqmAutoStepNormal)
        Me.TabPage3.Controls.Add(Me.optCqmAutoStepAlarm)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(315, 150)
        Me.TabPage3.Text = "Step Values"
        '
        'imgCqmAutoStepTolerance
        '
        Me.imgCqmAutoStepTolerance.AutoTransparent = False
        Me.imgCqmAutoStepTolerance.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStepTolerance.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCqmAutoStepTolerance.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoStepTolerance.Checked = False
        Me.imgCqmAutoStepTolerance.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStepTolerance.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepTolerance.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepTolerance.ImageDefault = CType(resources.GetObject("imgCqmAutoStepTolerance.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStepTolerance.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStepTolerance.ImagePressed = CType(resources.GetObject("imgCqmAutoStepTolerance.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStepTolerance.Location = New System.Drawing.Point(215, 117)
        Me.imgCqmAutoStepTolerance.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStepTolerance.Name = "imgCqmAutoStepTolerance"
        Me.imgCqmAutoStepTolerance.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepTolerance.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepTolerance.Size = New System.Drawing.Size(83, 32)
        Me.imgCqmAutoStepTolerance.TabIndex = 228
        Me.imgCqmAutoStepTolerance.Tag = ""
        Me.imgCqmAutoStepTolerance.TextDefault = "Set Tolerance"
        Me.imgCqmAutoStepTolerance.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgCqmAutoStepTolerance.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optCqmAutoStepNormal
        '
        Me.optCqmAutoStepNormal.Checked = True
        Me.optCqmAutoStepNormal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoStepNormal.Location = New System.Drawing.Point(0, 108)
        Me.optCqmAutoStepNormal.Name = "optCqmAutoStepNormal"
        Me.optCqmAutoStepNormal.Size = New System.Drawing.Size(210, 21)
        Me.optCqmAutoStepNormal.TabIndex = 130
        Me.optCqmAutoStepNormal.Text = "Stop when CQM is normal"
        '
        'optCqmAutoStepAlarm
        '
        Me.optCqmAutoStepAlarm.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoStepAlarm.Location = New System.Drawing.Point(0, 127)
        Me.optCqmAutoStepAlarm.Name = "optCqmAutoStepAlarm"
        Me.optCqmAutoStepAlarm.Size = New System.Drawing.Size(210, 21)
        Me.optCqmAutoStepAlarm.TabIndex = 129
        Me.optCqmAutoStepAlarm.TabStop = False
        Me.optCqmAutoStepAlarm.Text = "Stop when CQM alarm occurs"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.imgCqmAutoStepNum)
        Me.Panel4.Controls.Add(Me.imgCqmAutoStepOhms)
        Me.Panel4.Controls.Add(Me.imgCqmAutoStepStop)
        Me.Panel4.Controls.Add(Me.imgCqmAutoStepStart)
        Me.Panel4.Controls.Add(Me.Label105)
        Me.Panel4.Controls.Add(Me.Label106)
        Me.Panel4.Controls.Add(Me.Label107)
        Me.Panel4.Controls.Add(Me.Label108)
        Me.Panel4.Controls.Add(Me.optCqmAutoStepNum)
        Me.Panel4.Controls.Add(Me.optCqmAutoStepOhms)
        Me.Panel4.Controls.Add(Me.Label109)
        Me.Panel4.Controls.Add(Me.Label110)
        Me.Panel4.Location = New System.Drawing.Point(1, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(301, 111)
        '
        'imgCqmAutoStepNum
        '
        Me.imgCqmAutoStepNum.AutoTransparent = False
        Me.imgCqmAutoStepNum.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStepNum.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepNum.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoStepNum.Checked = False
        Me.imgCqmAutoStepNum.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStepNum.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepNum.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepNum.ImageDefault = CType(resources.GetObject("imgCqmAutoStepNum.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStepNum.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStepNum.ImagePressed = CType(resources.GetObject("imgCqmAutoStepNum.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStepNum.Location = New System.Drawing.Point(46, 83)
        Me.imgCqmAutoStepNum.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStepNum.Name = "imgCqmAutoStepNum"
        Me.imgCqmAutoStepNum.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepNum.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepNum.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoStepNum.TabIndex = 26
        Me.imgCqmAutoStepNum.Tag = "Enter Total Number of Load Steps"
        Me.imgCqmAutoStepNum.TextDefault = "10"
        Me.imgCqmAutoStepNum.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoStepNum.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoStepOhms
        '
        Me.imgCqmAutoStepOhms.AutoTransparent = False
        Me.imgCqmAutoStepOhms.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStepOhms.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepOhms.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoStepOhms.Checked = False
        Me.imgCqmAutoStepOhms.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepOhms.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStepOhms.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepOhms.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepOhms.ImageDefault = CType(resources.GetObject("imgCqmAutoStepOhms.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStepOhms.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStepOhms.ImagePressed = CType(resources.GetObject("imgCqmAutoStepOhms.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStepOhms.Location = New System.Drawing.Point(135, 56)
        Me.imgCqmAutoStepOhms.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStepOhms.Name = "imgCqmAutoStepOhms"
        Me.imgCqmAutoStepOhms.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepOhms.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepOhms.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoStepOhms.TabIndex = 25
        Me.imgCqmAutoStepOhms.Tag = "Enter Load Step Size"
        Me.imgCqmAutoStepOhms.TextDefault = "1"
        Me.imgCqmAutoStepOhms.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoStepOhms.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoStepStop
        '
        Me.imgCqmAutoStepStop.AutoTransparent = False
        Me.imgCqmAutoStepStop.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStepStop.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStop.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoStepStop.Checked = False
        Me.imgCqmAutoStepStop.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStepStop.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepStop.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepStop.ImageDefault = CType(resources.GetObject("imgCqmAutoStepStop.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStepStop.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStepStop.ImagePressed = CType(resources.GetObject("imgCqmAutoStepStop.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStepStop.Location = New System.Drawing.Point(135, 29)
        Me.imgCqmAutoStepStop.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStepStop.Name = "imgCqmAutoStepStop"
        Me.imgCqmAutoStepStop.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStop.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStop.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoStepStop.TabIndex = 24
        Me.imgCqmAutoStepStop.Tag = "Enter Last Load in Sequence"
        Me.imgCqmAutoStepStop.TextDefault = "140"
        Me.imgCqmAutoStepStop.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoStepStop.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoStepStart
        '
        Me.imgCqmAutoStepStart.AutoTransparent = False
        Me.imgCqmAutoStepStart.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoStepStart.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStart.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoStepStart.Checked = False
        Me.imgCqmAutoStepStart.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoStepStart.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepStart.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoStepStart.ImageDefault = CType(resources.GetObject("imgCqmAutoStepStart.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoStepStart.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoStepStart.ImagePressed = CType(resources.GetObject("imgCqmAutoStepStart.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoStepStart.Location = New System.Drawing.Point(135, 2)
        Me.imgCqmAutoStepStart.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoStepStart.Name = "imgCqmAutoStepStart"
        Me.imgCqmAutoStepStart.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStart.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoStepStart.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoStepStart.TabIndex = 23
        Me.imgCqmAutoStepStart.Tag = "Enter First Load in Sequence"
        Me.imgCqmAutoStepStart.TextDefault = "120"
        Me.imgCqmAutoStepStart.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoStepStart.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label105.Location = New System.Drawing.Point(223, 61)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(75, 19)
        Me.Label105.Text = "Ohms"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label106.Location = New System.Drawing.Point(223, 35)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(75, 19)
        Me.Label106.Text = "Ohms"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label107.Location = New System.Drawing.Point(223, 8)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(75, 19)
        Me.Label107.Text = "Ohms"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label108.Location = New System.Drawing.Point(130, 88)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(146, 19)
        Me.Label108.Text = "Total Steps in Test"
        '
        'optCqmAutoStepNum
        '
        Me.optCqmAutoStepNum.Location = New System.Drawing.Point(21, 84)
        Me.optCqmAutoStepNum.Name = "optCqmAutoStepNum"
        Me.optCqmAutoStepNum.Size = New System.Drawing.Size(33, 27)
        Me.optCqmAutoStepNum.TabIndex = 4
        '
        'optCqmAutoStepOhms
        '
        Me.optCqmAutoStepOhms.Checked = True
        Me.optCqmAutoStepOhms.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoStepOhms.Location = New System.Drawing.Point(21, 56)
        Me.optCqmAutoStepOhms.Name = "optCqmAutoStepOhms"
        Me.optCqmAutoStepOhms.Size = New System.Drawing.Size(125, 27)
        Me.optCqmAutoStepOhms.TabIndex = 3
        Me.optCqmAutoStepOhms.Text = "Step Loads By"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label109.Location = New System.Drawing.Point(27, 35)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(75, 19)
        Me.Label109.Text = "Last Load"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label110.Location = New System.Drawing.Point(27, 7)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(75, 19)
        Me.Label110.Text = "First Load"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.imgCqmAutoListTolerance)
        Me.TabPage4.Controls.Add(Me.optCqmAutoListNormal)
        Me.TabPage4.Controls.Add(Me.optCqmAutoListAlarm)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(315, 150)
        Me.TabPage4.Text = "List Values"
        '
        'imgCqmAutoListTolerance
        '
        Me.imgCqmAutoListTolerance.AutoTransparent = False
        Me.imgCqmAutoListTolerance.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoListTolerance.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCqmAutoListTolerance.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoListTolerance.Checked = False
        Me.imgCqmAutoListTolerance.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoListTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoListTolerance.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoListTolerance.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoListTolerance.ImageDefault = CType(resources.GetObject("imgCqmAutoListTolerance.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoListTolerance.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoListTolerance.ImagePressed = CType(resources.GetObject("imgCqmAutoListTolerance.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoListTolerance.Location = New System.Drawing.Point(215, 117)
        Me.imgCqmAutoListTolerance.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoListTolerance.Name = "imgCqmAutoListTolerance"
        Me.imgCqmAutoListTolerance.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoListTolerance.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoListTolerance.Size = New System.Drawing.Size(83, 32)
        Me.imgCqmAutoListTolerance.TabIndex = 229
        Me.imgCqmAutoListTolerance.Tag = ""
        Me.imgCqmAutoListTolerance.TextDefault = "Set Tolerance"
        Me.imgCqmAutoListTolerance.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgCqmAutoListTolerance.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optCqmAutoListNormal
        '
        Me.optCqmAutoListNormal.Checked = True
        Me.optCqmAutoListNormal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoListNormal.Location = New System.Drawing.Point(0, 108)
        Me.optCqmAutoListNormal.Name = "optCqmAutoListNormal"
        Me.optCqmAutoListNormal.Size = New System.Drawing.Size(193, 21)
        Me.optCqmAutoListNormal.TabIndex = 132
        Me.optCqmAutoListNormal.Text = "Stop when CQM is normal"
        '
        'optCqmAutoListAlarm
        '
        Me.optCqmAutoListAlarm.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optCqmAutoListAlarm.Location = New System.Drawing.Point(0, 127)
        Me.optCqmAutoListAlarm.Name = "optCqmAutoListAlarm"
        Me.optCqmAutoListAlarm.Size = New System.Drawing.Size(210, 21)
        Me.optCqmAutoListAlarm.TabIndex = 131
        Me.optCqmAutoListAlarm.TabStop = False
        Me.optCqmAutoListAlarm.Text = "Stop when CQM alarm occurs"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblCqmStepListFilename)
        Me.Panel5.Controls.Add(Me.Label112)
        Me.Panel5.Controls.Add(Me.imgCqmAutoDeleteLoad)
        Me.Panel5.Controls.Add(Me.imgCqmAutoClearList)
        Me.Panel5.Controls.Add(Me.imgCqmAutoAddLoad)
        Me.Panel5.Controls.Add(Me.imgCqmAutoSaveList)
        Me.Panel5.Controls.Add(Me.imgCqmAutoOpenList)
        Me.Panel5.Controls.Add(Me.lstCqmAutoList)
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(301, 110)
        '
        'lblCqmStepListFilename
        '
        Me.lblCqmStepListFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblCqmStepListFilename.Location = New System.Drawing.Point(93, 1)
        Me.lblCqmStepListFilename.Name = "lblCqmStepListFilename"
        Me.lblCqmStepListFilename.Size = New System.Drawing.Size(202, 14)
        Me.lblCqmStepListFilename.Text = "Default"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label112.Location = New System.Drawing.Point(3, 2)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(83, 17)
        Me.Label112.Text = "List Filename:"
        '
        'imgCqmAutoDeleteLoad
        '
        Me.imgCqmAutoDeleteLoad.AutoTransparent = False
        Me.imgCqmAutoDeleteLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoDeleteLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoDeleteLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoDeleteLoad.Checked = False
        Me.imgCqmAutoDeleteLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoDeleteLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoDeleteLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoDeleteLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoDeleteLoad.ImageDefault = CType(resources.GetObject("imgCqmAutoDeleteLoad.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoDeleteLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoDeleteLoad.ImagePressed = CType(resources.GetObject("imgCqmAutoDeleteLoad.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoDeleteLoad.Location = New System.Drawing.Point(212, 79)
        Me.imgCqmAutoDeleteLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCqmAutoDeleteLoad.Name = "imgCqmAutoDeleteLoad"
        Me.imgCqmAutoDeleteLoad.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCqmAutoDeleteLoad.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoDeleteLoad.Size = New System.Drawing.Size(83, 27)
        Me.imgCqmAutoDeleteLoad.TabIndex = 25
        Me.imgCqmAutoDeleteLoad.TextDefault = "Delete Load"
        Me.imgCqmAutoDeleteLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCqmAutoDeleteLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCqmAutoClearList
        '
        Me.imgCqmAutoClearList.AutoTransparent = False
        Me.imgCqmAutoClearList.BackColor = System.Drawing.Color.Transparent
        Me.imgCqmAutoClearList.BorderColor = System.Drawing.Color.Empty
        Me.imgCqmAutoClearList.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FlatButton
        Me.imgCqmAutoClearList.Checked = False
        Me.imgCqmAutoClearList.FocusedColor = System.Drawing.Color.Empty
        Me.imgCqmAutoClearList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCqmAutoClearList.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoClearList.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgCqmAutoClearList.ImageDefault = CType(resources.GetObject("imgCqmAutoClearList.ImageDefault"), System.Drawing.Image)
        Me.imgCqmAutoClearList.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCqmAutoClearList.ImagePressed = CType(resources.GetObject("imgCqmAutoClearList.ImagePressed"), System.Drawing.Image)
        Me.imgCqmAutoClearList.Location = New System.Drawing.Point(5, 81)
        Me.imgCqmAutoClearList.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
    End Sub

End Class
