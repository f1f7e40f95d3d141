Partial Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblmV)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.nudCalZeroLow)
        Me.TabPage3.Controls.Add(Me.optLowRange)
        Me.TabPage3.Controls.Add(Me.nudCalGainLow)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(314, 213)
        Me.TabPage3.Text = "V Cal"
        '
        'imgHighGain
        '
        Me.imgHighGain.AutoTransparent = False
        Me.imgHighGain.BackColor = System.Drawing.Color.Transparent
        Me.imgHighGain.BorderColor = System.Drawing.Color.DarkGray
        Me.imgHighGain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgHighGain.Checked = False
        Me.imgHighGain.FocusedColor = System.Drawing.Color.Empty
        Me.imgHighGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHighGain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHighGain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHighGain.ImageDefault = CType(resources.GetObject("imgHighGain.ImageDefault"), System.Drawing.Image)
        Me.imgHighGain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHighGain.ImagePressed = CType(resources.GetObject("imgHighGain.ImagePressed"), System.Drawing.Image)
        Me.imgHighGain.Location = New System.Drawing.Point(143, 140)
        Me.imgHighGain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHighGain.Name = "imgHighGain"
        Me.imgHighGain.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHighGain.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHighGain.Size = New System.Drawing.Size(61, 27)
        Me.imgHighGain.TabIndex = 213
        Me.imgHighGain.Tag = "Enter High Range Gain"
        Me.imgHighGain.TextDefault = "0"
        Me.imgHighGain.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgHighGain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHighZero
        '
        Me.imgHighZero.AutoTransparent = False
        Me.imgHighZero.BackColor = System.Drawing.Color.Transparent
        Me.imgHighZero.BorderColor = System.Drawing.Color.DarkGray
        Me.imgHighZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgHighZero.Checked = False
        Me.imgHighZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgHighZero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHighZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHighZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHighZero.ImageDefault = CType(resources.GetObject("imgHighZero.ImageDefault"), System.Drawing.Image)
        Me.imgHighZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHighZero.ImagePressed = CType(resources.GetObject("imgHighZero.ImagePressed"), System.Drawing.Image)
        Me.imgHighZero.Location = New System.Drawing.Point(143, 100)
        Me.imgHighZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHighZero.Name = "imgHighZero"
        Me.imgHighZero.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHighZero.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHighZero.Size = New System.Drawing.Size(61, 27)
        Me.imgHighZero.TabIndex = 212
        Me.imgHighZero.Tag = "Enter High Range Zero Offset"
        Me.imgHighZero.TextDefault = "0"
        Me.imgHighZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgHighZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'nudCalGainHigh
        '
        Me.nudCalGainHigh.BackColor = System.Drawing.Color.White
        Me.nudCalGainHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular)
        Me.nudCalGainHigh.ForeColor = System.Drawing.Color.Black
        Me.nudCalGainHigh.Location = New System.Drawing.Point(115, 140)
        Me.nudCalGainHigh.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.nudCalGainHigh.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'nudCalGainHigh.MinusButton
        '
        Me.nudCalGainHigh.MinusButton.AdornmentSize = 5
        Me.nudCalGainHigh.MinusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Plus
        Me.nudCalGainHigh.MinusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalGainHigh.MinusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Left
        Me.nudCalGainHigh.MinusButton.GradientColors = New Resco.Controls.DetailView.GradientColor(System.Drawing.Color.SkyBlue, System.Drawing.Color.Blue, Resco.Controls.DetailView.FillDirection.Vertical)
        Me.nudCalGainHigh.MinusButton.ImageDefault = CType(resources.GetObject("nudCalGainHigh.MinusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalGainHigh.MinusButton.ImagePressed = CType(resources.GetObject("nudCalGainHigh.MinusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalGainHigh.MinusButton.RepeatDelay = 100
        Me.nudCalGainHigh.MinusButton.Visible = False
        Me.nudCalGainHigh.MinusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalGainHigh.Name = "nudCalGainHigh"
        '
        'nudCalGainHigh.PlusButton
        '
        Me.nudCalGainHigh.PlusButton.AdornmentSize = 5
        Me.nudCalGainHigh.PlusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.LeftArrow
        Me.nudCalGainHigh.PlusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalGainHigh.PlusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.None
        Me.nudCalGainHigh.PlusButton.ImageDefault = CType(resources.GetObject("nudCalGainHigh.PlusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalGainHigh.PlusButton.ImagePressed = CType(resources.GetObject("nudCalGainHigh.PlusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalGainHigh.PlusButton.RepeatDelay = 100
        Me.nudCalGainHigh.PlusButton.Visible = False
        Me.nudCalGainHigh.PlusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalGainHigh.Size = New System.Drawing.Size(117, 27)
        Me.nudCalGainHigh.TabIndex = 239
        Me.nudCalGainHigh.Tag = "cal:lz0.1"
        Me.nudCalGainHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudCalGainHigh.UpDownAlign = Resco.Controls.NumericUpDown.UpDownAlignment.Right
        Me.nudCalGainHigh.UpDownStyle = Resco.Controls.NumericUpDown.UpDownStyle.ResourcesGraphics
        Me.nudCalGainHigh.UpDownWidth = 27
        Me.nudCalGainHigh.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'nudCalZeroHigh
        '
        Me.nudCalZeroHigh.BackColor = System.Drawing.Color.White
        Me.nudCalZeroHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular)
        Me.nudCalZeroHigh.ForeColor = System.Drawing.Color.Black
        Me.nudCalZeroHigh.Location = New System.Drawing.Point(115, 100)
        Me.nudCalZeroHigh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCalZeroHigh.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'nudCalZeroHigh.MinusButton
        '
        Me.nudCalZeroHigh.MinusButton.AdornmentSize = 5
        Me.nudCalZeroHigh.MinusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Plus
        Me.nudCalZeroHigh.MinusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalZeroHigh.MinusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Left
        Me.nudCalZeroHigh.MinusButton.GradientColors = New Resco.Controls.DetailView.GradientColor(System.Drawing.Color.SkyBlue, System.Drawing.Color.Blue, Resco.Controls.DetailView.FillDirection.Vertical)
        Me.nudCalZeroHigh.MinusButton.ImageDefault = CType(resources.GetObject("nudCalZeroHigh.MinusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalZeroHigh.MinusButton.ImagePressed = CType(resources.GetObject("nudCalZeroHigh.MinusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalZeroHigh.MinusButton.RepeatDelay = 100
        Me.nudCalZeroHigh.MinusButton.Visible = False
        Me.nudCalZeroHigh.MinusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalZeroHigh.Name = "nudCalZeroHigh"
        '
        'nudCalZeroHigh.PlusButton
        '
        Me.nudCalZeroHigh.PlusButton.AdornmentSize = 5
        Me.nudCalZeroHigh.PlusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.LeftArrow
        Me.nudCalZeroHigh.PlusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalZeroHigh.PlusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.None
        Me.nudCalZeroHigh.PlusButton.ImageDefault = CType(resources.GetObject("nudCalZeroHigh.PlusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalZeroHigh.PlusButton.ImagePressed = CType(resources.GetObject("nudCalZeroHigh.PlusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalZeroHigh.PlusButton.RepeatDelay = 100
        Me.nudCalZeroHigh.PlusButton.Visible = False
        Me.nudCalZeroHigh.PlusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalZeroHigh.Size = New System.Drawing.Size(117, 27)
        Me.nudCalZeroHigh.TabIndex = 238
        Me.nudCalZeroHigh.Tag = "cal:lz0.1"
        Me.nudCalZeroHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudCalZeroHigh.UpDownAlign = Resco.Controls.NumericUpDown.UpDownAlignment.Right
        Me.nudCalZeroHigh.UpDownStyle = Resco.Controls.NumericUpDown.UpDownStyle.ResourcesGraphics
        Me.nudCalZeroHigh.UpDownWidth = 27
        Me.nudCalZeroHigh.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'imgReadHighGain
        '
        Me.imgReadHighGain.AutoTransparent = False
        Me.imgReadHighGain.BackColor = System.Drawing.Color.Transparent
        Me.imgReadHighGain.BorderColor = System.Drawing.Color.DarkGray
        Me.imgReadHighGain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgReadHighGain.Checked = False
        Me.imgReadHighGain.FocusedColor = System.Drawing.Color.Empty
        Me.imgReadHighGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgReadHighGain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadHighGain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadHighGain.ImageDefault = CType(resources.GetObject("imgReadHighGain.ImageDefault"), System.Drawing.Image)
        Me.imgReadHighGain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgReadHighGain.ImagePressed = CType(resources.GetObject("imgReadHighGain.ImagePressed"), System.Drawing.Image)
        Me.imgReadHighGain.Location = New System.Drawing.Point(238, 140)
        Me.imgReadHighGain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgReadHighGain.Name = "imgReadHighGain"
        Me.imgReadHighGain.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgReadHighGain.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgReadHighGain.Size = New System.Drawing.Size(61, 27)
        Me.imgReadHighGain.TabIndex = 225
        Me.imgReadHighGain.Tag = ""
        Me.imgReadHighGain.TextDefault = "Read"
        Me.imgReadHighGain.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgReadHighGain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgReadHighZero
        '
        Me.imgReadHighZero.AutoTransparent = False
        Me.imgReadHighZero.BackColor = System.Drawing.Color.Transparent
        Me.imgReadHighZero.BorderColor = System.Drawing.Color.DarkGray
        Me.imgReadHighZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgReadHighZero.Checked = False
        Me.imgReadHighZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgReadHighZero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgReadHighZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadHighZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadHighZero.ImageDefault = CType(resources.GetObject("imgReadHighZero.ImageDefault"), System.Drawing.Image)
        Me.imgReadHighZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgReadHighZero.ImagePressed = CType(resources.GetObject("imgReadHighZero.ImagePressed"), System.Drawing.Image)
        Me.imgReadHighZero.Location = New System.Drawing.Point(238, 100)
        Me.imgReadHighZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgReadHighZero.Name = "imgReadHighZero"
        Me.imgReadHighZero.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgReadHighZero.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgReadHighZero.Size = New System.Drawing.Size(61, 27)
        Me.imgReadHighZero.TabIndex = 224
        Me.imgReadHighZero.Tag = ""
        Me.imgReadHighZero.TextDefault = "Read"
        Me.imgReadHighZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgReadHighZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgReadLowGain
        '
        Me.imgReadLowGain.AutoTransparent = False
        Me.imgReadLowGain.BackColor = System.Drawing.Color.Transparent
        Me.imgReadLowGain.BorderColor = System.Drawing.Color.DarkGray
        Me.imgReadLowGain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgReadLowGain.Checked = False
        Me.imgReadLowGain.FocusedColor = System.Drawing.Color.Empty
        Me.imgReadLowGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgReadLowGain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadLowGain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadLowGain.ImageDefault = CType(resources.GetObject("imgReadLowGain.ImageDefault"), System.Drawing.Image)
        Me.imgReadLowGain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgReadLowGain.ImagePressed = CType(resources.GetObject("imgReadLowGain.ImagePressed"), System.Drawing.Image)
        Me.imgReadLowGain.Location = New System.Drawing.Point(238, 55)
        Me.imgReadLowGain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgReadLowGain.Name = "imgReadLowGain"
        Me.imgReadLowGain.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgReadLowGain.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgReadLowGain.Size = New System.Drawing.Size(61, 27)
        Me.imgReadLowGain.TabIndex = 223
        Me.imgReadLowGain.Tag = ""
        Me.imgReadLowGain.TextDefault = "Read"
        Me.imgReadLowGain.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgReadLowGain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgReadLowZero
        '
        Me.imgReadLowZero.AutoTransparent = False
        Me.imgReadLowZero.BackColor = System.Drawing.Color.Transparent
        Me.imgReadLowZero.BorderColor = System.Drawing.Color.DarkGray
        Me.imgReadLowZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgReadLowZero.Checked = False
        Me.imgReadLowZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgReadLowZero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgReadLowZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadLowZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgReadLowZero.ImageDefault = CType(resources.GetObject("imgReadLowZero.ImageDefault"), System.Drawing.Image)
        Me.imgReadLowZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgReadLowZero.ImagePressed = CType(resources.GetObject("imgReadLowZero.ImagePressed"), System.Drawing.Image)
        Me.imgReadLowZero.Location = New System.Drawing.Point(238, 16)
        Me.imgReadLowZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgReadLowZero.Name = "imgReadLowZero"
        Me.imgReadLowZero.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgReadLowZero.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgReadLowZero.Size = New System.Drawing.Size(61, 27)
        Me.imgReadLowZero.TabIndex = 222
        Me.imgReadLowZero.Tag = ""
        Me.imgReadLowZero.TextDefault = "Read"
        Me.imgReadLowZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgReadLowZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLowGain
        '
        Me.imgLowGain.AutoTransparent = False
        Me.imgLowGain.BackColor = System.Drawing.Color.Transparent
        Me.imgLowGain.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLowGain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLowGain.Checked = False
        Me.imgLowGain.FocusedColor = System.Drawing.Color.Empty
        Me.imgLowGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLowGain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLowGain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLowGain.ImageDefault = CType(resources.GetObject("imgLowGain.ImageDefault"), System.Drawing.Image)
        Me.imgLowGain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLowGain.ImagePressed = CType(resources.GetObject("imgLowGain.ImagePressed"), System.Drawing.Image)
        Me.imgLowGain.Location = New System.Drawing.Point(143, 55)
        Me.imgLowGain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLowGain.Name = "imgLowGain"
        Me.imgLowGain.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLowGain.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLowGain.Size = New System.Drawing.Size(61, 27)
        Me.imgLowGain.TabIndex = 211
        Me.imgLowGain.Tag = "Enter Low Range Gain"
        Me.imgLowGain.TextDefault = "0"
        Me.imgLowGain.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLowGain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLowZero
        '
        Me.imgLowZero.AutoTransparent = False
        Me.imgLowZero.BackColor = System.Drawing.Color.Transparent
        Me.imgLowZero.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLowZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLowZero.Checked = False
        Me.imgLowZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgLowZero.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLowZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLowZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLowZero.ImageDefault = CType(resources.GetObject("imgLowZero.ImageDefault"), System.Drawing.Image)
        Me.imgLowZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLowZero.ImagePressed = CType(resources.GetObject("imgLowZero.ImagePressed"), System.Drawing.Image)
        Me.imgLowZero.Location = New System.Drawing.Point(143, 16)
        Me.imgLowZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLowZero.Name = "imgLowZero"
        Me.imgLowZero.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLowZero.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLowZero.Size = New System.Drawing.Size(61, 27)
        Me.imgLowZero.TabIndex = 210
        Me.imgLowZero.Tag = "Enter Low Range Zero Offset"
        Me.imgLowZero.TextDefault = "0"
        Me.imgLowZero.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLowZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAutoZero
        '
        Me.imgAutoZero.AutoTransparent = False
        Me.imgAutoZero.BackColor = System.Drawing.Color.Transparent
        Me.imgAutoZero.BorderColor = System.Drawing.Color.Empty
        Me.imgAutoZero.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgAutoZero.Checked = False
        Me.imgAutoZero.FocusedColor = System.Drawing.Color.Empty
        Me.imgAutoZero.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAutoZero.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgAutoZero.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgAutoZero.ImageDefault = CType(resources.GetObject("imgAutoZero.ImageDefault"), System.Drawing.Image)
        Me.imgAutoZero.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAutoZero.ImagePressed = CType(resources.GetObject("imgAutoZero.ImagePressed"), System.Drawing.Image)
        Me.imgAutoZero.Location = New System.Drawing.Point(125, 175)
        Me.imgAutoZero.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAutoZero.Name = "imgAutoZero"
        Me.imgAutoZero.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAutoZero.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAutoZero.Size = New System.Drawing.Size(158, 34)
        Me.imgAutoZero.TabIndex = 209
        Me.imgAutoZero.Tag = "syst:fanc"
        Me.imgAutoZero.TextDefault = "Auto Zero Adjust"
        Me.imgAutoZero.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgAutoZero.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optHighRange
        '
        Me.optHighRange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.optHighRange.Location = New System.Drawing.Point(20, 93)
        Me.optHighRange.Name = "optHighRange"
        Me.optHighRange.Size = New System.Drawing.Size(126, 20)
        Me.optHighRange.TabIndex = 96
        Me.optHighRange.TabStop = False
        Me.optHighRange.Text = "High Range"
        '
        'lblmV
        '
        Me.lblmV.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblmV.Location = New System.Drawing.Point(28, 183)
        Me.lblmV.Name = "lblmV"
        Me.lblmV.Size = New System.Drawing.Size(52, 22)
        Me.lblmV.Text = "0.0"
        Me.lblmV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(20, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 16)
        Me.Label5.Text = "Gain"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(20, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 16)
        Me.Label6.Text = "Zero Offset"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(20, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 16)
        Me.Label2.Text = "Gain"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(20, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.Text = "Zero Offset"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(84, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 18)
        Me.Label11.Text = "mV"
        '
        'nudCalZeroLow
        '
        Me.nudCalZeroLow.BackColor = System.Drawing.Color.White
        Me.nudCalZeroLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular)
        Me.nudCalZeroLow.ForeColor = System.Drawing.Color.Black
        Me.nudCalZeroLow.Location = New System.Drawing.Point(115, 16)
        Me.nudCalZeroLow.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCalZeroLow.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'nudCalZeroLow.MinusButton
        '
        Me.nudCalZeroLow.MinusButton.AdornmentSize = 5
        Me.nudCalZeroLow.MinusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Plus
        Me.nudCalZeroLow.MinusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalZeroLow.MinusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Left
        Me.nudCalZeroLow.MinusButton.GradientColors = New Resco.Controls.DetailView.GradientColor(System.Drawing.Color.SkyBlue, System.Drawing.Color.Blue, Resco.Controls.DetailView.FillDirection.Vertical)
        Me.nudCalZeroLow.MinusButton.ImageDefault = CType(resources.GetObject("nudCalZeroLow.MinusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalZeroLow.MinusButton.ImagePressed = CType(resources.GetObject("nudCalZeroLow.MinusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalZeroLow.MinusButton.RepeatDelay = 100
        Me.nudCalZeroLow.MinusButton.Visible = False
        Me.nudCalZeroLow.MinusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalZeroLow.Name = "nudCalZeroLow"
        '
        'nudCalZeroLow.PlusButton
        '
        Me.nudCalZeroLow.PlusButton.AdornmentSize = 5
        Me.nudCalZeroLow.PlusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.LeftArrow
        Me.nudCalZeroLow.PlusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalZeroLow.PlusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.None
        Me.nudCalZeroLow.PlusButton.ImageDefault = CType(resources.GetObject("nudCalZeroLow.PlusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalZeroLow.PlusButton.ImagePressed = CType(resources.GetObject("nudCalZeroLow.PlusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalZeroLow.PlusButton.RepeatDelay = 100
        Me.nudCalZeroLow.PlusButton.Visible = False
        Me.nudCalZeroLow.PlusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalZeroLow.Size = New System.Drawing.Size(117, 27)
        Me.nudCalZeroLow.TabIndex = 236
        Me.nudCalZeroLow.Tag = "cal:lz0.1"
        Me.nudCalZeroLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudCalZeroLow.UpDownAlign = Resco.Controls.NumericUpDown.UpDownAlignment.Right
        Me.nudCalZeroLow.UpDownStyle = Resco.Controls.NumericUpDown.UpDownStyle.ResourcesGraphics
        Me.nudCalZeroLow.UpDownWidth = 27
        Me.nudCalZeroLow.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'optLowRange
        '
        Me.optLowRange.Checked = True
        Me.optLowRange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.optLowRange.Location = New System.Drawing.Point(20, 6)
        Me.optLowRange.Name = "optLowRange"
        Me.optLowRange.Size = New System.Drawing.Size(176, 22)
        Me.optLowRange.TabIndex = 95
        Me.optLowRange.Text = "Low Range"
        '
        'nudCalGainLow
        '
        Me.nudCalGainLow.BackColor = System.Drawing.Color.White
        Me.nudCalGainLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular)
        Me.nudCalGainLow.ForeColor = System.Drawing.Color.Black
        Me.nudCalGainLow.Location = New System.Drawing.Point(115, 55)
        Me.nudCalGainLow.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.nudCalGainLow.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'nudCalGainLow.MinusButton
        '
        Me.nudCalGainLow.MinusButton.AdornmentSize = 5
        Me.nudCalGainLow.MinusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.Plus
        Me.nudCalGainLow.MinusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalGainLow.MinusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.Left
        Me.nudCalGainLow.MinusButton.GradientColors = New Resco.Controls.DetailView.GradientColor(System.Drawing.Color.SkyBlue, System.Drawing.Color.Blue, Resco.Controls.DetailView.FillDirection.Vertical)
        Me.nudCalGainLow.MinusButton.ImageDefault = CType(resources.GetObject("nudCalGainLow.MinusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalGainLow.MinusButton.ImagePressed = CType(resources.GetObject("nudCalGainLow.MinusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalGainLow.MinusButton.RepeatDelay = 100
        Me.nudCalGainLow.MinusButton.Visible = False
        Me.nudCalGainLow.MinusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalGainLow.Name = "nudCalGainLow"
        '
        'nudCalGainLow.PlusButton
        '
        Me.nudCalGainLow.PlusButton.AdornmentSize = 5
        Me.nudCalGainLow.PlusButton.AdornmentType = Resco.Controls.NumericUpDown.AdornmentType.LeftArrow
        Me.nudCalGainLow.PlusButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nudCalGainLow.PlusButton.BorderStyle = Resco.Controls.NumericUpDown.RescoBorderStyle.None
        Me.nudCalGainLow.PlusButton.ImageDefault = CType(resources.GetObject("nudCalGainLow.PlusButton.ImageDefault"), System.Drawing.Bitmap)
        Me.nudCalGainLow.PlusButton.ImagePressed = CType(resources.GetObject("nudCalGainLow.PlusButton.ImagePressed"), System.Drawing.Bitmap)
        Me.nudCalGainLow.PlusButton.RepeatDelay = 100
        Me.nudCalGainLow.PlusButton.Visible = False
        Me.nudCalGainLow.PlusButton.VisualStyle = Resco.Controls.NumericUpDown.VisualStyle.VistaImage
        Me.nudCalGainLow.Size = New System.Drawing.Size(117, 27)
        Me.nudCalGainLow.TabIndex = 237
        Me.nudCalGainLow.Tag = "cal:lz0.1"
        Me.nudCalGainLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudCalGainLow.UpDownAlign = Resco.Controls.NumericUpDown.UpDownAlignment.Right
        Me.nudCalGainLow.UpDownStyle = Resco.Controls.NumericUpDown.UpDownStyle.ResourcesGraphics
        Me.nudCalGainLow.UpDownWidth = 27
        Me.nudCalGainLow.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.imgLoad0)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.imgLoad13)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.imgLoad12)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.imgLoad11)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.imgLoad10)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.imgLoad9)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.imgLoad8)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.imgLoad7)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.imgLoad6)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.imgLoad5)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.imgLoad4)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.imgLoad3)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.imgLoad2)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.imgLoad1)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(314, 213)
        Me.TabPage5.Text = "Load Cal"
        '
        'imgLoad0
        '
        Me.imgLoad0.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad0.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad0.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLoad0.Checked = False
        Me.imgLoad0.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad0.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad0.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad0.ImageDefault = CType(resources.GetObject("imgLoad0.ImageDefault"), System.Drawing.Image)
        Me.imgLoad0.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad0.ImagePressed = CType(resources.GetObject("imgLoad0.ImagePressed"), System.Drawing.Image)
        Me.imgLoad0.Location = New System.Drawing.Point(58, 3)
        Me.imgLoad0.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad0.Name = "imgLoad0"
        Me.imgLoad0.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad0.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad0.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad0.TabIndex = 104
        Me.imgLoad0.Tag = "Cal:Load 0,0"
        Me.imgLoad0.TextDefault = "0.3"
        Me.imgLoad0.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad0.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label51.Location = New System.Drawing.Point(12, 7)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 18)
        Me.Label51.Text = "Short"
        '
        'imgLoad13
        '
        Me.imgLoad13.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad13.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad13.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLoad13.Checked = False
        Me.imgLoad13.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad13.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad13.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad13.ImageDefault = CType(resources.GetObject("imgLoad13.ImageDefault"), System.Drawing.Image)
        Me.imgLoad13.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad13.ImagePressed = CType(resources.GetObject("imgLoad13.ImagePressed"), System.Drawing.Image)
        Me.imgLoad13.Location = New System.Drawing.Point(221, 183)
        Me.imgLoad13.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad13.Name = "imgLoad13"
        Me.imgLoad13.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad13.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad13.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad13.TabIndex = 89
        Me.imgLoad13.Tag = "Cal:Load 13,3200"
        Me.imgLoad13.TextDefault = " 1001"
        Me.imgLoad13.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad13.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label50.Location = New System.Drawing.Point(169, 187)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 18)
        Me.Label50.Text = "Load 13"
        '
        'imgLoad12
        '
        Me.imgLoad12.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad12.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad12.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLoad12.Checked = False
        Me.imgLoad12.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad12.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad12.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad12.ImageDefault = CType(resources.GetObject("imgLoad12.ImageDefault"), System.Drawing.Image)
        Me.imgLoad12.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad12.ImagePressed = CType(resources.GetObject("imgLoad12.ImagePressed"), System.Drawing.Image)
        Me.imgLoad12.Location = New System.Drawing.Point(221, 153)
        Me.imgLoad12.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad12.Name = "imgLoad12"
        Me.imgLoad12.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad12.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad12.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad12.TabIndex = 86
        Me.imgLoad12.Tag = "Cal:Load 12,1600"
        Me.imgLoad12.TextDefault = " 1001"
        Me.imgLoad12.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad12.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label49.Location = New System.Drawing.Point(169, 157)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 18)
        Me.Label49.Text = "Load 12"
        '
        'imgLoad11
        '
        Me.imgLoad11.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad11.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad11.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLoad11.Checked = False
        Me.imgLoad11.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad11.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad11.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoad11.ImageDefault = CType(resources.GetObject("imgLoad11.ImageDefault"), System.Drawing.Image)
        Me.imgLoad11.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad11.ImagePressed = CType(resources.GetObject("imgLoad11.ImagePressed"), System.Drawing.Image)
        Me.imgLoad11.Location = New System.Drawing.Point(221, 123)
        Me.imgLoad11.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad11.Name = "imgLoad11"
        Me.imgLoad11.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad11.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad11.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad11.TabIndex = 83
        Me.imgLoad11.Tag = "Cal:Load 11,800"
        Me.imgLoad11.TextDefault = " 1001"
        Me.imgLoad11.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad11.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label48.Location = New System.Drawing.Point(169, 127)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 18)
        Me.Label48.Text = "Load 11"
        '
        'imgLoad10
        '
        Me.imgLoad10.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad10.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad10.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Tab
        Me.imgLoad10.Checked = False
        Me.imgLoad10.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
    End Sub
End Class
