<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents imgTools As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cmdShowPower As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lstComPorts As System.Windows.Forms.ListBox
    Friend WithEvents imgLeakage As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgPowerCurve As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgAutoSequence As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCqm As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgShowSign As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents comBRIRODOR As System.IO.Ports.SerialPort
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents tmrSysTime As System.Windows.Forms.Timer
    Friend WithEvents lblCalDue As System.Windows.Forms.Label
    Friend WithEvents cmdTestPrint As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents tmrLoadProfile As System.Windows.Forms.Timer
    Friend WithEvents imgAbout As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlAbout As System.Windows.Forms.Panel
    Friend WithEvents lblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOsVersion As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSoftware As System.Windows.Forms.Label
    Friend WithEvents lblFirmware As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCalDueDate As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents imgBack As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgWarning As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlErrors As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents imgHideErrors As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pctWarningBorder As System.Windows.Forms.PictureBox
    Friend WithEvents imgWarningReset As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents cmdTestMail As System.Windows.Forms.Button
    Friend WithEvents cmdPortRefresh As System.Windows.Forms.Button
    Friend WithEvents cmdTestPort As System.Windows.Forms.Button
    Friend WithEvents lstErrors As Resco.Controls.AdvancedList.AdvancedList
    Friend WithEvents pnlModeLeakageColor As System.Windows.Forms.Panel
    Friend WithEvents pnlModeRfMeasure As System.Windows.Forms.Panel
    Friend WithEvents ColorDialog1 As OpenNETCF.Windows.Forms.ColorDialog
    Friend WithEvents cmdSetupScript As System.Windows.Forms.Button
    Friend WithEvents lblEvalSoftware As System.Windows.Forms.Label
    Friend WithEvents pnlScriptSetup As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtScriptFileName As System.Windows.Forms.TextBox
    Friend WithEvents optScriptCustom As System.Windows.Forms.RadioButton
    Friend WithEvents optScriptDefault As System.Windows.Forms.RadioButton
    Friend WithEvents imgScriptOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgScriptBrowse As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents tmrDebounce As System.Windows.Forms.Timer
End Class
