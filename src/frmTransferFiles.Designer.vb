<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferFiles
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.optToFlash = New System.Windows.Forms.RadioButton
        Me.optFromFlash = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboFolder = New System.Windows.Forms.ComboBox
        Me.lstFiles = New System.Windows.Forms.ListBox
        Me.lblTransfer = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.imgSelectAll = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCopy = New Resco.Controls.OutlookControls.ImageButton
        Me.imgExit = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(0, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(320, 20)
        Me.lblTitle.Text = "Transfer Files"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'optToFlash
        '
        Me.optToFlash.Checked = True
        Me.optToFlash.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optToFlash.Location = New System.Drawing.Point(8, 24)
        Me.optToFlash.Name = "optToFlash"
        Me.optToFlash.Size = New System.Drawing.Size(150, 20)
        Me.optToFlash.TabIndex = 1
        Me.optToFlash.Text = "To Flash Drive"
        '
        'optFromFlash
        '
        Me.optFromFlash.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.optFromFlash.Location = New System.Drawing.Point(164, 24)
        Me.optFromFlash.Name = "optFromFlash"
        Me.optFromFlash.Size = New System.Drawing.Size(150, 20)
        Me.optFromFlash.TabIndex = 2
        Me.optFromFlash.Text = "From Flash Drive"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(8, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.Text = "Folder:"
        '
        'cboFolder
        '
        Me.cboFolder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFolder.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cboFolder.Items.Add("Configuration")
        Me.cboFolder.Items.Add("Data")
        Me.cboFolder.Items.Add("Calibration")
        Me.cboFolder.Items.Add("Users")
        Me.cboFolder.Items.Add("Updates")
        Me.cboFolder.Items.Add("Backup")
        Me.cboFolder.Items.Add("ScreenShots")
        Me.cboFolder.Location = New System.Drawing.Point(66, 47)
        Me.cboFolder.Name = "cboFolder"
        Me.cboFolder.Size = New System.Drawing.Size(160, 22)
        Me.cboFolder.TabIndex = 3
        '
        'lstFiles
        '
        Me.lstFiles.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstFiles.Location = New System.Drawing.Point(8, 74)
        Me.lstFiles.Name = "lstFiles"
        Me.lstFiles.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstFiles.Size = New System.Drawing.Size(304, 96)
        Me.lstFiles.Sorted = True
        Me.lstFiles.TabIndex = 4
        '
        'lblTransfer
        '
        Me.lblTransfer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblTransfer.Location = New System.Drawing.Point(8, 172)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(304, 16)
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblStatus.Location = New System.Drawing.Point(8, 188)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(304, 16)
        '
        'imgSelectAll
        '
        Me.imgSelectAll.AutoTransparent = False
        Me.imgSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.imgSelectAll.BorderColor = System.Drawing.Color.Empty
        Me.imgSelectAll.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgSelectAll.Checked = False
        Me.imgSelectAll.FocusedColor = System.Drawing.Color.Empty
        Me.imgSelectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgSelectAll.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgSelectAll.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgSelectAll.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgSelectAll.Location = New System.Drawing.Point(8, 208)
        Me.imgSelectAll.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgSelectAll.Name = "imgSelectAll"
        Me.imgSelectAll.PressedBackColor = System.Drawing.Color.Empty
        Me.imgSelectAll.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgSelectAll.Size = New System.Drawing.Size(80, 27)
        Me.imgSelectAll.TabIndex = 5
        Me.imgSelectAll.Tag = ""
        Me.imgSelectAll.TextDefault = "Select All"
        Me.imgSelectAll.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgSelectAll.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgCopy
        '
        Me.imgCopy.AutoTransparent = False
        Me.imgCopy.BackColor = System.Drawing.Color.Transparent
        Me.imgCopy.BorderColor = System.Drawing.Color.Empty
        Me.imgCopy.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgCopy.Checked = False
        Me.imgCopy.FocusedColor = System.Drawing.Color.Empty
        Me.imgCopy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgCopy.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgCopy.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgCopy.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgCopy.Location = New System.Drawing.Point(120, 208)
        Me.imgCopy.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgCopy.Name = "imgCopy"
        Me.imgCopy.PressedBackColor = System.Drawing.Color.Empty
        Me.imgCopy.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgCopy.Size = New System.Drawing.Size(80, 27)
        Me.imgCopy.TabIndex = 6
        Me.imgCopy.Tag = ""
        Me.imgCopy.TextDefault = "Copy"
        Me.imgCopy.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgCopy.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'imgExit
        '
        Me.imgExit.AutoTransparent = False
        Me.imgExit.BackColor = System.Drawing.Color.Transparent
        Me.imgExit.BorderColor = System.Drawing.Color.Empty
        Me.imgExit.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.ThreeState
        Me.imgExit.Checked = False
        Me.imgExit.FocusedColor = System.Drawing.Color.Empty
        Me.imgExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgExit.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgExit.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.ToRight)
        Me.imgExit.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgExit.Location = New System.Drawing.Point(232, 208)
        Me.imgExit.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgExit.Name = "imgExit"
        Me.imgExit.PressedBackColor = System.Drawing.Color.Empty
        Me.imgExit.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgExit.Size = New System.Drawing.Size(80, 27)
        Me.imgExit.TabIndex = 7
        Me.imgExit.Tag = ""
        Me.imgExit.TextDefault = "Exit"
        Me.imgExit.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgExit.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'frmTransferFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.optToFlash)
        Me.Controls.Add(Me.optFromFlash)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboFolder)
        Me.Controls.Add(Me.lstFiles)
        Me.Controls.Add(Me.lblTransfer)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.imgSelectAll)
        Me.Controls.Add(Me.imgCopy)
        Me.Controls.Add(Me.imgExit)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTransferFiles"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents optToFlash As System.Windows.Forms.RadioButton
    Friend WithEvents optFromFlash As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFolder As System.Windows.Forms.ComboBox
    Friend WithEvents lstFiles As System.Windows.Forms.ListBox
    Friend WithEvents lblTransfer As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents imgSelectAll As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCopy As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgExit As Resco.Controls.OutlookControls.ImageButton
End Class
