Imports Resco.Controls.AdvancedList
Imports Resco.Controls.OutlookControls
Imports Resco.Controls.DetailView
Imports System.Runtime.InteropServices


Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        Dim MarginPadding1 As Resco.Controls.CompactChart.MarginPadding = New Resco.Controls.CompactChart.MarginPadding(35, 5, 35, 5)
        Dim SeriesByColumn50 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        Dim SeriesByColumn51 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(181, 84)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 14)
        Me.Label30.Text = "% Duty Cycle"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(181, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 14)
        Me.Label32.Text = "Time-Cycle"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(181, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 14)
        Me.Label34.Text = "Time-OFF"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label36.Location = New System.Drawing.Point(181, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 14)
        Me.Label36.Text = "Time-ON"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(56, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 14)
        Me.Label14.Text = "Crest Factor"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(56, 124)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 14)
        Me.Label16.Text = "mV Pk+"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(56, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 14)
        Me.Label18.Text = "mV Pk / Pk-Pk"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(56, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 14)
        Me.Label20.Text = "mV Pk-Pk"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(56, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 14)
        Me.Label10.Text = "mV Peak"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(54, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 14)
        Me.Label12.Text = " Watts RMS"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(56, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 14)
        Me.Label8.Text = "mA RMS"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(56, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 14)
        Me.Label7.Text = "mV RMS"
        '
        'lblS6Z16
        '
        Me.lblS6Z16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z16.Location = New System.Drawing.Point(120, 142)
        Me.lblS6Z16.Name = "lblS6Z16"
        Me.lblS6Z16.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z16.Text = "000.0"
        Me.lblS6Z16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z15
        '
        Me.lblS6Z15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z15.Location = New System.Drawing.Point(120, 122)
        Me.lblS6Z15.Name = "lblS6Z15"
        Me.lblS6Z15.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z15.Text = "000.0"
        Me.lblS6Z15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z14
        '
        Me.lblS6Z14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z14.Location = New System.Drawing.Point(120, 102)
        Me.lblS6Z14.Name = "lblS6Z14"
        Me.lblS6Z14.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z14.Text = "000.0"
        Me.lblS6Z14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z13
        '
        Me.lblS6Z13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z13.Location = New System.Drawing.Point(120, 82)
        Me.lblS6Z13.Name = "lblS6Z13"
        Me.lblS6Z13.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z13.Text = "000.0"
        Me.lblS6Z13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z12
        '
        Me.lblS6Z12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z12.Location = New System.Drawing.Point(120, 62)
        Me.lblS6Z12.Name = "lblS6Z12"
        Me.lblS6Z12.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z12.Text = "000.0"
        Me.lblS6Z12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z11
        '
        Me.lblS6Z11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z11.Location = New System.Drawing.Point(120, 42)
        Me.lblS6Z11.Name = "lblS6Z11"
        Me.lblS6Z11.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z11.Text = "000.0"
        Me.lblS6Z11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z10
        '
        Me.lblS6Z10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z10.Location = New System.Drawing.Point(120, 22)
        Me.lblS6Z10.Name = "lblS6Z10"
        Me.lblS6Z10.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z10.Text = "000.0"
        Me.lblS6Z10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z9
        '
        Me.lblS6Z9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z9.Location = New System.Drawing.Point(120, 2)
        Me.lblS6Z9.Name = "lblS6Z9"
        Me.lblS6Z9.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z9.Text = "000.0"
        Me.lblS6Z9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z8
        '
        Me.lblS6Z8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z8.Location = New System.Drawing.Point(-4, 142)
        Me.lblS6Z8.Name = "lblS6Z8"
        Me.lblS6Z8.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z8.Text = "000.0"
        Me.lblS6Z8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z7
        '
        Me.lblS6Z7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z7.Location = New System.Drawing.Point(-4, 122)
        Me.lblS6Z7.Name = "lblS6Z7"
        Me.lblS6Z7.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z7.Text = "000.0"
        Me.lblS6Z7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z6
        '
        Me.lblS6Z6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z6.Location = New System.Drawing.Point(-4, 102)
        Me.lblS6Z6.Name = "lblS6Z6"
        Me.lblS6Z6.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z6.Text = "000.0"
        Me.lblS6Z6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z5
        '
        Me.lblS6Z5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z5.Location = New System.Drawing.Point(-4, 82)
        Me.lblS6Z5.Name = "lblS6Z5"
        Me.lblS6Z5.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z5.Text = "000.0"
        Me.lblS6Z5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z4
        '
        Me.lblS6Z4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z4.Location = New System.Drawing.Point(-4, 62)
        Me.lblS6Z4.Name = "lblS6Z4"
        Me.lblS6Z4.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z4.Text = "000.0"
        Me.lblS6Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z3
        '
        Me.lblS6Z3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z3.Location = New System.Drawing.Point(-4, 42)
        Me.lblS6Z3.Name = "lblS6Z3"
        Me.lblS6Z3.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z3.Text = "000.0"
        Me.lblS6Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z2
        '
        Me.lblS6Z2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z2.Location = New System.Drawing.Point(-4, 22)
        Me.lblS6Z2.Name = "lblS6Z2"
        Me.lblS6Z2.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z2.Text = "000.0"
        Me.lblS6Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS6Z1
        '
        Me.lblS6Z1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z1.Location = New System.Drawing.Point(-4, 2)
        Me.lblS6Z1.Name = "lblS6Z1"
        Me.lblS6Z1.Size = New System.Drawing.Size(59, 19)
        Me.lblS6Z1.Text = "000.0"
        Me.lblS6Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.imgS5Z3)
        Me.Panel5.Controls.Add(Me.imgS5Z4)
        Me.Panel5.Controls.Add(Me.imgS5Z5)
        Me.Panel5.Controls.Add(Me.imgS5Z2)
        Me.Panel5.Controls.Add(Me.imgS5Z1)
        Me.Panel5.Controls.Add(Me.lblS5Z3)
        Me.Panel5.Controls.Add(Me.lblS5Z4)
        Me.Panel5.Controls.Add(Me.lblS5Z5)
        Me.Panel5.Controls.Add(Me.lblS5Z1)
        Me.Panel5.Controls.Add(Me.lblS5Z2)
        Me.Panel5.Location = New System.Drawing.Point(750, 595)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(254, 164)
        '
        'imgS5Z3
        '
        Me.imgS5Z3.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z3.BorderColor = System.Drawing.Color.Empty
        Me.imgS5Z3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgS5Z3.Checked = False
        Me.imgS5Z3.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z3.ImageDefault = CType(resources.GetObject("imgS5Z3.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z3.ImagePressed = CType(resources.GetObject("imgS5Z3.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z3.Location = New System.Drawing.Point(0, 124)
        Me.imgS5Z3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z3.Name = "imgS5Z3"
        Me.imgS5Z3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS5Z3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS5Z3.Size = New System.Drawing.Size(80, 22)
        Me.imgS5Z3.TabIndex = 27
        Me.imgS5Z3.Tag = "4,2"
        Me.imgS5Z3.TextDefault = "mvRMS"
        Me.imgS5Z3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z4
        '
        Me.imgS5Z4.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z4.BorderColor = System.Drawing.Color.Empty
        Me.imgS5Z4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgS5Z4.Checked = False
        Me.imgS5Z4.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z4.ImageDefault = CType(resources.GetObject("imgS5Z4.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z4.ImagePressed = CType(resources.GetObject("imgS5Z4.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z4.Location = New System.Drawing.Point(86, 124)
        Me.imgS5Z4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z4.Name = "imgS5Z4"
        Me.imgS5Z4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS5Z4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS5Z4.Size = New System.Drawing.Size(80, 22)
        Me.imgS5Z4.TabIndex = 26
        Me.imgS5Z4.Tag = "4,3"
        Me.imgS5Z4.TextDefault = "mvRMS"
        Me.imgS5Z4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z5
        '
        Me.imgS5Z5.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z5.BorderColor = System.Drawing.Color.Empty
        Me.imgS5Z5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgS5Z5.Checked = False
        Me.imgS5Z5.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z5.ImageDefault = CType(resources.GetObject("imgS5Z5.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z5.ImagePressed = CType(resources.GetObject("imgS5Z5.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z5.Location = New System.Drawing.Point(170, 124)
        Me.imgS5Z5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z5.Name = "imgS5Z5"
        Me.imgS5Z5.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS5Z5.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS5Z5.Size = New System.Drawing.Size(80, 22)
        Me.imgS5Z5.TabIndex = 25
        Me.imgS5Z5.Tag = "4,4"
        Me.imgS5Z5.TextDefault = "% Duty Cycle"
        Me.imgS5Z5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z2
        '
        Me.imgS5Z2.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z2.BorderColor = System.Drawing.Color.Empty
        Me.imgS5Z2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgS5Z2.Checked = False
        Me.imgS5Z2.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z2.ImageDefault = CType(resources.GetObject("imgS5Z2.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z2.ImagePressed = CType(resources.GetObject("imgS5Z2.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z2.Location = New System.Drawing.Point(170, 52)
        Me.imgS5Z2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z2.Name = "imgS5Z2"
        Me.imgS5Z2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS5Z2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS5Z2.Size = New System.Drawing.Size(80, 22)
        Me.imgS5Z2.TabIndex = 24
        Me.imgS5Z2.Tag = "4,1"
        Me.imgS5Z2.TextDefault = "mvRMS"
        Me.imgS5Z2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgS5Z1
        '
        Me.imgS5Z1.BackColor = System.Drawing.Color.Transparent
        Me.imgS5Z1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgS5Z1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgS5Z1.Checked = False
        Me.imgS5Z1.FocusedColor = System.Drawing.Color.Empty
        Me.imgS5Z1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgS5Z1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgS5Z1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgS5Z1.ImageDefault = CType(resources.GetObject("imgS5Z1.ImageDefault"), System.Drawing.Image)
        Me.imgS5Z1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z1.ImagePressed = CType(resources.GetObject("imgS5Z1.ImagePressed"), System.Drawing.Image)
        Me.imgS5Z1.Location = New System.Drawing.Point(30, 69)
        Me.imgS5Z1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgS5Z1.Name = "imgS5Z1"
        Me.imgS5Z1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgS5Z1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgS5Z1.Size = New System.Drawing.Size(99, 22)
        Me.imgS5Z1.TabIndex = 23
        Me.imgS5Z1.Tag = "4,0"
        Me.imgS5Z1.TextDefault = "mvRMS"
        Me.imgS5Z1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgS5Z1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'lblS5Z3
        '
        Me.lblS5Z3.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z3.Location = New System.Drawing.Point(-15, 95)
        Me.lblS5Z3.Name = "lblS5Z3"
        Me.lblS5Z3.Size = New System.Drawing.Size(98, 36)
        Me.lblS5Z3.Text = "000.0"
        Me.lblS5Z3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z4
        '
        Me.lblS5Z4.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z4.Location = New System.Drawing.Point(69, 95)
        Me.lblS5Z4.Name = "lblS5Z4"
        Me.lblS5Z4.Size = New System.Drawing.Size(98, 36)
        Me.lblS5Z4.Text = "000.0"
        Me.lblS5Z4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z5
        '
        Me.lblS5Z5.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z5.Location = New System.Drawing.Point(151, 95)
        Me.lblS5Z5.Name = "lblS5Z5"
        Me.lblS5Z5.Size = New System.Drawing.Size(98, 36)
        Me.lblS5Z5.Text = "000.0"
        Me.lblS5Z5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z1
        '
        Me.lblS5Z1.Font = New System.Drawing.Font("Arial", 46.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z1.Location = New System.Drawing.Point(-18, 4)
        Me.lblS5Z1.Name = "lblS5Z1"
        Me.lblS5Z1.Size = New System.Drawing.Size(182, 71)
        Me.lblS5Z1.Text = "000.0"
        Me.lblS5Z1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblS5Z2
        '
        Me.lblS5Z2.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblS5Z2.Location = New System.Drawing.Point(151, 23)
        Me.lblS5Z2.Name = "lblS5Z2"
        Me.lblS5Z2.Size = New System.Drawing.Size(98, 36)
        Me.lblS5Z2.Text = "000.0"
        Me.lblS5Z2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlGraph
        '
        Me.pnlGraph.Controls.Add(Me.hscGraphScrollX)
        Me.pnlGraph.Controls.Add(Me.Label42)
        Me.pnlGraph.Controls.Add(Me.txtGraphTime)
        Me.pnlGraph.Controls.Add(Me.lblFileName)
        Me.pnlGraph.Controls.Add(Me.imgCloseGraph)
        Me.pnlGraph.Controls.Add(Me.imgXZoomOut)
        Me.pnlGraph.Controls.Add(Me.imgXZoomIn)
        Me.pnlGraph.Controls.Add(Me.imgGraphSave)
        Me.pnlGraph.Controls.Add(Me.imgGraphLoad)
        Me.pnlGraph.Controls.Add(Me.imgGraphHold)
        Me.pnlGraph.Controls.Add(Me.CompactChart1)
        Me.pnlGraph.Controls.Add(Me.Label5)
        Me.pnlGraph.Controls.Add(Me.chkAutoZoom)
        Me.pnlGraph.Controls.Add(Me.cmdYZoomOut)
        Me.pnlGraph.Controls.Add(Me.cmdYZoomIn)
        Me.pnlGraph.Controls.Add(Me.Label3)
        Me.pnlGraph.Controls.Add(Me.scrXaxisStart)
        Me.pnlGraph.Controls.Add(Me.imgUpdate)
        Me.pnlGraph.Location = New System.Drawing.Point(9, 520)
        Me.pnlGraph.Name = "pnlGraph"
        Me.pnlGraph.Size = New System.Drawing.Size(320, 240)
        '
        'hscGraphScrollX
        '
        Me.hscGraphScrollX.Location = New System.Drawing.Point(16, 190)
        Me.hscGraphScrollX.Name = "hscGraphScrollX"
        Me.hscGraphScrollX.Size = New System.Drawing.Size(300, 19)
        Me.hscGraphScrollX.TabIndex = 224
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label42.Location = New System.Drawing.Point(126, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(112, 21)
        Me.Label42.Text = "Graph of mA"
        '
        'txtGraphTime
        '
        Me.txtGraphTime.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtGraphTime.Location = New System.Drawing.Point(3, 164)
        Me.txtGraphTime.Name = "txtGraphTime"
        Me.txtGraphTime.Size = New System.Drawing.Size(60, 22)
        Me.txtGraphTime.TabIndex = 219
        Me.txtGraphTime.Text = "TextBox1"
        Me.txtGraphTime.Visible = False
        '
        'lblFileName
        '
        Me.lblFileName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFileName.Location = New System.Drawing.Point(9, 33)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(307, 16)
        Me.lblFileName.Text = "lblFilename"
        Me.lblFileName.Visible = False
        '
        'imgCloseGraph
        '
        Me.imgCloseGraph.BackColor = System.Drawing.Color.Transparent
        Me.imgCloseGraph.BorderColor = System.Drawing.SystemColors.Control
        Me.imgCloseGraph.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgCloseGraph.Checked = False
        Me.imgCloseGraph.FocusedColor = System.Drawing.SystemColors.Control
        Me.imgCloseGraph.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCloseGraph.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgCloseGraph.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgCloseGraph.ImageDefault = CType(resources.GetObject("imgCloseGraph.ImageDefault"), System.Drawing.Image)
        Me.imgCloseGraph.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCloseGraph.Location = New System.Drawing.Point(2, 1)
        Me.imgCloseGraph.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCloseGraph.Name = "imgCloseGraph"
        Me.imgCloseGraph.PressedBackColor = System.Drawing.SystemColors.Control
        Me.imgCloseGraph.PressedBorderColor = System.Drawing.SystemColors.Control
        Me.imgCloseGraph.Size = New System.Drawing.Size(32, 32)
        Me.imgCloseGraph.TabIndex = 214
        Me.imgCloseGraph.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgCloseGraph.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgXZoomOut
        '
        Me.imgXZoomOut.AutoTransparent = False
        Me.imgXZoomOut.BackColor = System.Drawing.Color.Transparent
        Me.imgXZoomOut.BorderColor = System.Drawing.Color.Empty
        Me.imgXZoomOut.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgXZoomOut.Checked = False
        Me.imgXZoomOut.Enabled = False
        Me.imgXZoomOut.FocusedColor = System.Drawing.Color.Empty
        Me.imgXZoomOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgXZoomOut.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgXZoomOut.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgXZoomOut.ImageDefault = CType(resources.GetObject("imgXZoomOut.ImageDefault"), System.Drawing.Image)
        Me.imgXZoomOut.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgXZoomOut.ImagePressed = CType(resources.GetObject("imgXZoomOut.ImagePressed"), System.Drawing.Image)
        Me.imgXZoomOut.Location = New System.Drawing.Point(234, 212)
        Me.imgXZoomOut.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgXZoomOut.Name = "imgXZoomOut"
        Me.imgXZoomOut.PressedBackColor = System.Drawing.Color.Empty
        Me.imgXZoomOut.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgXZoomOut.Size = New System.Drawing.Size(83, 27)
        Me.imgXZoomOut.TabIndex = 120
        Me.imgXZoomOut.Tag = ""
        Me.imgXZoomOut.TextDefault = "Zoom Out"
        Me.imgXZoomOut.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgXZoomOut.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgXZoomIn
        '
        Me.imgXZoomIn.AutoTransparent = False
        Me.imgXZoomIn.BackColor = System.Drawing.Color.Transparent
        Me.imgXZoomIn.BorderColor = System.Drawing.Color.Empty
        Me.imgXZoomIn.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgXZoomIn.Checked = False
        Me.imgXZoomIn.FocusedColor = System.Drawing.Color.Empty
        Me.imgXZoomIn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgXZoomIn.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgXZoomIn.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgXZoomIn.ImageDefault = CType(resources.GetObject("imgXZoomIn.ImageDefault"), System.Drawing.Image)
        Me.imgXZoomIn.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgXZoomIn.ImagePressed = CType(resources.GetObject("imgXZoomIn.ImagePressed"), System.Drawing.Image)
        Me.imgXZoomIn.Location = New System.Drawing.Point(114, 212)
        Me.imgXZoomIn.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgXZoomIn.Name = "imgXZoomIn"
        Me.imgXZoomIn.PressedBackColor = System.Drawing.Color.Empty
        Me.imgXZoomIn.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgXZoomIn.Size = New System.Drawing.Size(83, 27)
        Me.imgXZoomIn.TabIndex = 136
        Me.imgXZoomIn.Tag = ""
        Me.imgXZoomIn.TextDefault = "Zoom In"
        Me.imgXZoomIn.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgXZoomIn.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgGraphSave
        '
        Me.imgGraphSave.AutoTransparent = False
        Me.imgGraphSave.BackColor = System.Drawing.Color.Transparent
        Me.imgGraphSave.BorderColor = System.Drawing.Color.DarkGray
        Me.imgGraphSave.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgGraphSave.Checked = False
        Me.imgGraphSave.FocusedColor = System.Drawing.Color.Empty
        Me.imgGraphSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgGraphSave.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphSave.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphSave.ImageDefault = CType(resources.GetObject("imgGraphSave.ImageDefault"), System.Drawing.Image)
        Me.imgGraphSave.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgGraphSave.ImagePressed = CType(resources.GetObject("imgGraphSave.ImagePressed"), System.Drawing.Image)
        Me.imgGraphSave.Location = New System.Drawing.Point(46, 4)
        Me.imgGraphSave.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgGraphSave.Name = "imgGraphSave"
        Me.imgGraphSave.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgGraphSave.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgGraphSave.Size = New System.Drawing.Size(61, 27)
        Me.imgGraphSave.TabIndex = 152
        Me.imgGraphSave.Tag = ""
        Me.imgGraphSave.TextDefault = "Save"
        Me.imgGraphSave.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgGraphSave.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgGraphLoad
        '
        Me.imgGraphLoad.AutoTransparent = False
        Me.imgGraphLoad.BackColor = System.Drawing.Color.Transparent
        Me.imgGraphLoad.BorderColor = System.Drawing.Color.DarkGray
        Me.imgGraphLoad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Default
        Me.imgGraphLoad.Checked = False
        Me.imgGraphLoad.FocusedColor = System.Drawing.Color.Empty
        Me.imgGraphLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgGraphLoad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphLoad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphLoad.ImageDefault = CType(resources.GetObject("imgGraphLoad.ImageDefault"), System.Drawing.Image)
        Me.imgGraphLoad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgGraphLoad.ImagePressed = CType(resources.GetObject("imgGraphLoad.ImagePressed"), System.Drawing.Image)
        Me.imgGraphLoad.Location = New System.Drawing.Point(255, 4)
        Me.imgGraphLoad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgGraphLoad.Name = "imgGraphLoad"
        Me.imgGraphLoad.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgGraphLoad.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgGraphLoad.Size = New System.Drawing.Size(61, 27)
        Me.imgGraphLoad.TabIndex = 136
        Me.imgGraphLoad.Tag = ""
        Me.imgGraphLoad.TextDefault = "Load"
        Me.imgGraphLoad.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgGraphLoad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgGraphHold
        '
        Me.imgGraphHold.AutoTransparent = False
        Me.imgGraphHold.BackColor = System.Drawing.Color.Transparent
        Me.imgGraphHold.BorderColor = System.Drawing.Color.DarkGray
        Me.imgGraphHold.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.CheckBoxStyle
        Me.imgGraphHold.Checked = False
        Me.imgGraphHold.FocusedColor = System.Drawing.Color.Empty
        Me.imgGraphHold.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgGraphHold.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphHold.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Horizontal)
        Me.imgGraphHold.ImageDefault = CType(resources.GetObject("imgGraphHold.ImageDefault"), System.Drawing.Image)
        Me.imgGraphHold.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgGraphHold.ImagePressed = CType(resources.GetObject("imgGraphHold.ImagePressed"), System.Drawing.Image)
        Me.imgGraphHold.Location = New System.Drawing.Point(16, 212)
        Me.imgGraphHold.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgGraphHold.Name = "imgGraphHold"
        Me.imgGraphHold.PressedBackColor = System.Drawing.Color.Empty
        Me.imgGraphHold.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgGraphHold.Size = New System.Drawing.Size(61, 27)
        Me.imgGraphHold.TabIndex = 119
        Me.imgGraphHold.Tag = ""
        Me.imgGraphHold.TextDefault = "Hold"
        Me.imgGraphHold.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgGraphHold.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'CompactChart1
        '
        CType(Me.CompactChart1.BarChart, Resco.Controls.CompactChart.XYChart).MainAxis.CrossingValue = 0.5
        Me.CompactChart1.CandleStickChart.MainAxis.CrossingValue = 0.5
        Me.CompactChart1.ChartType = Resco.Controls.CompactChart.ChartType.xyLine
        Me.CompactChart1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CompactChart1.GradientBackColor = New Resco.Controls.CompactChart.GradientColor(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), Resco.Controls.CompactChart.FillDirection.Horizontal)
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.FormatString = "{0}"
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Maximum = 50
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.ShowLabels = False
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).MainAxis.Unit = 10
        Me.CompactChart1.LineChart.MarkerStyle = Resco.Controls.CompactChart.MarkerStyle.None
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Manual
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.FormatString = "{0}"
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Maximum = 40
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Minimum = -40
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).PrimaryAxis.Unit = 10
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.XYChart).SecondaryAxis.FormatString = "{0}"
        CType(Me.CompactChart1.LineChart, Resco.Controls.CompactChart.Chart).XSeriesName = "Reading"
        Me.CompactChart1.Location = New System.Drawing.Point(2, 32)
        Me.CompactChart1.Margin = MarginPadding1
        Me.CompactChart1.Name = "CompactChart1"
        SeriesByColumn50.Color = System.Drawing.Color.Red
        SeriesByColumn50.ColumnName = "Reading"
        SeriesByColumn50.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.AutoXY
        SeriesByColumn50.Name = "Reading"
        SeriesByColumn51.ColumnName = "mV"
        SeriesByColumn51.Name = "mV"
        Me.CompactChart1.Series.Add(SeriesByColumn50)
        Me.CompactChart1.Series.Add(SeriesByColumn51)
        Me.CompactChart1.Size = New System.Drawing.Size(340, 157)
        Me.CompactChart1.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(6, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 24)
        Me.Label5.Text = "Auto Zoom"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Visible = False
        '
        'chkAutoZoom
        '
        Me.chkAutoZoom.Location = New System.Drawing.Point(11, 79)
        Me.chkAutoZoom.Name = "chkAutoZoom"
        Me.chkAutoZoom.Size = New System.Drawing.Size(20, 20)
        Me.chkAutoZoom.TabIndex = 9
        Me.chkAutoZoom.Visible = False
        '
        'cmdYZoomOut
        '
        Me.cmdYZoomOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmdYZoomOut.Location = New System.Drawing.Point(14, 149)
        Me.cmdYZoomOut.Name = "cmdYZoomOut"
        Me.cmdYZoomOut.Size = New System.Drawing.Size(18, 18)
        Me.cmdYZoomOut.TabIndex = 8
        Me.cmdYZoomOut.Text = "-"
        Me.cmdYZoomOut.Visible = False
        '
        'cmdYZoomIn
        '
        Me.cmdYZoomIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmdYZoomIn.Location = New System.Drawing.Point(12, 37)
        Me.cmdYZoomIn.Name = "cmdYZoomIn"
        Me.cmdYZoomIn.Size = New System.Drawing.Size(18, 18)
        Me.cmdYZoomIn.TabIndex = 7
        Me.cmdYZoomIn.Text = "+"
        Me.cmdYZoomIn.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
    End Sub

#End Region

End Class
