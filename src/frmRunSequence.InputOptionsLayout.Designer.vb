Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunSequence))
        Me.imgMeas10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas10.ImageDefault = CType(resources.GetObject("imgMeas10.ImageDefault"), System.Drawing.Image)
        Me.imgMeas10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas10.ImagePressed = CType(resources.GetObject("imgMeas10.ImagePressed"), System.Drawing.Image)
        Me.imgMeas10.Location = New System.Drawing.Point(167, 55)
        Me.imgMeas10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas10.Name = "imgMeas10"
        Me.imgMeas10.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas10.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas10.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas10.TabIndex = 33
        Me.imgMeas10.Tag = "9"
        Me.imgMeas10.TextDefault = "Time-On"
        Me.imgMeas10.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas9
        '
        Me.imgMeas9.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas9.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas9.Checked = False
        Me.imgMeas9.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas9.ImageDefault = CType(resources.GetObject("imgMeas9.ImageDefault"), System.Drawing.Image)
        Me.imgMeas9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas9.ImagePressed = CType(resources.GetObject("imgMeas9.ImagePressed"), System.Drawing.Image)
        Me.imgMeas9.Location = New System.Drawing.Point(167, 28)
        Me.imgMeas9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas9.Name = "imgMeas9"
        Me.imgMeas9.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas9.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas9.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas9.TabIndex = 32
        Me.imgMeas9.Tag = "8"
        Me.imgMeas9.TextDefault = "kHz"
        Me.imgMeas9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas8
        '
        Me.imgMeas8.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas8.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas8.Checked = False
        Me.imgMeas8.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas8.ImageDefault = CType(resources.GetObject("imgMeas8.ImageDefault"), System.Drawing.Image)
        Me.imgMeas8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas8.ImagePressed = CType(resources.GetObject("imgMeas8.ImagePressed"), System.Drawing.Image)
        Me.imgMeas8.Location = New System.Drawing.Point(28, 215)
        Me.imgMeas8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas8.Name = "imgMeas8"
        Me.imgMeas8.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas8.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas8.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas8.TabIndex = 31
        Me.imgMeas8.Tag = "7"
        Me.imgMeas8.TextDefault = "Crest Factor"
        Me.imgMeas8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas7
        '
        Me.imgMeas7.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas7.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas7.Checked = False
        Me.imgMeas7.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas7.ImageDefault = CType(resources.GetObject("imgMeas7.ImageDefault"), System.Drawing.Image)
        Me.imgMeas7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas7.ImagePressed = CType(resources.GetObject("imgMeas7.ImagePressed"), System.Drawing.Image)
        Me.imgMeas7.Location = New System.Drawing.Point(28, 188)
        Me.imgMeas7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas7.Name = "imgMeas7"
        Me.imgMeas7.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas7.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas7.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas7.TabIndex = 30
        Me.imgMeas7.Tag = "6"
        Me.imgMeas7.TextDefault = "mV Pk+"
        Me.imgMeas7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas6
        '
        Me.imgMeas6.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas6.Checked = False
        Me.imgMeas6.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas6.ImageDefault = CType(resources.GetObject("imgMeas6.ImageDefault"), System.Drawing.Image)
        Me.imgMeas6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas6.ImagePressed = CType(resources.GetObject("imgMeas6.ImagePressed"), System.Drawing.Image)
        Me.imgMeas6.Location = New System.Drawing.Point(28, 162)
        Me.imgMeas6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas6.Name = "imgMeas6"
        Me.imgMeas6.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas6.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas6.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas6.TabIndex = 29
        Me.imgMeas6.Tag = "5"
        Me.imgMeas6.TextDefault = "mv P/P-P"
        Me.imgMeas6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas5
        '
        Me.imgMeas5.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas5.Checked = False
        Me.imgMeas5.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas5.ImageDefault = CType(resources.GetObject("imgMeas5.ImageDefault"), System.Drawing.Image)
        Me.imgMeas5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas5.ImagePressed = CType(resources.GetObject("imgMeas5.ImagePressed"), System.Drawing.Image)
        Me.imgMeas5.Location = New System.Drawing.Point(28, 135)
        Me.imgMeas5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas5.Name = "imgMeas5"
        Me.imgMeas5.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas5.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas5.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas5.TabIndex = 28
        Me.imgMeas5.Tag = "4"
        Me.imgMeas5.TextDefault = "mV P-P"
        Me.imgMeas5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas4
        '
        Me.imgMeas4.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas4.Checked = False
        Me.imgMeas4.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas4.ImageDefault = CType(resources.GetObject("imgMeas4.ImageDefault"), System.Drawing.Image)
        Me.imgMeas4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas4.ImagePressed = CType(resources.GetObject("imgMeas4.ImagePressed"), System.Drawing.Image)
        Me.imgMeas4.Location = New System.Drawing.Point(28, 108)
        Me.imgMeas4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas4.Name = "imgMeas4"
        Me.imgMeas4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas4.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas4.TabIndex = 27
        Me.imgMeas4.Tag = "3"
        Me.imgMeas4.TextDefault = "mV Peak"
        Me.imgMeas4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas3
        '
        Me.imgMeas3.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas3.Checked = False
        Me.imgMeas3.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas3.ImageDefault = CType(resources.GetObject("imgMeas3.ImageDefault"), System.Drawing.Image)
        Me.imgMeas3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas3.ImagePressed = CType(resources.GetObject("imgMeas3.ImagePressed"), System.Drawing.Image)
        Me.imgMeas3.Location = New System.Drawing.Point(28, 82)
        Me.imgMeas3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas3.Name = "imgMeas3"
        Me.imgMeas3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas3.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas3.TabIndex = 26
        Me.imgMeas3.Tag = "2"
        Me.imgMeas3.TextDefault = "Watts RMS"
        Me.imgMeas3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas2
        '
        Me.imgMeas2.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas2.Checked = False
        Me.imgMeas2.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas2.ImageDefault = CType(resources.GetObject("imgMeas2.ImageDefault"), System.Drawing.Image)
        Me.imgMeas2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas2.ImagePressed = CType(resources.GetObject("imgMeas2.ImagePressed"), System.Drawing.Image)
        Me.imgMeas2.Location = New System.Drawing.Point(28, 55)
        Me.imgMeas2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas2.Name = "imgMeas2"
        Me.imgMeas2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas2.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas2.TabIndex = 25
        Me.imgMeas2.Tag = "1"
        Me.imgMeas2.TextDefault = "mA RMS"
        Me.imgMeas2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeas1
        '
        Me.imgMeas1.BackColor = System.Drawing.Color.Transparent
        Me.imgMeas1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeas1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgMeas1.Checked = False
        Me.imgMeas1.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeas1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeas1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeas1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeas1.ImageDefault = CType(resources.GetObject("imgMeas1.ImageDefault"), System.Drawing.Image)
        Me.imgMeas1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas1.ImagePressed = CType(resources.GetObject("imgMeas1.ImagePressed"), System.Drawing.Image)
        Me.imgMeas1.Location = New System.Drawing.Point(28, 28)
        Me.imgMeas1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeas1.Name = "imgMeas1"
        Me.imgMeas1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMeas1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMeas1.Size = New System.Drawing.Size(99, 22)
        Me.imgMeas1.TabIndex = 24
        Me.imgMeas1.Tag = "0"
        Me.imgMeas1.TextDefault = "mV RMS"
        Me.imgMeas1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeas1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(49, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(222, 19)
        Me.Label9.Text = "Select Measurement to Display"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgFilterSlow
        '
        Me.imgFilterSlow.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterSlow.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterSlow.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgFilterSlow.Checked = False
        Me.imgFilterSlow.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterSlow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterSlow.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterSlow.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlow.Location = New System.Drawing.Point(9, 93)
        Me.imgFilterSlow.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterSlow.Name = "imgFilterSlow"
        Me.imgFilterSlow.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterSlow.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterSlow.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterSlow.TabIndex = 18
        Me.imgFilterSlow.Tag = "SLOW"
        Me.imgFilterSlow.TextDefault = "SLOW"
        Me.imgFilterSlow.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterSlow.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterMedium
        '
        Me.imgFilterMedium.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterMedium.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterMedium.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgFilterMedium.Checked = False
        Me.imgFilterMedium.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterMedium.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterMedium.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterMedium.ImageDefault = CType(resources.GetObject("imgFilterMedium.ImageDefault"), System.Drawing.Image)
        Me.imgFilterMedium.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMedium.ImagePressed = CType(resources.GetObject("imgFilterMedium.ImagePressed"), System.Drawing.Image)
        Me.imgFilterMedium.Location = New System.Drawing.Point(10, 58)
        Me.imgFilterMedium.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterMedium.Name = "imgFilterMedium"
        Me.imgFilterMedium.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterMedium.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterMedium.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterMedium.TabIndex = 17
        Me.imgFilterMedium.Tag = "MEDIUM"
        Me.imgFilterMedium.TextDefault = "MEDIUM"
        Me.imgFilterMedium.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterMedium.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgFilterFast
        '
        Me.imgFilterFast.BackColor = System.Drawing.Color.Transparent
        Me.imgFilterFast.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFilterFast.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgFilterFast.Checked = False
        Me.imgFilterFast.FocusedColor = System.Drawing.Color.Empty
        Me.imgFilterFast.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgFilterFast.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgFilterFast.ImageDefault = CType(resources.GetObject("imgFilterFast.ImageDefault"), System.Drawing.Image)
        Me.imgFilterFast.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFast.ImagePressed = CType(resources.GetObject("imgFilterFast.ImagePressed"), System.Drawing.Image)
        Me.imgFilterFast.Location = New System.Drawing.Point(9, 24)
        Me.imgFilterFast.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFilterFast.Name = "imgFilterFast"
        Me.imgFilterFast.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgFilterFast.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgFilterFast.Size = New System.Drawing.Size(99, 22)
        Me.imgFilterFast.TabIndex = 16
        Me.imgFilterFast.Tag = "FAST"
        Me.imgFilterFast.TextDefault = "FAST"
        Me.imgFilterFast.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgFilterFast.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInput100
        '
        Me.imgInput100.BackColor = System.Drawing.Color.Transparent
        Me.imgInput100.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput100.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgInput100.Checked = False
        Me.imgInput100.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput100.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput100.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100.Location = New System.Drawing.Point(9, 93)
        Me.imgInput100.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput100.Name = "imgInput100"
        Me.imgInput100.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput100.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput100.Size = New System.Drawing.Size(99, 22)
        Me.imgInput100.TabIndex = 18
        Me.imgInput100.Tag = "0"
        Me.imgInput100.TextDefault = "100 mV"
        Me.imgInput100.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput100.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInput1000
        '
        Me.imgInput1000.BackColor = System.Drawing.Color.Transparent
        Me.imgInput1000.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInput1000.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgInput1000.Checked = False
        Me.imgInput1000.FocusedColor = System.Drawing.Color.Empty
        Me.imgInput1000.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInput1000.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInput1000.ImageDefault = CType(resources.GetObject("imgInput1000.ImageDefault"), System.Drawing.Image)
        Me.imgInput1000.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000.ImagePressed = CType(resources.GetObject("imgInput1000.ImagePressed"), System.Drawing.Image)
        Me.imgInput1000.Location = New System.Drawing.Point(10, 58)
        Me.imgInput1000.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInput1000.Name = "imgInput1000"
        Me.imgInput1000.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInput1000.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInput1000.Size = New System.Drawing.Size(99, 22)
        Me.imgInput1000.TabIndex = 17
        Me.imgInput1000.Tag = "1"
        Me.imgInput1000.TextDefault = "1000 mV"
        Me.imgInput1000.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInput1000.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInputAuto
        '
        Me.imgInputAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgInputAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgInputAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgInputAuto.Checked = False
        Me.imgInputAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgInputAuto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInputAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInputAuto.ImageDefault = CType(resources.GetObject("imgInputAuto.ImageDefault"), System.Drawing.Image)
        Me.imgInputAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAuto.ImagePressed = CType(resources.GetObject("imgInputAuto.ImagePressed"), System.Drawing.Image)
        Me.imgInputAuto.Location = New System.Drawing.Point(9, 24)
        Me.imgInputAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInputAuto.Name = "imgInputAuto"
        Me.imgInputAuto.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgInputAuto.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgInputAuto.Size = New System.Drawing.Size(99, 22)
        Me.imgInputAuto.TabIndex = 16
        Me.imgInputAuto.Tag = "2"
        Me.imgInputAuto.TextDefault = "AUTO"
        Me.imgInputAuto.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgInputAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModeContinuous
        '
        Me.imgModeContinuous.BackColor = System.Drawing.Color.Transparent
        Me.imgModeContinuous.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeContinuous.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgModeContinuous.Checked = False
        Me.imgModeContinuous.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeContinuous.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeContinuous.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeContinuous.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.Location = New System.Drawing.Point(9, 93)
        Me.imgModeContinuous.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeContinuous.Name = "imgModeContinuous"
        Me.imgModeContinuous.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeContinuous.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeContinuous.Size = New System.Drawing.Size(99, 22)
        Me.imgModeContinuous.TabIndex = 18
        Me.imgModeContinuous.Tag = "CONT"
        Me.imgModeContinuous.TextDefault = "CONTINUOUS"
        Me.imgModeContinuous.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeContinuous.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModePulsed
        '
        Me.imgModePulsed.BackColor = System.Drawing.Color.Transparent
        Me.imgModePulsed.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModePulsed.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgModePulsed.Checked = False
        Me.imgModePulsed.FocusedColor = System.Drawing.Color.Empty
        Me.imgModePulsed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModePulsed.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModePulsed.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModePulsed.ImageDefault = CType(resources.GetObject("imgModePulsed.ImageDefault"), System.Drawing.Image)
        Me.imgModePulsed.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.ImagePressed = CType(resources.GetObject("imgModePulsed.ImagePressed"), System.Drawing.Image)
        Me.imgModePulsed.Location = New System.Drawing.Point(10, 58)
        Me.imgModePulsed.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModePulsed.Name = "imgModePulsed"
        Me.imgModePulsed.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModePulsed.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModePulsed.Size = New System.Drawing.Size(99, 22)
        Me.imgModePulsed.TabIndex = 17
        Me.imgModePulsed.Tag = "PULSED"
        Me.imgModePulsed.TextDefault = "PULSED"
        Me.imgModePulsed.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModePulsed.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgModeAuto
        '
        Me.imgModeAuto.BackColor = System.Drawing.Color.Transparent
        Me.imgModeAuto.BorderColor = System.Drawing.Color.DarkGray
        Me.imgModeAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgModeAuto.Checked = False
        Me.imgModeAuto.FocusedColor = System.Drawing.Color.Empty
        Me.imgModeAuto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgModeAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgModeAuto.ImageDefault = CType(resources.GetObject("imgModeAuto.ImageDefault"), System.Drawing.Image)
        Me.imgModeAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.ImagePressed = CType(resources.GetObject("imgModeAuto.ImagePressed"), System.Drawing.Image)
        Me.imgModeAuto.Location = New System.Drawing.Point(9, 24)
        Me.imgModeAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgModeAuto.Name = "imgModeAuto"
        Me.imgModeAuto.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgModeAuto.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgModeAuto.Size = New System.Drawing.Size(99, 22)
        Me.imgModeAuto.TabIndex = 16
        Me.imgModeAuto.Tag = "AUTO"
        Me.imgModeAuto.TextDefault = "AUTO"
        Me.imgModeAuto.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgModeAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.BorderColor = System.Drawing.Color.DarkGray
        Me.ImageButton2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.ImageButton2.Checked = False
        Me.ImageButton2.FocusedColor = System.Drawing.Color.Black
        Me.ImageButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageButton2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImageButton2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImageButton2.Location = New System.Drawing.Point(68, 164)
        Me.ImageButton2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.ImageButton2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.ImageButton2.Size = New System.Drawing.Size(48, 21)
        Me.ImageButton2.TabIndex = 55
        Me.ImageButton2.TextDefault = "50"
        Me.ImageButton2.TextLocation = New System.Drawing.Point(10, -1)
        Me.ImageButton2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.Add("Measurement List")
        Me.ComboBox2.Items.Add("5 Parameters")
        Me.ComboBox2.Items.Add("4 Parameters")
        Me.ComboBox2.Items.Add("3 Parameters")
        Me.ComboBox2.Items.Add("2 Parameters")
        Me.ComboBox2.Items.Add("1 Parameter")
        Me.ComboBox2.Location = New System.Drawing.Point(173, 72)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox2.TabIndex = 21
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(172, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 14)
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(61, 101)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 14)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(61, 117)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(162, 25)
        Me.TabControl1.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(154, 0)
        Me.TabPage1.Text = "Fast"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(154, 0)
        Me.TabPage2.Text = "Medium"
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(154, 0)
        Me.TabPage3.Text = "Slow"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("Auto")
        Me.ComboBox1.Items.Add("Pulsed")
        Me.ComboBox1.Items.Add("Continuous")
        Me.ComboBox1.Location = New System.Drawing.Point(173, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox1.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(172, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 14)
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton3)
        Me.Panel7.Controls.Add(Me.RadioButton2)
        Me.Panel7.Controls.Add(Me.RadioButton1)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Location = New System.Drawing.Point(59, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(97, 83)
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(18, 63)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.TabStop = False
        Me.RadioButton3.Text = "100mV"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(18, 43)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(77, 20)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.TabStop = False
        Me.RadioButton2.Text = "1000mV"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(18, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(57, 20)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.Text = "Auto"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(3, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 14)
        '
        'imgAbortSequence
        '
        Me.imgAbortSequence.AutoTransparent = False
        Me.imgAbortSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgAbortSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PushButton
        Me.imgAbortSequence.Checked = False
        Me.imgAbortSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgAbortSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbortSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgAbortSequence.ImageDefault = CType(resources.GetObject("imgAbortSequence.ImageDefault"), System.Drawing.Image)
        Me.imgAbortSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgAbortSequence.ImagePressed = CType(resources.GetObject("imgAbortSequence.ImagePressed"), System.Drawing.Image)
        Me.imgAbortSequence.Location = New System.Drawing.Point(39, 209)
        Me.imgAbortSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgAbortSequence.Name = "imgAbortSequence"
        Me.imgAbortSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgAbortSequence.Size = New System.Drawing.Size(61, 27)
        Me.imgAbortSequence.TabIndex = 108
        Me.imgAbortSequence.Tag = ""
        Me.imgAbortSequence.TextDefault = "Abort"
        Me.imgAbortSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgAbortSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)

    End Sub

End Class
