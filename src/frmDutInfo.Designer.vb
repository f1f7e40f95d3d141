<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDutInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDutInfo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.pctDutSignature = New System.Windows.Forms.PictureBox
        Me.txtDutTestedBy = New System.Windows.Forms.TextBox
        Me.txtDutSerialNum = New System.Windows.Forms.TextBox
        Me.txtDutModel = New System.Windows.Forms.TextBox
        Me.txtDutManuf = New System.Windows.Forms.TextBox
        Me.txtDutIdNumber = New System.Windows.Forms.TextBox
        Me.imgDone = New Resco.Controls.OutlookControls.ImageButton
        Me.pnlSignature = New System.Windows.Forms.Panel
        Me.pnlDutEntry = New System.Windows.Forms.Panel
        Me.pnlSignature.SuspendLayout()
        Me.pnlDutEntry.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(32, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 35)
        Me.Label1.Text = "Please Enter the following information for the test report."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(15, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.Text = "Generator ID:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(15, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 18)
        Me.Label7.Text = "Manufacturer:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(15, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 18)
        Me.Label3.Text = "Model:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(15, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 18)
        Me.Label4.Text = "Serial Number:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(15, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 18)
        Me.Label5.Text = "Tested By:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(15, 189)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 48)
        Me.Label6.Text = "Signature: (Tap to insert signature)"
        '
        'pctDutSignature
        '
        Me.pctDutSignature.Location = New System.Drawing.Point(2, 2)
        Me.pctDutSignature.Name = "pctDutSignature"
        Me.pctDutSignature.Size = New System.Drawing.Size(115, 50)
        Me.pctDutSignature.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'txtDutTestedBy
        '
        Me.txtDutTestedBy.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutTestedBy.Location = New System.Drawing.Point(11, 120)
        Me.txtDutTestedBy.Name = "txtDutTestedBy"
        Me.txtDutTestedBy.Size = New System.Drawing.Size(189, 22)
        Me.txtDutTestedBy.TabIndex = 5
        Me.txtDutTestedBy.Tag = "Enter Operator's Name"
        '
        'txtDutSerialNum
        '
        Me.txtDutSerialNum.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutSerialNum.Location = New System.Drawing.Point(11, 91)
        Me.txtDutSerialNum.Name = "txtDutSerialNum"
        Me.txtDutSerialNum.Size = New System.Drawing.Size(189, 22)
        Me.txtDutSerialNum.TabIndex = 4
        Me.txtDutSerialNum.Tag = "Enter DUT Serial Number"
        '
        'txtDutModel
        '
        Me.txtDutModel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutModel.Location = New System.Drawing.Point(11, 61)
        Me.txtDutModel.Name = "txtDutModel"
        Me.txtDutModel.Size = New System.Drawing.Size(189, 22)
        Me.txtDutModel.TabIndex = 3
        Me.txtDutModel.Tag = "Enter DUT Model"
        '
        'txtDutManuf
        '
        Me.txtDutManuf.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutManuf.Location = New System.Drawing.Point(11, 32)
        Me.txtDutManuf.Name = "txtDutManuf"
        Me.txtDutManuf.Size = New System.Drawing.Size(189, 22)
        Me.txtDutManuf.TabIndex = 2
        Me.txtDutManuf.Tag = "Enter DUT Manufacturer"
        '
        'txtDutIdNumber
        '
        Me.txtDutIdNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtDutIdNumber.Location = New System.Drawing.Point(11, 3)
        Me.txtDutIdNumber.Name = "txtDutIdNumber"
        Me.txtDutIdNumber.Size = New System.Drawing.Size(189, 22)
        Me.txtDutIdNumber.TabIndex = 1
        Me.txtDutIdNumber.Tag = "Enter DUT ID Number"
        '
        'imgDone
        '
        Me.imgDone.AutoTransparent = False
        Me.imgDone.BackColor = System.Drawing.Color.Transparent
        Me.imgDone.BorderColor = System.Drawing.Color.Empty
        Me.imgDone.ButtonStyle = Resco.Controls.OutlookControls.ImageButton.ButtonType.FreeText
        Me.imgDone.Checked = False
        Me.imgDone.FocusedColor = System.Drawing.Color.Empty
        Me.imgDone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgDone.GradientColors = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.LightGray, System.Drawing.Color.Black, Resco.Controls.OutlookControls.FillDirection.DiagonalTLBR)
        Me.imgDone.GradientColorsPressed = New Resco.Controls.OutlookControls.GradientColor(System.Drawing.Color.Black, System.Drawing.Color.LightGray, Resco.Controls.OutlookControls.FillDirection.DiagonalTLBR)
        Me.imgDone.ImageDefault = CType(resources.GetObject("imgDone.ImageDefault"), System.Drawing.Image)
        Me.imgDone.ImageLocation = New System.Drawing.Point(-1, -1)
        Me.imgDone.ImagePressed = CType(resources.GetObject("imgDone.ImagePressed"), System.Drawing.Image)
        Me.imgDone.Location = New System.Drawing.Point(287, 210)
        Me.imgDone.MaxStretchImageSize = New System.Drawing.Size(-1, -1)
        Me.imgDone.Name = "imgDone"
        Me.imgDone.PressedBackColor = System.Drawing.Color.Empty
        Me.imgDone.PressedBorderColor = System.Drawing.Color.Empty
        Me.imgDone.Size = New System.Drawing.Size(33, 27)
        Me.imgDone.TabIndex = 0
        Me.imgDone.Tag = "Enter CQM Ohms Step Change"
        Me.imgDone.TextLocation = New System.Drawing.Point(-1, 5)
        Me.imgDone.VistaButtonInflate = New System.Drawing.Size(-4, -4)
        '
        'pnlSignature
        '
        Me.pnlSignature.Controls.Add(Me.pctDutSignature)
        Me.pnlSignature.Location = New System.Drawing.Point(11, 147)
        Me.pnlSignature.Name = "pnlSignature"
        Me.pnlSignature.Size = New System.Drawing.Size(119, 54)
        '
        'pnlDutEntry
        '
        Me.pnlDutEntry.Controls.Add(Me.pnlSignature)
        Me.pnlDutEntry.Controls.Add(Me.txtDutIdNumber)
        Me.pnlDutEntry.Controls.Add(Me.txtDutManuf)
        Me.pnlDutEntry.Controls.Add(Me.txtDutModel)
        Me.pnlDutEntry.Controls.Add(Me.txtDutSerialNum)
        Me.pnlDutEntry.Controls.Add(Me.txtDutTestedBy)
        Me.pnlDutEntry.Location = New System.Drawing.Point(105, 37)
        Me.pnlDutEntry.Name = "pnlDutEntry"
        Me.pnlDutEntry.Size = New System.Drawing.Size(214, 202)
        '
        'frmDutInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(574, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.imgDone)
        Me.Controls.Add(Me.pnlDutEntry)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDutInfo"
        Me.Text = "frmDutInfo"
        Me.pnlSignature.ResumeLayout(False)
        Me.pnlDutEntry.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pctDutSignature As System.Windows.Forms.PictureBox
    Friend WithEvents txtDutTestedBy As System.Windows.Forms.TextBox
    Friend WithEvents txtDutSerialNum As System.Windows.Forms.TextBox
    Friend WithEvents txtDutModel As System.Windows.Forms.TextBox
    Friend WithEvents txtDutManuf As System.Windows.Forms.TextBox
    Friend WithEvents txtDutIdNumber As System.Windows.Forms.TextBox
    Friend WithEvents imgDone As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlSignature As System.Windows.Forms.Panel
    Friend WithEvents pnlDutEntry As System.Windows.Forms.Panel
End Class
