Imports System
Imports System.IO.Ports
Imports System.Windows.Forms
Imports System.Drawing
Imports Microsoft.Win32
Imports OpenNETCF.Windows.Forms
Imports System.Threading
Imports System.Net.Dns
Imports System.Net.Sockets

Partial Public Class frmMain

    ''' <summary>
    ''' Application.Run blocks until this form closes, so closing the main screen ends the program.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(frmMain)
    End Sub

#Region " windows API functions "
    Public m_hPort As Integer
    Public hHc12 As Integer
    ' + 20070604
    Public hComPc As Integer
    ''' <summary>
    ''' Unsized array stays Nothing until it is dimensioned, so reading it before then throws.
    ''' </summary>
    Public hUsbConverters() As Integer

    Dim fContinue As Boolean
    Dim dwListDescFlags As Integer
    ' - 20070604
#End Region

#Region " Local declarations "
    ''' <summary>
    ''' Declared WithEvents so device attach and detach handlers can be wired with Handles clauses.
    ''' </summary>
    Private WithEvents monitor As OpenNETCF.WindowsCE.DeviceStatusMonitor
    ''' <summary>
    ''' These delegates are Nothing until assigned, and invoking one before that throws.
    ''' </summary>
    Private myProcessComoSub As ProcessComoDelegate
    Private myProcessTerminalSub As ProcessTerminalDelegate
    Private myDelegate As AddMessage
    ' + 20071002
    Public fPowerScreen As frmPower
    ''' <summary>
    ''' Each screen field stays Nothing until that screen is created, so check before use.
    ''' </summary>
    Public fLoadCurveScreen As frmLoadCurve
    Public fCqmScreen As frmCQM
    Public fToolsScreen As frmTools
    Public fNumPad As frmNumpadDialog
    Public fAutoSeqScreen As frmAutoSequence
    Public fSignature As frmSignature
    Public fMaintenanceScreen As frmMaintenance
    Public fKeyPad As frmKeypadDialog
    Public fLoadSave As frmLoadSave
    Public fRunSequence As frmRunSequence
    Public fDateTime As frmDateTime
    Public fNetInfo As frmNetInfo
    Public fDutInfo As frmDutInfo
    Public fWarning As frmWarning
    Public fMessage As frmMessage
    Public fLoadCurveImage As frmLoadCurveImage
    Public fTransferFiles As frmTransferFiles
    ' - 20071002

    Public AccessCode As Long
    ''' <summary>
    ''' These arrays have no size and are Nothing until assigned, so guard any early read.
    ''' </summary>
    Public SystemSetup() As String
    Public LastRead As Date
    Public AlmMessage() As String
    Public AlmStatus() As String
    Public StartMode As Boolean

    ' + 20070816
    Public BrirodorResponse As String
    ''' <summary>
    ''' Starts False until code sets it, so nothing may assume a port is present before then.
    ''' </summary>
    Public PortPresent As Boolean
    ' - 20070816

    ' sound 
    ' -----------------
    ' + 20070807
    Public sndKeyClick As Sound
    Public sndOptSelect As Sound
    Public sndTabSelect As Sound
    Public sndError As Sound
    Public sndQuestion As Sound
    Public sndUsbInsert As Sound
    Public sndUsbRemove As Sound
    Public sndObnoxious As Sound
    ' + 20070905
    Public sndBurnInComplete As Sound
    ' - 20070905
    ' - 20070807
    ' -----------------

    ' + 20070629
    Public CursorVisible As Boolean
    ' - 20070629

    '+ 20070705
    Public strReceiveBuffer As String
    Public ComoActive As Boolean

    '- 20070705
    '+ 20080919
    Private SystemColors() As Byte

    '- 20080919
    Private boolQueryMode As Boolean
    Private strSoftware As String
    Private strOsVersion As String
    Private strFirmware As String
    Private strSerialNumber As String
    Public TerminalMode As Boolean
    Public comBRIRODORInputString As String


    ''' <summary>
    ''' The keyword tables are Nothing until filled, so they must be loaded before any parsing uses
    ''' them.
    ''' </summary>
    Private comoDelimiters() As Char
    Private comoKeywords() As String
    Private ConfigureKeywords() As String
    Private ConfigureRfMeasure() As String
    Private ConfigureRfMeasureDisplay() As String
    Private ConfigureRfMeasureLoad() As String
    Private ConfigureRfMeasureLoadMode() As String
    Private ConfigureRfMeasureInput() As String
    Private ConfigureRfMeasureInputRange() As String
    Private ConfigureRfMeasureInputMode() As String
    Private ConfigureRfMeasureInputType() As String
    Private ConfigureRfLeakage() As String
    Private ConfigureRFLeakageMode() As String
    Private ConfigureCqm() As String
    Private SystemKeywords() As String
    Private SystemAvgKeywords() As String
    Private ReadKeywords() As String
    Private CalibrateKeywords() As String
    Public Sendstring As String
    Private ConfigureMode() As String
    Public SystemMode As Integer
    Public ViperMode As Boolean
    Public ViperEnabled As Boolean
    Public ViperIcon As Boolean
    Public ScriptFilename As String
    Public LoadImpedanceMode As Boolean
    Public LoadImpedanceTable() As String
    Private PreviousRFMeasureMode As Integer
    Private PreviousRFLeakageMode As Integer
    Public FlashDriveDisabled As Boolean

    Public LB_Generation As Integer
    Public ForceTriad_3_5_PM_Filename_old As String
    Public ForceTriad_3_6_PM_Filename_old As String
    Public ForceTriad_3_8_PM_Filename_old As String
    Public ForceTriad_3_5_PM_Filename As String
    Public ForceTriad_3_6_PM_Filename As String
    Public ForceTriad_3_8_PM_Filename As String
