Partial Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoSequence))
        Dim RowTemplate5 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell28 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell29 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell30 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell31 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell32 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell33 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate4 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell22 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell23 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell24 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell11 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell12 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate3 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell13 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell14 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell15 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell16 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell17 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate2 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell1 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell2 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell3 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell4 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate1 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell6 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell7 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate6 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell34 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell35 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell36 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim RowTemplate7 As Resco.Controls.AdvancedList.RowTemplate = New Resco.Controls.AdvancedList.RowTemplate()
        Dim TextCell37 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell38 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        Dim TextCell39 As Resco.Controls.AdvancedList.TextCell = New Resco.Controls.AdvancedList.TextCell()
        '
        'RowTemplate5
        '
        TextCell28.CellSource.ColumnIndex = 0
        TextCell28.Location = New System.Drawing.Point(0, 0)
        TextCell28.Size = New System.Drawing.Size(50, 16)
        TextCell28.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell29.CellSource.ColumnIndex = 1
        TextCell29.Location = New System.Drawing.Point(50, 0)
        TextCell29.Size = New System.Drawing.Size(120, 16)
        TextCell29.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell30.CellSource.ColumnIndex = 2
        TextCell30.Location = New System.Drawing.Point(170, 0)
        TextCell30.Size = New System.Drawing.Size(-1, 16)
        TextCell30.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell31.CellSource.ColumnIndex = 2
        TextCell31.ForeColor = System.Drawing.Color.Black
        TextCell31.Location = New System.Drawing.Point(5, 16)
        TextCell31.Size = New System.Drawing.Size(100, 16)
        TextCell31.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell32.CellSource.ColumnIndex = 3
        TextCell32.ForeColor = System.Drawing.Color.Black
        TextCell32.Location = New System.Drawing.Point(105, 16)
        TextCell32.Size = New System.Drawing.Size(100, 16)
        TextCell32.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell33.CellSource.ColumnIndex = 4
        TextCell33.ForeColor = System.Drawing.Color.Black
        TextCell33.Location = New System.Drawing.Point(205, 16)
        TextCell33.Size = New System.Drawing.Size(-1, 16)
        TextCell33.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate5.CellTemplates.Add(TextCell28)
        RowTemplate5.CellTemplates.Add(TextCell29)
        RowTemplate5.CellTemplates.Add(TextCell30)
        RowTemplate5.CellTemplates.Add(TextCell31)
        RowTemplate5.CellTemplates.Add(TextCell32)
        RowTemplate5.CellTemplates.Add(TextCell33)
        RowTemplate5.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.Cyan, System.Drawing.Color.Transparent, System.Drawing.Color.Transparent, System.Drawing.Color.Blue, CType(1, Resco.Controls.AdvancedList.FillDirection))
        RowTemplate5.Name = "5items"
        '
        'RowTemplate4
        '
        RowTemplate4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        TextCell22.CellSource.ColumnIndex = 0
        TextCell22.ForeColor = System.Drawing.Color.White
        TextCell22.Location = New System.Drawing.Point(0, 0)
        TextCell22.Size = New System.Drawing.Size(50, 16)
        TextCell22.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell23.CellSource.ColumnIndex = 1
        TextCell23.ForeColor = System.Drawing.Color.White
        TextCell23.Location = New System.Drawing.Point(50, 0)
        TextCell23.Size = New System.Drawing.Size(-1, 16)
        TextCell23.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell24.CellSource.ColumnIndex = 2
        TextCell24.ForeColor = System.Drawing.Color.White
        TextCell24.Location = New System.Drawing.Point(5, 16)
        TextCell24.Size = New System.Drawing.Size(100, 16)
        TextCell24.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell11.CellSource.ColumnIndex = 3
        TextCell11.ForeColor = System.Drawing.Color.White
        TextCell11.Location = New System.Drawing.Point(105, 16)
        TextCell11.Size = New System.Drawing.Size(100, 16)
        TextCell11.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell12.CellSource.ColumnIndex = 4
        TextCell12.ForeColor = System.Drawing.Color.White
        TextCell12.Location = New System.Drawing.Point(205, 16)
        TextCell12.Size = New System.Drawing.Size(-1, 16)
        TextCell12.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate4.CellTemplates.Add(TextCell22)
        RowTemplate4.CellTemplates.Add(TextCell23)
        RowTemplate4.CellTemplates.Add(TextCell24)
        RowTemplate4.CellTemplates.Add(TextCell11)
        RowTemplate4.CellTemplates.Add(TextCell12)
        RowTemplate4.GradientBackColor = New Resco.Controls.AdvancedList.GradientColor(System.Drawing.Color.Cyan, System.Drawing.Color.Blue, System.Drawing.Color.Blue, System.Drawing.Color.Cyan, CType(0, Resco.Controls.AdvancedList.FillDirection))
        RowTemplate4.Height = 32
        RowTemplate4.Name = "5items_Selected"
        '
        'RowTemplate3
        '
        TextCell13.Location = New System.Drawing.Point(0, 0)
        TextCell13.Size = New System.Drawing.Size(50, 16)
        TextCell13.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell14.Location = New System.Drawing.Point(50, 0)
        TextCell14.Size = New System.Drawing.Size(120, 16)
        TextCell14.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell15.CellSource.ColumnIndex = 2
        TextCell15.Location = New System.Drawing.Point(170, 0)
        TextCell15.Size = New System.Drawing.Size(-1, 16)
        TextCell15.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell16.Location = New System.Drawing.Point(0, 16)
        TextCell16.Size = New System.Drawing.Size(150, 16)
        TextCell16.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell17.Location = New System.Drawing.Point(150, 16)
        TextCell17.Size = New System.Drawing.Size(-1, 16)
        TextCell17.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate3.CellTemplates.Add(TextCell13)
        RowTemplate3.CellTemplates.Add(TextCell14)
        RowTemplate3.CellTemplates.Add(TextCell15)
        RowTemplate3.CellTemplates.Add(TextCell16)
        RowTemplate3.CellTemplates.Add(TextCell17)
        RowTemplate3.Name = "4items"
        '
        'RowTemplate2
        '
        RowTemplate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        TextCell1.ForeColor = System.Drawing.Color.White
        TextCell1.Location = New System.Drawing.Point(0, 0)
        TextCell1.Size = New System.Drawing.Size(50, 16)
        TextCell1.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell2.ForeColor = System.Drawing.Color.White
        TextCell2.Location = New System.Drawing.Point(50, 0)
        TextCell2.Size = New System.Drawing.Size(-1, 16)
        TextCell2.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell3.ForeColor = System.Drawing.Color.White
        TextCell3.Location = New System.Drawing.Point(0, 16)
        TextCell3.Size = New System.Drawing.Size(150, 16)
        TextCell3.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell4.ForeColor = System.Drawing.Color.White
        TextCell4.Location = New System.Drawing.Point(150, 16)
        TextCell4.Size = New System.Drawing.Size(-1, 16)
        TextCell4.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate2.CellTemplates.Add(TextCell1)
        RowTemplate2.CellTemplates.Add(TextCell2)
        RowTemplate2.CellTemplates.Add(TextCell3)
        RowTemplate2.CellTemplates.Add(TextCell4)
        RowTemplate2.Height = 32
        RowTemplate2.Name = "4items_selected"
        '
        'RowTemplate1
        '
        TextCell6.ForeColor = System.Drawing.Color.Black
        TextCell6.Location = New System.Drawing.Point(0, 0)
        TextCell6.Size = New System.Drawing.Size(50, 16)
        TextCell6.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell7.ForeColor = System.Drawing.Color.Black
        TextCell7.Location = New System.Drawing.Point(50, 0)
        TextCell7.Size = New System.Drawing.Size(-1, 16)
        TextCell7.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate1.CellTemplates.Add(TextCell6)
        RowTemplate1.CellTemplates.Add(TextCell7)
        RowTemplate1.Name = "Instructions"
        '
        'RowTemplate6
        '
        RowTemplate6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        TextCell34.ForeColor = System.Drawing.Color.White
        TextCell34.Location = New System.Drawing.Point(0, 0)
        TextCell34.Size = New System.Drawing.Size(50, 16)
        TextCell34.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell35.ForeColor = System.Drawing.Color.White
        TextCell35.Location = New System.Drawing.Point(50, 0)
        TextCell35.Size = New System.Drawing.Size(-1, 16)
        TextCell35.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell36.ForeColor = System.Drawing.Color.White
        TextCell36.Location = New System.Drawing.Point(0, 16)
        TextCell36.Size = New System.Drawing.Size(-1, 16)
        TextCell36.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate6.CellTemplates.Add(TextCell34)
        RowTemplate6.CellTemplates.Add(TextCell35)
        RowTemplate6.CellTemplates.Add(TextCell36)
        RowTemplate6.Height = 32
        RowTemplate6.Name = "Instructions_Selected"
        '
        'RowTemplate7
        '
        TextCell37.ForeColor = System.Drawing.Color.Black
        TextCell37.Location = New System.Drawing.Point(0, 0)
        TextCell37.Size = New System.Drawing.Size(50, 16)
        TextCell37.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell38.ForeColor = System.Drawing.Color.Black
        TextCell38.Location = New System.Drawing.Point(50, 0)
        TextCell38.Size = New System.Drawing.Size(150, 16)
        TextCell38.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        TextCell39.Alignment = CType(9, Resco.Controls.AdvancedList.Alignment)
        TextCell39.ForeColor = System.Drawing.Color.Black
        TextCell39.Location = New System.Drawing.Point(200, 0)
        TextCell39.Size = New System.Drawing.Size(74, 16)
        TextCell39.TextFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        RowTemplate7.CellTemplates.Add(TextCell37)
        RowTemplate7.CellTemplates.Add(TextCell38)
        RowTemplate7.CellTemplates.Add(TextCell39)
        RowTemplate7.Name = "CQM_Unselected"
        Me.AdvancedList1.Templates.Add(RowTemplate5)
        Me.AdvancedList1.Templates.Add(RowTemplate4)
        Me.AdvancedList1.Templates.Add(RowTemplate3)
        Me.AdvancedList1.Templates.Add(RowTemplate2)
        Me.AdvancedList1.Templates.Add(RowTemplate1)
        Me.AdvancedList1.Templates.Add(RowTemplate6)
        Me.AdvancedList1.Templates.Add(RowTemplate7)
        '
        'lblSequenceName
        '
        Me.lblSequenceName.BackColor = System.Drawing.Color.White
        Me.lblSequenceName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSequenceName.Location = New System.Drawing.Point(13, 35)
        Me.lblSequenceName.Name = "lblSequenceName"
        Me.lblSequenceName.Size = New System.Drawing.Size(294, 17)
        Me.lblSequenceName.Text = "Default Sequence"
        '
        'pnlStepConfig
        '
        Me.pnlStepConfig.Controls.Add(Me.imgEditBack)
        Me.pnlStepConfig.Controls.Add(Me.imgEditCancel)
        Me.pnlStepConfig.Controls.Add(Me.imgDutSetup)
        Me.pnlStepConfig.Controls.Add(Me.pnlDutSetup)
        Me.pnlStepConfig.Controls.Add(Me.imgEditOk)
        Me.pnlStepConfig.Controls.Add(Me.imgStepSetup)
        Me.pnlStepConfig.Controls.Add(Me.pnlStepRfMeasure)
        Me.pnlStepConfig.Controls.Add(Me.pnlStepCqm)
        Me.pnlStepConfig.Controls.Add(Me.pnlStepLoadCurve)
        Me.pnlStepConfig.Controls.Add(Me.txtTitle)
        Me.pnlStepConfig.Controls.Add(Me.optStepTypeCqm)
        Me.pnlStepConfig.Controls.Add(Me.optStepLoadCurve)
        Me.pnlStepConfig.Controls.Add(Me.Label44)
        Me.pnlStepConfig.Controls.Add(Me.optStepRfMeasure)
        Me.pnlStepConfig.Controls.Add(Me.optStepInstruction)
        Me.pnlStepConfig.Controls.Add(Me.txtInstructions)
        Me.pnlStepConfig.Controls.Add(Me.Label41)
        Me.pnlStepConfig.Location = New System.Drawing.Point(359, 8)
        Me.pnlStepConfig.Name = "pnlStepConfig"
        Me.pnlStepConfig.Size = New System.Drawing.Size(320, 240)
        Me.pnlStepConfig.Visible = False
        '
        'imgEditBack
        '
        Me.imgEditBack.AutoTransparent = False
        Me.imgEditBack.BackColor = System.Drawing.Color.Transparent
        Me.imgEditBack.BorderColor = System.Drawing.Color.Empty
        Me.imgEditBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgEditBack.Checked = False
        Me.imgEditBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgEditBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgEditBack.ImageDefault = CType(resources.GetObject("imgEditBack.ImageDefault"), System.Drawing.Image)
        Me.imgEditBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditBack.ImagePressed = CType(resources.GetObject("imgEditBack.ImagePressed"), System.Drawing.Image)
        Me.imgEditBack.Location = New System.Drawing.Point(187, 212)
        Me.imgEditBack.MaxStretchImageSize = New System.Drawing.Size(124, 27)
        Me.imgEditBack.Name = "imgEditBack"
        Me.imgEditBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditBack.Size = New System.Drawing.Size(126, 27)
        Me.imgEditBack.TabIndex = 115
        Me.imgEditBack.TextDefault = "Back to Step Edit"
        Me.imgEditBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditBack.Visible = False
        Me.imgEditBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgEditCancel
        '
        Me.imgEditCancel.AutoTransparent = False
        Me.imgEditCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgEditCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgEditCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgEditCancel.Checked = False
        Me.imgEditCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgEditCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgEditCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgEditCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgEditCancel.ImageDefault = CType(resources.GetObject("imgEditCancel.ImageDefault"), System.Drawing.Image)
        Me.imgEditCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgEditCancel.ImagePressed = CType(resources.GetObject("imgEditCancel.ImagePressed"), System.Drawing.Image)
        Me.imgEditCancel.Location = New System.Drawing.Point(252, 212)
        Me.imgEditCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgEditCancel.Name = "imgEditCancel"
        Me.imgEditCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgEditCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgEditCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgEditCancel.TabIndex = 107
        Me.imgEditCancel.Tag = ""
        Me.imgEditCancel.TextDefault = "Cancel"
        Me.imgEditCancel.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgEditCancel.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgDutSetup
        '
        Me.imgDutSetup.AutoTransparent = False
        Me.imgDutSetup.BackColor = System.Drawing.Color.Transparent
        Me.imgDutSetup.BorderColor = System.Drawing.Color.Empty
        Me.imgDutSetup.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgDutSetup.Checked = False
        Me.imgDutSetup.FocusedColor = System.Drawing.Color.Empty
        Me.imgDutSetup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.imgDutSetup.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDutSetup.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDutSetup.ImageDefault = CType(resources.GetObject("imgDutSetup.ImageDefault"), System.Drawing.Image)
        Me.imgDutSetup.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetup.ImagePressed = CType(resources.GetObject("imgDutSetup.ImagePressed"), System.Drawing.Image)
        Me.imgDutSetup.Location = New System.Drawing.Point(8, 212)
        Me.imgDutSetup.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDutSetup.Name = "imgDutSetup"
        Me.imgDutSetup.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDutSetup.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDutSetup.Size = New System.Drawing.Size(83, 27)
        Me.imgDutSetup.TabIndex = 108
        Me.imgDutSetup.TextDefault = "DUT Setup"
        Me.imgDutSetup.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetup.Visible = False
        Me.imgDutSetup.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlDutSetup
        '
        Me.pnlDutSetup.Controls.Add(Me.chkAutoAdvance)
        Me.pnlDutSetup.Controls.Add(Me.chkAutoCapture)
        Me.pnlDutSetup.Controls.Add(Me.pnlDutControl)
        Me.pnlDutSetup.Controls.Add(Me.Label95)
        Me.pnlDutSetup.Controls.Add(Me.optTriggerMILATRO)
        Me.pnlDutSetup.Controls.Add(Me.optTriggerManual)
        Me.pnlDutSetup.Controls.Add(Me.imgStepDutBack)
        Me.pnlDutSetup.Controls.Add(Me.Label84)
        Me.pnlDutSetup.Location = New System.Drawing.Point(210, 132)
        Me.pnlDutSetup.Name = "pnlDutSetup"
        Me.pnlDutSetup.Size = New System.Drawing.Size(320, 240)
        Me.pnlDutSetup.Visible = False
        '
        'chkAutoAdvance
        '
        Me.chkAutoAdvance.Location = New System.Drawing.Point(1, 203)
        Me.chkAutoAdvance.Name = "chkAutoAdvance"
        Me.chkAutoAdvance.Size = New System.Drawing.Size(187, 17)
        Me.chkAutoAdvance.TabIndex = 111
        Me.chkAutoAdvance.Text = "Auto Advance on Pass"
        '
        'chkAutoCapture
        '
        Me.chkAutoCapture.Location = New System.Drawing.Point(1, 222)
        Me.chkAutoCapture.Name = "chkAutoCapture"
        Me.chkAutoCapture.Size = New System.Drawing.Size(187, 17)
        Me.chkAutoCapture.TabIndex = 112
        Me.chkAutoCapture.Text = "Auto Capture"
        '
        'pnlDutControl
        '
        Me.pnlDutControl.Controls.Add(Me.imgDutSetupHelp)
        Me.pnlDutControl.Controls.Add(Me.pnlDutSetupModel)
        Me.pnlDutControl.Controls.Add(Me.pnlDutSetupManual)
        Me.pnlDutControl.Controls.Add(Me.cboDutSetup)
        Me.pnlDutControl.Controls.Add(Me.Label94)
        Me.pnlDutControl.Location = New System.Drawing.Point(7, 60)
        Me.pnlDutControl.Name = "pnlDutControl"
        Me.pnlDutControl.Size = New System.Drawing.Size(306, 143)
        '
        'imgDutSetupHelp
        '
        Me.imgDutSetupHelp.AutoTransparent = False
        Me.imgDutSetupHelp.BackColor = System.Drawing.Color.Transparent
        Me.imgDutSetupHelp.BorderColor = System.Drawing.SystemColors.Control
        Me.imgDutSetupHelp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgDutSetupHelp.Checked = False
        Me.imgDutSetupHelp.FocusedColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDutSetupHelp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDutSetupHelp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgDutSetupHelp.ImageDefault = CType(resources.GetObject("imgDutSetupHelp.ImageDefault"), System.Drawing.Image)
        Me.imgDutSetupHelp.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetupHelp.Location = New System.Drawing.Point(121, 1)
        Me.imgDutSetupHelp.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDutSetupHelp.Name = "imgDutSetupHelp"
        Me.imgDutSetupHelp.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDutSetupHelp.Size = New System.Drawing.Size(21, 25)
        Me.imgDutSetupHelp.StretchImage = True
        Me.imgDutSetupHelp.TabIndex = 248
        Me.imgDutSetupHelp.Tag = "0"
        Me.imgDutSetupHelp.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgDutSetupHelp.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlDutSetupModel
        '
        Me.pnlDutSetupModel.Controls.Add(Me.Label103)
        Me.pnlDutSetupModel.Controls.Add(Me.cboDutMode)
        Me.pnlDutSetupModel.Controls.Add(Me.Label15)
        Me.pnlDutSetupModel.Controls.Add(Me.cboDutOutput)
        Me.pnlDutSetupModel.Controls.Add(Me.Label16)
        Me.pnlDutSetupModel.Controls.Add(Me.cboBRIRODORMan)
        Me.pnlDutSetupModel.Controls.Add(Me.cboBRIRODORModel)
        Me.pnlDutSetupModel.Controls.Add(Me.Label86)
        Me.pnlDutSetupModel.Location = New System.Drawing.Point(8, 29)
        Me.pnlDutSetupModel.Name = "pnlDutSetupModel"
        Me.pnlDutSetupModel.Size = New System.Drawing.Size(299, 111)
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label103.Location = New System.Drawing.Point(2, 94)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(132, 17)
        Me.Label103.Text = "DUT Mode"
        '
        'cboDutMode
        '
        Me.cboDutMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboDutMode.Items.Add("Cut - Low")
        Me.cboDutMode.Items.Add("Cut - Pure")
        Me.cboDutMode.Items.Add("Cut - Blend")
        Me.cboDutMode.Items.Add("Coag - Dessicate")
        Me.cboDutMode.Items.Add("Coag - Fulgurate")
        Me.cboDutMode.Items.Add("Coag - Spray")
        Me.cboDutMode.Items.Add("Bipolar - Precise")
        Me.cboDutMode.Items.Add("Bipolar - Standard")
        Me.cboDutMode.Items.Add("Bipolar - Macro")
        Me.cboDutMode.Location = New System.Drawing.Point(142, 89)
        Me.cboDutMode.Name = "cboDutMode"
        Me.cboDutMode.Size = New System.Drawing.Size(144, 22)
        Me.cboDutMode.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(2, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 17)
        Me.Label15.Text = "DUT Output"
        '
        'cboDutOutput
        '
        Me.cboDutOutput.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboDutOutput.Items.Add("Cut - Low")
        Me.cboDutOutput.Items.Add("Cut - Pure")
        Me.cboDutOutput.Items.Add("Cut - Blend")
        Me.cboDutOutput.Items.Add("Coag - Dessicate")
        Me.cboDutOutput.Items.Add("Coag - Fulgurate")
        Me.cboDutOutput.Items.Add("Coag - Spray")
        Me.cboDutOutput.Items.Add("Bipolar - Precise")
        Me.cboDutOutput.Items.Add("Bipolar - Standard")
        Me.cboDutOutput.Items.Add("Bipolar - Macro")
        Me.cboDutOutput.Location = New System.Drawing.Point(142, 60)
        Me.cboDutOutput.Name = "cboDutOutput"
        Me.cboDutOutput.Size = New System.Drawing.Size(144, 22)
        Me.cboDutOutput.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(1, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 17)
        Me.Label16.Text = "DUT Model"
        '
        'cboBRIRODORMan
        '
        Me.cboBRIRODORMan.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBRIRODORMan.Items.Add("Covidien")
        Me.cboBRIRODORMan.Items.Add("CONMED")
        Me.cboBRIRODORMan.Location = New System.Drawing.Point(142, 1)
        Me.cboBRIRODORMan.Name = "cboBRIRODORMan"
        Me.cboBRIRODORMan.Size = New System.Drawing.Size(144, 22)
        Me.cboBRIRODORMan.TabIndex = 1
        '
        'cboBRIRODORModel
        '
        Me.cboBRIRODORModel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboBRIRODORModel.Items.Add("Force FX")
        Me.cboBRIRODORModel.Location = New System.Drawing.Point(142, 31)
        Me.cboBRIRODORModel.Name = "cboBRIRODORModel"
        Me.cboBRIRODORModel.Size = New System.Drawing.Size(144, 22)
        Me.cboBRIRODORModel.TabIndex = 2
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label86.Location = New System.Drawing.Point(1, 6)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(140, 17)
        Me.Label86.Text = "DUT Manufacturer"
        '
        'pnlDutSetupManual
        '
        Me.pnlDutSetupManual.Controls.Add(Me.imgHelpRs232)
        Me.pnlDutSetupManual.Controls.Add(Me.txtDutCommand)
        Me.pnlDutSetupManual.Controls.Add(Me.lblDutCommand)
        Me.pnlDutSetupManual.Controls.Add(Me.cboDutBaudRate)
        Me.pnlDutSetupManual.Controls.Add(Me.lblDutBaudRate)
        Me.pnlDutSetupManual.Controls.Add(Me.chkDutEnableRs232)
        Me.pnlDutSetupManual.Controls.Add(Me.cboDutFootSwitch)
        Me.pnlDutSetupManual.Controls.Add(Me.Label87)
        Me.pnlDutSetupManual.Location = New System.Drawing.Point(21, 101)
        Me.pnlDutSetupManual.Name = "pnlDutSetupManual"
        Me.pnlDutSetupManual.Size = New System.Drawing.Size(299, 111)
        '
        'imgHelpRs232
        '
        Me.imgHelpRs232.AutoTransparent = False
        Me.imgHelpRs232.BackColor = System.Drawing.Color.Transparent
        Me.imgHelpRs232.BorderColor = System.Drawing.SystemColors.Control
        Me.imgHelpRs232.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgHelpRs232.Checked = False
        Me.imgHelpRs232.FocusedColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgHelpRs232.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHelpRs232.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgHelpRs232.ImageDefault = CType(resources.GetObject("imgHelpRs232.ImageDefault"), System.Drawing.Image)
        Me.imgHelpRs232.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpRs232.Location = New System.Drawing.Point(275, 2)
        Me.imgHelpRs232.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgHelpRs232.Name = "imgHelpRs232"
        Me.imgHelpRs232.PressedBackColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgHelpRs232.Size = New System.Drawing.Size(21, 25)
        Me.imgHelpRs232.StretchImage = True
        Me.imgHelpRs232.TabIndex = 247
        Me.imgHelpRs232.Tag = "0"
        Me.imgHelpRs232.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgHelpRs232.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'txtDutCommand
        '
        Me.txtDutCommand.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutCommand.Location = New System.Drawing.Point(166, 28)
        Me.txtDutCommand.Multiline = True
        Me.txtDutCommand.Name = "txtDutCommand"
        Me.txtDutCommand.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDutCommand.Size = New System.Drawing.Size(128, 80)
        Me.txtDutCommand.TabIndex = 9
        Me.txtDutCommand.Text = ":FTM0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":FTP%P"
        '
        'lblDutCommand
        '
        Me.lblDutCommand.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDutCommand.Location = New System.Drawing.Point(169, 6)
        Me.lblDutCommand.Name = "lblDutCommand"
        Me.lblDutCommand.Size = New System.Drawing.Size(107, 19)
        Me.lblDutCommand.Text = "DUT Commands"
        '
        'cboDutBaudRate
        '
        Me.cboDutBaudRate.Items.Add("9600")
        Me.cboDutBaudRate.Items.Add("19200")
        Me.cboDutBaudRate.Items.Add("38400")
        Me.cboDutBaudRate.Items.Add("57600")
        Me.cboDutBaudRate.Items.Add("115200")
        Me.cboDutBaudRate.Location = New System.Drawing.Point(68, 72)
        Me.cboDutBaudRate.Name = "cboDutBaudRate"
        Me.cboDutBaudRate.Size = New System.Drawing.Size(88, 23)
        Me.cboDutBaudRate.TabIndex = 6
        '
        'lblDutBaudRate
        '
        Me.lblDutBaudRate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDutBaudRate.Location = New System.Drawing.Point(1, 76)
        Me.lblDutBaudRate.Name = "lblDutBaudRate"
        Me.lblDutBaudRate.Size = New System.Drawing.Size(77, 19)
        Me.lblDutBaudRate.Text = "Baud Rate"
        '
        'chkDutEnableRs232
        '
        Me.chkDutEnableRs232.Checked = True
        Me.chkDutEnableRs232.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDutEnableRs232.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDutEnableRs232.Location = New System.Drawing.Point(1, 40)
        Me.chkDutEnableRs232.Name = "chkDutEnableRs232"
        Me.chkDutEnableRs232.Size = New System.Drawing.Size(116, 19)
        Me.chkDutEnableRs232.TabIndex = 3
        Me.chkDutEnableRs232.Text = "Enable RS232"
        '
        'cboDutFootSwitch
        '
        Me.cboDutFootSwitch.Items.Add("1")
        Me.cboDutFootSwitch.Items.Add("2")
        Me.cboDutFootSwitch.Items.Add("3")
        Me.cboDutFootSwitch.Items.Add("4")
        Me.cboDutFootSwitch.Items.Add("5")
        Me.cboDutFootSwitch.Location = New System.Drawing.Point(117, 4)
        Me.cboDutFootSwitch.Name = "cboDutFootSwitch"
        Me.cboDutFootSwitch.Size = New System.Drawing.Size(39, 23)
        Me.cboDutFootSwitch.TabIndex = 2
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label87.Location = New System.Drawing.Point(1, 6)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(129, 19)
        Me.Label87.Text = "Footswitch Output"
        '
        'cboDutSetup
        '
        Me.cboDutSetup.Items.Add("Manual Setup")
        Me.cboDutSetup.Items.Add("Setup By Model")
        Me.cboDutSetup.Location = New System.Drawing.Point(145, 2)
        Me.cboDutSetup.Name = "cboDutSetup"
        Me.cboDutSetup.Size = New System.Drawing.Size(144, 23)
        Me.cboDutSetup.TabIndex = 3
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label94.Location = New System.Drawing.Point(4, 6)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(129, 19)
        Me.Label94.Text = "DUT Setup"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label95.Location = New System.Drawing.Point(11, 39)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(106, 19)
        Me.Label95.Text = "DUT Activation "
        '
        'optTriggerMILATRO
        '
        Me.optTriggerMILATRO.Checked = True
        Me.optTriggerMILATRO.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTriggerMILATRO.Location = New System.Drawing.Point(213, 38)
        Me.optTriggerMILATRO.Name = "optTriggerMILATRO"
        Me.optTriggerMILATRO.Size = New System.Drawing.Size(89, 19)
        Me.optTriggerMILATRO.TabIndex = 252
        Me.optTriggerMILATRO.Text = "BRIRODOR-2400"
        '
        'optTriggerManual
        '
        Me.optTriggerManual.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optTriggerManual.Location = New System.Drawing.Point(123, 38)
        Me.optTriggerManual.Name = "optTriggerManual"
        Me.optTriggerManual.Size = New System.Drawing.Size(84, 19)
        Me.optTriggerManual.TabIndex = 251
        Me.optTriggerManual.TabStop = False
        Me.optTriggerManual.Text = "Operator"
        '
        'imgStepDutBack
        '
        Me.imgStepDutBack.AutoTransparent = False
        Me.imgStepDutBack.BackColor = System.Drawing.Color.Transparent
        Me.imgStepDutBack.BorderColor = System.Drawing.SystemColors.Control
        Me.imgStepDutBack.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.PictureRegion
        Me.imgStepDutBack.Checked = False
        Me.imgStepDutBack.FocusedColor = System.Drawing.Color.Empty
        Me.imgStepDutBack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgStepDutBack.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgStepDutBack.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToBottom)
        Me.imgStepDutBack.ImageDefault = CType(resources.GetObject("imgStepDutBack.ImageDefault"), System.Drawing.Image)
        Me.imgStepDutBack.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepDutBack.Location = New System.Drawing.Point(0, -1)
        Me.imgStepDutBack.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgStepDutBack.Name = "imgStepDutBack"
        Me.imgStepDutBack.PressedBackColor = System.Drawing.Color.Empty
        Me.imgStepDutBack.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgStepDutBack.Size = New System.Drawing.Size(30, 30)
        Me.imgStepDutBack.StretchImage = True
        Me.imgStepDutBack.TabIndex = 247
        Me.imgStepDutBack.TextLocation = New System.Drawing.Point(-1, -1)
        Me.imgStepDutBack.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label84.Location = New System.Drawing.Point(40, 6)
        Me.Label84.Name = "Label84"
    End Sub

End Class
