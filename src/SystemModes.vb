''' <summary>
''' The values a screen writes to frmMain.SystemMode when it hands back to the main screen (0).
''' RF measure is 1 and leakage 2 (frmPower).
''' </summary>
Public Enum SystemModes
    Measurement = 0
    Maintenance = 0
End Enum

Public Enum SystemStates
    modeMain = 0
End Enum
