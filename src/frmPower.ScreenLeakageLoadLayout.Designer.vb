Partial Class frmPower
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        Me.imgModePulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgModePulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgModePulsed.ImageDefault = CType(resources.GetObject("imgModePulsed.ImageDefault"), System.Drawing.Image)
        Me.imgModePulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.ImagePressed = CType(resources.GetObject("imgModePulsed.ImagePressed"), System.Drawing.Image)
        Me.imgModePulsed.Location = New System.Drawing.Point(10, 30)
        Me.imgModePulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModePulsed.Name = "imgModePulsed"
        Me.imgModePulsed.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModePulsed.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModePulsed.Size = New System.Drawing.Size(99, 22)
        Me.imgModePulsed.TabIndex = 17
        Me.imgModePulsed.Tag = "1"
        Me.imgModePulsed.TextDefault = "PULSED"
        Me.imgModePulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgModeAuto
        '
        Me.imgModeAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgModeAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgModeAuto.Checked = False
        Me.imgModeAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgModeAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgModeAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgModeAuto.ImageDefault = CType(resources.GetObject("imgModeAuto.ImageDefault"), System.Drawing.Image)
        Me.imgModeAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.ImagePressed = CType(resources.GetObject("imgModeAuto.ImagePressed"), System.Drawing.Image)
        Me.imgModeAuto.Location = New System.Drawing.Point(77, 30)
        Me.imgModeAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeAuto.Name = "imgModeAuto"
        Me.imgModeAuto.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeAuto.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeAuto.Size = New System.Drawing.Size(99, 22)
        Me.imgModeAuto.TabIndex = 16
        Me.imgModeAuto.Tag = "2"
        Me.imgModeAuto.TextDefault = "AUTO"
        Me.imgModeAuto.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.Visible = False
        Me.imgModeAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgPulsed
        '
        Me.imgPulsed.AutoTransparent = False
        Me.imgPulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgPulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgPulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OnOffSwitch
        Me.imgPulsed.Checked = False
        Me.imgPulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgPulsed.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgPulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgPulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgPulsed.ImageDefault = CType(resources.GetObject("imgPulsed.ImageDefault"), System.Drawing.Image)
        Me.imgPulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgPulsed.ImagePressed = CType(resources.GetObject("imgPulsed.ImagePressed"), System.Drawing.Image)
        Me.imgPulsed.Location = New System.Drawing.Point(251, 175)
        Me.imgPulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgPulsed.Name = "imgPulsed"
        Me.imgPulsed.PressedBackColor = System.Drawing.Color.Empty
        Me.imgPulsed.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgPulsed.Size = New System.Drawing.Size(68, 32)
        Me.imgPulsed.TabIndex = 168
        Me.imgPulsed.Tag = ""
        Me.imgPulsed.TextDefault = "CONT"
        Me.imgPulsed.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgPulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgRange
        '
        Me.imgRange.AutoTransparent = False
        Me.imgRange.BackColor = System.Drawing.Color.Transparent
        Me.imgRange.BorderColor = System.Drawing.Color.DarkGray
        Me.imgRange.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OnOffSwitch
        Me.imgRange.Checked = False
        Me.imgRange.FocusedColor = System.Drawing.Color.Empty
        Me.imgRange.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgRange.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgRange.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgRange.ImageDefault = CType(resources.GetObject("imgRange.ImageDefault"), System.Drawing.Image)
        Me.imgRange.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgRange.ImagePressed = CType(resources.GetObject("imgRange.ImagePressed"), System.Drawing.Image)
        Me.imgRange.Location = New System.Drawing.Point(251, 140)
        Me.imgRange.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgRange.Name = "imgRange"
        Me.imgRange.PressedBackColor = System.Drawing.Color.Empty
        Me.imgRange.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgRange.Size = New System.Drawing.Size(68, 32)
        Me.imgRange.TabIndex = 169
        Me.imgRange.Tag = ""
        Me.imgRange.TextDefault = "Auto Range"
        Me.imgRange.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgRange.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgAveraging
        '
        Me.imgAveraging.AutoTransparent = False
        Me.imgAveraging.BackColor = System.Drawing.Color.Transparent
        Me.imgAveraging.BorderColor = System.Drawing.Color.DarkGray
        Me.imgAveraging.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OnOffSwitch
        Me.imgAveraging.Checked = False
        Me.imgAveraging.FocusedColor = System.Drawing.Color.Empty
        Me.imgAveraging.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgAveraging.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgAveraging.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgAveraging.ImageDefault = CType(resources.GetObject("imgAveraging.ImageDefault"), System.Drawing.Image)
        Me.imgAveraging.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAveraging.ImagePressed = CType(resources.GetObject("imgAveraging.ImagePressed"), System.Drawing.Image)
        Me.imgAveraging.Location = New System.Drawing.Point(251, 105)
        Me.imgAveraging.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAveraging.Name = "imgAveraging"
        Me.imgAveraging.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAveraging.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAveraging.Size = New System.Drawing.Size(68, 32)
        Me.imgAveraging.TabIndex = 170
        Me.imgAveraging.Tag = ""
        Me.imgAveraging.TextDefault = "FAST"
        Me.imgAveraging.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgAveraging.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgGraph
        '
        Me.imgGraph.AutoTransparent = False
        Me.imgGraph.BackColor = System.Drawing.Color.Transparent
        Me.imgGraph.BorderColor = System.Drawing.Color.DarkGray
        Me.imgGraph.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgGraph.Checked = False
        Me.imgGraph.FocusedColor = System.Drawing.Color.Empty
        Me.imgGraph.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgGraph.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgGraph.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgGraph.ImageDefault = CType(resources.GetObject("imgGraph.ImageDefault"), System.Drawing.Image)
        Me.imgGraph.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgGraph.ImagePressed = CType(resources.GetObject("imgGraph.ImagePressed"), System.Drawing.Image)
        Me.imgGraph.Location = New System.Drawing.Point(251, 70)
        Me.imgGraph.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgGraph.Name = "imgGraph"
        Me.imgGraph.PressedBackColor = System.Drawing.Color.Empty
        Me.imgGraph.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgGraph.Size = New System.Drawing.Size(68, 32)
        Me.imgGraph.TabIndex = 171
        Me.imgGraph.Tag = ""
        Me.imgGraph.TextDefault = "Show Graph"
        Me.imgGraph.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgGraph.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'pnlScreenSelect
        '
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen6)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen5)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen4)
        Me.pnlScreenSelect.Controls.Add(Me.Label6)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen3)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen2)
        Me.pnlScreenSelect.Controls.Add(Me.imgScreen1)
        Me.pnlScreenSelect.Location = New System.Drawing.Point(395, 386)
        Me.pnlScreenSelect.Name = "pnlScreenSelect"
        Me.pnlScreenSelect.Size = New System.Drawing.Size(117, 191)
        Me.pnlScreenSelect.Visible = False
        'imgScreen6
        '
        Me.imgScreen6.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen6.Checked = False
        Me.imgScreen6.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen6.ImageDefault = CType(resources.GetObject("imgScreen6.ImageDefault"), System.Drawing.Image)
        Me.imgScreen6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen6.ImagePressed = CType(resources.GetObject("imgScreen6.ImagePressed"), System.Drawing.Image)
        Me.imgScreen6.Location = New System.Drawing.Point(10, 165)
        Me.imgScreen6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen6.Name = "imgScreen6"
        Me.imgScreen6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen6.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen6.TabIndex = 21
        Me.imgScreen6.Tag = "5"
        Me.imgScreen6.TextDefault = "All Readings"
        Me.imgScreen6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgScreen5
        '
        Me.imgScreen5.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen5.Checked = False
        Me.imgScreen5.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen5.ImageDefault = CType(resources.GetObject("imgScreen5.ImageDefault"), System.Drawing.Image)
        Me.imgScreen5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen5.ImagePressed = CType(resources.GetObject("imgScreen5.ImagePressed"), System.Drawing.Image)
        Me.imgScreen5.Location = New System.Drawing.Point(10, 137)
        Me.imgScreen5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen5.Name = "imgScreen5"
        Me.imgScreen5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen5.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen5.TabIndex = 20
        Me.imgScreen5.Tag = "4"
        Me.imgScreen5.TextDefault = "Five Readings"
        Me.imgScreen5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgScreen4
        '
        Me.imgScreen4.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen4.Checked = False
        Me.imgScreen4.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen4.ImageDefault = CType(resources.GetObject("imgScreen4.ImageDefault"), System.Drawing.Image)
        Me.imgScreen4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen4.ImagePressed = CType(resources.GetObject("imgScreen4.ImagePressed"), System.Drawing.Image)
        Me.imgScreen4.Location = New System.Drawing.Point(10, 109)
        Me.imgScreen4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen4.Name = "imgScreen4"
        Me.imgScreen4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen4.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen4.TabIndex = 19
        Me.imgScreen4.Tag = "3"
        Me.imgScreen4.TextDefault = "Four Readings"
        Me.imgScreen4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(5, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 15)
        Me.Label6.Text = "Select Screen"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'imgScreen3
        '
        Me.imgScreen3.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen3.Checked = False
        Me.imgScreen3.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen3.ImageDefault = CType(resources.GetObject("imgScreen3.ImageDefault"), System.Drawing.Image)
        Me.imgScreen3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen3.ImagePressed = CType(resources.GetObject("imgScreen3.ImagePressed"), System.Drawing.Image)
        Me.imgScreen3.Location = New System.Drawing.Point(9, 81)
        Me.imgScreen3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen3.Name = "imgScreen3"
        Me.imgScreen3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen3.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen3.TabIndex = 18
        Me.imgScreen3.Tag = "2"
        Me.imgScreen3.TextDefault = "Three Readings"
        Me.imgScreen3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgScreen2
        '
        Me.imgScreen2.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen2.Checked = False
        Me.imgScreen2.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen2.ImageDefault = CType(resources.GetObject("imgScreen2.ImageDefault"), System.Drawing.Image)
        Me.imgScreen2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen2.ImagePressed = CType(resources.GetObject("imgScreen2.ImagePressed"), System.Drawing.Image)
        Me.imgScreen2.Location = New System.Drawing.Point(10, 52)
        Me.imgScreen2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen2.Name = "imgScreen2"
        Me.imgScreen2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen2.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen2.TabIndex = 17
        Me.imgScreen2.Tag = "1"
        Me.imgScreen2.TextDefault = "Two Readings"
        Me.imgScreen2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgScreen1
        '
        Me.imgScreen1.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgScreen1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgScreen1.Checked = False
        Me.imgScreen1.FocusedColor = System.Drawing.Color.Empty
        Me.imgScreen1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgScreen1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgScreen1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgScreen1.ImageDefault = CType(resources.GetObject("imgScreen1.ImageDefault"), System.Drawing.Image)
        Me.imgScreen1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen1.ImagePressed = CType(resources.GetObject("imgScreen1.ImagePressed"), System.Drawing.Image)
        Me.imgScreen1.Location = New System.Drawing.Point(9, 24)
        Me.imgScreen1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgScreen1.Name = "imgScreen1"
        Me.imgScreen1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgScreen1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgScreen1.Size = New System.Drawing.Size(99, 22)
        Me.imgScreen1.TabIndex = 16
        Me.imgScreen1.Tag = "0"
        Me.imgScreen1.TextDefault = "One Reading"
        Me.imgScreen1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgScreen1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgDisplayMode
        '
        Me.imgDisplayMode.AutoTransparent = False
        Me.imgDisplayMode.BackColor = System.Drawing.Color.Transparent
        Me.imgDisplayMode.BorderColor = System.Drawing.Color.DarkGray
        Me.imgDisplayMode.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.OnOffSwitch
        Me.imgDisplayMode.Checked = False
        Me.imgDisplayMode.FocusedColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgDisplayMode.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDisplayMode.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDisplayMode.ImageDefault = CType(resources.GetObject("imgDisplayMode.ImageDefault"), System.Drawing.Image)
        Me.imgDisplayMode.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDisplayMode.ImagePressed = CType(resources.GetObject("imgDisplayMode.ImagePressed"), System.Drawing.Image)
        Me.imgDisplayMode.Location = New System.Drawing.Point(251, 35)
        Me.imgDisplayMode.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDisplayMode.Name = "imgDisplayMode"
        Me.imgDisplayMode.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDisplayMode.Size = New System.Drawing.Size(68, 32)
        Me.imgDisplayMode.TabIndex = 190
        Me.imgDisplayMode.Tag = ""
        Me.imgDisplayMode.TextDefault = "Display Parameters"
        Me.imgDisplayMode.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgDisplayMode.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'pnlLeakageMode
        '
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage3)
        Me.pnlLeakageMode.Controls.Add(Me.Label33)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage2)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage1b)
        Me.pnlLeakageMode.Controls.Add(Me.imgLeakage1a)
        Me.pnlLeakageMode.Location = New System.Drawing.Point(836, 232)
        Me.pnlLeakageMode.Name = "pnlLeakageMode"
        Me.pnlLeakageMode.Size = New System.Drawing.Size(117, 162)
        Me.pnlLeakageMode.Visible = False
        'imgLeakage3
        '
        Me.imgLeakage3.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgLeakage3.Checked = False
        Me.imgLeakage3.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage3.ImageDefault = CType(resources.GetObject("imgLeakage3.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage3.ImagePressed = CType(resources.GetObject("imgLeakage3.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage3.Location = New System.Drawing.Point(10, 128)
        Me.imgLeakage3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage3.Name = "imgLeakage3"
        Me.imgLeakage3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage3.Size = New System.Drawing.Size(99, 23)
        Me.imgLeakage3.TabIndex = 19
        Me.imgLeakage3.Tag = "3"
        Me.imgLeakage3.TextDefault = "Leakage 3"
        Me.imgLeakage3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(5, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(107, 15)
        Me.Label33.Text = "Select Test Mode"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'imgLeakage2
        '
        Me.imgLeakage2.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgLeakage2.Checked = False
        Me.imgLeakage2.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage2.ImageDefault = CType(resources.GetObject("imgLeakage2.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage2.ImagePressed = CType(resources.GetObject("imgLeakage2.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage2.Location = New System.Drawing.Point(9, 93)
        Me.imgLeakage2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage2.Name = "imgLeakage2"
        Me.imgLeakage2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage2.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage2.TabIndex = 18
        Me.imgLeakage2.Tag = "2"
        Me.imgLeakage2.TextDefault = "Leakage 2"
        Me.imgLeakage2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgLeakage1b
        '
        Me.imgLeakage1b.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage1b.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage1b.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgLeakage1b.Checked = False
        Me.imgLeakage1b.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage1b.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage1b.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage1b.ImageDefault = CType(resources.GetObject("imgLeakage1b.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage1b.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1b.ImagePressed = CType(resources.GetObject("imgLeakage1b.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage1b.Location = New System.Drawing.Point(10, 58)
        Me.imgLeakage1b.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage1b.Name = "imgLeakage1b"
        Me.imgLeakage1b.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage1b.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage1b.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage1b.TabIndex = 17
        Me.imgLeakage1b.Tag = "1"
        Me.imgLeakage1b.TextDefault = "Leakage 1b"
        Me.imgLeakage1b.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1b.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgLeakage1a
        '
        Me.imgLeakage1a.BackColor = System.Drawing.Color.Transparent
        Me.imgLeakage1a.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLeakage1a.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgLeakage1a.Checked = False
        Me.imgLeakage1a.FocusedColor = System.Drawing.Color.Empty
        Me.imgLeakage1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLeakage1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgLeakage1a.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage1a.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLeakage1a.ImageDefault = CType(resources.GetObject("imgLeakage1a.ImageDefault"), System.Drawing.Image)
        Me.imgLeakage1a.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1a.ImagePressed = CType(resources.GetObject("imgLeakage1a.ImagePressed"), System.Drawing.Image)
        Me.imgLeakage1a.Location = New System.Drawing.Point(9, 24)
        Me.imgLeakage1a.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLeakage1a.Name = "imgLeakage1a"
        Me.imgLeakage1a.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLeakage1a.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLeakage1a.Size = New System.Drawing.Size(99, 22)
        Me.imgLeakage1a.TabIndex = 16
        Me.imgLeakage1a.Tag = "0"
        Me.imgLeakage1a.TextDefault = "Leakage 1a"
        Me.imgLeakage1a.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLeakage1a.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'cmdMain
        '
        Me.cmdMain.BackColor = System.Drawing.Color.Transparent
        Me.cmdMain.BorderColor = System.Drawing.SystemColors.Control
        Me.cmdMain.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.cmdMain.Checked = False
        Me.cmdMain.FocusedColor = System.Drawing.SystemColors.Control
        Me.cmdMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cmdMain.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.cmdMain.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.cmdMain.ImageDefault = CType(resources.GetObject("cmdMain.ImageDefault"), System.Drawing.Image)
        Me.cmdMain.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.Location = New System.Drawing.Point(2, 3)
        Me.cmdMain.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.cmdMain.Name = "cmdMain"
        Me.cmdMain.PressedBackColor = System.Drawing.Color.Empty
        Me.cmdMain.PressedBorderColor = System.Drawing.Color.Empty
        Me.cmdMain.Size = New System.Drawing.Size(32, 32)
        Me.cmdMain.TabIndex = 213
        Me.cmdMain.TextLocation = New System.Drawing.Point(-1, -1)
        Me.cmdMain.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'pctLeakage1a
        '
        Me.pctLeakage1a.Image = CType(resources.GetObject("pctLeakage1a.Image"), System.Drawing.Image)
        Me.pctLeakage1a.Location = New System.Drawing.Point(330, 74)
        Me.pctLeakage1a.Name = "pctLeakage1a"
        Me.pctLeakage1a.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'pctLeakage2
        '
        Me.pctLeakage2.Image = CType(resources.GetObject("pctLeakage2.Image"), System.Drawing.Image)
        Me.pctLeakage2.Location = New System.Drawing.Point(471, 298)
        Me.pctLeakage2.Name = "pctLeakage2"
        Me.pctLeakage2.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        'pctLeakage3
        '
        Me.pctLeakage3.Image = CType(resources.GetObject("pctLeakage3.Image"), System.Drawing.Image)
        Me.pctLeakage3.Location = New System.Drawing.Point(477, 424)
        Me.pctLeakage3.Name = "pctLeakage3"
        Me.pctLeakage3.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'pnlLoadConfig
        '
        Me.pnlLoadConfig.Controls.Add(Me.imgLoadOK)
        Me.pnlLoadConfig.Controls.Add(Me.lblCombinedLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label41)
        Me.pnlLoadConfig.Controls.Add(Me.Label40)
        Me.pnlLoadConfig.Controls.Add(Me.Label39)
        Me.pnlLoadConfig.Controls.Add(Me.imgExtLoad)
        Me.pnlLoadConfig.Controls.Add(Me.imgIntLoad)
        Me.pnlLoadConfig.Controls.Add(Me.Label38)
        Me.pnlLoadConfig.Controls.Add(Me.Label37)
        Me.pnlLoadConfig.Controls.Add(Me.optIntExt)
        Me.pnlLoadConfig.Controls.Add(Me.optExternal)
        Me.pnlLoadConfig.Controls.Add(Me.optInternal)
        Me.pnlLoadConfig.Controls.Add(Me.Label35)
        Me.pnlLoadConfig.Location = New System.Drawing.Point(514, 14)
        Me.pnlLoadConfig.Name = "pnlLoadConfig"
        Me.pnlLoadConfig.Size = New System.Drawing.Size(243, 132)
        Me.pnlLoadConfig.Visible = False
        'imgLoadOK
        '
        Me.imgLoadOK.AutoTransparent = False
        Me.imgLoadOK.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadOK.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoadOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgLoadOK.Checked = False
        Me.imgLoadOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgLoadOK.ImageDefault = CType(resources.GetObject("imgLoadOK.ImageDefault"), System.Drawing.Image)
        Me.imgLoadOK.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.ImagePressed = CType(resources.GetObject("imgLoadOK.ImagePressed"), System.Drawing.Image)
        Me.imgLoadOK.Location = New System.Drawing.Point(216, 5)
        Me.imgLoadOK.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadOK.Name = "imgLoadOK"
        Me.imgLoadOK.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoadOK.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoadOK.Size = New System.Drawing.Size(21, 21)
        Me.imgLoadOK.TabIndex = 63
        Me.imgLoadOK.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadOK.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'lblCombinedLoad
        '
        Me.lblCombinedLoad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblCombinedLoad.Location = New System.Drawing.Point(7, 109)
        Me.lblCombinedLoad.Name = "lblCombinedLoad"
        Me.lblCombinedLoad.Size = New System.Drawing.Size(59, 18)
        Me.lblCombinedLoad.Text = "200"
        Me.lblCombinedLoad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label41.Location = New System.Drawing.Point(74, 109)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 18)
        Me.Label41.Text = "Total Load"
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label40.Location = New System.Drawing.Point(74, 83)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(73, 18)
        Me.Label40.Text = "External Load"
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(74, 52)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 18)
        Me.Label39.Text = "Internal Load"
        'imgExtLoad
        '
        Me.imgExtLoad.AutoTransparent = False
        Me.imgExtLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgExtLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgExtLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgExtLoad.Checked = False
        Me.imgExtLoad.Enabled = False
        Me.imgExtLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgExtLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgExtLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgExtLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgExtLoad.ImageDefault = CType(resources.GetObject("imgExtLoad.ImageDefault"), System.Drawing.Image)
        Me.imgExtLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgExtLoad.ImagePressed = CType(resources.GetObject("imgExtLoad.ImagePressed"), System.Drawing.Image)
        Me.imgExtLoad.Location = New System.Drawing.Point(5, 77)
        Me.imgExtLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgExtLoad.Name = "imgExtLoad"
        Me.imgExtLoad.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgExtLoad.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgExtLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgExtLoad.TabIndex = 54
        Me.imgExtLoad.Tag = "2"
        Me.imgExtLoad.TextDefault = "0"
        Me.imgExtLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgExtLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        'imgIntLoad
        '
        Me.imgIntLoad.AutoTransparent = False
        Me.imgIntLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgIntLoad.BorderColor = System.Drawing.Color.Empty
        Me.imgIntLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RadioButton
        Me.imgIntLoad.Checked = False
        Me.imgIntLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgIntLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
    End Sub

End Class