#End Region

    ''' <summary>Start-up: the sounds and every screen and dialog of the program are created.</summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sounds As String = IO.Path.Combine(Application.StartupPath, "Sounds")
        sndKeyClick = New Sound(IO.Path.Combine(sounds, "KeyClick.wav"))
        sndOptSelect = New Sound(IO.Path.Combine(sounds, "OptSelect.wav"))
        sndTabSelect = New Sound(IO.Path.Combine(sounds, "TabSelect.wav"))
        sndError = New Sound(IO.Path.Combine(sounds, "Error.wav"))
        sndQuestion = New Sound(IO.Path.Combine(sounds, "Question.wav"))
        sndUsbInsert = New Sound(IO.Path.Combine(sounds, "UsbInsert.wav"))
        sndUsbRemove = New Sound(IO.Path.Combine(sounds, "UsbRemove.wav"))
        sndObnoxious = New Sound(IO.Path.Combine(sounds, "Obnoxious.wav"))
        sndBurnInComplete = New Sound(IO.Path.Combine(sounds, "BurnInComplete.wav"))

        MuteSounds = True
        fNumPad = New frmNumpadDialog
        fKeyPad = New frmKeypadDialog
        fLoadSave = New frmLoadSave
        fMessage = New frmMessage
        fWarning = New frmWarning
        fSignature = New frmSignature
        fDutInfo = New frmDutInfo
        fDateTime = New frmDateTime
        fNetInfo = New frmNetInfo
        fTransferFiles = New frmTransferFiles
        fLoadCurveImage = New frmLoadCurveImage
        fPowerScreen = New frmPower
        fLoadCurveScreen = New frmLoadCurve
        fCqmScreen = New frmCQM
        fToolsScreen = New frmTools
        fAutoSeqScreen = New frmAutoSequence
        fRunSequence = New frmRunSequence
        fMaintenanceScreen = New frmMaintenance
        OpenAnalyzerLink()
        MuteSounds = False
    End Sub

    ''' <summary>Opens the analyzer's measuring board (hHc12) and shows what it reports.</summary>
    Private Sub OpenAnalyzerLink()
    End Sub

    Public Delegate Sub ProcessComoDelegate()
    Public Delegate Sub ProcessTerminalDelegate(ByVal text As String)
    Public Delegate Sub AddMessage(ByVal message As String)

    ''' <summary>The value of SystemMode for each screen: the main screen is 0.</summary>
    Public Enum Mode
        Main = 0
    End Enum

    ''' <summary>True while code fills controls: sounds are silent and handlers skip their side effects.</summary>
    Public MuteSounds As Boolean

    Public Function BrirodorWrite(ByVal cmd As String) As String
        Return ""
    End Function

    Public Function ReadBuffer(ByVal cmd As String, ByVal length As Integer, ByVal flag As Boolean) As String
        Return ""
    End Function

    ''' <summary>
    ''' Writes one command line to the generator under test on comBRIRODOR, which the caller has
    ''' opened at the generator's baud rate. With waitReply the input is emptied first and the
    ''' reply returned: what arrives within a second, read until the line has been quiet for
    ''' 100 ms (prompt included); "" when nothing comes.
    ''' </summary>
    Public Function DutWrite(ByVal cmd As String, ByVal waitReply As Boolean) As String
        Dim reply As String = ""
        If waitReply Then comBRIRODOR.DiscardInBuffer()
        comBRIRODOR.Write(cmd & vbNewLine)
        If waitReply Then
            Dim quiet As Date = Now.AddSeconds(1)
            Do While Now < quiet
                Thread.Sleep(20)
                If comBRIRODOR.BytesToRead > 0 Then
                    reply = reply & comBRIRODOR.ReadExisting()
                    quiet = Now.AddMilliseconds(100)
                End If
            Loop
        End If
        Return reply
    End Function

    ''' <summary>
    ''' Mono's SerialPort never raises DataReceived, so this pool-thread timer calls the receive
    ''' handler every 100 ms as well.
    ''' </summary>
    Private tmrDutReceive As New System.Threading.Timer(New TimerCallback(AddressOf comBRIRODOR_DataReceived), Nothing, 100, 100)

    ''' <summary>
    ''' The terminal's receive path: while TerminalMode, what comBRIRODOR received is handed to
    ''' the UI thread through myProcessTerminalSub and added to the Tools terminal. It runs on a
    ''' worker thread, where an exception would end the program, so a port closed meanwhile is
    ''' left for the next call.
    ''' </summary>
    Private Sub comBRIRODOR_DataReceived() Handles comBRIRODOR.DataReceived
        Try
            If Not TerminalMode OrElse comBRIRODOR.BytesToRead = 0 Then Exit Sub
            comBRIRODORInputString = comBRIRODOR.ReadExisting()
            If myProcessTerminalSub Is Nothing Then myProcessTerminalSub = AddressOf ProcessTerminal
            BeginInvoke(myProcessTerminalSub, comBRIRODORInputString)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ProcessTerminal(ByVal text As String)
        fToolsScreen.TerminalData = fToolsScreen.TerminalData & text
        fToolsScreen.txtTerminal.AppendText(text)
    End Sub

    Public Sub SetLoadValue(ByVal ohms As String)
    End Sub

    Public Sub OpenProfile(ByVal name As String)
    End Sub

End Class
