Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        '
        'lblPrintProgress
        '
        Me.lblPrintProgress.Name = "lblPrintProgress"
        Me.lblPrintProgress.Size = New System.Drawing.Size(228, 34)
        Me.lblPrintProgress.Text = "Printing In Progress."
        Me.lblPrintProgress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlMenu
        '
        Me.pnlMenu.Controls.Add(Me.ImgAutostartTriad)
        Me.pnlMenu.Controls.Add(Me.imgMenuOpenSequence)
        Me.pnlMenu.Controls.Add(Me.imgMenuLoadResults)
        Me.pnlMenu.Controls.Add(Me.imgMenuNewSequence)
        Me.pnlMenu.Controls.Add(Me.Label43)
        Me.pnlMenu.Location = New System.Drawing.Point(25, 492)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Size = New System.Drawing.Size(320, 240)
        Me.pnlMenu.Visible = False
        '
        'ImgAutostartTriad
        '
        Me.ImgAutostartTriad.AutoTransparent = False
        Me.ImgAutostartTriad.BackColor = System.Drawing.Color.Transparent
        Me.ImgAutostartTriad.BorderColor = System.Drawing.Color.Empty
        Me.ImgAutostartTriad.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.ImgAutostartTriad.Checked = False
        Me.ImgAutostartTriad.FocusedColor = System.Drawing.Color.Empty
        Me.ImgAutostartTriad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImgAutostartTriad.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImgAutostartTriad.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.ImgAutostartTriad.ImageDefault = CType(resources.GetObject("ImgAutostartTriad.ImageDefault"), System.Drawing.Image)
        Me.ImgAutostartTriad.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.ImgAutostartTriad.ImagePressed = CType(resources.GetObject("ImgAutostartTriad.ImagePressed"), System.Drawing.Image)
        Me.ImgAutostartTriad.Location = New System.Drawing.Point(81, 86)
        Me.ImgAutostartTriad.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.ImgAutostartTriad.Name = "ImgAutostartTriad"
        Me.ImgAutostartTriad.PressedBackColor = System.Drawing.Color.Empty
        Me.ImgAutostartTriad.PressedBorderColor = System.Drawing.Color.Empty
        Me.ImgAutostartTriad.Size = New System.Drawing.Size(158, 34)
        Me.ImgAutostartTriad.TabIndex = 28
        Me.ImgAutostartTriad.TextDefault = "Begin ForceTriad PM"
        Me.ImgAutostartTriad.TextLocation = New System.Drawing.Point(-1, 8)
        Me.ImgAutostartTriad.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMenuOpenSequence
        '
        Me.imgMenuOpenSequence.AutoTransparent = False
        Me.imgMenuOpenSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgMenuOpenSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgMenuOpenSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMenuOpenSequence.Checked = False
        Me.imgMenuOpenSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgMenuOpenSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMenuOpenSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuOpenSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuOpenSequence.ImageDefault = CType(resources.GetObject("imgMenuOpenSequence.ImageDefault"), System.Drawing.Image)
        Me.imgMenuOpenSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMenuOpenSequence.ImagePressed = CType(resources.GetObject("imgMenuOpenSequence.ImagePressed"), System.Drawing.Image)
        Me.imgMenuOpenSequence.Location = New System.Drawing.Point(81, 40)
        Me.imgMenuOpenSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMenuOpenSequence.Name = "imgMenuOpenSequence"
        Me.imgMenuOpenSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMenuOpenSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMenuOpenSequence.Size = New System.Drawing.Size(158, 34)
        Me.imgMenuOpenSequence.TabIndex = 26
        Me.imgMenuOpenSequence.TextDefault = "Select Autosequence"
        Me.imgMenuOpenSequence.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgMenuOpenSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMenuLoadResults
        '
        Me.imgMenuLoadResults.AutoTransparent = False
        Me.imgMenuLoadResults.BackColor = System.Drawing.Color.Transparent
        Me.imgMenuLoadResults.BorderColor = System.Drawing.Color.Empty
        Me.imgMenuLoadResults.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMenuLoadResults.Checked = False
        Me.imgMenuLoadResults.FocusedColor = System.Drawing.Color.Empty
        Me.imgMenuLoadResults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMenuLoadResults.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuLoadResults.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuLoadResults.ImageDefault = CType(resources.GetObject("imgMenuLoadResults.ImageDefault"), System.Drawing.Image)
        Me.imgMenuLoadResults.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMenuLoadResults.ImagePressed = CType(resources.GetObject("imgMenuLoadResults.ImagePressed"), System.Drawing.Image)
        Me.imgMenuLoadResults.Location = New System.Drawing.Point(81, 132)
        Me.imgMenuLoadResults.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMenuLoadResults.Name = "imgMenuLoadResults"
        Me.imgMenuLoadResults.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMenuLoadResults.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMenuLoadResults.Size = New System.Drawing.Size(158, 34)
        Me.imgMenuLoadResults.TabIndex = 22
        Me.imgMenuLoadResults.TextDefault = "View Saved Test Data"
        Me.imgMenuLoadResults.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgMenuLoadResults.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMenuNewSequence
        '
        Me.imgMenuNewSequence.AutoTransparent = False
        Me.imgMenuNewSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgMenuNewSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgMenuNewSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMenuNewSequence.Checked = False
        Me.imgMenuNewSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgMenuNewSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMenuNewSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuNewSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMenuNewSequence.ImageDefault = CType(resources.GetObject("imgMenuNewSequence.ImageDefault"), System.Drawing.Image)
        Me.imgMenuNewSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMenuNewSequence.ImagePressed = CType(resources.GetObject("imgMenuNewSequence.ImagePressed"), System.Drawing.Image)
        Me.imgMenuNewSequence.Location = New System.Drawing.Point(81, 178)
        Me.imgMenuNewSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMenuNewSequence.Name = "imgMenuNewSequence"
        Me.imgMenuNewSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgMenuNewSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgMenuNewSequence.Size = New System.Drawing.Size(158, 34)
        Me.imgMenuNewSequence.TabIndex = 24
        Me.imgMenuNewSequence.TextDefault = "Create New Autosequence"
        Me.imgMenuNewSequence.TextLocation = New System.Drawing.Point(-1, 8)
        Me.imgMenuNewSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(53, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(214, 25)
        Me.Label43.Text = "Autosequence Menu"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlMeasureMentCont
        '
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont9)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont8)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont7)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont6)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont5)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont4)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont3)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont2)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgHelpCont1)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont9)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont8)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont7)
        Me.pnlMeasureMentCont.Controls.Add(Me.Label46)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont6)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont5)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont4)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont3)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont2)
        Me.pnlMeasureMentCont.Controls.Add(Me.imgMeasCont1)
        Me.pnlMeasureMentCont.Location = New System.Drawing.Point(684, 468)
        Me.pnlMeasureMentCont.Name = "pnlMeasureMentCont"
        Me.pnlMeasureMentCont.Size = New System.Drawing.Size(320, 246)
        Me.pnlMeasureMentCont.Visible = False
        '
        'imgHelpCont9
        '
        Me.imgHelpCont9.AutoTransparent = False
        Me.imgHelpCont9.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont9.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont9.Checked = False
        Me.imgHelpCont9.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont9.ImageDefault = CType(resources.GetObject("imgHelpCont9.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont9.Location = New System.Drawing.Point(196, 204)
        Me.imgHelpCont9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont9.Name = "imgHelpCont9"
        Me.imgHelpCont9.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont9.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont9.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont9.StretchImage = True
        Me.imgHelpCont9.TabIndex = 254
        Me.imgHelpCont9.Tag = "8"
        Me.imgHelpCont9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont8
        '
        Me.imgHelpCont8.AutoTransparent = False
        Me.imgHelpCont8.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont8.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont8.Checked = False
        Me.imgHelpCont8.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont8.ImageDefault = CType(resources.GetObject("imgHelpCont8.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont8.Location = New System.Drawing.Point(137, 168)
        Me.imgHelpCont8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont8.Name = "imgHelpCont8"
        Me.imgHelpCont8.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont8.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont8.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont8.StretchImage = True
        Me.imgHelpCont8.TabIndex = 253
        Me.imgHelpCont8.Tag = "7"
        Me.imgHelpCont8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont7
        '
        Me.imgHelpCont7.AutoTransparent = False
        Me.imgHelpCont7.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont7.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont7.Checked = False
        Me.imgHelpCont7.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont7.ImageDefault = CType(resources.GetObject("imgHelpCont7.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont7.Location = New System.Drawing.Point(262, 168)
        Me.imgHelpCont7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont7.Name = "imgHelpCont7"
        Me.imgHelpCont7.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont7.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont7.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont7.StretchImage = True
        Me.imgHelpCont7.TabIndex = 252
        Me.imgHelpCont7.Tag = "6"
        Me.imgHelpCont7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont6
        '
        Me.imgHelpCont6.AutoTransparent = False
        Me.imgHelpCont6.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont6.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont6.Checked = False
        Me.imgHelpCont6.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont6.ImageDefault = CType(resources.GetObject("imgHelpCont6.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont6.Location = New System.Drawing.Point(262, 123)
        Me.imgHelpCont6.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont6.Name = "imgHelpCont6"
        Me.imgHelpCont6.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont6.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont6.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont6.StretchImage = True
        Me.imgHelpCont6.TabIndex = 251
        Me.imgHelpCont6.Tag = "5"
        Me.imgHelpCont6.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont6.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont5
        '
        Me.imgHelpCont5.AutoTransparent = False
        Me.imgHelpCont5.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont5.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont5.Checked = False
        Me.imgHelpCont5.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont5.ImageDefault = CType(resources.GetObject("imgHelpCont5.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont5.Location = New System.Drawing.Point(262, 76)
        Me.imgHelpCont5.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont5.Name = "imgHelpCont5"
        Me.imgHelpCont5.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont5.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont5.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont5.StretchImage = True
        Me.imgHelpCont5.TabIndex = 250
        Me.imgHelpCont5.Tag = "4"
        Me.imgHelpCont5.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont5.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont4
        '
        Me.imgHelpCont4.AutoTransparent = False
        Me.imgHelpCont4.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont4.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont4.Checked = False
        Me.imgHelpCont4.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont4.ImageDefault = CType(resources.GetObject("imgHelpCont4.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont4.Location = New System.Drawing.Point(262, 32)
        Me.imgHelpCont4.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont4.Name = "imgHelpCont4"
        Me.imgHelpCont4.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont4.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont4.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont4.StretchImage = True
        Me.imgHelpCont4.TabIndex = 249
        Me.imgHelpCont4.Tag = "3"
        Me.imgHelpCont4.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont4.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont3
        '
        Me.imgHelpCont3.AutoTransparent = False
        Me.imgHelpCont3.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont3.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont3.Checked = False
        Me.imgHelpCont3.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont3.ImageDefault = CType(resources.GetObject("imgHelpCont3.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont3.Location = New System.Drawing.Point(137, 123)
        Me.imgHelpCont3.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont3.Name = "imgHelpCont3"
        Me.imgHelpCont3.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont3.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont3.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont3.StretchImage = True
        Me.imgHelpCont3.TabIndex = 248
        Me.imgHelpCont3.Tag = "2"
        Me.imgHelpCont3.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont3.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont2
        '
        Me.imgHelpCont2.AutoTransparent = False
        Me.imgHelpCont2.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont2.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont2.Checked = False
        Me.imgHelpCont2.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont2.ImageDefault = CType(resources.GetObject("imgHelpCont2.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont2.Location = New System.Drawing.Point(137, 75)
        Me.imgHelpCont2.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont2.Name = "imgHelpCont2"
        Me.imgHelpCont2.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont2.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont2.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont2.StretchImage = True
        Me.imgHelpCont2.TabIndex = 247
        Me.imgHelpCont2.Tag = "1"
        Me.imgHelpCont2.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont2.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelpCont1
        '
        Me.imgHelpCont1.AutoTransparent = False
        Me.imgHelpCont1.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpCont1.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpCont1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgHelpCont1.Checked = False
        Me.imgHelpCont1.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpCont1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpCont1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelpCont1.ImageDefault = CType(resources.GetObject("imgHelpCont1.ImageDefault"), System.Drawing.Image)
        Me.imgHelpCont1.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont1.Location = New System.Drawing.Point(137, 30)
        Me.imgHelpCont1.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpCont1.Name = "imgHelpCont1"
        Me.imgHelpCont1.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpCont1.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpCont1.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpCont1.StretchImage = True
        Me.imgHelpCont1.TabIndex = 246
        Me.imgHelpCont1.Tag = "0"
        Me.imgHelpCont1.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpCont1.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeasCont9
        '
        Me.imgMeasCont9.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont9.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont9.Checked = False
        Me.imgMeasCont9.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont9.ImageDefault = CType(resources.GetObject("imgMeasCont9.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont9.ImagePressed = CType(resources.GetObject("imgMeasCont9.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont9.Location = New System.Drawing.Point(98, 207)
        Me.imgMeasCont9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont9.Name = "imgMeasCont9"
        Me.imgMeasCont9.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont9.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont9.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont9.TabIndex = 15
        Me.imgMeasCont9.Tag = "8"
        Me.imgMeasCont9.TextDefault = "kHz"
        Me.imgMeasCont9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeasCont8
        '
        Me.imgMeasCont8.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont8.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont8.Checked = False
        Me.imgMeasCont8.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont8.ImageDefault = CType(resources.GetObject("imgMeasCont8.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont8.ImagePressed = CType(resources.GetObject("imgMeasCont8.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont8.Location = New System.Drawing.Point(37, 168)
        Me.imgMeasCont8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgMeasCont8.Name = "imgMeasCont8"
        Me.imgMeasCont8.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgMeasCont8.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgMeasCont8.Size = New System.Drawing.Size(99, 22)
        Me.imgMeasCont8.TabIndex = 14
        Me.imgMeasCont8.Tag = "7"
        Me.imgMeasCont8.TextDefault = "Crest Factor"
        Me.imgMeasCont8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgMeasCont7
        '
        Me.imgMeasCont7.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont7.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont7.Checked = False
        Me.imgMeasCont7.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont7.ImageDefault = CType(resources.GetObject("imgMeasCont7.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont7.ImagePressed = CType(resources.GetObject("imgMeasCont7.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont7.Location = New System.Drawing.Point(164, 168)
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
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(47, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(222, 19)
        Me.Label46.Text = "Select Measurement to Display"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgMeasCont6
        '
        Me.imgMeasCont6.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont6.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont6.Checked = False
        Me.imgMeasCont6.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont6.ImageDefault = CType(resources.GetObject("imgMeasCont6.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont6.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont6.ImagePressed = CType(resources.GetObject("imgMeasCont6.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont6.Location = New System.Drawing.Point(164, 123)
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
        '
        'imgMeasCont5
        '
        Me.imgMeasCont5.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont5.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont5.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont5.Checked = False
        Me.imgMeasCont5.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont5.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont5.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont5.ImageDefault = CType(resources.GetObject("imgMeasCont5.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont5.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont5.ImagePressed = CType(resources.GetObject("imgMeasCont5.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont5.Location = New System.Drawing.Point(164, 76)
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
        '
        'imgMeasCont4
        '
        Me.imgMeasCont4.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont4.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont4.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont4.Checked = False
        Me.imgMeasCont4.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont4.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont4.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont4.ImageDefault = CType(resources.GetObject("imgMeasCont4.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont4.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont4.ImagePressed = CType(resources.GetObject("imgMeasCont4.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont4.Location = New System.Drawing.Point(164, 32)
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
        '
        'imgMeasCont3
        '
        Me.imgMeasCont3.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont3.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont3.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont3.Checked = False
        Me.imgMeasCont3.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont3.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont3.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont3.ImageDefault = CType(resources.GetObject("imgMeasCont3.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont3.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont3.ImagePressed = CType(resources.GetObject("imgMeasCont3.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont3.Location = New System.Drawing.Point(37, 123)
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
        '
        'imgMeasCont2
        '
        Me.imgMeasCont2.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont2.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont2.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont2.Checked = False
        Me.imgMeasCont2.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont2.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont2.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont2.ImageDefault = CType(resources.GetObject("imgMeasCont2.ImageDefault"), System.Drawing.Image)
        Me.imgMeasCont2.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgMeasCont2.ImagePressed = CType(resources.GetObject("imgMeasCont2.ImagePressed"), System.Drawing.Image)
        Me.imgMeasCont2.Location = New System.Drawing.Point(37, 76)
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
        '
        'imgMeasCont1
        '
        Me.imgMeasCont1.BackColor = System.Drawing.Color.Transparent
        Me.imgMeasCont1.BorderColor = System.Drawing.Color.DarkGray
        Me.imgMeasCont1.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.Shape
        Me.imgMeasCont1.Checked = False
        Me.imgMeasCont1.FocusedColor = System.Drawing.Color.Empty
        Me.imgMeasCont1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMeasCont1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgMeasCont1.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont1.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgMeasCont1.ImageDefault = CType(resources.GetObject("imgMeasCont1.ImageDefault"), System.Drawing.Image)
    End Sub
End Class
