<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDateTime
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDateTime))
        Me.imgInsertCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.imgInsertOk = New Resco.Controls.OutlookControls.ImageButton
        Me.chkAutoDST = New System.Windows.Forms.CheckBox
        Me.tchSetTime = New Resco.Controls.OutlookControls.TouchDateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboTimeZones = New System.Windows.Forms.ComboBox
        Me.tchSetDate = New Resco.Controls.OutlookControls.TouchDateTimePicker
        Me.SuspendLayout()
        '
        'imgInsertCancel
        '
        Me.imgInsertCancel.AutoTransparent = False
        Me.imgInsertCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgInsertCancel.BorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ComboBoxButton
        Me.imgInsertCancel.Checked = False
        Me.imgInsertCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.FromLeft)
        Me.imgInsertCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.FromLeft)
        Me.imgInsertCancel.ImageDefault = CType(resources.GetObject("imgInsertCancel.ImageDefault"), System.Drawing.Image)
        Me.imgInsertCancel.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertCancel.ImagePressed = CType(resources.GetObject("imgInsertCancel.ImagePressed"), System.Drawing.Image)
        Me.imgInsertCancel.Location = New System.Drawing.Point(256, 210)
        Me.imgInsertCancel.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertCancel.Name = "imgInsertCancel"
        Me.imgInsertCancel.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertCancel.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertCancel.TabIndex = 104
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
        Me.imgInsertOk.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ComboBoxButton
        Me.imgInsertOk.Checked = False
        Me.imgInsertOk.FocusedColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgInsertOk.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.FromLeft)
        Me.imgInsertOk.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.FromLeft)
        Me.imgInsertOk.ImageDefault = CType(resources.GetObject("imgInsertOk.ImageDefault"), System.Drawing.Image)
        Me.imgInsertOk.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgInsertOk.ImagePressed = CType(resources.GetObject("imgInsertOk.ImagePressed"), System.Drawing.Image)
        Me.imgInsertOk.Location = New System.Drawing.Point(180, 210)
        Me.imgInsertOk.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgInsertOk.Name = "imgInsertOk"
        Me.imgInsertOk.PressedBackColor = System.Drawing.Color.Empty
        Me.imgInsertOk.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgInsertOk.Size = New System.Drawing.Size(61, 27)
        Me.imgInsertOk.TabIndex = 103
        Me.imgInsertOk.Tag = ""
        Me.imgInsertOk.TextDefault = "OK"
        Me.imgInsertOk.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgInsertOk.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'chkAutoDST
        '
        Me.chkAutoDST.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAutoDST.Location = New System.Drawing.Point(10, 152)
        Me.chkAutoDST.Name = "chkAutoDST"
        Me.chkAutoDST.Size = New System.Drawing.Size(310, 41)
        Me.chkAutoDST.TabIndex = 105
        Me.chkAutoDST.Text = "Automatically adjust clock for daylight saving"
        Me.chkAutoDST.Visible = False
        '
        'tchSetTime
        '
        Me.tchSetTime.ActualItemForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.tchSetTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.tchSetTime.BackColorOfCalendar = System.Drawing.Color.White
        Me.tchSetTime.BackgroundImage = CType(resources.GetObject("tchSetTime.BackgroundImage"), System.Drawing.Image)
        Me.tchSetTime.CustomFormat = "  h:mm tt"
        Me.tchSetTime.DatePickerSize = New System.Drawing.Size(214, 179)
        Me.tchSetTime.DefaultTextColor = System.Drawing.Color.Black
        Me.tchSetTime.DropDownButtonWidth = 10
        Me.tchSetTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tchSetTime.ForeColor = System.Drawing.Color.Black
        Me.tchSetTime.Format = Resco.Controls.OutlookControls.DateTimePickerFormat.[Custom]
        Me.tchSetTime.InvertedTextColor = System.Drawing.Color.White
        Me.tchSetTime.Location = New System.Drawing.Point(180, 30)
        Me.tchSetTime.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.tchSetTime.MinuteInterval = 1
        Me.tchSetTime.Name = "tchSetTime"
        Me.tchSetTime.ShowDropDown = False
        Me.tchSetTime.ShowFocus = False
        Me.tchSetTime.ShowNone = False
        Me.tchSetTime.Size = New System.Drawing.Size(110, 48)
        Me.tchSetTime.TabIndex = 107
        Me.tchSetTime.TimePickerSize = New System.Drawing.Size(164, 120)
        Me.tchSetTime.TodayText = "Today"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(7, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 21)
        Me.Label1.Text = "Time Zone:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(20, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 21)
        Me.Label2.Text = "Today's Date:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(180, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 21)
        Me.Label3.Text = "System Time:"
        '
        'cboTimeZones
        '
        Me.cboTimeZones.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboTimeZones.Location = New System.Drawing.Point(7, 123)
        Me.cboTimeZones.Name = "cboTimeZones"
        Me.cboTimeZones.Size = New System.Drawing.Size(307, 22)
        Me.cboTimeZones.TabIndex = 111
        '
        'tchSetDate
        '
        Me.tchSetDate.ActualItemForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.tchSetDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.tchSetDate.BackColorOfCalendar = System.Drawing.Color.White
        Me.tchSetDate.BackgroundImage = CType(resources.GetObject("tchSetDate.BackgroundImage"), System.Drawing.Image)
        Me.tchSetDate.CustomFormat = "  M/d/yyyy"
        Me.tchSetDate.DatePickerSize = New System.Drawing.Size(214, 179)
        Me.tchSetDate.DefaultTextColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tchSetDate.DropDownButtonWidth = 10
        Me.tchSetDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tchSetDate.Format = Resco.Controls.OutlookControls.DateTimePickerFormat.[Custom]
        Me.tchSetDate.InvertedTextColor = System.Drawing.Color.White
        Me.tchSetDate.Location = New System.Drawing.Point(21, 31)
        Me.tchSetDate.Name = "tchSetDate"
        Me.tchSetDate.ShowDropDown = False
        Me.tchSetDate.ShowFocus = False
        Me.tchSetDate.ShowNone = False
        Me.tchSetDate.Size = New System.Drawing.Size(110, 48)
        Me.tchSetDate.TabIndex = 115
        Me.tchSetDate.TimePickerSize = New System.Drawing.Size(164, 120)
        Me.tchSetDate.TodayText = "Original Date"
        '
        'frmDateTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.tchSetDate)
        Me.Controls.Add(Me.cboTimeZones)
        Me.Controls.Add(Me.tchSetTime)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkAutoDST)
        Me.Controls.Add(Me.imgInsertCancel)
        Me.Controls.Add(Me.imgInsertOk)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDateTime"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgInsertCancel As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInsertOk As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents chkAutoDST As System.Windows.Forms.CheckBox
    Friend WithEvents tchSetTime As Resco.Controls.OutlookControls.TouchDateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTimeZones As System.Windows.Forms.ComboBox
    Friend WithEvents tchSetDate As Resco.Controls.OutlookControls.TouchDateTimePicker
End Class
