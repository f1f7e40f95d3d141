Partial Class frmRunSequence
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtResponse As System.Windows.Forms.TextBox
    Friend WithEvents imgAbort As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents chtPowerCurve As Resco.Controls.CompactChart.CompactChart


    Friend WithEvents pnlStepCQM As System.Windows.Forms.Panel
    Friend WithEvents lblStepInfo As System.Windows.Forms.Label
    Friend WithEvents pnlLoadConfig As System.Windows.Forms.Panel
    Friend WithEvents imgLoadOK As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents lblCombinedLoad As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents imgExtLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgIntLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents optIntExt As System.Windows.Forms.RadioButton
    Friend WithEvents optExternal As System.Windows.Forms.RadioButton
    Friend WithEvents optInternal As System.Windows.Forms.RadioButton
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents pctRfMeasure As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage1B As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeakage1a As System.Windows.Forms.PictureBox
    Friend WithEvents imgMeas16 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas15 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas14 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas13 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas12 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas11 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas10 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas9 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas8 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgCapture As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblS6Z16 As System.Windows.Forms.Label
    Friend WithEvents pnlStartCurve As System.Windows.Forms.Panel
    Friend WithEvents imgStartCurve As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguring As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents imgCqm As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlAllowUserEdit As OpenNETCF.Windows.Forms.GroupBox
    Friend WithEvents imgOpenCqm As Resco.Controls.OutlookControls.ImageButton
End Class
