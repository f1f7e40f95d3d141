Imports System.IO.File
Imports System.IO.Ports
Imports System.Threading
Imports Microsoft.VisualBasic
Imports MILATRO.ModGlobals
Imports Resco.Controls.OutlookControls
Imports Resco.Controls.AdvancedList
Imports Resco.Controls.DetailView
Imports MILATRO.DataConversions
Imports System.Data.SqlClient
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart7()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPower))
        Me.imgMeasCont7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont7.ImageDefault = CType(resources.GetObject("imgMeasCont7.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont7.ImagePressed = CType(resources.GetObject("imgMeasCont7.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont7.Location = New System.Drawing.Point(133, 162)
        Me.imgMeasCont7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont7.Name = "imgMeasCont7"
        Me.imgMeasCont7.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont7.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont7.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont7.TabIndex = 13
        Me.imgMeasCont7.Tag = "6"
        Me.imgMeasCont7.TextDefault = "mV Pk+"
        Me.imgMeasCont7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.Location = New System.Drawing.Point(16, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(222, 19)
        Me.Label49.Text = "Select Measurement to Display"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.imgMeasCont6.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont6.Checked = False
        Me.imgMeasCont6.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont6.ImageDefault = CType(resources.GetObject("imgMeasCont6.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont6.ImagePressed = CType(resources.GetObject("imgMeasCont6.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont6.Location = New System.Drawing.Point(133, 117)
        Me.imgMeasCont6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont6.Name = "imgMeasCont6"
        Me.imgMeasCont6.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont6.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont6.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont6.TabIndex = 11
        Me.imgMeasCont6.Tag = "5"
        Me.imgMeasCont6.TextDefault = "mV P/P-P"
        Me.imgMeasCont6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgMeasCont5.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont5.Checked = False
        Me.imgMeasCont5.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont5.ImageDefault = CType(resources.GetObject("imgMeasCont5.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont5.ImagePressed = CType(resources.GetObject("imgMeasCont5.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont5.Location = New System.Drawing.Point(133, 70)
        Me.imgMeasCont5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont5.Name = "imgMeasCont5"
        Me.imgMeasCont5.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont5.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont5.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont5.TabIndex = 10
        Me.imgMeasCont5.Tag = "4"
        Me.imgMeasCont5.TextDefault = "mV P-P"
        Me.imgMeasCont5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgMeasCont4.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont4.Checked = False
        Me.imgMeasCont4.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont4.ImageDefault = CType(resources.GetObject("imgMeasCont4.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont4.ImagePressed = CType(resources.GetObject("imgMeasCont4.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont4.Location = New System.Drawing.Point(133, 26)
        Me.imgMeasCont4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont4.Name = "imgMeasCont4"
        Me.imgMeasCont4.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont4.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont4.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont4.TabIndex = 9
        Me.imgMeasCont4.Tag = "3"
        Me.imgMeasCont4.TextDefault = "mV Peak"
        Me.imgMeasCont4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgMeasCont3.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont3.Checked = False
        Me.imgMeasCont3.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont3.ImageDefault = CType(resources.GetObject("imgMeasCont3.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont3.ImagePressed = CType(resources.GetObject("imgMeasCont3.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont3.Location = New System.Drawing.Point(6, 117)
        Me.imgMeasCont3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont3.Name = "imgMeasCont3"
        Me.imgMeasCont3.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont3.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont3.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont3.TabIndex = 8
        Me.imgMeasCont3.Tag = "2"
        Me.imgMeasCont3.TextDefault = "Watts RMS"
        Me.imgMeasCont3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgMeasCont2.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont2.Checked = False
        Me.imgMeasCont2.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont2.ImageDefault = CType(resources.GetObject("imgMeasCont2.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont2.ImagePressed = CType(resources.GetObject("imgMeasCont2.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont2.Location = New System.Drawing.Point(6, 70)
        Me.imgMeasCont2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont2.Name = "imgMeasCont2"
        Me.imgMeasCont2.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont2.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont2.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont2.TabIndex = 7
        Me.imgMeasCont2.Tag = "1"
        Me.imgMeasCont2.TextDefault = "mA RMS"
        Me.imgMeasCont2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgMeasCont1.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgMeasCont1.Checked = False
        Me.imgMeasCont1.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgMeasCont1.ImageDefault = CType(resources.GetObject("imgMeasCont1.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont1.ImagePressed = CType(resources.GetObject("imgMeasCont1.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont1.Location = New System.Drawing.Point(6, 26)
        Me.imgMeasCont1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont1.Name = "imgMeasCont1"
        Me.imgMeasCont1.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont1.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont1.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont1.TabIndex = 6
        Me.imgMeasCont1.Tag = "0"
        Me.imgMeasCont1.TextDefault = "mV RMS"
        Me.imgMeasCont1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.panel6Cont.Controls.Add(Me.Label50)
        Me.panel6Cont.Controls.Add(Me.Label58)
        Me.panel6Cont.Controls.Add(Me.Label59)
        Me.panel6Cont.Controls.Add(Me.Label60)
        Me.panel6Cont.Controls.Add(Me.Label61)
        Me.panel6Cont.Controls.Add(Me.Label62)
        Me.panel6Cont.Controls.Add(Me.Label63)
        Me.panel6Cont.Controls.Add(Me.Label64)
        Me.panel6Cont.Controls.Add(Me.Label65)
        Me.panel6Cont.Controls.Add(Me.lblS6Z9Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z8Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z7Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z6Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z5Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z4Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z3Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z2Cont)
        Me.panel6Cont.Controls.Add(Me.lblS6Z1Cont)
        Me.panel6Cont.Location = New System.Drawing.Point(765, 256)
        Me.panel6Cont.Name = "panel6Cont"
        Me.panel6Cont.Size = New System.Drawing.Size(254, 164)
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label50.Location = New System.Drawing.Point(56, 141)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 14)
        Me.Label50.Text = "kHz"
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label58.Location = New System.Drawing.Point(56, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 14)
        Me.Label58.Text = "Crest Factor"
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label59.Location = New System.Drawing.Point(182, 105)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(70, 14)
        Me.Label59.Text = "mV Pk+"
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label60.Location = New System.Drawing.Point(182, 73)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(70, 14)
        Me.Label60.Text = "mV Pk / Pk-Pk"
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label61.Location = New System.Drawing.Point(182, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(70, 14)
        Me.Label61.Text = "mV Pk-Pk"
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label62.Location = New System.Drawing.Point(182, 5)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 14)
        Me.Label62.Text = "mV Peak"
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label63.Location = New System.Drawing.Point(54, 73)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(70, 14)
        Me.Label63.Text = " Watts RMS"
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label64.Location = New System.Drawing.Point(56, 40)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(70, 14)
        Me.Label64.Text = "mA RMS"
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label65.Location = New System.Drawing.Point(56, 5)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(70, 14)
        Me.Label65.Text = "mV RMS"
        Me.lblS6Z9Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z9Cont.Location = New System.Drawing.Point(-4, 141)
        Me.lblS6Z9Cont.Name = "lblS6Z9Cont"
        Me.lblS6Z9Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z9Cont.Text = "000.0"
        Me.lblS6Z9Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z8Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z8Cont.Location = New System.Drawing.Point(-4, 105)
        Me.lblS6Z8Cont.Name = "lblS6Z8Cont"
        Me.lblS6Z8Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z8Cont.Text = "000.0"
        Me.lblS6Z8Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z7Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z7Cont.Location = New System.Drawing.Point(121, 103)
        Me.lblS6Z7Cont.Name = "lblS6Z7Cont"
        Me.lblS6Z7Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z7Cont.Text = "000.0"
        Me.lblS6Z7Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z6Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z6Cont.Location = New System.Drawing.Point(121, 71)
        Me.lblS6Z6Cont.Name = "lblS6Z6Cont"
        Me.lblS6Z6Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z6Cont.Text = "000.0"
        Me.lblS6Z6Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z5Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z5Cont.Location = New System.Drawing.Point(121, 38)
        Me.lblS6Z5Cont.Name = "lblS6Z5Cont"
        Me.lblS6Z5Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z5Cont.Text = "000.0"
        Me.lblS6Z5Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z4Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z4Cont.Location = New System.Drawing.Point(121, 3)
        Me.lblS6Z4Cont.Name = "lblS6Z4Cont"
        Me.lblS6Z4Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z4Cont.Text = "000.0"
        Me.lblS6Z4Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z3Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z3Cont.Location = New System.Drawing.Point(-4, 71)
        Me.lblS6Z3Cont.Name = "lblS6Z3Cont"
        Me.lblS6Z3Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z3Cont.Text = "000.0"
        Me.lblS6Z3Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z2Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z2Cont.Location = New System.Drawing.Point(-4, 38)
        Me.lblS6Z2Cont.Name = "lblS6Z2Cont"
        Me.lblS6Z2Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z2Cont.Text = "000.0"
        Me.lblS6Z2Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblS6Z1Cont.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblS6Z1Cont.Location = New System.Drawing.Point(-4, 3)
        Me.lblS6Z1Cont.Name = "lblS6Z1Cont"
        Me.lblS6Z1Cont.Size = New System.Drawing.Size(59, 24)
        Me.lblS6Z1Cont.Text = "000.0"
        Me.lblS6Z1Cont.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.imgFootSwitchTrigger.AutoTransparent = False
        Me.imgFootSwitchTrigger.BackColor = System.Drawing.Color.Transparent
        Me.imgFootSwitchTrigger.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFootSwitchTrigger.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToolBarButton
        Me.imgFootSwitchTrigger.Checked = False
        Me.imgFootSwitchTrigger.FocusedColor = System.Drawing.Color.Empty
        Me.imgFootSwitchTrigger.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgFootSwitchTrigger.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFootSwitchTrigger.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFootSwitchTrigger.ImageDefault = CType(resources.GetObject("imgFootSwitchTrigger.ImageDefault"), System.Drawing.Image)
        Me.imgFootSwitchTrigger.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFootSwitchTrigger.ImagePressed = CType(resources.GetObject("imgFootSwitchTrigger.ImagePressed"), System.Drawing.Image)
        Me.imgFootSwitchTrigger.Location = New System.Drawing.Point(1, 209)
        Me.imgFootSwitchTrigger.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFootSwitchTrigger.Name = "imgFootSwitchTrigger"
        Me.imgFootSwitchTrigger.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFootSwitchTrigger.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFootSwitchTrigger.Size = New System.Drawing.Size(68, 32)
        Me.imgFootSwitchTrigger.TabIndex = 236
        Me.imgFootSwitchTrigger.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgFootSwitchTrigger.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgFootSwitchConfigure.AutoTransparent = False
        Me.imgFootSwitchConfigure.BackColor = System.Drawing.Color.Transparent
        Me.imgFootSwitchConfigure.BorderColor = System.Drawing.Color.DarkGray
        Me.imgFootSwitchConfigure.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToolBarButton
        Me.imgFootSwitchConfigure.Checked = False
        Me.imgFootSwitchConfigure.FocusedColor = System.Drawing.Color.Empty
        Me.imgFootSwitchConfigure.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgFootSwitchConfigure.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFootSwitchConfigure.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgFootSwitchConfigure.ImageDefault = CType(resources.GetObject("imgFootSwitchConfigure.ImageDefault"), System.Drawing.Image)
        Me.imgFootSwitchConfigure.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgFootSwitchConfigure.ImagePressed = CType(resources.GetObject("imgFootSwitchConfigure.ImagePressed"), System.Drawing.Image)
        Me.imgFootSwitchConfigure.Location = New System.Drawing.Point(75, 209)
        Me.imgFootSwitchConfigure.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgFootSwitchConfigure.Name = "imgFootSwitchConfigure"
        Me.imgFootSwitchConfigure.PressedBackColor = System.Drawing.Color.Empty
        Me.imgFootSwitchConfigure.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgFootSwitchConfigure.Size = New System.Drawing.Size(68, 32)
        Me.imgFootSwitchConfigure.TabIndex = 237
        Me.imgFootSwitchConfigure.TextDefault = "FootSwitch"
        Me.imgFootSwitchConfigure.TextLocation = New System.Drawing.Point(-1, 3)
        Me.imgFootSwitchConfigure.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlFootSwitchConfig.Controls.Add(Me.Label19)
        Me.pnlFootSwitchConfig.Controls.Add(Me.cboFootSwitchDuration)
        Me.pnlFootSwitchConfig.Controls.Add(Me.Label17)
        Me.pnlFootSwitchConfig.Controls.Add(Me.cboFootSwitchSelect)
        Me.pnlFootSwitchConfig.Controls.Add(Me.Label15)
        Me.pnlFootSwitchConfig.Controls.Add(Me.Label2)
        Me.pnlFootSwitchConfig.Location = New System.Drawing.Point(947, 237)
        Me.pnlFootSwitchConfig.Name = "pnlFootSwitchConfig"
        Me.pnlFootSwitchConfig.Size = New System.Drawing.Size(123, 148)
        Me.pnlFootSwitchConfig.Visible = False
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(82, 113)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 20)
        Me.Label19.Text = "Sec"
        Me.cboFootSwitchDuration.Items.Add("5")
        Me.cboFootSwitchDuration.Items.Add("10")
        Me.cboFootSwitchDuration.Items.Add("15")
        Me.cboFootSwitchDuration.Location = New System.Drawing.Point(28, 107)
        Me.cboFootSwitchDuration.Name = "cboFootSwitchDuration"
        Me.cboFootSwitchDuration.Size = New System.Drawing.Size(51, 23)
        Me.cboFootSwitchDuration.TabIndex = 6
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(6, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(107, 20)
        Me.Label17.Text = "Activation Timeout"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cboFootSwitchSelect.Items.Add("1 (Cut)")
        Me.cboFootSwitchSelect.Items.Add("2 (Coag)")
        Me.cboFootSwitchSelect.Items.Add("3 (Bipolar)")
        Me.cboFootSwitchSelect.Items.Add("4 ")
        Me.cboFootSwitchSelect.Items.Add("5")
        Me.cboFootSwitchSelect.Location = New System.Drawing.Point(7, 47)
        Me.cboFootSwitchSelect.Name = "cboFootSwitchSelect"
        Me.cboFootSwitchSelect.Size = New System.Drawing.Size(109, 23)
        Me.cboFootSwitchSelect.TabIndex = 4
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(25, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 18)
        Me.Label15.Text = "Select Output"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(7, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.Text = "Footswitch Setup"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tmrKeyDelay.Interval = 500
        Me.pnlDutType.Controls.Add(Me.imgDutGndReferenced)
        Me.pnlDutType.Controls.Add(Me.imgDutIsolated)
        Me.pnlDutType.Controls.Add(Me.Label21)
        Me.pnlDutType.Location = New System.Drawing.Point(147, 206)
        Me.pnlDutType.Name = "pnlDutType"
        Me.pnlDutType.Size = New System.Drawing.Size(100, 34)
        Me.imgDutGndReferenced.AutoTransparent = False
        Me.imgDutGndReferenced.BackColor = System.Drawing.Color.Transparent
        Me.imgDutGndReferenced.BorderColor = System.Drawing.Color.DarkGray
        Me.imgDutGndReferenced.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToolBarButton
        Me.imgDutGndReferenced.Checked = False
        Me.imgDutGndReferenced.FocusedColor = System.Drawing.Color.Empty
        Me.imgDutGndReferenced.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgDutGndReferenced.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgDutGndReferenced.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgDutGndReferenced.ImageDefault = CType(resources.GetObject("imgDutGndReferenced.ImageDefault"), System.Drawing.Image)
        Me.imgDutGndReferenced.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutGndReferenced.ImagePressed = CType(resources.GetObject("imgDutGndReferenced.ImagePressed"), System.Drawing.Image)
        Me.imgDutGndReferenced.Location = New System.Drawing.Point(53, 12)
        Me.imgDutGndReferenced.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDutGndReferenced.Name = "imgDutGndReferenced"
        Me.imgDutGndReferenced.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDutGndReferenced.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDutGndReferenced.Size = New System.Drawing.Size(46, 20)
        Me.imgDutGndReferenced.TabIndex = 54
        Me.imgDutGndReferenced.TextDefault = "Gnd Ref"
        Me.imgDutGndReferenced.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDutGndReferenced.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.imgDutIsolated.AutoTransparent = False
        Me.imgDutIsolated.BackColor = System.Drawing.Color.Transparent
        Me.imgDutIsolated.BorderColor = System.Drawing.Color.DarkGray
        Me.imgDutIsolated.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToolBarButton
        Me.imgDutIsolated.Checked = False
        Me.imgDutIsolated.FocusedColor = System.Drawing.Color.Empty
        Me.imgDutIsolated.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular)
        Me.imgDutIsolated.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgDutIsolated.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgDutIsolated.ImageDefault = CType(resources.GetObject("imgDutIsolated.ImageDefault"), System.Drawing.Image)
        Me.imgDutIsolated.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutIsolated.ImagePressed = CType(resources.GetObject("imgDutIsolated.ImagePressed"), System.Drawing.Image)
        Me.imgDutIsolated.Location = New System.Drawing.Point(1, 12)
        Me.imgDutIsolated.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDutIsolated.Name = "imgDutIsolated"
        Me.imgDutIsolated.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDutIsolated.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDutIsolated.Size = New System.Drawing.Size(46, 20)
        Me.imgDutIsolated.TabIndex = 53
        Me.imgDutIsolated.TextDefault = "Isolated"
        Me.imgDutIsolated.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDutIsolated.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(9, -1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 14)
        Me.Label21.Text = "Generator Type"
        Me.lblRfMeasure.AutoTransparent = False
        Me.lblRfMeasure.BackColor = System.Drawing.Color.Transparent
        Me.lblRfMeasure.BorderColor = System.Drawing.Color.DarkGray
        Me.lblRfMeasure.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ToolBarButton
        Me.lblRfMeasure.Checked = False
        Me.lblRfMeasure.FocusedColor = System.Drawing.Color.Empty
        Me.lblRfMeasure.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblRfMeasure.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.lblRfMeasure.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.lblRfMeasure.ImageDefault = CType(resources.GetObject("lblRfMeasure.ImageDefault"), System.Drawing.Image)
        Me.lblRfMeasure.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.lblRfMeasure.ImagePressed = CType(resources.GetObject("lblRfMeasure.ImagePressed"), System.Drawing.Image)
        Me.lblRfMeasure.Location = New System.Drawing.Point(330, 35)
        Me.lblRfMeasure.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.lblRfMeasure.Name = "lblRfMeasure"
        Me.lblRfMeasure.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.lblRfMeasure.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.lblRfMeasure.Size = New System.Drawing.Size(83, 32)
        Me.lblRfMeasure.TabIndex = 238
        Me.lblRfMeasure.Tag = ""
        Me.lblRfMeasure.TextDefault = "Measure RF"
        Me.lblRfMeasure.TextLocation = New System.Drawing.Point(-1, 8)
        Me.lblRfMeasure.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        Me.pnlMeasureDutType.Controls.Add(Me.imgOutputGndReferenced)
        Me.pnlMeasureDutType.Controls.Add(Me.imgOutputIsolated)
        Me.pnlMeasureDutType.Controls.Add(Me.imgHelpDutType)
        Me.pnlMeasureDutType.Controls.Add(Me.Label22)
        Me.pnlMeasureDutType.Location = New System.Drawing.Point(57, 38)
        Me.pnlMeasureDutType.Name = "pnlMeasureDutType"
        Me.pnlMeasureDutType.Size = New System.Drawing.Size(188, 121)
        Me.pnlMeasureDutType.Visible = False
        Me.imgOutputGndReferenced.AutoTransparent = False
        Me.imgOutputGndReferenced.BackColor = System.Drawing.Color.Transparent
        Me.imgOutputGndReferenced.BorderColor = System.Drawing.Color.Empty
        Me.imgOutputGndReferenced.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Button
        Me.imgOutputGndReferenced.Checked = False
        Me.imgOutputGndReferenced.FocusedColor = System.Drawing.Color.Empty
        Me.imgOutputGndReferenced.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgOutputGndReferenced.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
        Me.imgOutputGndReferenced.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.TopToBottom)
    End Sub

#End Region

End Class
