' Holds the form's state and the lookup tables that turn selection indexes into display text,
' instrument command text, unit labels and device command templates. Most tables are parallel
' arrays, so an output index and a mode index pick matching entries across several of them. Device
' templates carry a literal %P token, and some join several lines with CRLF. Printer page geometry
' and a printer handle are kept as fields. The constructor builds the designer controls, and
' Dispose releases the designer component container before the base form.
Imports Resco.Controls.AdvancedList
Imports OpenNETCF.Net

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim SequenceStep(29) As String
    Dim DefaultSequenceStep(29) As String
    Dim DefaultLoadCurveStep(29) As String
    Dim DefaultRfMeasureStep(29) As String
    Dim DefaultCqmStep(29) As String
    Public SequenceType() As String = {"Operator Instruction", "RF Measurement", "Load Curve", "CQM"}
    ''' <summary>
    ''' TestType, TestDisp and LeakageCommand each hold five entries in the same order; LeakageText
    ''' drops the first one, leaving four.
    ''' </summary>
    Public TestType() As String = {"RF Measure", "Leakage 1a", "Leakage 1b", "Leakage 2", "Leakage 3"}
    Dim TestDisp() As String = {"RF Measure", "RF Leakage 1a", "RF Leakage 1b", "RF Leakage 2", "RF Leakage 3"}
    ''' <summary>
    ''' AveragingDisp and AveragingText list slow, medium and fast in the same order;
    ''' InputRangeDisp, InputRangeText and InputRangeCmd list 100 mV, 1000 mV and auto in the same
    ''' order.
    ''' </summary>
    Dim AveragingDisp() As String = {"SLOW", "MEDIUM", "FAST"}
    Dim InputModeDisp() As String = {"CONT", "PULSED"}
    Dim InputModeList() As String = {"Continuous", "Pulsed"}
    Dim InputRangeDisp() As String = {"100 mV", "1000 mV", "AUTO"}
    Public DutString As String = ":FT"
    Dim DefaultRow As Row = New Row
    ''' <summary>
    ''' Four slots, matching the four entries of SequenceType.
    ''' </summary>
    Dim DefaultSequence(3) As String
    Dim SourceID(1) As String
    Dim LastCQM As String = "0"
    ''' <summary>
    ''' ReadingArray and ToleranceArray both have 16 entries, and position i of ToleranceArray is
    ''' the unit label for reading i. For example, index 7 "Crest Factor" pairs with "CF", and index
    ''' 12 "% Duty Cycle" pairs with "%Duty".
    ''' </summary>
    Dim ReadingArray() As String = {"mV RMS", "mA RMS", "Watts RMS", "mV Peak", "mV P-P", "mV P/P-P", "mV Pk+", "Crest Factor", "kHz", "Time On", "Time Off", "Time Cycle", "% Duty Cycle", "mV Cycle", "mA Cycle", "Watts Cycle"}
    Public ToleranceArray() As String = {"mV", "mA", "W", "mV", "mV", "mV", "mV", "CF", "kHz", "mS", "mS", "mS", "%Duty", "mV", "mA", "W"}
    ''' <summary>
    ''' This is a 5x5 table. Row r fills its first r+1 columns and pads the rest with zeros, so
    ''' ScreenSetting(2, 3) is 0 and ScreenSetting(4, 4) is 7.
    ''' </summary>
    Dim ScreenSetting(,) As Integer = {{1, 0, 0, 0, 0}, {1, 2, 0, 0, 0}, {1, 2, 3, 0, 0}, {1, 2, 3, 4, 0}, {1, 2, 3, 4, 7}}
    Dim LeakageCommand() As String = {"power", "leak1a", "leak1b", "leak2", "leak3"}
    Dim InputRangeText() As String = {"100 mV" & vbCrLf & " Range", "1000 mV" & vbCrLf & "  Range", "Auto Range"}
    Dim AveragingText() As String = {"   Slow" & vbCrLf & "Averaging", "  Medium" & vbCrLf & "Averaging", "   Fast" & vbCrLf & "Averaging"}
    Dim MeasureText() As String = {"Continuous" & vbCrLf & "Waveform", "   Pulsed" & vbCrLf & "Waveform"}
    Public LeakageText() As String = {"Leakage 1a", "Leakage 1b", "Leakage 2", "Leakage 3"}
    Dim InputRangeCmd() As String = {"conf:input:range 100", "Conf:input:range 1000", "conf:input:range auto"}
    Dim AutoCqmMode As Integer = 0
    Dim PrintDetails As Boolean = False
    'Print variables
    Dim cxPhysPage As Integer = 0, cyPhysPage As Integer = 0, cxOff As Integer = 0, cyOff As Integer = 0, yOffset As Integer = cyOff, cxyInch As Integer = 0
    Dim PageNumber As Integer = 0
    ''' <summary>
    ''' Zero means no printer device context is held yet.
    ''' </summary>
    Dim hdcPrinter As IntPtr = System.IntPtr.Zero
    Public DutModelDisplay() As String = {"Force Fx", "ForceTriad"}
    ''' <summary>
    ''' Entry i is DutForceFxModeString(i), then CRLF, then DutForceFxPowerString(i \ 3). For
    ''' example, index 4 is ":FGM1" followed by ":FGP%P".
    ''' </summary>
    Dim DutStringArray() As String = {":FTM0" & vbCrLf & ":FTP%P", ":FTM1" & vbCrLf & ":FTP%P", ":FTM2" & vbCrLf & ":FTP%P", ":FGM0" & vbCrLf & ":FGP%P", ":FGM1" & vbCrLf & ":FGP%P", ":FGM2" & vbCrLf & ":FGP%P", ":FBM0" & vbCrLf & ":FBP%P", ":FBM1" & vbCrLf & ":FBP%P", ":FBM2" & vbCrLf & ":FBP%P"}
    Dim DutForceFxModeString() As String = {":FTM0", ":FTM1", ":FTM2", ":FGM0", ":FGM1", ":FGM2", ":FBM0", ":FBM1", ":FBM2"}
    Dim DutForceFxPowerString() As String = {":FTP%P", ":FGP%P", ":FBP%P"}
    ''' <summary>
    ''' The six entries line up with DutTriadOutputList, and only the last two outputs have a port
    ''' line.
    ''' </summary>
    Dim DutTriadPortConfig() As String = {"", "", "", "", "configure.debug.lig1", "configure.debug.lig2"}
    ''' <summary>
    ''' Each of the six entries is a comma-separated list, and each item is a config line, CRLF,
    ''' then %P. The first four entries have five items each, matching the five mode names in
    ''' DutTriadOutputMode; the fourth gets there with two empty trailing items. The last two
    ''' entries have three items.
    ''' </summary>
    Dim DutTriadPowerConfig() As String = {"configure.mono1.pure" & vbCrLf & "%P,configure.mono1.blend" & vbCrLf & "%P,configure.mono1.fulg" & vbCrLf & "%P,configure.mono1.spray" & vbCrLf & "%P,configure.val1" & vbCrLf & "%P", "configure.mono2.pure" & vbCrLf & "%P,configure.mono2.blend" & vbCrLf & "%P,configure.mono2.fulg" & vbCrLf & "%P,configure.mono2.spray" & vbCrLf & "%P,configure.val2" & vbCrLf & "%P", "configure.ufp.pure" & vbCrLf & "%P,configure.ufp.blend" & vbCrLf & "%P,configure.ufp.fulg" & vbCrLf & "%P,configure.ufp.spray" & vbCrLf & "%P,configure.ufp.val" & vbCrLf & "%P", "configure.bip.low" & vbCrLf & "%P,configure.bip.std" & vbCrLf & "%P,configure.bip.mac" & vbCrLf & "%P,,", "configure.debug.ligpower" & vbCrLf & "%P,configure.debug.ligpower" & vbCrLf & "%P,configure.debug.ligpower" & vbCrLf & "%P", "configure.debug.ligpower" & vbCrLf & "%P,configure.debug.ligpower" & vbCrLf & "%P,configure.debug.ligpower" & vbCrLf & "%P"}
    Dim DutTriadOutputList() As String = {"Mono 1", "Mono 2", "UFP", "Bipolar", "LigaSure 1", "LigaSure 2"}
    Dim DutTriadOutputMode() As String = {"Cut Pure,Cut Blend,Coag Fulg,Coag Spray,Valleylab", "Cut Pure,Cut Blend,Coag Fulg,Coag Spray,Valleylab", "Cut Pure,Cut Blend,Coag Fulg,Coag Spray,Valleylab", "Low,Standard,Macro,Auto-Foot,AutoBipolar", "N/A", "N/A"}
    Dim DutForceFxOutputList() As String = {"Cut", "Coag", "Bipolar"}
    ''' <summary>
    ''' Three outputs with three modes each make nine combinations, which is the size of
    ''' DutStringArray at output*3+mode.
    ''' </summary>
    Dim DutForceFxOutputMode() As String = {"Low,Pure,Blend", "Dessicate,Fulgurate,Spray", "Precise,Standard,Macro"}
    Public DutCONMEDSys5000OutputList() As String = {"Cut", "Coag", "Bipolar", "Handpiece Cut", "Handpiece Coag"}
    ''' <summary>
    ''' Splitting each mode string on commas gives 8, 5, 2, 8 and 5 modes for the five outputs.
    ''' </summary>
    Public DutCONMEDSys5000OutputMode() As String = {"Pure Cut,Blend 1,Blend 2,Blend 3,Pulse Pure Cut,Pulse Blend 1,Pulse Blend 2,Pulse Blend 3", "Pinpoint,Standard,Spray,Pulse Standard,Pulse Spray", "Macro,Micro", "Pure Cut,Blend 1,Blend 2,Blend 3,Pulse Pure Cut,Pulse Blend 1,Pulse Blend 2,Pulse Blend 3", "Pinpoint,Standard,Spray,Pulse Standard,Pulse Spray"}
    Public DutCONMEDSys2450OutputList() As String = {"Cut", "Coag", "Bipolar", "Handpiece Cut", "Handpiece Coag"}
    Public DutCONMEDSys2450OutputMode() As String = {"Pure,Blend", "Standard,Spray", "Macro,Micro", "Pure,Blend", "Standard,Spray"}
    Dim TriggerConfig() As String = {"0,", "0", "0", "0", "0"}
    Dim DutCommand() As String = {"", "", "", "", ""}
    Dim ForceFxSettings(,) As String = {{"7,12", "7,0", "7,2"}, {"8,15", "8,16", "8,14"}, {"1,11", "1,10", "1,8"}}
    ''' <summary>
    ''' The six rows match the six outputs and the five columns match the five modes.
    ''' ForceFxSettings above is the 3x3 equivalent.
    ''' </summary>
    Dim ForceTriadSettings(,) As String = {{"7,0", "7,2", "8,16", "8,14", "0,29"}, {"7,0", "7,2", "8,16", "8,14", "0,29"}, {"7,0", "7,2", "8,16", "8,14", "0,29"}, {"1,12", "1,10", "1,8", "1,10", "1,10"}, {"6,22", "6,23", "6,24", "0,0", "0,0"}, {"6,22", "6,23", "6,24", "0,0", "0,0"}}
    Dim CopyStep As Boolean = False
    ''' <summary>
    ''' Entries are comma-separated two-digit hex byte text, and an "x" joins two byte groups. Each
    ''' array has one entry per mode of its output: 8 for cut, 5 for coag, 2 for bipolar, and 2 per
    ''' output in the 2450 tables.
    ''' </summary>
    Dim CONMED5000ModeCommandCut() As String = {"22,0A,00,02,E7,83x22,28,00,01,3F,46", "22,0A,00,02,E7,83x22,28,00,02,0F,25", "22,0A,00,02,E7,83x22,28,00,03,1F,04", "22,0A,00,02,E7,83x22,28,00,04,6F,E3", "22,0A,00,01,D7,E0x22,28,00,01,3F,46", "22,0A,00,01,D7,E0x22,28,00,02,0F,25", "22,0A,00,01,D7,E0x22,28,00,03,1F,04", "22,0A,00,01,D7,E0x22,28,00,04,6F,E3"}
    Dim CONMED5000ModeCommandCoag() As String = {"22,0B,00,02,D0,B3x22,28,00,05,7F,C2", "22,0B,00,02,D0,B3x22,28,00,06,4F,A1", "22,0B,00,02,D0,B3x22,28,00,07,5F,80", "22,28,00,06,4F,A1x22,0B,00,01,E0,D0", "22,28,00,07,5F,80x22,0B,00,01,E0,D0"}
    Dim CONMED5000ModeCommandBipo() As String = {"22,28,00,08,AE,6F", "22,28,00,09,BE,4E"}
    Dim CONMED2450ModeCommandCut() As String = {"22,28,00,01,3F,46", "22,28,00,03,1F,04"}
    Dim CONMED2450ModeCommandCoag() As String = {"22,28,00,06,4F,A1", "22,28,00,07,5F,80"}
    Dim CONMED2450ModeCommandBipo() As String = {"22,28,00,08,AE,6F", "22,28,00,09,BE,4E"}
    ''' <summary>
    ''' Twenty-five mode names, combining general output names with the mode names used in the
    ''' tables above.
    ''' </summary>
    Dim BrirodorModeString() As String = {"Monopolar", "Bipolar", "Monopolar Cut", "Monopolar Coag", "Bipolar Cut", "Bipolar Coag", "LigaSure", "Cut", "Coag", "Pure Cut", "Blend 1", "Blend 2", "Blend 3", "Pulse Pure Cut", "Pulse Blend 1", "Pulse Blend 2", "Pulse Blend 3", "Pinpoint", "Standard", "Spray", "Pulse Standard", "Pulse Spray", "Macro", "Micro", "Blend"}

    ''' <summary>
    ''' The field initializers above have already run by the time InitializeComponent creates the
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone; components can also be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
