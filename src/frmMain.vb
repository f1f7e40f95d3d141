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
        D2XX_mod.FT_Open(0, hHc12)
        strFirmware = BrirodorWrite("syst:ver?")
        ' The assembly version is reported as the software version.
        strSoftware = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        ' Registry.GetValue gives Nothing when the Ident key itself is missing.
        strOsVersion = Registry.GetValue("HKEY_LOCAL_MACHINE\Ident", "SysVersion", "6.0.0")
        If strOsVersion Is Nothing Then strOsVersion = "6.0.0"
        strSerialNumber = BrirodorWrite("cal:set_serial_number?")
        lblFirmware.Text = strFirmware : fToolsScreen.lblFirmware.Text = strFirmware
        lblSoftware.Text = strSoftware : fToolsScreen.lblSoftware.Text = strSoftware
        lblOsVersion.Text = strOsVersion : fToolsScreen.lblOsVersion.Text = strOsVersion
        lblSerialNumber.Text = strSerialNumber : fToolsScreen.lblSerialNumber.Text = strSerialNumber
        ' The board keeps the date as "M,dd,yyyy"; the labels show the same fields with slashes.
        Dim tempDate As String = Replace(BrirodorWrite("cal:set_caldate?"), ",", "/")
        If IsDate(tempDate) Then
            lblCalDueDate.Text = Format(CDate(tempDate), "M/dd/yyyy")
            lblCalDue.Text = "Cal Due: " & lblCalDueDate.Text
        End If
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

    ''' <summary>
    ''' Sends one command line (cmd and CR) to the analyzer's board on hHc12, with ComoActive raised
    ''' during the exchange. A query (ending in "?") returns the reply line without its CR, or ""
    ''' when none comes within a second; any other command returns "".
    ''' </summary>
    Public Function BrirodorWrite(ByVal cmd As String) As String
        ComoActive = True
        Try
            If Not SendToBoard(cmd) OrElse Not cmd.EndsWith("?") Then Return ""
            Return ReadFromBoard(-1)
        Finally
            ComoActive = False
        End Try
    End Function

    ''' <summary>
    ''' Sends cmd and returns the length raw bytes of the reply (fewer when they do not come within a
    ''' second), one character per byte as Chr gives it, so that Asc gives each byte back. Every
    ''' caller passes flag True.
    ''' </summary>
    Public Function ReadBuffer(ByVal cmd As String, ByVal length As Integer, ByVal flag As Boolean) As String
        ComoActive = True
        Try
            If Not SendToBoard(cmd) Then Return ""
            Return ReadFromBoard(length)
        Finally
            ComoActive = False
        End Try
    End Function

    Private Function SendToBoard(ByVal cmd As String) As Boolean
        Dim DataToWrite() As Byte = System.Text.Encoding.ASCII.GetBytes(cmd & vbCr)
        Dim BytesWritten As Integer
        D2XX_mod.FT_Purge(hHc12, D2XX_mod.D2XX_constants.FT_PURGE_TX Or D2XX_mod.D2XX_constants.FT_PURGE_RX)
        Return D2XX_mod.FT_Write(hHc12, DataToWrite, DataToWrite.Length, BytesWritten) = D2XX_mod.FT_STATUS.FT_OK
    End Function

    ''' <summary>Reads length bytes from the board, or one CR-ended line when length is negative.</summary>
    Private Function ReadFromBoard(ByVal length As Integer) As String
        Dim RxBytes(255) As Byte
        Dim RxBytesRead, ftdiQueueStatus, ftdiTxQueue, ftdiEvent As Integer
        Dim RxData As New System.Text.StringBuilder
        Dim TicksLast As Integer = System.Environment.TickCount And &H7FFFFFFF
        Do While RxData.Length <> length AndAlso (System.Environment.TickCount And &H7FFFFFFF) - TicksLast < 1000
            D2XX_mod.FT_GetStatus(hHc12, ftdiQueueStatus, ftdiTxQueue, ftdiEvent)
            If ftdiQueueStatus > 0 Then
                If length >= 0 Then ftdiQueueStatus = Math.Min(ftdiQueueStatus, length - RxData.Length)
                D2XX_mod.FT_Read(hHc12, RxBytes, Math.Min(ftdiQueueStatus, RxBytes.Length), RxBytesRead)
                For i As Integer = 0 To RxBytesRead - 1
                    If length < 0 AndAlso RxBytes(i) = 13 Then Return RxData.ToString
                    RxData.Append(Chr(RxBytes(i)))
                Next
            Else
                Thread.Sleep(1)
            End If
        Loop
        Return If(length < 0, "", RxData.ToString)
    End Function

    Public Function DutWrite(ByVal cmd As String, ByVal waitReply As Boolean) As String
        Return ""
    End Function

    ''' <summary>
    ''' Sets the analyzer's internal load. In LoadImpedanceMode the value is an impedance: the
    ''' resistance sent is interpolated between the LoadImpedanceTable rows ("ohms,impedance") around
    ''' it, or along the nearest two rows beyond the table's ends.
    ''' </summary>
    Public Sub SetLoadValue(ByVal ohms As String)
        If LoadImpedanceMode AndAlso LoadImpedanceTable IsNot Nothing AndAlso UBound(LoadImpedanceTable) > 0 Then
            Dim Rows As New SortedList(Of Double, Double)
            For Each Row As String In LoadImpedanceTable
                Dim Pair() As String = Split(Row, ",")
                If UBound(Pair) > 0 AndAlso Not Rows.ContainsKey(Val(Pair(1))) Then Rows.Add(Val(Pair(1)), Val(Pair(0)))
            Next
            If Rows.Count > 1 Then
                Dim Z As Double = Val(ohms)
                Dim i As Integer = 1
                Do While i < Rows.Count - 1 AndAlso Rows.Keys(i) < Z
                    i += 1
                Loop
                ohms = Format(Rows.Values(i - 1) + (Z - Rows.Keys(i - 1)) * (Rows.Values(i) - Rows.Values(i - 1)) / (Rows.Keys(i) - Rows.Keys(i - 1)), "0")
            End If
        End If
        BrirodorWrite("conf:load:val " & ohms)
    End Sub

    Public Sub OpenProfile(ByVal name As String)
    End Sub

End Class
