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

    ''' <summary>
    ''' Shows the main screen and brings it to the front: every screen returns with frmMain.Show()
    ''' and stays open behind it.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        BringToFront()
    End Sub

    ''' <summary>Once the main screen is up, the start-up screen of the profile is opened.</summary>
    Private Sub tmrLoadProfile_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoadProfile.Tick
        tmrLoadProfile.Enabled = False
        ' SystemSetup(5) is the start-up screen: 0 main, 1 RF measure, 2 leakage, 3 load curves,
        ' 4 sequence, 5 CQM.
        Select Case CInt(SystemSetup(5))
            Case 1 : cmdShowPower_Click(cmdShowPower, e)
            Case 2 : cmdShowPower_Click(imgLeakage, e)
            Case 3 : imgPowerCurve_Click(imgPowerCurve, e)
            Case 4 : imgAutoSequence_Click(imgAutoSequence, e)
            Case 5 : imgCqm_Click(imgCqm, e)
        End Select
    End Sub

    ''' <summary>
    ''' Measure opens frmPower in RF measure mode (SystemMode 1), Leakage in leakage mode (SystemMode 2)
    ''' with the stored leakage test selected; the analyzer is set to the mode shown before the first
    ''' reading.
    ''' </summary>
    Private Sub cmdShowPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowPower.Click, imgLeakage.Click
        ' Taps right after a screen has returned are ignored (tmrDebounce).
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        If sender Is imgLeakage Then SystemMode = 2 Else SystemMode = 1
        fPowerScreen.Show()
        fPowerScreen.BringToFront()
        fPowerScreen.lblRfMeasure.Visible = (SystemMode = 1)
        fPowerScreen.imgLeakageSelect.Visible = (SystemMode = 2)
        If SystemMode = 2 Then fPowerScreen.imgLeakageSelect.TextDefault = fPowerScreen.LeakageText(CInt(SystemSetup(14)))
        fPowerScreen.UpdateMeasureMode()
        ' The mode is sent as the screen's leakage test and generator type buttons send it.
        If SystemMode = 2 Then BrirodorWrite("conf:mode " & fPowerScreen.LeakageCommand(CInt(SystemSetup(14))))
        If SystemMode = 1 Then BrirodorWrite(If(fPowerScreen.imgDutIsolated.Checked, "conf:mode:power", "conf:mode:leak1a"))
        fPowerScreen.tmrRead.Enabled = True
        MuteSounds = False
    End Sub

    Private Sub imgPowerCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPowerCurve.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        fLoadCurveScreen.Show()
        fLoadCurveScreen.BringToFront()
    End Sub

    Private Sub imgAutoSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAutoSequence.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        fAutoSeqScreen.Show()
        fAutoSeqScreen.BringToFront()
    End Sub

    Private Sub imgCqm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgCqm.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        fCqmScreen.Show()
        fCqmScreen.BringToFront()
    End Sub

    Private Sub imgTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgTools.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        fToolsScreen.Show()
        fToolsScreen.BringToFront()
    End Sub

    Private Sub tmrDebounce_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDebounce.Tick
        tmrDebounce.Enabled = False
    End Sub

    Private Sub imgAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAbout.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        pnlAbout.Visible = True
    End Sub

    Private Sub imgBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBack.Click
        sndKeyClick.Play()
        pnlAbout.Visible = False
    End Sub

    ''' <summary>The faults panel lists AlmMessage with AlmStatus, one row each.</summary>
    Private Sub imgWarning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgWarning.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        UpdateFaultList()
        pnlErrors.Visible = True
    End Sub

    Private Sub UpdateFaultList()
        Dim i As Integer
        lstErrors.DataRows.Clear()
        For i = 0 To UBound(AlmMessage)
            lstErrors.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, -1, -1, New String() {AlmMessage(i), AlmStatus(i)}))
        Next
    End Sub

    ''' <summary>Drops the faults whose status is "Cleared"; the active ones stay listed.</summary>
    Private Sub imgWarningReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgWarningReset.Click
        Dim i As Integer
        Dim k As Integer = 0
        sndKeyClick.Play()
        For i = 0 To UBound(AlmMessage)
            If AlmStatus(i) <> "Cleared" Then
                AlmMessage(k) = AlmMessage(i)
                AlmStatus(k) = AlmStatus(i)
                k += 1
            End If
        Next
        ReDim Preserve AlmMessage(k - 1)
        ReDim Preserve AlmStatus(k - 1)
        UpdateFaultList()
    End Sub

    Private Sub imgHideErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHideErrors.Click
        sndKeyClick.Play()
        pnlErrors.Visible = False
    End Sub

    ''' <summary>The clock shows the program's own time (set in Tools, Set Time and Date).</summary>
    Private Sub tmrSysTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSysTime.Tick
        lblTime.Text = Format(OpenNETCF.WindowsCE.DateTimeHelper.LocalTime, "h:mm tt")
        lblDate.Text = Format(OpenNETCF.WindowsCE.DateTimeHelper.LocalTime, "MM/dd/yyyy")
    End Sub

    ''' <summary>
    ''' The ForceTriad script choice: the default script of the program, or a script file in
    ''' \Configuration (ScriptFilename) that the sequence runner downloads instead.
    ''' </summary>
    Private Sub cmdSetupScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetupScript.Click
        If tmrDebounce.Enabled Then Exit Sub
        sndKeyClick.Play()
        txtScriptFileName.Text = ScriptFilename
        pnlScriptSetup.Visible = True
    End Sub

    Private Sub imgScriptBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgScriptBrowse.Click
        sndKeyClick.Play()
        fLoadSave.lblLoadSaveTitle.Text = "Select Script File"
        fLoadSave.FileType = ".txt"
        fLoadSave.lblPath.Text = "\Configuration"
        fLoadSave.StartPath = "\Configuration"
        fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        fLoadSave.LastPath = fLoadSave.StartPath
        fLoadSave.UpdateFileList()
        If fLoadSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtScriptFileName.Text = Replace(fLoadSave.FullFilename, "\Hard Disk\BRIRODOR-2400\Configuration\", "")
        End If
        fLoadSave.Hide()
    End Sub

    Private Sub imgScriptOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgScriptOK.Click
        sndKeyClick.Play()
        ScriptFilename = txtScriptFileName.Text
        pnlScriptSetup.Visible = False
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
        ' Numbers and dates are read and written as on the device (en-US).
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Globalization.CultureInfo.DefaultThreadCurrentCulture = Thread.CurrentThread.CurrentCulture
        Dim Key As RegistryKey
        Dim Profile As String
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
        Me.Width = 320
        Me.Height = 240
        pnlAbout.Left = 6 : pnlAbout.Top = 54
        pnlErrors.Left = 0 : pnlErrors.Top = 0
        pnlScriptSetup.Left = 0 : pnlScriptSetup.Top = 0
        lblDate.Location = lblCalDue.Location
        AlmMessage = New String() {}
        AlmStatus = New String() {}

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
        ' Under Mono a form shown again comes back at its old place, behind the one that showed it,
        ' and is raised only once it is on the display: each screen and dialog is brought to the front
        ' right after it is shown.
        For Each f As Form In New Form() {fNumPad, fKeyPad, fLoadSave, fMessage, fWarning, fSignature, fDutInfo, fDateTime, fNetInfo, fTransferFiles, fLoadCurveImage, fPowerScreen, fLoadCurveScreen, fCqmScreen, fToolsScreen, fAutoSeqScreen, fRunSequence, fMaintenanceScreen}
            AddHandler f.VisibleChanged, Sub(s, a) If s.Visible Then s.BeginInvoke(New MethodInvoker(Sub() s.BringToFront()))
        Next
        OpenAnalyzerLink()

        ' The device's settings; a value never stored keeps its default.
        AccessCode = fMaintenanceScreen.imgAccessCode.TextDefault
        LoadImpedanceTable = New String() {"0,0"}
        Key = Registry.LocalMachine.OpenSubKey("Software\SyraLor")
        If Key IsNot Nothing Then
            AccessCode = Key.GetValue("AccessCode", AccessCode)
            FlashDriveDisabled = Key.GetValue("FlashDriveDisabled", "False")
            LoadImpedanceMode = Key.GetValue("ImpedanceMode", "False")
            LoadImpedanceTable = Key.GetValue("ImpedanceTable", LoadImpedanceTable)
            LB_Generation = Key.GetValue("LB_Generation", 0)
            Key.Close()
        End If
        ForceTriad_3_5_PM_Filename = "\Hard Disk\BRIRODOR-2400\Configuration\PM\Triad_3_5.seq"
        ForceTriad_3_6_PM_Filename = "\Hard Disk\BRIRODOR-2400\Configuration\PM\Triad_3_6.seq"
        ForceTriad_3_8_PM_Filename = "\Hard Disk\BRIRODOR-2400\Configuration\PM\Triad_3_8.seq"
        ScriptFilename = ""

        ' The stored profile, or the defaults when there is none.
        Profile = Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "Profile", "")
        If Profile <> "" AndAlso IO.File.Exists("\Hard Disk\BRIRODOR-2400\Configuration\" & Profile & ".pfl") Then
            OpenProfile(Profile)
        Else
            fToolsScreen.imgProfileDefault_Click(sender, e)
        End If

        tmrSysTime_Tick(sender, e)
        tmrSysTime.Enabled = True
        ' The start-up screen follows once the main screen is shown.
        tmrLoadProfile.Enabled = True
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
        Do While RxData.Length <> length AndAlso (((System.Environment.TickCount And &H7FFFFFFF) - TicksLast) And &H7FFFFFFF) < 1000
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
        ' \Configuration\name.pfl as the Tools profile save writes it: title, versions, the last
        ' index, then one value a line. It goes into SystemSetup and is applied as the defaults are.
        Dim i As Integer
        Using instance As New IO.StreamReader("\Hard Disk\BRIRODOR-2400\Configuration\" & name & ".pfl")
            instance.ReadLine()
            instance.ReadLine()
            ReDim SystemSetup(CInt(instance.ReadLine()))
            For i = 0 To UBound(SystemSetup)
                SystemSetup(i) = instance.ReadLine()
            Next
        End Using
        fToolsScreen.txtProfileName.Text = name
        fToolsScreen.ApplyProfile()
    End Sub

End Class
