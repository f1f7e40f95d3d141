Partial Class frmPower
    Inherits System.Windows.Forms.Form

    Friend WithEvents imgMeas7 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents imgMeas6 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgMeas16 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS2Z1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS2Z2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS3Z3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS3Z2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS3Z1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS5Z1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS4Z4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS4Z3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS4Z2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS4Z1 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS5Z3 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS5Z4 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS5Z5 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgS5Z2 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgHold As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents CompactChart1 As Resco.Controls.CompactChart.CompactChart
    Friend WithEvents pnlFilterSpeed As System.Windows.Forms.Panel
    Friend WithEvents imgFilterSlow As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFilterMedium As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgFilterFast As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlInputRange As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents imgInput100 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInput1000 As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgInputAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents pnlInputMode As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents imgModeContinuous As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgModePulsed As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgModeAuto As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents imgGraphHold As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgXZoomOut As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgGraphLoad As Resco.Controls.OutlookControls.ImageButton
    Friend WithEvents imgGraphSave As Resco.Controls.OutlookControls.ImageButton

End Class
