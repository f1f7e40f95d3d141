Imports Resco.Controls.CompactChart
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadCurveImage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoadCurveImage))
        Dim MarginPadding1 As Resco.Controls.CompactChart.MarginPadding = New Resco.Controls.CompactChart.MarginPadding(45, 8, 18, 30)
        Dim SeriesByColumn1 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        Dim SeriesByColumn2 As Resco.Controls.CompactChart.SeriesByColumn = New Resco.Controls.CompactChart.SeriesByColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.chtPowerCurve = New Resco.Controls.CompactChart.CompactChart
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(17, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 55)
        Me.Label1.Text = "Preparing Load Curve Images Please Wait"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(96, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.Text = "Resistance (Ohms)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 82)
        '
        'chtPowerCurve
        '
        Me.chtPowerCurve.BackColor = System.Drawing.Color.White
        Me.chtPowerCurve.BarChart.MainAxis.CrossingValue = 1
        Me.chtPowerCurve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.chtPowerCurve.CandleStickChart.MainAxis.CrossingValue = 0.5
        Me.chtPowerCurve.ChartType = Resco.Controls.CompactChart.ChartType.LineChart
        Me.chtPowerCurve.GradientBackColor = New Resco.Controls.CompactChart.GradientColor(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)), Resco.Controls.CompactChart.FillDirection.Vertical)
        Me.chtPowerCurve.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.AutomaticUnit
        Me.chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.MainAxis.Maximum = 2500
        Me.chtPowerCurve.LineChart.MainAxis.Unit = 500
        Me.chtPowerCurve.LineChart.MarkerStyle = CType(-1, Resco.Controls.CompactChart.MarkerStyle)
        Me.chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.AutomaticUnit
        Me.chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
        Me.chtPowerCurve.LineChart.PrimaryAxis.Maximum = 300
        Me.chtPowerCurve.LineChart.PrimaryAxis.Unit = 50
        Me.chtPowerCurve.LineChart.XSeriesName = "Power"
        Me.chtPowerCurve.Location = New System.Drawing.Point(2, 74)
        Me.chtPowerCurve.Margin = MarginPadding1
        Me.chtPowerCurve.Name = "chtPowerCurve"
        SeriesByColumn1.ColumnName = "Load"
        SeriesByColumn1.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Line
        SeriesByColumn1.Name = "Power"
        SeriesByColumn2.ColumnName = "Power"
        SeriesByColumn2.Name = "Reading"
        Me.chtPowerCurve.Series.Add(SeriesByColumn1)
        Me.chtPowerCurve.Series.Add(SeriesByColumn2)
        Me.chtPowerCurve.Size = New System.Drawing.Size(316, 152)
        Me.chtPowerCurve.TabIndex = 18
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid1.Location = New System.Drawing.Point(309, 244)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(143, 187)
        Me.DataGrid1.TabIndex = 19
        Me.DataGrid1.Visible = False
        '
        'frmLoadCurveImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(320, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.chtPowerCurve)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoadCurveImage"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chtPowerCurve As Resco.Controls.CompactChart.CompactChart
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
End Class
