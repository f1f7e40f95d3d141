' Holds the constructor, disposal and form-level state of frmLoadCurve, with no logic beyond setup
' and cleanup. The fields are instance state shared by the form's other partial parts: run flags,
' timing counters, a DataTable named PowerCurve, and lookup tables of output names, mode names and
' command strings for several generator families. Several tables run in parallel, matched by
' index. LoadCurveConfig and DefaultLoadCurve both hold 30 entries, one default per configuration
' slot.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Runtime.InteropServices.Marshal
Imports Resco.Controls.CommonControls
Imports Resco.Controls.OutlookControls
Imports Resco.Controls.AdvancedList
Imports Resco.Chart
Imports O2S.Components.PDF4NET

Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization; the base
        ' class is disposed in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

    ' Defines
    Dim AbortTest As Boolean = False
    ''' <summary>
    ''' Both flags start False for each new form instance, so every form begins with no abort
    ''' requested and the unit not marked ready.
    ''' </summary>
    Dim ESUready As Boolean = False

    'Data Table Object
    Dim dt As New DataTable("PowerCurve")
    ''' <summary>
    ''' This is public, so code outside the form can read or replace the default command prefix.
    ''' </summary>
    Public DutString As String = ":FT"

    ''' <summary>
    ''' Both counters start at zero for each form instance.
    ''' </summary>
    Dim StartTime As Integer = 0
    Dim OnTime As Integer = 0
    ''' <summary>
    ''' Entry i is DutForceFxModeString(i), then ChrW(2), then DutForceFxPowerString(i \ 3). For
    ''' example, index 4 gives ":FGM1" &amp; ChrW(2) &amp; ":FGP%P", because 4 \ 3 = 1.
    ''' </summary>
    Dim DutStringArray() As String = {":FTM0" & ChrW(2) & ":FTP%P", ":FTM1" & ChrW(2) & ":FTP%P", ":FTM2" & ChrW(2) & ":FTP%P", _
                                      ":FGM0" & ChrW(2) & ":FGP%P", ":FGM1" & ChrW(2) & ":FGP%P", ":FGM2" & ChrW(2) & ":FGP%P", _
                                      ":FBM0" & ChrW(2) & ":FBP%P", ":FBM1" & ChrW(2) & ":FBP%P", ":FBM2" & ChrW(2) & ":FBP%P"}
    Dim DutForceFxModeString() As String = {":FTM0", ":FTM1", ":FTM2", ":FGM0", ":FGM1", ":FGM2", ":FBM0", ":FBM1", ":FBM2"}
    Dim DutForceFxPowerString() As String = {":FTP%P", ":FGP%P", ":FBP%P"}
    ''' <summary>
    ''' There are six entries, one per name in DutTriadOutputList. Each entry is a comma-separated
    ''' list of command/%P pairs joined by ChrW(2). The third entry ends with a comma, so splitting
    ''' it on commas yields an empty last item.
    ''' </summary>
    Dim DutTriadPowerConfig() As String = { _
        "configure.mono1.pure" & ChrW(2) & "%P,configure.mono1.blend" & ChrW(2) & "%P,configure.mono1.fulg" & ChrW(2) & "%P,configure.mono1.spray" & ChrW(2) & "%P,configure.val1" & ChrW(2) & "%P", _
        "configure.mono2.pure" & ChrW(2) & "%P,configure.mono2.blend" & ChrW(2) & "%P,configure.mono2.fulg" & ChrW(2) & "%P,configure.mono2.spray" & ChrW(2) & "%P,configure.val2" & ChrW(2) & "%P", _
        "configure.ufp.pure" & ChrW(2) & "%P,configure.ufp.blend" & ChrW(2) & "%P,configure.ufp.fulg" & ChrW(2) & "%P,configure.ufp.spray" & ChrW(2) & "%P,", _
        "configure.bip.low" & ChrW(2) & "%P,configure.bip.std" & ChrW(2) & "%P,configure.bip.mac" & ChrW(2) & "%P,configure.mono1.spray" & ChrW(2) & "%P", _
        "configure.debug.ligpower" & ChrW(2) & "%P,configure.debug.ligpower" & ChrW(2) & "%P,configure.debug.ligpower" & ChrW(2) & "%P", _
        "configure.debug.ligpower" & ChrW(2) & "%P,configure.debug.ligpower" & ChrW(2) & "%P,configure.debug.ligpower" & ChrW(2) & "%P"}
    ''' <summary>
    ''' Only the two LigaSure outputs, at indices 4 and 5, carry a port command; the other four
    ''' entries are empty.
    ''' </summary>
    Dim DutTriadPortConfig() As String = {"", "", "", "", "configure.debug.lig1", "configure.debug.lig2"}
    Dim DutTriadOutputList() As String = {"Mono 1", "Mono 2", "UFP", "Bipolar", "LigaSure 1", "LigaSure 2"}
    ''' <summary>
    ''' Each entry is a comma-separated mode list for the output at the same index in
    ''' DutTriadOutputList.
    ''' </summary>
    Dim DutTriadOutputMode() As String = {"Cut Pure,Cut Blend,Coag Fulg,Coag Spray", "Cut Pure,Cut Blend,Coag Fulg,Coag Spray", _
                                          "Cut Pure,Cut Blend,Coag Fulg,Coag Spray", "Low,Standard,Macro", "N/A", "N/A"}
    Dim DutForceFxOutputList() As String = {"Cut", "Coag", "Bipolar"}
    Dim DutForceFxOutputMode() As String = {"Low,Pure,Blend", "Dessicate,Fulgurate,Spray", "Precise,Standard,Macro"}
    ''' <summary>
    ''' The upper bound 29 gives 30 slots, matching the 30 values in DefaultLoadCurve.
    ''' </summary>
    Dim LoadCurveConfig(29) As String   'Change if modified additional BRIRODOR output command available, caution default array size!
    ''' <summary>
    ''' The entries are positional, so inserting or removing one shifts every later slot. Some slots
    ''' hold comma-separated sub-lists, such as the 36 values in the tenth entry.
    ''' </summary>
    Dim DefaultLoadCurve() As String = {"2", "", "", "0", "50", "6400", "0", "50", "10", _
        "10,20,30,40,50,60,70,80,90,100,110,120,130,140,150,200,250,300,350,400,450,500,600,700,800,900,1000,1200,1400,1600,1800,2000,2500,3000,3500,4000", _
        "0", "100", "50", "300", "1", "50", "5", "50,100,150,250,300", "0", "0", _
        "0,0,0,0,0", "0", "0", "", "2,0,1", "0", "0", "0", "0", "0"}
    ''' <summary>
    ''' These three tables of instrument command strings are indexed by the chosen option.
    ''' </summary>
    Dim InputRangeCmd() As String = {"conf:input:range 100", "Conf:input:range 1000", "conf:input:range auto"}
    Dim AveragingCmd() As String = {"conf:disp:aver slow", "Conf:disp:aver med", "conf:disp:aver fast"}
    Dim MeasureModeCmd() As String = {"conf:input:mode cont", "Conf:input:mode pulsed"}
    Dim TriggerConfig() As String = {"0,", "0", "0", "0", "0"}
    Dim DutCommand() As String = {"", "", "", "", ""}
    Public DutCONMEDSys5000OutputList() As String = {"Cut", "Coag", "Bipolar", "Handpiece Cut", "Handpiece Coag"}
    ''' <summary>
    ''' The output at index i of DutCONMEDSys5000OutputList takes its modes from entry i here.
    ''' </summary>
    Public DutCONMEDSys5000OutputMode() As String = { _
        "Pure Cut,Blend 1,Blend 2,Blend 3,Pulse Pure Cut,Pulse Blend 1,Pulse Blend 2,Pulse Blend 3", _
        "Pinpoint,Standard,Spray,Pulse Standard,Pulse Spray", _
        "Macro,Micro", _
        "Pure Cut,Blend 1,Blend 2,Blend 3,Pulse Pure Cut,Pulse Blend 1,Pulse Blend 2,Pulse Blend 3", _
        "Pinpoint,Standard,Spray,Pulse Standard,Pulse Spray"}
    Public DutCONMEDSys2450OutputList() As String = {"Cut", "Coag", "Bipolar", "Handpiece Cut", "Handpiece Coag"}
    Public DutCONMEDSys2450OutputMode() As String = {"Pure,Blend", "Standard,Spray", "Macro,Micro", "Pure,Blend", "Standard,Spray"}
    ''' <summary>
    ''' There are eight entries, as many as the modes in the first DutCONMEDSys5000OutputMode entry.
    ''' Each entry is a comma-separated hex byte string, and some join two sequences with an "x".
    ''' </summary>
    Dim CONMED5000ModeCommandCut() As String = { _
        "22,0A,00,02,E7,83x22,28,00,01,3F,46", _
        "22,0A,00,02,E7,83x22,28,00,02,0F,25", _
        "22,0A,00,02,E7,83x22,28,00,03,1F,04", _
        "22,0A,00,02,E7,83x22,28,00,04,6F,E3", _
        "22,0A,00,01,D7,E0x22,28,00,01,3F,46", _
        "22,0A,00,01,D7,E0x22,28,00,02,0F,25", _
        "22,0A,00,01,D7,E0x22,28,00,03,1F,04", _
        "22,0A,00,01,D7,E0x22,28,00,04,6F,E3"}
    ''' <summary>
    ''' There are five entries, as many as the Coag modes listed for the 5000.
    ''' </summary>
    Dim CONMED5000ModeCommandCoag() As String = { _
        "22,0B,00,02,D0,B3x22,28,00,05,7F,C2", _
        "22,0B,00,02,D0,B3x22,28,00,06,4F,A1", _
        "22,0B,00,02,D0,B3x22,28,00,07,5F,80", _
        "22,28,00,06,4F,A1x22,0B,00,01,E0,D0", _
        "22,28,00,07,5F,80x22,0B,00,01,E0,D0"}
    ''' <summary>
    ''' The Bipolar table for the 5000 and all three 2450 tables hold two entries each, matching the
    ''' two modes listed for each of those outputs.
    ''' </summary>
    Dim CONMED5000ModeCommandBipo() As String = {"22,28,00,08,AE,6F", "22,28,00,09,BE,4E"}
    Dim CONMED2450ModeCommandCut() As String = {"22,28,00,01,3F,46", "22,28,00,03,1F,04"}
    Dim CONMED2450ModeCommandCoag() As String = {"22,28,00,06,4F,A1", "22,28,00,07,5F,80"}
    Dim CONMED2450ModeCommandBipo() As String = {"22,28,00,08,AE,6F", "22,28,00,09,BE,4E"}

End Class
