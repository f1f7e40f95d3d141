Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        Me.pnlInsertStep.Controls.Add(Me.lblNewStepLocation)
        Me.pnlInsertStep.Location = New System.Drawing.Point(25, 246)
        Me.pnlInsertStep.Name = "pnlInsertStep"
        Me.pnlInsertStep.Size = New System.Drawing.Size(320, 240)
        '
        'imgInsertCancel
        '
        Me.imgInsertCancel.AutoTransparent = False
        Me.imgInsertCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgInsertCancel.Checked = False
        Me.imgInsertCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertCancel.ImageDefault = CType(resources.GetObject("imgInsertCancel.ImageDefault"), System.Drawing.Image)
        Me.imgInsertCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertCancel.ImagePressed = CType(resources.GetObject("imgInsertCancel.ImagePressed"), System.Drawing.Image)
        Me.imgInsertCancel.Location = New System.Drawing.Point(75, 173)
        Me.imgInsertCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertCancel.Name = "imgInsertCancel"
        Me.imgInsertCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertCancel.TabIndex = 102
        Me.imgInsertCancel.Tag = ""
        Me.imgInsertCancel.TextDefault = "Cancel"
        Me.imgInsertCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInsertOk
        '
        Me.imgInsertOk.AutoTransparent = False
        Me.imgInsertOk.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertOk.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertOk.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgInsertOk.Checked = False
        Me.imgInsertOk.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertOk.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertOk.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertOk.ImageDefault = CType(resources.GetObject("imgInsertOk.ImageDefault"), System.Drawing.Image)
        Me.imgInsertOk.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertOk.ImagePressed = CType(resources.GetObject("imgInsertOk.ImagePressed"), System.Drawing.Image)
        Me.imgInsertOk.Location = New System.Drawing.Point(184, 173)
        Me.imgInsertOk.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertOk.Name = "imgInsertOk"
        Me.imgInsertOk.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertOk.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertOk.TabIndex = 101
        Me.imgInsertOk.Tag = ""
        Me.imgInsertOk.TextDefault = "OK"
        Me.imgInsertOk.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertOk.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'optInsertAfter
        '
        Me.optInsertAfter.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertAfter.Location = New System.Drawing.Point(42, 140)
        Me.optInsertAfter.Name = "optInsertAfter"
        Me.optInsertAfter.Size = New System.Drawing.Size(259, 22)
        Me.optInsertAfter.TabIndex = 4
        Me.optInsertAfter.TabStop = False
        Me.optInsertAfter.Text = "After the Selected Step"
        '
        'optInsertBefore
        '
        Me.optInsertBefore.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertBefore.Location = New System.Drawing.Point(42, 114)
        Me.optInsertBefore.Name = "optInsertBefore"
        Me.optInsertBefore.Size = New System.Drawing.Size(259, 22)
        Me.optInsertBefore.TabIndex = 3
        Me.optInsertBefore.TabStop = False
        Me.optInsertBefore.Text = "Before the Selected Step"
        '
        'optInsertEnd
        '
        Me.optInsertEnd.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertEnd.Location = New System.Drawing.Point(42, 88)
        Me.optInsertEnd.Name = "optInsertEnd"
        Me.optInsertEnd.Size = New System.Drawing.Size(259, 22)
        Me.optInsertEnd.TabIndex = 2
        Me.optInsertEnd.TabStop = False
        Me.optInsertEnd.Text = "At the End of the Autosequence"
        '
        'optInsertBeginning
        '
        Me.optInsertBeginning.Checked = True
        Me.optInsertBeginning.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optInsertBeginning.Location = New System.Drawing.Point(42, 62)
        Me.optInsertBeginning.Name = "optInsertBeginning"
        Me.optInsertBeginning.Size = New System.Drawing.Size(259, 22)
        Me.optInsertBeginning.TabIndex = 1
        Me.optInsertBeginning.Text = "At the Beginning of the Autosequence"
        '
        'lblNewStepLocation
        '
        Me.lblNewStepLocation.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNewStepLocation.Location = New System.Drawing.Point(20, 40)
        Me.lblNewStepLocation.Name = "lblNewStepLocation"
        Me.lblNewStepLocation.Size = New System.Drawing.Size(281, 16)
        Me.lblNewStepLocation.Text = "Where would you like to put the step?"
        Me.lblNewStepLocation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgEditStep
        '
        Me.imgEditStep.AutoTransparent = False
        Me.imgEditStep.BackColor = System.Drawing.Color.Transparent
        Me.imgEditStep.BorderColor = System.Drawing.Color.Empty
        Me.imgEditStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgEditStep.Checked = False
        Me.imgEditStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgEditStep.ImageDefault = CType(resources.GetObject("imgEditStep.ImageDefault"), System.Drawing.Image)
        Me.imgEditStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditStep.ImagePressed = CType(resources.GetObject("imgEditStep.ImagePressed"), System.Drawing.Image)
        Me.imgEditStep.Location = New System.Drawing.Point(246, 210)
        Me.imgEditStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditStep.Name = "imgEditStep"
        Me.imgEditStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditStep.Size = New System.Drawing.Size(61, 27)
        Me.imgEditStep.TabIndex = 88
        Me.imgEditStep.Tag = ""
        Me.imgEditStep.TextDefault = "Edit"
        Me.imgEditStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgDeleteStep
        '
        Me.imgDeleteStep.AutoTransparent = False
        Me.imgDeleteStep.BackColor = System.Drawing.Color.Transparent
        Me.imgDeleteStep.BorderColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgDeleteStep.Checked = False
        Me.imgDeleteStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDeleteStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgDeleteStep.ImageDefault = CType(resources.GetObject("imgDeleteStep.ImageDefault"), System.Drawing.Image)
        Me.imgDeleteStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDeleteStep.ImagePressed = CType(resources.GetObject("imgDeleteStep.ImagePressed"), System.Drawing.Image)
        Me.imgDeleteStep.Location = New System.Drawing.Point(90, 210)
        Me.imgDeleteStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDeleteStep.Name = "imgDeleteStep"
        Me.imgDeleteStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDeleteStep.Size = New System.Drawing.Size(61, 27)
        Me.imgDeleteStep.TabIndex = 89
        Me.imgDeleteStep.Tag = ""
        Me.imgDeleteStep.TextDefault = "Delete"
        Me.imgDeleteStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDeleteStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgInsertStep
        '
        Me.imgInsertStep.AutoTransparent = False
        Me.imgInsertStep.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertStep.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertStep.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgInsertStep.Checked = False
        Me.imgInsertStep.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertStep.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertStep.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgInsertStep.ImageDefault = CType(resources.GetObject("imgInsertStep.ImageDefault"), System.Drawing.Image)
        Me.imgInsertStep.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertStep.ImagePressed = CType(resources.GetObject("imgInsertStep.ImagePressed"), System.Drawing.Image)
        Me.imgInsertStep.Location = New System.Drawing.Point(13, 210)
        Me.imgInsertStep.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertStep.Name = "imgInsertStep"
        Me.imgInsertStep.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertStep.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertStep.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertStep.TabIndex = 90
        Me.imgInsertStep.Tag = ""
        Me.imgInsertStep.TextDefault = "Add"
        Me.imgInsertStep.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertStep.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgStartAutoSequence
        '
        Me.imgStartAutoSequence.AutoTransparent = False
        Me.imgStartAutoSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgStartAutoSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgStartAutoSequence.Checked = False
        Me.imgStartAutoSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStartAutoSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartAutoSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgStartAutoSequence.ImageDefault = CType(resources.GetObject("imgStartAutoSequence.ImageDefault"), System.Drawing.Image)
        Me.imgStartAutoSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStartAutoSequence.ImagePressed = CType(resources.GetObject("imgStartAutoSequence.ImagePressed"), System.Drawing.Image)
        Me.imgStartAutoSequence.Location = New System.Drawing.Point(234, 3)
        Me.imgStartAutoSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStartAutoSequence.Name = "imgStartAutoSequence"
        Me.imgStartAutoSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStartAutoSequence.Size = New System.Drawing.Size(83, 27)
        Me.imgStartAutoSequence.TabIndex = 91
        Me.imgStartAutoSequence.Tag = ""
        Me.imgStartAutoSequence.TextDefault = "Start Test"
        Me.imgStartAutoSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgStartAutoSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgSaveSequence
        '
        Me.imgSaveSequence.AutoTransparent = False
        Me.imgSaveSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgSaveSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.BorderEnabled = True
        Me.imgSaveSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgSaveSequence.Checked = False
        Me.imgSaveSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSaveSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgSaveSequence.ImageDefault = CType(resources.GetObject("imgSaveSequence.ImageDefault"), System.Drawing.Image)
        Me.imgSaveSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveSequence.ImagePressed = CType(resources.GetObject("imgSaveSequence.ImagePressed"), System.Drawing.Image)
        Me.imgSaveSequence.Location = New System.Drawing.Point(154, 3)
        Me.imgSaveSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSaveSequence.Name = "imgSaveSequence"
        Me.imgSaveSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSaveSequence.Size = New System.Drawing.Size(27, 27)
        Me.imgSaveSequence.TabIndex = 95
        Me.imgSaveSequence.Tag = ""
        Me.imgSaveSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgSaveSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgLoadSequence
        '
        Me.imgLoadSequence.AutoTransparent = False
        Me.imgLoadSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.BorderEnabled = True
        Me.imgLoadSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgLoadSequence.Checked = False
        Me.imgLoadSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgLoadSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgLoadSequence.ImageDefault = CType(resources.GetObject("imgLoadSequence.ImageDefault"), System.Drawing.Image)
        Me.imgLoadSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadSequence.ImagePressed = CType(resources.GetObject("imgLoadSequence.ImagePressed"), System.Drawing.Image)
        Me.imgLoadSequence.Location = New System.Drawing.Point(109, 3)
        Me.imgLoadSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgLoadSequence.Name = "imgLoadSequence"
        Me.imgLoadSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgLoadSequence.Size = New System.Drawing.Size(27, 27)
        Me.imgLoadSequence.TabIndex = 96
        Me.imgLoadSequence.Tag = ""
        Me.imgLoadSequence.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgLoadSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgNewSequence
        '
        Me.imgNewSequence.AutoTransparent = False
        Me.imgNewSequence.BackColor = System.Drawing.Color.Transparent
        Me.imgNewSequence.BorderColor = System.Drawing.Color.Empty
        Me.imgNewSequence.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgNewSequence.Checked = False
        Me.imgNewSequence.FocusedColor = System.Drawing.Color.Empty
        Me.imgNewSequence.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgNewSequence.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNewSequence.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgNewSequence.ImageDefault = CType(resources.GetObject("imgNewSequence.ImageDefault"), System.Drawing.Image)
        Me.imgNewSequence.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgNewSequence.ImagePressed = CType(resources.GetObject("imgNewSequence.ImagePressed"), System.Drawing.Image)
        Me.imgNewSequence.Location = New System.Drawing.Point(38, 3)
        Me.imgNewSequence.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgNewSequence.Name = "imgNewSequence"
        Me.imgNewSequence.PressedBackColor = System.Drawing.Color.Empty
        Me.imgNewSequence.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgNewSequence.Size = New System.Drawing.Size(61, 27)
        Me.imgNewSequence.TabIndex = 97
        Me.imgNewSequence.Tag = ""
        Me.imgNewSequence.TextDefault = "New"
        Me.imgNewSequence.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgNewSequence.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(16, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(222, 19)
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctRfMeasure
        '
        Me.pctRfMeasure.Image = CType(resources.GetObject("pctRfMeasure.Image"), System.Drawing.Image)
        Me.pctRfMeasure.Location = New System.Drawing.Point(815, 9)
        Me.pctRfMeasure.Name = "pctRfMeasure"
        Me.pctRfMeasure.Size = New System.Drawing.Size(247, 204)
        Me.pctRfMeasure.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pctLeakage1B
        '
        Me.pctLeakage1B.Image = CType(resources.GetObject("pctLeakage1B.Image"), System.Drawing.Image)
        Me.pctLeakage1B.Location = New System.Drawing.Point(734, 120)
        Me.pctLeakage1B.Name = "pctLeakage1B"
        Me.pctLeakage1B.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage1B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'pctLeakage3
        '
        Me.pctLeakage3.Image = CType(resources.GetObject("pctLeakage3.Image"), System.Drawing.Image)
        Me.pctLeakage3.Location = New System.Drawing.Point(756, 91)
        Me.pctLeakage3.Name = "pctLeakage3"
        Me.pctLeakage3.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pctLeakage2
        '
        Me.pctLeakage2.Image = CType(resources.GetObject("pctLeakage2.Image"), System.Drawing.Image)
        Me.pctLeakage2.Location = New System.Drawing.Point(797, 35)
        Me.pctLeakage2.Name = "pctLeakage2"
        Me.pctLeakage2.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'pctLeakage1a
        '
        Me.pctLeakage1a.Image = CType(resources.GetObject("pctLeakage1a.Image"), System.Drawing.Image)
        Me.pctLeakage1a.Location = New System.Drawing.Point(780, 63)
        Me.pctLeakage1a.Name = "pctLeakage1a"
        Me.pctLeakage1a.Size = New System.Drawing.Size(247, 204)
        Me.pctLeakage1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas6)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas5)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas4)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas3)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas2)
        Me.pnlMeasureMent.Controls.Add(Me.imgMeas1)
        Me.pnlMeasureMent.Controls.Add(Me.Label35)
        Me.pnlMeasureMent.Location = New System.Drawing.Point(789, 420)
        Me.pnlMeasureMent.Name = "pnlMeasureMent"
        Me.pnlMeasureMent.Size = New System.Drawing.Size(320, 246)
        Me.pnlMeasureMent.Visible = False
        '
        'imgHelp16
        '
        Me.imgHelp16.AutoTransparent = False
        Me.imgHelp16.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp16.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp16.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp16.Checked = False
        Me.imgHelp16.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp16.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp16.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp16.ImageDefault = CType(resources.GetObject("imgHelp16.ImageDefault"), System.Drawing.Image)
        Me.imgHelp16.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp16.Location = New System.Drawing.Point(271, 211)
        Me.imgHelp16.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp16.Name = "imgHelp16"
        Me.imgHelp16.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp16.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp16.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp16.StretchImage = True
        Me.imgHelp16.TabIndex = 277
        Me.imgHelp16.Tag = "15"
        Me.imgHelp16.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp16.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp15
        '
        Me.imgHelp15.AutoTransparent = False
        Me.imgHelp15.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp15.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp15.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp15.Checked = False
        Me.imgHelp15.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp15.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp15.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp15.ImageDefault = CType(resources.GetObject("imgHelp15.ImageDefault"), System.Drawing.Image)
        Me.imgHelp15.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp15.Location = New System.Drawing.Point(271, 185)
        Me.imgHelp15.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp15.Name = "imgHelp15"
        Me.imgHelp15.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp15.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp15.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp15.StretchImage = True
        Me.imgHelp15.TabIndex = 276
        Me.imgHelp15.Tag = "14"
        Me.imgHelp15.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp15.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp14
        '
        Me.imgHelp14.AutoTransparent = False
        Me.imgHelp14.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp14.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp14.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp14.Checked = False
        Me.imgHelp14.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp14.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp14.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp14.ImageDefault = CType(resources.GetObject("imgHelp14.ImageDefault"), System.Drawing.Image)
        Me.imgHelp14.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp14.Location = New System.Drawing.Point(271, 159)
        Me.imgHelp14.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp14.Name = "imgHelp14"
        Me.imgHelp14.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp14.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp14.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp14.StretchImage = True
        Me.imgHelp14.TabIndex = 275
        Me.imgHelp14.Tag = "13"
        Me.imgHelp14.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp14.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp13
        '
        Me.imgHelp13.AutoTransparent = False
        Me.imgHelp13.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp13.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp13.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp13.Checked = False
        Me.imgHelp13.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp13.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp13.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp13.ImageDefault = CType(resources.GetObject("imgHelp13.ImageDefault"), System.Drawing.Image)
        Me.imgHelp13.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp13.Location = New System.Drawing.Point(271, 132)
        Me.imgHelp13.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp13.Name = "imgHelp13"
        Me.imgHelp13.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp13.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp13.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp13.StretchImage = True
        Me.imgHelp13.TabIndex = 274
        Me.imgHelp13.Tag = "12"
        Me.imgHelp13.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp13.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp12
        '
        Me.imgHelp12.AutoTransparent = False
        Me.imgHelp12.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp12.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp12.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp12.Checked = False
        Me.imgHelp12.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp12.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp12.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp12.ImageDefault = CType(resources.GetObject("imgHelp12.ImageDefault"), System.Drawing.Image)
        Me.imgHelp12.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp12.Location = New System.Drawing.Point(271, 105)
        Me.imgHelp12.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp12.Name = "imgHelp12"
        Me.imgHelp12.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp12.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp12.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp12.StretchImage = True
        Me.imgHelp12.TabIndex = 273
        Me.imgHelp12.Tag = "11"
        Me.imgHelp12.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp12.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp11
        '
        Me.imgHelp11.AutoTransparent = False
        Me.imgHelp11.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp11.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp11.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp11.Checked = False
        Me.imgHelp11.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp11.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp11.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp11.ImageDefault = CType(resources.GetObject("imgHelp11.ImageDefault"), System.Drawing.Image)
        Me.imgHelp11.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp11.Location = New System.Drawing.Point(271, 79)
        Me.imgHelp11.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp11.Name = "imgHelp11"
        Me.imgHelp11.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp11.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp11.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp11.StretchImage = True
        Me.imgHelp11.TabIndex = 272
        Me.imgHelp11.Tag = "10"
        Me.imgHelp11.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp11.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp10
        '
        Me.imgHelp10.AutoTransparent = False
        Me.imgHelp10.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp10.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp10.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp10.Checked = False
        Me.imgHelp10.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp10.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp10.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp10.ImageDefault = CType(resources.GetObject("imgHelp10.ImageDefault"), System.Drawing.Image)
        Me.imgHelp10.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp10.Location = New System.Drawing.Point(271, 51)
        Me.imgHelp10.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp10.Name = "imgHelp10"
        Me.imgHelp10.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp10.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp10.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp10.StretchImage = True
        Me.imgHelp10.TabIndex = 271
        Me.imgHelp10.Tag = "9"
        Me.imgHelp10.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp10.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp9
        '
        Me.imgHelp9.AutoTransparent = False
        Me.imgHelp9.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp9.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp9.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp9.Checked = False
        Me.imgHelp9.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp9.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp9.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp9.ImageDefault = CType(resources.GetObject("imgHelp9.ImageDefault"), System.Drawing.Image)
        Me.imgHelp9.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp9.Location = New System.Drawing.Point(271, 23)
        Me.imgHelp9.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp9.Name = "imgHelp9"
        Me.imgHelp9.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp9.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp9.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp9.StretchImage = True
        Me.imgHelp9.TabIndex = 270
        Me.imgHelp9.Tag = "8"
        Me.imgHelp9.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp9.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp8
        '
        Me.imgHelp8.AutoTransparent = False
        Me.imgHelp8.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp8.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp8.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp8.Checked = False
        Me.imgHelp8.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp8.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp8.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp8.ImageDefault = CType(resources.GetObject("imgHelp8.ImageDefault"), System.Drawing.Image)
        Me.imgHelp8.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp8.Location = New System.Drawing.Point(130, 211)
        Me.imgHelp8.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp8.Name = "imgHelp8"
        Me.imgHelp8.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp8.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp8.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp8.StretchImage = True
        Me.imgHelp8.TabIndex = 269
        Me.imgHelp8.Tag = "7"
        Me.imgHelp8.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp8.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgHelp7
        '
        Me.imgHelp7.AutoTransparent = False
        Me.imgHelp7.BackColor = System.Drawing.Color.Transparent
        Me.imgHelp7.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelp7.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imgHelp7.Checked = False
        Me.imgHelp7.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelp7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelp7.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp7.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imgHelp7.ImageDefault = CType(resources.GetObject("imgHelp7.ImageDefault"), System.Drawing.Image)
        Me.imgHelp7.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp7.Location = New System.Drawing.Point(130, 185)
        Me.imgHelp7.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelp7.Name = "imgHelp7"
        Me.imgHelp7.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelp7.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelp7.Size = New System.Drawing.Size(21, 25)
        Me.imgHelp7.StretchImage = True
        Me.imgHelp7.TabIndex = 268
        Me.imgHelp7.Tag = "6"
        Me.imgHelp7.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelp7.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imghelp6
        '
        Me.imghelp6.AutoTransparent = False
        Me.imghelp6.BackColor = System.Drawing.Color.Transparent
        Me.imghelp6.BorderColor = System.Drawing.SystemColors.Control
        Me.imghelp6.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.RoundRect
        Me.imghelp6.Checked = False
        Me.imghelp6.FocusedColor = System.Drawing.Color.Empty
        Me.imghelp6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imghelp6.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.Vertical)
        Me.imghelp6.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.Vertical)
    End Sub

End Class
