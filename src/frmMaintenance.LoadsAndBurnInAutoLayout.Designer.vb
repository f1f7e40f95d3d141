Partial Class frmMaintenance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintenance))
        Me.imgLoad10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad10.ImageDefault = CType(resources.GetObject("imgLoad10.ImageDefault"), System.Drawing.Image)
        Me.imgLoad10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad10.ImagePressed = CType(resources.GetObject("imgLoad10.ImagePressed"), System.Drawing.Image)
        Me.imgLoad10.Location = New System.Drawing.Point(221, 93)
        Me.imgLoad10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad10.Name = "imgLoad10"
        Me.imgLoad10.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad10.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad10.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad10.TabIndex = 80
        Me.imgLoad10.Tag = "Cal:Load 10,400"
        Me.imgLoad10.TextDefault = " 1001"
        Me.imgLoad10.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label47.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label47.Location = New System.Drawing.Point(169, 97)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(60, 18)
        Label47.Text = "Load 10"
        Me.imgLoad9.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad9.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad9.Checked = False
        Me.imgLoad9.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad9.ImageDefault = CType(resources.GetObject("imgLoad9.ImageDefault"), System.Drawing.Image)
        Me.imgLoad9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad9.ImagePressed = CType(resources.GetObject("imgLoad9.ImagePressed"), System.Drawing.Image)
        Me.imgLoad9.Location = New System.Drawing.Point(221, 63)
        Me.imgLoad9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad9.Name = "imgLoad9"
        Me.imgLoad9.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad9.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad9.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad9.TabIndex = 77
        Me.imgLoad9.Tag = "Cal:Load 9,200"
        Me.imgLoad9.TextDefault = " 1001"
        Me.imgLoad9.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label46.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label46.Location = New System.Drawing.Point(169, 67)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(60, 18)
        Label46.Text = "Load 9"
        Me.imgLoad8.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad8.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad8.Checked = False
        Me.imgLoad8.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad8.ImageDefault = CType(resources.GetObject("imgLoad8.ImageDefault"), System.Drawing.Image)
        Me.imgLoad8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad8.ImagePressed = CType(resources.GetObject("imgLoad8.ImagePressed"), System.Drawing.Image)
        Me.imgLoad8.Location = New System.Drawing.Point(221, 33)
        Me.imgLoad8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad8.Name = "imgLoad8"
        Me.imgLoad8.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad8.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad8.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad8.TabIndex = 74
        Me.imgLoad8.Tag = "Cal:Load 8,100"
        Me.imgLoad8.TextDefault = " 1001"
        Me.imgLoad8.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label45.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label45.Location = New System.Drawing.Point(169, 37)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(60, 18)
        Label45.Text = "Load 8"
        Me.imgLoad7.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad7.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad7.Checked = False
        Me.imgLoad7.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad7.ImageDefault = CType(resources.GetObject("imgLoad7.ImageDefault"), System.Drawing.Image)
        Me.imgLoad7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad7.ImagePressed = CType(resources.GetObject("imgLoad7.ImagePressed"), System.Drawing.Image)
        Me.imgLoad7.Location = New System.Drawing.Point(221, 3)
        Me.imgLoad7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad7.Name = "imgLoad7"
        Me.imgLoad7.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad7.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad7.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad7.TabIndex = 71
        Me.imgLoad7.Tag = "Cal:Load 7,50"
        Me.imgLoad7.TextDefault = " 1001"
        Me.imgLoad7.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label44.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label44.Location = New System.Drawing.Point(169, 7)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(60, 18)
        Label44.Text = "Load 7"
        Me.imgLoad6.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad6.Checked = False
        Me.imgLoad6.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad6.ImageDefault = CType(resources.GetObject("imgLoad6.ImageDefault"), System.Drawing.Image)
        Me.imgLoad6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad6.ImagePressed = CType(resources.GetObject("imgLoad6.ImagePressed"), System.Drawing.Image)
        Me.imgLoad6.Location = New System.Drawing.Point(58, 183)
        Me.imgLoad6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad6.Name = "imgLoad6"
        Me.imgLoad6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad6.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad6.TabIndex = 68
        Me.imgLoad6.Tag = "Cal:Load 6,25"
        Me.imgLoad6.TextDefault = " 1001"
        Me.imgLoad6.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label43.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label43.Location = New System.Drawing.Point(12, 187)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(53, 18)
        Label43.Text = "Load 6"
        Me.imgLoad5.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad5.Checked = False
        Me.imgLoad5.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad5.ImageDefault = CType(resources.GetObject("imgLoad5.ImageDefault"), System.Drawing.Image)
        Me.imgLoad5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad5.ImagePressed = CType(resources.GetObject("imgLoad5.ImagePressed"), System.Drawing.Image)
        Me.imgLoad5.Location = New System.Drawing.Point(58, 153)
        Me.imgLoad5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad5.Name = "imgLoad5"
        Me.imgLoad5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad5.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad5.TabIndex = 65
        Me.imgLoad5.Tag = "Cal:Load 5,16"
        Me.imgLoad5.TextDefault = " 1001"
        Me.imgLoad5.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label42.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label42.Location = New System.Drawing.Point(12, 157)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(53, 18)
        Label42.Text = "Load 5"
        Me.imgLoad4.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad4.Checked = False
        Me.imgLoad4.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad4.ImageDefault = CType(resources.GetObject("imgLoad4.ImageDefault"), System.Drawing.Image)
        Me.imgLoad4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad4.ImagePressed = CType(resources.GetObject("imgLoad4.ImagePressed"), System.Drawing.Image)
        Me.imgLoad4.Location = New System.Drawing.Point(58, 123)
        Me.imgLoad4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad4.Name = "imgLoad4"
        Me.imgLoad4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad4.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad4.TabIndex = 62
        Me.imgLoad4.Tag = "Cal:Load 4,8"
        Me.imgLoad4.TextDefault = " 1001"
        Me.imgLoad4.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label41.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label41.Location = New System.Drawing.Point(12, 127)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(53, 18)
        Label41.Text = "Load 4"
        Me.imgLoad3.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad3.Checked = False
        Me.imgLoad3.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad3.ImageDefault = CType(resources.GetObject("imgLoad3.ImageDefault"), System.Drawing.Image)
        Me.imgLoad3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad3.ImagePressed = CType(resources.GetObject("imgLoad3.ImagePressed"), System.Drawing.Image)
        Me.imgLoad3.Location = New System.Drawing.Point(58, 93)
        Me.imgLoad3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad3.Name = "imgLoad3"
        Me.imgLoad3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad3.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad3.TabIndex = 59
        Me.imgLoad3.Tag = "Cal:Load 3,4"
        Me.imgLoad3.TextDefault = " 1001"
        Me.imgLoad3.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label40.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label40.Location = New System.Drawing.Point(12, 97)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(53, 18)
        Label40.Text = "Load 3"
        Me.imgLoad2.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad2.Checked = False
        Me.imgLoad2.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad2.ImageDefault = CType(resources.GetObject("imgLoad2.ImageDefault"), System.Drawing.Image)
        Me.imgLoad2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad2.ImagePressed = CType(resources.GetObject("imgLoad2.ImagePressed"), System.Drawing.Image)
        Me.imgLoad2.Location = New System.Drawing.Point(58, 63)
        Me.imgLoad2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad2.Name = "imgLoad2"
        Me.imgLoad2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad2.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad2.TabIndex = 56
        Me.imgLoad2.Tag = "Cal:Load 2,2"
        Me.imgLoad2.TextDefault = " 1001"
        Me.imgLoad2.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label39.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label39.Location = New System.Drawing.Point(12, 67)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(53, 18)
        Label39.Text = "Load 2"
        Me.imgLoad1.BackColor = System.Drawing.Color.Transparent
        Me.imgLoad1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgLoad1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        Me.imgLoad1.Checked = False
        Me.imgLoad1.FocusedColor = System.Drawing.Color.Transparent
        Me.imgLoad1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoad1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgLoad1.ImageDefault = CType(resources.GetObject("imgLoad1.ImageDefault"), System.Drawing.Image)
        Me.imgLoad1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoad1.ImagePressed = CType(resources.GetObject("imgLoad1.ImagePressed"), System.Drawing.Image)
        Me.imgLoad1.Location = New System.Drawing.Point(58, 33)
        Me.imgLoad1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoad1.Name = "imgLoad1"
        Me.imgLoad1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgLoad1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgLoad1.Size = New System.Drawing.Size(61, 27)
        Me.imgLoad1.TabIndex = 54
        Me.imgLoad1.Tag = "Cal:Load 1,1"
        Me.imgLoad1.TextDefault = " 1001"
        Me.imgLoad1.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgLoad1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Label38.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Regular)
        Label38.Location = New System.Drawing.Point(12, 37)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(53, 18)
        Label38.Text = "Load 1"
        TabPage6.Controls.Add(Label72)
        TabPage6.Controls.Add(Label73)
        TabPage6.Controls.Add(Label70)
        TabPage6.Controls.Add(Label68)
        TabPage6.Controls.Add(Label69)
        TabPage6.Controls.Add(Label66)
        TabPage6.Controls.Add(Label67)
        TabPage6.Controls.Add(Label64)
        TabPage6.Controls.Add(Label65)
        TabPage6.Controls.Add(Label62)
        TabPage6.Controls.Add(Label63)
        TabPage6.Controls.Add(Label60)
        TabPage6.Controls.Add(Label61)
        TabPage6.Controls.Add(Label58)
        TabPage6.Controls.Add(Label59)
        TabPage6.Controls.Add(Label56)
        TabPage6.Controls.Add(Label57)
        TabPage6.Controls.Add(Label54)
        TabPage6.Controls.Add(Label55)
        TabPage6.Controls.Add(Label53)
        TabPage6.Controls.Add(Label52)
        TabPage6.Controls.Add(Label71)
        TabPage6.Location = New System.Drawing.Point(4, 25)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(314, 213)
        TabPage6.Text = "Supplies"
        Label72.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label72.Location = New System.Drawing.Point(248, 146)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(36, 19)
        Label72.Tag = "10"
        Label72.Text = "12.0"
        Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label73.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label73.Location = New System.Drawing.Point(174, 146)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(61, 20)
        Label73.Text = "Top USB"
        Label70.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label70.Location = New System.Drawing.Point(248, 174)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(36, 19)
        Label70.Tag = "9"
        Label70.Text = "12.0"
        Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label68.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label68.Location = New System.Drawing.Point(248, 118)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(36, 19)
        Label68.Tag = "8"
        Label68.Text = "12.0"
        Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label69.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label69.Location = New System.Drawing.Point(174, 118)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(69, 20)
        Label69.Text = "Front USB"
        Label66.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label66.Location = New System.Drawing.Point(248, 90)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(36, 19)
        Label66.Tag = "7"
        Label66.Text = "12.0"
        Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label67.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label67.Location = New System.Drawing.Point(174, 90)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(61, 20)
        Label67.Text = "VPS2"
        Label64.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label64.Location = New System.Drawing.Point(76, 168)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(36, 19)
        Label64.Tag = "6"
        Label64.Text = "12.0"
        Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label65.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label65.Location = New System.Drawing.Point(25, 168)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(61, 20)
        Label65.Text = "+3DISP"
        Label62.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label62.Location = New System.Drawing.Point(76, 130)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(36, 19)
        Label62.Tag = "5"
        Label62.Text = "12.0"
        Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label63.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label63.Location = New System.Drawing.Point(25, 130)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(61, 20)
        Label63.Text = "+3ETX"
        Label60.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label60.Location = New System.Drawing.Point(76, 94)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(36, 19)
        Label60.Tag = "4"
        Label60.Text = "12.0"
        Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label61.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label61.Location = New System.Drawing.Point(25, 94)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(61, 20)
        Label61.Text = "+3D"
        Label58.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label58.Location = New System.Drawing.Point(76, 58)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(36, 19)
        Label58.Tag = "3"
        Label58.Text = "12.0"
        Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label59.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label59.Location = New System.Drawing.Point(25, 58)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(61, 20)
        Label59.Text = "+5V"
        Label56.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label56.Location = New System.Drawing.Point(248, 55)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(36, 19)
        Label56.Tag = "2"
        Label56.Text = "12.0"
        Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label57.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label57.Location = New System.Drawing.Point(174, 55)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(61, 20)
        Label57.Text = "Backlight"
        Label54.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label54.Location = New System.Drawing.Point(76, 21)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(36, 19)
        Label54.Tag = "1"
        Label54.Text = "12.0"
        Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label55.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label55.Location = New System.Drawing.Point(25, 21)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(61, 20)
        Label55.Tag = ""
        Label55.Text = "+12V"
        Label53.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label53.Location = New System.Drawing.Point(248, 21)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(36, 19)
        Label53.Tag = "0"
        Label53.Text = "12.0"
        Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label52.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label52.Location = New System.Drawing.Point(174, 12)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(73, 38)
        Label52.Text = "Footswitch Fuse"
        Label71.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label71.Location = New System.Drawing.Point(174, 174)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(91, 37)
        Label71.Text = "Bottom USB"
        TabPage8.Controls.Add(pnlBurnInAuto)
        TabPage8.Controls.Add(optBurnInAuto)
        TabPage8.Controls.Add(optBurnInManual)
        TabPage8.Controls.Add(pnlBurnInManual)
        TabPage8.Location = New System.Drawing.Point(4, 25)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New System.Drawing.Size(314, 213)
        TabPage8.Text = "Burn-In"
        pnlBurnInAuto.Controls.Add(lblBurnInInstructionsAuto)
        pnlBurnInAuto.Controls.Add(Label92)
        pnlBurnInAuto.Controls.Add(cboBurnInLoadAuto)
        pnlBurnInAuto.Controls.Add(Label93)
        pnlBurnInAuto.Controls.Add(pnlBurnInStatusAuto)
        pnlBurnInAuto.Controls.Add(imgBurnInStartAuto)
        pnlBurnInAuto.Location = New System.Drawing.Point(11, 163)
        pnlBurnInAuto.Name = "pnlBurnInAuto"
        pnlBurnInAuto.Size = New System.Drawing.Size(307, 195)
        pnlBurnInAuto.Visible = False
        lblBurnInInstructionsAuto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        lblBurnInInstructionsAuto.Location = New System.Drawing.Point(151, 18)
        lblBurnInInstructionsAuto.Name = "lblBurnInInstructionsAuto"
        lblBurnInInstructionsAuto.Size = New System.Drawing.Size(135, 114)
        lblBurnInInstructionsAuto.Text = "Label84"
        Label92.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label92.Location = New System.Drawing.Point(153, 1)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(131, 24)
        Label92.Text = "Instructions"
        Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        cboBurnInLoadAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        cboBurnInLoadAuto.Items.Add("RP-0100-04")
        cboBurnInLoadAuto.Items.Add("RP-0200-04")
        cboBurnInLoadAuto.Items.Add("RP-0400-04")
        cboBurnInLoadAuto.Items.Add("RP-0800-04")
        cboBurnInLoadAuto.Items.Add("RP-0100-03")
        cboBurnInLoadAuto.Items.Add("RP-0200-03")
        cboBurnInLoadAuto.Items.Add("RP-0400-03")
        cboBurnInLoadAuto.Items.Add("RP-0800-03")
        cboBurnInLoadAuto.Items.Add("RP-1600-03")
        cboBurnInLoadAuto.Items.Add("RP-3200-03")
        cboBurnInLoadAuto.Location = New System.Drawing.Point(10, 33)
        cboBurnInLoadAuto.Name = "cboBurnInLoadAuto"
        cboBurnInLoadAuto.Size = New System.Drawing.Size(117, 22)
        cboBurnInLoadAuto.TabIndex = 1
        Label93.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label93.Location = New System.Drawing.Point(29, 16)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(79, 18)
        Label93.Text = "Select Load"
        pnlBurnInStatusAuto.Controls.Add(Label94)
        pnlBurnInStatusAuto.Controls.Add(Label95)
        pnlBurnInStatusAuto.Controls.Add(lblBurnInWattsAuto)
        pnlBurnInStatusAuto.Controls.Add(lblBurnInMaAuto)
        pnlBurnInStatusAuto.Controls.Add(lblTimeRemainingAuto)
        pnlBurnInStatusAuto.Controls.Add(Label99)
        pnlBurnInStatusAuto.Controls.Add(imgAbortBurnInAuto)
        pnlBurnInStatusAuto.Controls.Add(lblCyclesRemainingAuto)
        pnlBurnInStatusAuto.Controls.Add(Label101)
        pnlBurnInStatusAuto.Location = New System.Drawing.Point(12, 129)
        pnlBurnInStatusAuto.Name = "pnlBurnInStatusAuto"
        pnlBurnInStatusAuto.Size = New System.Drawing.Size(293, 62)
        pnlBurnInStatusAuto.Visible = False
        Label94.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label94.Location = New System.Drawing.Point(272, 3)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(19, 17)
        Label94.Text = "W"
        Label95.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label95.Location = New System.Drawing.Point(192, 3)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(29, 17)
        Label95.Text = "mA"
        lblBurnInWattsAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        lblBurnInWattsAuto.Location = New System.Drawing.Point(228, 3)
        lblBurnInWattsAuto.Name = "lblBurnInWattsAuto"
        lblBurnInWattsAuto.Size = New System.Drawing.Size(42, 17)
        lblBurnInWattsAuto.Text = "10"
        lblBurnInWattsAuto.TextAlign = System.Drawing.ContentAlignment.TopRight
        lblBurnInMaAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        lblBurnInMaAuto.Location = New System.Drawing.Point(148, 3)
        lblBurnInMaAuto.Name = "lblBurnInMaAuto"
        lblBurnInMaAuto.Size = New System.Drawing.Size(42, 17)
        lblBurnInMaAuto.Text = "10"
        lblBurnInMaAuto.TextAlign = System.Drawing.ContentAlignment.TopRight
        lblTimeRemainingAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        lblTimeRemainingAuto.Location = New System.Drawing.Point(131, 44)
        lblTimeRemainingAuto.Name = "lblTimeRemainingAuto"
        lblTimeRemainingAuto.Size = New System.Drawing.Size(52, 17)
        lblTimeRemainingAuto.Text = "10"
        lblTimeRemainingAuto.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label99.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label99.Location = New System.Drawing.Point(12, 44)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(130, 17)
        Label99.Text = "Time Remaining"
        imgAbortBurnInAuto.AutoTransparent = False
        imgAbortBurnInAuto.BackColor = System.Drawing.Color.Transparent
        imgAbortBurnInAuto.BorderColor = System.Drawing.Color.DarkGray
        imgAbortBurnInAuto.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RestoreSize
        imgAbortBurnInAuto.Checked = False
        imgAbortBurnInAuto.FocusedColor = System.Drawing.Color.Empty
        imgAbortBurnInAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        imgAbortBurnInAuto.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        imgAbortBurnInAuto.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        imgAbortBurnInAuto.ImageDefault = CType(resources.GetObject("imgAbortBurnInAuto.ImageDefault"), System.Drawing.Image)
        imgAbortBurnInAuto.ImageLocation = New System.Drawing.Point(-1, -1)
        imgAbortBurnInAuto.ImagePressed = CType(resources.GetObject("imgAbortBurnInAuto.ImagePressed"), System.Drawing.Image)
        imgAbortBurnInAuto.Location = New System.Drawing.Point(206, 32)
        imgAbortBurnInAuto.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        imgAbortBurnInAuto.Name = "imgAbortBurnInAuto"
        imgAbortBurnInAuto.PressedBackColor = System.Drawing.Color.Empty
        imgAbortBurnInAuto.PressedBorderColor = System.Drawing.Color.Empty
        imgAbortBurnInAuto.Size = New System.Drawing.Size(61, 27)
        imgAbortBurnInAuto.TabIndex = 212
        imgAbortBurnInAuto.Tag = "Enter Low Range Zero Offset"
        imgAbortBurnInAuto.TextDefault = "Abort"
        imgAbortBurnInAuto.TextLocation = New System.Drawing.Point(-1, 5)
        imgAbortBurnInAuto.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        lblCyclesRemainingAuto.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        lblCyclesRemainingAuto.Location = New System.Drawing.Point(131, 24)
        lblCyclesRemainingAuto.Name = "lblCyclesRemainingAuto"
        lblCyclesRemainingAuto.Size = New System.Drawing.Size(52, 17)
        lblCyclesRemainingAuto.Text = "10"
        lblCyclesRemainingAuto.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label101.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Label101.Location = New System.Drawing.Point(12, 24)
        Label101.Name = "Label101"
    End Sub

End Class
