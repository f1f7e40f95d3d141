' Holds the state of a form that runs a test sequence: command strings for input range, averaging
' and measurement mode, display labels paired with them by index, step and tolerance bookkeeping,
' and printer layout values. The constructor builds the controls. Dispose releases the designer's
' component container before the base form's cleanup.
Imports System.ComponentModel
Imports mshtml
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.Math


Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'Global Variables
    Dim ReadingArray() As String = {"mV RMS", "mA RMS", "Watts RMS", "mV Peak", "mV P-P", "mV P/P-P", "mV Pk+", "Crest Factor", "kHz", "Time On", "Time Off", "Time Cycle", "Duty Cycle", "mV Cycle", "mA Cycle", "Watts Cycle"}
    ''' <summary>
    ''' New Integer(4, 4) gives upper bound 4 in both dimensions, so this is 5 rows of 5. Row n
    ''' holds n+1 leading nonzero entries padded with zeros, for example row 2 is {1, 2, 3, 0, 0}.
    ''' </summary>
    Dim ScreenSetting(,) As Integer = New Integer(4, 4) {{1, 0, 0, 0, 0}, {1, 2, 0, 0, 0}, {1, 2, 3, 0, 0}, {1, 2, 3, 4, 0}, {1, 2, 3, 4, 7}}
    ''' <summary>
    ''' Lines up by index with InputRangeText: 0 is 100 mV, 1 is 1000 mV, 2 is auto.
    ''' </summary>
    Dim InputRangeCmd() As String = {"conf:input:range 100", "Conf:input:range 1000", "conf:input:range auto"}
    ''' <summary>
    ''' TestDisp, TestType and LeakageCommand each have five entries in the same order. LeakageText
    ''' has only four because it lacks the power entry, so its indices are one lower.
    ''' </summary>
    Dim TestDisp() As String = {"RF Measure", "Leakage 1a", "Leakage 1b", "Leakage 2", "Leakage 3"}
    Dim TestType() As String = {"RF Power Measurement", "RF Leakage Test 1a", "RF Leakage Test 1b", "RF Leakage Test2", "RF Leakage Test3"}
    Dim LeakageCommand() As String = {"power", "leak1a", "leak1b", "leak2", "leak3"}
    Dim InputRangeText() As String = {"100 mV" & vbCrLf & " Range", "1000 mV" & vbCrLf & "  Range", "Auto Range"}
    Dim AveragingText() As String = {"   Slow" & vbCrLf & "Averaging", "  Medium" & vbCrLf & "Averaging", "   Fast" & vbCrLf & "Averaging"}
    Dim MeasureText() As String = {"Continuous" & vbCrLf & "Waveform", "   Pulsed" & vbCrLf & "Waveform"}
    Public LeakageText() As String = {"Leakage 1a", "Leakage 1b", "Leakage 2", "Leakage 3"}
    ''' <summary>
    ''' Lines up by index with AveragingText: slow, medium, fast.
    ''' </summary>
    Dim AveragingCmd() As String = {"conf:disp:aver slow", "Conf:disp:aver med", "conf:disp:aver fast"}
    ''' <summary>
    ''' Lines up by index with MeasureText: continuous, then pulsed.
    ''' </summary>
    Dim MeasureModeCmd() As String = {"conf:input:mode cont", "Conf:input:mode pulsed"}
    Dim StartTime As Integer = 0
    Dim OnTime As Integer = 0
    Public CalDueDate As String = ""
    Public TestDate As String = ""
    Dim SourceID(1) As String
    Dim StartPoint As Integer = 0
    Dim SkipNum As Integer = 1
    Dim ReturnedData As String = ""
    Dim NumSamples As Long = 1024
    Dim StepOptions() As String = {"0", "0"}
    Public SequenceStep As Integer = 0
    Dim CurrentStep(29) As String
    Dim ToleranceHigh As String = "0"
    Dim ToleranceLow As String = "0"
    Dim DataBlock() As String = {""}
    Dim dt As New DataTable("PowerCurve")
    Public DutString As String = ":FT"
    Dim ESUready As Boolean = False
    Public AbortTest As Boolean = False
    Dim LoadCurveRunning As Boolean = False
    Dim DutConfigSent As Boolean = False
    Dim LastCQM As String = "0"
    Dim CqmLoads() As String = {0}
    Dim CqmStop As Boolean = False
   
    'Printer fields
    Dim PrintDetails As Boolean = False
    Dim cxPhysPage As Integer = 0
    Dim cyPhysPage As Integer = 0
    Dim cxOff As Integer = 0
    Dim cyOff As Integer = 0
    ''' <summary>
    ''' Field initializers run in declaration order, so this copies cyOff's value of 0 once. Later
    ''' changes to cyOff do not reach yOffset.
    ''' </summary>
    Dim yOffset As Integer = cyOff
    Dim cxyInch As Integer = 0
    Dim PageNumber As Integer = 0
    Dim hdcPrinter As IntPtr = IntPtr.Zero

    ''' <summary>
    ''' Alternates description and label, so entry 2k is a description and 2k+1 its label. There are
    ''' 16 pairs, in the same order as ReadingArray.
    ''' </summary>
    Dim HelpText() As String = {"mV RMS Description", "mV RMS", "mA RMS Description", "mA RMS", "Watts RMS Description", "Watts RMS", _
                                "mV Peak Description", "mV Peak", "mV Peak to Peak Description", "mV P-P", "mV Peak/mV P-P Description", "mV P/P-P", _
                                "mV Pk+ Description", "mV Pk+", "Crest Factor Description", "Crest Factor", "kHz Description", "kHz", _
                                "Time-On Description", "Time-On", "Time-Off Description", "Time-Off", "Time Cycle Description", "Time Cycle", _
                                "% Duty Cycle Description", "% Duty Cycle", "mV Cycle Description", "mV Cycle", "mA Cycle Description", "mA Cycle", _
                                "Watts Cycle Description", "Watts Cycle"} 

    Dim TriggerConfig() As String = {"0,", "0", "0", "0", "0"}
    Dim DutCommand() As String = {"", "", "", "", ""}
    ''' <summary>
    ''' The Integer literals become the string "0" when stored in this String array.
    ''' </summary>
    Public StepOption() As String = {0, 0}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary> 
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and only when the container exists.
        ' The base call runs in every case.
        If disposing AndAlso (Not components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
