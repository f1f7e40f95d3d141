<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadSave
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
        Me.lblLoadSaveTitle = New System.Windows.Forms.Label
        Me.lblPath = New System.Windows.Forms.Label
        Me.imgUp = New Resco.Controls.OutlookControls.ImageButton
        Me.lstFiles = New System.Windows.Forms.ListBox
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.cboPdfFilter = New System.Windows.Forms.ComboBox
        Me.cboPdfResultsFilter = New System.Windows.Forms.ComboBox
        Me.cboSeqFilter = New System.Windows.Forms.ComboBox
        Me.imgOK = New Resco.Controls.OutlookControls.ImageButton
        Me.imgCancel = New Resco.Controls.OutlookControls.ImageButton
        Me.SuspendLayout()
        '
        'lblLoadSaveTitle
        '
        Me.lblLoadSaveTitle.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblLoadSaveTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblLoadSaveTitle.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblLoadSaveTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblLoadSaveTitle.Name = "lblLoadSaveTitle"
        Me.lblLoadSaveTitle.Size = New System.Drawing.Size(320, 20)
        Me.lblLoadSaveTitle.Text = "Select File"
        '
        'lblPath
        '
        Me.lblPath.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblPath.Location = New System.Drawing.Point(5, 26)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(244, 18)
        Me.lblPath.Text = "\Configuration"
        '
        'imgUp
        '
        Me.imgUp.AutoTransparent = False
        Me.imgUp.BackColor = System.Drawing.Color.Transparent
        Me.imgUp.BorderColor = System.Drawing.Color.DarkGray
        Me.imgUp.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgUp.Checked = False
        Me.imgUp.FocusedColor = System.Drawing.Color.Empty
        Me.imgUp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgUp.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgUp.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgUp.Location = New System.Drawing.Point(254, 22)
        Me.imgUp.Name = "imgUp"
        Me.imgUp.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgUp.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgUp.Size = New System.Drawing.Size(61, 25)
        Me.imgUp.TabIndex = 3
        Me.imgUp.TextDefault = "Up"
        '
        'lstFiles
        '
        Me.lstFiles.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstFiles.IntegralHeight = False
        Me.lstFiles.Location = New System.Drawing.Point(5, 51)
        Me.lstFiles.Name = "lstFiles"
        Me.lstFiles.Size = New System.Drawing.Size(310, 116)
        Me.lstFiles.TabIndex = 0
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.White
        Me.txtFileName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtFileName.Location = New System.Drawing.Point(5, 173)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(176, 23)
        Me.txtFileName.TabIndex = 4
        Me.txtFileName.TabStop = False
        '
        'cboPdfFilter
        '
        Me.cboPdfFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPdfFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cboPdfFilter.Items.AddRange(New Object() {"PDF (*.pdf)", "Sequence (*.seq)", "Secure Seq. (*.seq)"})
        Me.cboPdfFilter.Location = New System.Drawing.Point(186, 173)
        Me.cboPdfFilter.Name = "cboPdfFilter"
        Me.cboPdfFilter.Size = New System.Drawing.Size(129, 23)
        Me.cboPdfFilter.TabIndex = 5
        Me.cboPdfFilter.Visible = False
        '
        'cboPdfResultsFilter
        '
        Me.cboPdfResultsFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPdfResultsFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cboPdfResultsFilter.Items.AddRange(New Object() {"PDF (*.pdf)", "Results (*.tst)"})
        Me.cboPdfResultsFilter.Location = New System.Drawing.Point(186, 173)
        Me.cboPdfResultsFilter.Name = "cboPdfResultsFilter"
        Me.cboPdfResultsFilter.Size = New System.Drawing.Size(129, 23)
        Me.cboPdfResultsFilter.TabIndex = 6
        Me.cboPdfResultsFilter.Visible = False
        '
        'cboSeqFilter
        '
        Me.cboSeqFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeqFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.cboSeqFilter.Items.AddRange(New Object() {"Sequence (*.seq)", "Secure Seq. (*.seq)"})
        Me.cboSeqFilter.Location = New System.Drawing.Point(186, 173)
        Me.cboSeqFilter.Name = "cboSeqFilter"
        Me.cboSeqFilter.Size = New System.Drawing.Size(129, 23)
        Me.cboSeqFilter.TabIndex = 7
        Me.cboSeqFilter.Visible = False
        '
        'imgOK
        '
        Me.imgOK.AutoTransparent = False
        Me.imgOK.BackColor = System.Drawing.Color.Transparent
        Me.imgOK.BorderColor = System.Drawing.Color.DarkGray
        Me.imgOK.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgOK.Checked = False
        Me.imgOK.FocusedColor = System.Drawing.Color.Empty
        Me.imgOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgOK.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgOK.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgOK.Location = New System.Drawing.Point(5, 205)
        Me.imgOK.Name = "imgOK"
        Me.imgOK.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgOK.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgOK.Size = New System.Drawing.Size(100, 30)
        Me.imgOK.TabIndex = 1
        Me.imgOK.TextDefault = "OK"
        '
        'imgCancel
        '
        Me.imgCancel.AutoTransparent = False
        Me.imgCancel.BackColor = System.Drawing.Color.Transparent
        Me.imgCancel.BorderColor = System.Drawing.Color.DarkGray
        Me.imgCancel.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.AutoSize
        Me.imgCancel.Checked = False
        Me.imgCancel.FocusedColor = System.Drawing.Color.Empty
        Me.imgCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.imgCancel.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgCancel.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.LeftToRight)
        Me.imgCancel.Location = New System.Drawing.Point(215, 205)
        Me.imgCancel.Name = "imgCancel"
        Me.imgCancel.PressedBackColor = System.Drawing.Color.PowderBlue
        Me.imgCancel.PressedBorderColor = System.Drawing.Color.SteelBlue
        Me.imgCancel.Size = New System.Drawing.Size(100, 30)
        Me.imgCancel.TabIndex = 2
        Me.imgCancel.TextDefault = "Cancel"
        '
        'frmLoadSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgCancel)
        Me.Controls.Add(Me.imgOK)
        Me.Controls.Add(Me.cboSeqFilter)
        Me.Controls.Add(Me.cboPdfResultsFilter)
        Me.Controls.Add(Me.cboPdfFilter)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.lstFiles)
        Me.Controls.Add(Me.imgUp)
        Me.Controls.Add(Me.lblPath)
        Me.Controls.Add(Me.lblLoadSaveTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoadSave"
        Me.Text = "LoadSave"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLoadSaveTitle As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents imgUp As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lstFiles As System.Windows.Forms.ListBox
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents cboPdfFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboPdfResultsFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboSeqFilter As System.Windows.Forms.ComboBox
    Friend WithEvents imgOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCancel As Resco.Controls.OutlookControls.ImageButton
End Class
