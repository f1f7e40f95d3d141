Partial Class frmPower
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(163, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 24)
        Me.Label3.Text = "X Axis View"
        Me.Label3.Visible = False
        '
        'scrXaxisStart
        '
        Me.scrXaxisStart.LargeChange = 100
        Me.scrXaxisStart.Location = New System.Drawing.Point(136, 217)
        Me.scrXaxisStart.Maximum = 1024
        Me.scrXaxisStart.Minimum = 1
        Me.scrXaxisStart.Name = "scrXaxisStart"
        Me.scrXaxisStart.Size = New System.Drawing.Size(110, 19)
        Me.scrXaxisStart.SmallChange = 50
        Me.scrXaxisStart.TabIndex = 4
        Me.scrXaxisStart.Value = 1
        Me.scrXaxisStart.Visible = False
        '
        'imgUpdate
        '
        Me.imgUpdate.AutoTransparent = False
        Me.imgUpdate.BackColor = System.Drawing.Color.Transparent
        Me.imgUpdate.BorderColor = System.Drawing.Color.Empty
        Me.imgUpdate.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgUpdate.Checked = False
        Me.imgUpdate.FocusedColor = System.Drawing.Color.Empty
        Me.imgUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgUpdate.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgUpdate.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgUpdate.ImageDefault = CType(resources.GetObject("imgUpdate.ImageDefault"), System.Drawing.Image)
        Me.imgUpdate.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgUpdate.ImagePressed = CType(resources.GetObject("imgUpdate.ImagePressed"), System.Drawing.Image)
        Me.imgUpdate.Location = New System.Drawing.Point(4, 211)
        Me.imgUpdate.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgUpdate.Name = "imgUpdate"
        Me.imgUpdate.PressedBackColor = System.Drawing.Color.Empty
        Me.imgUpdate.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgUpdate.Size = New System.Drawing.Size(83, 27)
        Me.imgUpdate.TabIndex = 152
        Me.imgUpdate.Tag = ""
        Me.imgUpdate.TextDefault = "Update"
        Me.imgUpdate.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgUpdate.Visible = False
        Me.imgUpdate.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLeakageSelect
        '
        Me.imgLeakageSelect.AutoTransparent = False
        Me.imgLeakageSelect.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakageSelect.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakageSelect.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Box
        Me.imgLeakageSelect.Checked = False
        Me.imgLeakageSelect.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakageSelect.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakageSelect.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgLeakageSelect.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgLeakageSelect.ImageDefault = CType(resources.GetObject("imgLeakageSelect.ImageDefault"), System.Drawing.Image)
        Me.imgLeakageSelect.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakageSelect.ImagePressed = CType(resources.GetObject("imgLeakageSelect.ImagePressed"), System.Drawing.Image)
        Me.imgLeakageSelect.Location = New System.Drawing.Point(111, 1)
        Me.imgLeakageSelect.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakageSelect.Name = "imgLeakageSelect"
        Me.imgLeakageSelect.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakageSelect.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakageSelect.Size = New System.Drawing.Size(83, 32)
        Me.imgLeakageSelect.TabIndex = 211
        Me.imgLeakageSelect.Tag = ""
        Me.imgLeakageSelect.TextDefault = "Leakage 1a"
        Me.imgLeakageSelect.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgLeakageSelect.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgShowConnection
        '
        Me.imgShowConnection.AutoTransparent = False
        Me.imgShowConnection.BackColor = System.Drawing.Color.Transparent
        Me.imgShowConnection.BorderColor = System.Drawing.Color.DarkGray
        Me.imgShowConnection.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Box
        Me.imgShowConnection.Checked = False
        Me.imgShowConnection.FocusedColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgShowConnection.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgShowConnection.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgShowConnection.ImageDefault = CType(resources.GetObject("imgShowConnection.ImageDefault"), System.Drawing.Image)
        Me.imgShowConnection.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.ImagePressed = CType(resources.GetObject("imgShowConnection.ImagePressed"), System.Drawing.Image)
        Me.imgShowConnection.Location = New System.Drawing.Point(251, 1)
        Me.imgShowConnection.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgShowConnection.Name = "imgShowConnection"
        Me.imgShowConnection.PressedBackColor = System.Drawing.Color.Empty
        Me.imgShowConnection.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgShowConnection.Size = New System.Drawing.Size(68, 32)
        Me.imgShowConnection.TabIndex = 174
        Me.imgShowConnection.Tag = ""
        Me.imgShowConnection.TextDefault = "Test Setup"
        Me.imgShowConnection.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgShowConnection.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlMeasureMent
        '
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp16)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp15)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp14)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp13)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp12)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp11)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp10)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp9)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp8)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp7)
        Me.pnlMeasureMent.Controls.Add(Me.imghelp6)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp5)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp4)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp3)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp2)
        Me.pnlMeasureMent.Controls.Add(Me.imgHelp1)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas16)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas15)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas14)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas13)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas12)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas11)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas10)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas9)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas8)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas7)
        Me.pnlMeasureMent.Controls.Add(Me.Label9)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas6)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas5)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas4)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas3)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas2)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas1)
        Me.pnlMeasureMent.Location = New System.Drawing.Point(9, 256)
        Me.pnlMeasureMent.Name = "pnlMeasureMent"
        Me.pnlMeasureMent.Size = New System.Drawing.Size(254, 246)
        Me.pnlMeasureMent.Visible = False
        '
        'imgHelp16
        '
        Me.imgHelp16.AutoTransparent = False
        Me.imgHelp16.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp16.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp16.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp16.Checked = False
        Me.imgHelp16.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp16.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp16.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp16.ImageDefault = CType(resources.GetObject("imgHelp16.ImageDefault"), System.Drawing.Image)
        Me.imgHelp16.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp16.Location = New System.Drawing.Point(231, 210)
        Me.imgHelp16.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp16.Name = "imgHelp16"
        Me.imgHelp16.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp16.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp16.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp16.StretchImage = True
        Me.imgHelp16.TabIndex = 261
        Me.imgHelp16.Tag = "15"
        Me.imgHelp16.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp16.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp15
        '
        Me.imgHelp15.AutoTransparent = False
        Me.imgHelp15.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp15.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp15.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp15.Checked = False
        Me.imgHelp15.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp15.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp15.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp15.ImageDefault = CType(resources.GetObject("imgHelp15.ImageDefault"), System.Drawing.Image)
        Me.imgHelp15.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp15.Location = New System.Drawing.Point(231, 184)
        Me.imgHelp15.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp15.Name = "imgHelp15"
        Me.imgHelp15.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp15.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp15.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp15.StretchImage = True
        Me.imgHelp15.TabIndex = 260
        Me.imgHelp15.Tag = "14"
        Me.imgHelp15.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp15.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp14
        '
        Me.imgHelp14.AutoTransparent = False
        Me.imgHelp14.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp14.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp14.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp14.Checked = False
        Me.imgHelp14.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp14.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp14.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp14.ImageDefault = CType(resources.GetObject("imgHelp14.ImageDefault"), System.Drawing.Image)
        Me.imgHelp14.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp14.Location = New System.Drawing.Point(231, 158)
        Me.imgHelp14.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp14.Name = "imgHelp14"
        Me.imgHelp14.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp14.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp14.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp14.StretchImage = True
        Me.imgHelp14.TabIndex = 259
        Me.imgHelp14.Tag = "13"
        Me.imgHelp14.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp14.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp13
        '
        Me.imgHelp13.AutoTransparent = False
        Me.imgHelp13.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp13.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp13.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp13.Checked = False
        Me.imgHelp13.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp13.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp13.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp13.ImageDefault = CType(resources.GetObject("imgHelp13.ImageDefault"), System.Drawing.Image)
        Me.imgHelp13.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp13.Location = New System.Drawing.Point(231, 131)
        Me.imgHelp13.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp13.Name = "imgHelp13"
        Me.imgHelp13.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp13.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp13.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp13.StretchImage = True
        Me.imgHelp13.TabIndex = 258
        Me.imgHelp13.Tag = "12"
        Me.imgHelp13.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp13.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp12
        '
        Me.imgHelp12.AutoTransparent = False
        Me.imgHelp12.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp12.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp12.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp12.Checked = False
        Me.imgHelp12.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp12.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp12.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp12.ImageDefault = CType(resources.GetObject("imgHelp12.ImageDefault"), System.Drawing.Image)
        Me.imgHelp12.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp12.Location = New System.Drawing.Point(231, 104)
        Me.imgHelp12.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp12.Name = "imgHelp12"
        Me.imgHelp12.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp12.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp12.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp12.StretchImage = True
        Me.imgHelp12.TabIndex = 257
        Me.imgHelp12.Tag = "11"
        Me.imgHelp12.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp12.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp11
        '
        Me.imgHelp11.AutoTransparent = False
        Me.imgHelp11.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp11.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp11.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp11.Checked = False
        Me.imgHelp11.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp11.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp11.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp11.ImageDefault = CType(resources.GetObject("imgHelp11.ImageDefault"), System.Drawing.Image)
        Me.imgHelp11.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp11.Location = New System.Drawing.Point(231, 78)
        Me.imgHelp11.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp11.Name = "imgHelp11"
        Me.imgHelp11.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp11.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp11.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp11.StretchImage = True
        Me.imgHelp11.TabIndex = 256
        Me.imgHelp11.Tag = "10"
        Me.imgHelp11.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp11.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp10
        '
        Me.imgHelp10.AutoTransparent = False
        Me.imgHelp10.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp10.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp10.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp10.Checked = False
        Me.imgHelp10.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp10.ImageDefault = CType(resources.GetObject("imgHelp10.ImageDefault"), System.Drawing.Image)
        Me.imgHelp10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp10.Location = New System.Drawing.Point(231, 50)
        Me.imgHelp10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp10.Name = "imgHelp10"
        Me.imgHelp10.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp10.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp10.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp10.StretchImage = True
        Me.imgHelp10.TabIndex = 255
        Me.imgHelp10.Tag = "9"
        Me.imgHelp10.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp9
        '
        Me.imgHelp9.AutoTransparent = False
        Me.imgHelp9.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp9.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp9.Checked = False
        Me.imgHelp9.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp9.ImageDefault = CType(resources.GetObject("imgHelp9.ImageDefault"), System.Drawing.Image)
        Me.imgHelp9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp9.Location = New System.Drawing.Point(231, 22)
        Me.imgHelp9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp9.Name = "imgHelp9"
        Me.imgHelp9.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp9.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp9.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp9.StretchImage = True
        Me.imgHelp9.TabIndex = 254
        Me.imgHelp9.Tag = "8"
        Me.imgHelp9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp8
        '
        Me.imgHelp8.AutoTransparent = False
        Me.imgHelp8.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp8.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp8.Checked = False
        Me.imgHelp8.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp8.ImageDefault = CType(resources.GetObject("imgHelp8.ImageDefault"), System.Drawing.Image)
        Me.imgHelp8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp8.Location = New System.Drawing.Point(106, 211)
        Me.imgHelp8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp8.Name = "imgHelp8"
        Me.imgHelp8.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp8.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp8.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp8.StretchImage = True
        Me.imgHelp8.TabIndex = 253
        Me.imgHelp8.Tag = "7"
        Me.imgHelp8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp7
        '
        Me.imgHelp7.AutoTransparent = False
        Me.imgHelp7.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp7.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp7.Checked = False
        Me.imgHelp7.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp7.ImageDefault = CType(resources.GetObject("imgHelp7.ImageDefault"), System.Drawing.Image)
        Me.imgHelp7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp7.Location = New System.Drawing.Point(106, 185)
        Me.imgHelp7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp7.Name = "imgHelp7"
        Me.imgHelp7.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp7.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp7.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp7.StretchImage = True
        Me.imgHelp7.TabIndex = 252
        Me.imgHelp7.Tag = "6"
        Me.imgHelp7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imghelp6
        '
        Me.imghelp6.AutoTransparent = False
        Me.imghelp6.BackColor = System.Drawing.Color.Transparent
        Me.imghelp6.BorderColor = System.Drawing.SystemColors.Control
        Me.imghelp6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imghelp6.Checked = False
        Me.imghelp6.FocusedColor = System.Drawing.Color.Empty
        Me.imghelp6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imghelp6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imghelp6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imghelp6.ImageDefault = CType(resources.GetObject("imghelp6.ImageDefault"), System.Drawing.Image)
        Me.imghelp6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imghelp6.Location = New System.Drawing.Point(106, 159)
        Me.imghelp6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imghelp6.Name = "imghelp6"
        Me.imghelp6.PressedBackColor = System.Drawing.Color.Empty
        Me.imghelp6.PressedBorderColor = System.Drawing.Color.Empty
        Me.imghelp6.Size = New System.Drawing.Size(21, 25)
        Me.imghelp6.StretchImage = True
        Me.imghelp6.TabIndex = 251
        Me.imghelp6.Tag = "5"
        Me.imghelp6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imghelp6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp5
        '
        Me.imgHelp5.AutoTransparent = False
        Me.imgHelp5.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp5.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp5.Checked = False
        Me.imgHelp5.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp5.ImageDefault = CType(resources.GetObject("imgHelp5.ImageDefault"), System.Drawing.Image)
        Me.imgHelp5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp5.Location = New System.Drawing.Point(106, 132)
        Me.imgHelp5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp5.Name = "imgHelp5"
        Me.imgHelp5.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp5.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp5.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp5.StretchImage = True
        Me.imgHelp5.TabIndex = 250
        Me.imgHelp5.Tag = "4"
        Me.imgHelp5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp4
        '
        Me.imgHelp4.AutoTransparent = False
        Me.imgHelp4.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp4.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp4.Checked = False
        Me.imgHelp4.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp4.ImageDefault = CType(resources.GetObject("imgHelp4.ImageDefault"), System.Drawing.Image)
        Me.imgHelp4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp4.Location = New System.Drawing.Point(106, 105)
        Me.imgHelp4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp4.Name = "imgHelp4"
        Me.imgHelp4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp4.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp4.StretchImage = True
        Me.imgHelp4.TabIndex = 249
        Me.imgHelp4.Tag = "3"
        Me.imgHelp4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp3
        '
        Me.imgHelp3.AutoTransparent = False
        Me.imgHelp3.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp3.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp3.Checked = False
        Me.imgHelp3.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp3.ImageDefault = CType(resources.GetObject("imgHelp3.ImageDefault"), System.Drawing.Image)
        Me.imgHelp3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp3.Location = New System.Drawing.Point(106, 79)
        Me.imgHelp3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp3.Name = "imgHelp3"
        Me.imgHelp3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp3.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp3.StretchImage = True
        Me.imgHelp3.TabIndex = 248
        Me.imgHelp3.Tag = "2"
        Me.imgHelp3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp2
        '
        Me.imgHelp2.AutoTransparent = False
        Me.imgHelp2.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp2.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp2.Checked = False
        Me.imgHelp2.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp2.ImageDefault = CType(resources.GetObject("imgHelp2.ImageDefault"), System.Drawing.Image)
        Me.imgHelp2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp2.Location = New System.Drawing.Point(106, 51)
        Me.imgHelp2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp2.Name = "imgHelp2"
        Me.imgHelp2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp2.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp2.StretchImage = True
        Me.imgHelp2.TabIndex = 247
        Me.imgHelp2.Tag = "1"
        Me.imgHelp2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp1
        '
        Me.imgHelp1.AutoTransparent = False
        Me.imgHelp1.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp1.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgHelp1.Checked = False
        Me.imgHelp1.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgHelp1.ImageDefault = CType(resources.GetObject("imgHelp1.ImageDefault"), System.Drawing.Image)
        Me.imgHelp1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp1.Location = New System.Drawing.Point(106, 23)
        Me.imgHelp1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp1.Name = "imgHelp1"
        Me.imgHelp1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp1.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp1.StretchImage = True
        Me.imgHelp1.TabIndex = 246
        Me.imgHelp1.Tag = "0"
        Me.imgHelp1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas16
        '
        Me.imgMeas16.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas16.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas16.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.TextFlat
        Me.imgMeas16.Checked = False
        Me.imgMeas16.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas16.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas16.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas16.ImageDefault = CType(resources.GetObject("imgMeas16.ImageDefault"), System.Drawing.Image)
        Me.imgMeas16.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas16.ImagePressed = CType(resources.GetObject("imgMeas16.ImagePressed"), System.Drawing.Image)
        Me.imgMeas16.Location = New System.Drawing.Point(134, 212)
        Me.imgMeas16.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas16.Name = "imgMeas16"
        Me.imgMeas16.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas16.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas16.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas16.TabIndex = 22
        Me.imgMeas16.Tag = "15"
        Me.imgMeas16.TextDefault = "Wa Cycle"
        Me.imgMeas16.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas16.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas15
        '
        Me.imgMeas15.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas15.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas15.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeas15.Checked = False
        Me.imgMeas15.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas15.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas15.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas15.ImageDefault = CType(resources.GetObject("imgMeas15.ImageDefault"), System.Drawing.Image)
        Me.imgMeas15.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas15.ImagePressed = CType(resources.GetObject("imgMeas15.ImagePressed"), System.Drawing.Image)
        Me.imgMeas15.Location = New System.Drawing.Point(134, 185)
        Me.imgMeas15.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas15.Name = "imgMeas15"
        Me.imgMeas15.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas15.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas15.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas15.TabIndex = 21
        Me.imgMeas15.Tag = "14"
        Me.imgMeas15.TextDefault = "mA Cycle"
        Me.imgMeas15.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas15.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas14
        '
        Me.imgMeas14.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas14.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas14.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeas14.Checked = False
        Me.imgMeas14.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas14.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas14.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas14.ImageDefault = CType(resources.GetObject("imgMeas14.ImageDefault"), System.Drawing.Image)
        Me.imgMeas14.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas14.ImagePressed = CType(resources.GetObject("imgMeas14.ImagePressed"), System.Drawing.Image)
        Me.imgMeas14.Location = New System.Drawing.Point(133, 159)
        Me.imgMeas14.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas14.Name = "imgMeas14"
        Me.imgMeas14.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeas14.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeas14.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas14.TabIndex = 20
        Me.imgMeas14.Tag = "13"
        Me.imgMeas14.TextDefault = "mV Cycle"
        Me.imgMeas14.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas14.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas13
        '
        Me.imgMeas13.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas13.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas13.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeas13.Checked = False
        Me.imgMeas13.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas13.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas13.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopBottom)
        Me.imgMeas13.ImageDefault = CType(resources.GetObject("imgMeas13.ImageDefault"), System.Drawing.Image)
        Me.imgMeas13.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas13.ImagePressed = CType(resources.GetObject("imgMeas13.ImagePressed"), System.Drawing.Image)
        Me.imgMeas13.Location = New System.Drawing.Point(133, 132)
    End Sub

End Class
