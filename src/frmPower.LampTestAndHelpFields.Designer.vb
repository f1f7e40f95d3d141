Partial Class frmPower
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlConfiguring As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents imgLampTest As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlLampTest As System.Windows.Forms.Panel
    Friend WithEvents lblLampTestInstructions As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblLampTestCurrent As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents imgHelp1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp16 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp15 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp14 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp13 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp12 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp11 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp10 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imghelp6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelp2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlMeasureMentCont As System.Windows.Forms.Panel
    Friend WithEvents imgHelpCont9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHelpCont1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents imgMeasCont6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeasCont1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents panel6Cont As System.Windows.Forms.Panel

End Class
