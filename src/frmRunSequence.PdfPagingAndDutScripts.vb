' Lays out paged PDF output for the sequence report and drives device-under-test setup over the
' shared serial port frmMain.comBRIRODOR. PrintNewPdfPage starts each page and resets the shared
' yOffset cursor, and CheckPdfPageBreak and ResizePdfString call it when that cursor nears the
' bottom margin. pdfPage is passed ByRef so callers go on drawing on the new page. SendViperScript
' opens a 115200-baud session, checks the reported build against the loaded sequence name and
' downloads a command script line by line, and LookForViperend closes that session once no later
' step needs it. The power-level routine builds a hex byte command into DutCommand(1), which the
' trigger routine later resends along with DutCommand(0) at 19200 baud.
Imports System.Threading
Imports System.IO
Imports System.Globalization
Imports O2S.Components.PDF4NET
Imports O2S.Components.PDF4NET.PDFTextDrawOptions
Imports O2S.Components.PDF4NET.Graphics
Imports O2S.Components.PDF4NET.Graphics.Fonts
Imports O2S.Components.PDF4NET.Graphics.Shapes
Imports System.Object

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'pdf stuff

    Private Sub CheckPdfPageBreak(ByRef pdfDoc As PDFDocument, ByRef pdfPage As PDFPage, Optional ByVal CurrentStep As Integer = 0, Optional ByVal BottomMargin As Single = 0.5)
        ' The threshold is measured up from the physical page bottom in cxyInch units, so the
        ' default BottomMargin of 0.5 breaks once yOffset passes half an inch above the bottom;
        ' the new page's title marks CurrentStep as continued.
        If yOffset > cyPhysPage - BottomMargin * cxyInch Then
            Call PrintNewPdfPage(pdfDoc, pdfPage, True, CurrentStep)
        End If
    End Sub
    Private Sub PrintNewPdfPage(ByRef pdfDoc As PDFDocument, ByRef pdfPage As PDFPage, Optional ByVal ContinueStep As Boolean = False, Optional ByVal CurrentStepNumber As Integer = 0)
        Dim pen As PDFPen
        Dim sngLineHeigth As Single
        Dim TextFont As PDFFont
        Dim pdfBrush As PDFBrush
        Dim strText As String

        ' Assigning the ByRef pdfPage is what redirects all of the caller's later drawing to the
        ' new page; PageNumber and yOffset are shared fields, so each call adds one to the count
        ' and restarts the vertical cursor at cyOff.
        pdfPage = pdfDoc.AddPage
        PageNumber = PageNumber + 1
        yOffset = cyOff

        TextFont = New PDFFont(PDFFontFace.Helvetica, 10)
        TextFont.Bold = True
        pdfBrush = New PDFBrush(New PDFRgbColor(Color.Black))

        sngLineHeigth = 0

        sngLineHeigth = 10
        strText = ""
        'Print header
        strText = "Autosequence: "
        ' The header row has a bold label at the left margin, the sequence name 1.06 inch to its
        ' right, and the page number right-aligned against the right margin, all on the same
        ' yOffset line.
        pdfPage.Canvas.DrawText(strText, TextFont, Nothing, pdfBrush, cxOff, yOffset, 0, PDFTextAlign.MiddleLeft)

        TextFont.Bold = False
        strText = frmMain.fAutoSeqScreen.lblSequenceName.Text
        pdfPage.Canvas.DrawText(strText, TextFont, Nothing, pdfBrush, cxOff + 1.06 * cxyInch, yOffset, 0, PDFTextAlign.MiddleLeft)

        TextFont.Bold = True
        strText = "Page " & PageNumber
        pdfPage.Canvas.DrawText(strText, TextFont, Nothing, pdfBrush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.MiddleRight)

        ' Spacing from cyOff is 10 * 1.25 = 12.5 after the header row, 12 * 1.25 = 15 of gap, 12
        ' after the title and 12 / 3 = 4 after the rule, so body text starts 43.5 units below
        ' cyOff.
        yOffset += sngLineHeigth * 1.25

        sngLineHeigth = 12
        TextFont.Size = 12
        yOffset += sngLineHeigth * 1.25

        TextFont.Bold = True
        strText = "Test Details:"
        ' CurrentStepNumber is zero-based, so a step index of 4 prints "Step 5 Continued".
        If ContinueStep = True Then
            strText = strText & " Step " & CurrentStepNumber + 1 & " Continued"
        End If

        pdfPage.Canvas.DrawText(strText, TextFont, Nothing, pdfBrush, cxOff, yOffset, 0, PDFTextAlign.MiddleLeft)
        yOffset += sngLineHeigth

        pen = New PDFPen(New PDFRgbColor(Color.Black), 1)
        pdfPage.Canvas.DrawLine(pen, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
        yOffset += sngLineHeigth / 3
    End Sub

    Private Function ResizePdfString(ByRef pdfDoc As PDFDocument, ByRef pdfPage As PDFPage, ByVal InputString As String, ByVal MaxWidth As Integer, ByVal PrintFont As System.Drawing.Font, Optional ByVal Xlocation As Integer = 0, Optional ByVal StepNumber As Integer = 0) As String
        Dim NewString As String

        NewString = ""
        'Don't change below " " includes space and carriage return
        InputString = Replace(InputString, vbCrLf, " " & vbCrLf)
        Dim bmp As System.Drawing.Bitmap
        Dim grfx As System.Drawing.Graphics
        Dim StringSize As SizeF
        Dim StringArray() As String
        Dim CurrentString As String
        CurrentString = ""
        StringArray = Split(InputString, " ")

        Dim LineDone As Boolean
        LineDone = False
        Dim TextFont As PDFFont
        TextFont = New PDFFont
        TextFont.FontFace = PDFFontFace.Helvetica
        Dim TextJustification As PDFTextFormatOptions
        TextJustification = New PDFTextFormatOptions
        TextJustification.Align = PDFTextAlign.MiddleLeft
        TextJustification.ClipText = PDFClipText.Word
        TextJustification.LineSpacing = 1

        'Create a bitmap for measuring text
        bmp = New Drawing.Bitmap(pdfPage.Width, pdfPage.Height)
        grfx = Drawing.Graphics.FromImage(bmp)

        Dim num As Integer
        For num = 0 To UBound(StringArray)
            ' CurrentString holds all text wrapped so far on this page plus the next word, so its
            ' measured height grows with the number of lines and its width is that of the widest
            ' line.
            CurrentString = CurrentString & StringArray(num) & " "
            StringSize = grfx.MeasureString(CurrentString, PrintFont)
            ' When the text so far would run past half an inch above the page bottom, what was
            ' wrapped for this page is drawn as a text box, a continued-step page is started, and
            ' wrapping restarts from empty strings; the word being processed then becomes the
            ' first word of the new page.
            If StringSize.Height + yOffset > cyPhysPage - 0.5 * cxyInch Then
                pdfPage.Canvas.DrawTextBox(NewString, TextFont, Nothing, New PDFBrush(New PDFRgbColor(Color.Black)), Xlocation, yOffset, pdfPage.Width - cxOff - Xlocation, pdfPage.Height - yOffset, TextJustification)
                PrintNewPdfPage(pdfDoc, pdfPage, True, StepNumber)
                NewString = ""
                CurrentString = ""
                StringSize = grfx.MeasureString(CurrentString, PrintFont)
            End If

            ' A word that makes the line wider than MaxWidth less cxOff starts a new line. Right
            ' after a page break the measured empty string has no width, so that word starts the
            ' page without an extra break.
            If StringSize.Width > MaxWidth - cxOff Then
                NewString = NewString & vbCrLf & StringArray(num) & " "
            Else
                NewString = NewString & StringArray(num) & " "
            End If
            CurrentString = NewString
        Next num

        grfx.Dispose()
        bmp.Dispose()
        ' Only the text for the last page is returned; earlier pages were already drawn here, so
        ' the caller draws the result at the current yOffset on the possibly replaced pdfPage.
        Return NewString
    End Function

    Private Sub SendViperScript()
        ' Uses field 20 of CurrentStep as the trigger field, and shows progress on this form's own
        ' panel and progress bar.
        SendViperScript(CurrentStep(20), pnlDutUpdate, pgbConfigureDUT)
    End Sub

    ''' <summary>
    ''' Prepares a ForceTriad (trigger field "2,0,1,...") for remote control, showing the download
    ''' on the given panel and progress bar: the runner's, or the load curve screen's.
    ''' </summary>
    Friend Sub SendViperScript(ByVal TriggerField As String, ByVal pnlDutUpdate As Panel, ByVal pgbConfigureDUT As ProgressBar)
        If frmMain.comBRIRODOR.IsOpen = False Then
            frmMain.comBRIRODOR.Open()
        End If

        Dim ScriptArray() As String
        ' Padding to five elements lets a short trigger field such as "2,0,1" be indexed up to
        ' field 4 without going out of range.
        ScriptArray = Split(TriggerField, ",")
        If UBound(ScriptArray) < 4 Then
            ReDim Preserve ScriptArray(4)
        End If
        Dim ViperVersion As String
        ViperVersion = ""
        Dim VerArray() As String
        ReDim VerArray(0)
        VerArray(0) = ""

        Dim ExpectedVersion As String
        ExpectedVersion = ""

        Dim VersionMismatch As Integer
        VersionMismatch = 0
        ' Work is done only for a trigger field starting 2,0,1; if ViperEnabled is already True,
        ' the sub returns after only making sure the port is open.
        If ScriptArray(0) = 2 Then
            If ScriptArray(1) = 0 And ScriptArray(2) = 1 Then
                If frmMain.ViperEnabled = True Then
                    Exit Sub
                End If
                frmMain.comBRIRODOR.BaudRate = 115200
                GalveviaMessageBox.GalveviaMsgbox("Make sure the ForceTriad is:" & vbCrLf & "   - Powered ON" & vbCrLf & "   - No longer in Demo Mode" & vbCrLf & "   - Connected by RS232 cable", vbOKOnly, "Preparing for Communication")
GetViperVersion:
                ' The loop condition never becomes true. The loop ends only through Exit Do after
                ' a download or a cancelled error, Exit Sub on abort, a missing file or a version
                ' error, or through GoTo GetViperVersion, which restarts the handshake after the
                ' DUT is power-cycled.
                Do Until 1 = 0
                    AbortTest = False
                    pnlDutUpdate.Visible = True
                    pgbConfigureDUT.Value = 0
                    System.Windows.Forms.Application.DoEvents()
                    frmMain.DutWrite("viper", True)
                    'set global flag to viper
                    frmMain.ViperMode = True


                    ' The build report is requested twice with a 500 ms pause, and only the second
                    ' reply is parsed; between them, AbortTest being True hides the panel and
                    ' returns.
                    ViperVersion = frmMain.DutWrite("system.report.build", True)
                    If AbortTest = True Then
                        pnlDutUpdate.Visible = False
                        Exit Sub
                    End If
                    Thread.Sleep(500)
                    ViperVersion = frmMain.DutWrite("system.report.build", True)
                    ViperVersion = Replace(ViperVersion, vbCrLf, "")
                    ViperVersion = Replace(ViperVersion, "viper", "")
                    ' Example: a cleaned reply of "3.62.1" gives major 3 and minor 62, inside 60
                    ' to 89. If the sequence name contains "3-50", it goes to VersionError with
                    ' mismatch 2; otherwise the script downloads. Fewer than three parts, or a
                    ' major other than 3, goes to VersionError with mismatch 0.
                    VerArray = Split(ViperVersion, ".")
                    'make sure we get a valid ver number
                    If UBound(VerArray) >= 2 Then
                        'Major version
                        If VerArray(0) = 3 Then
                            'minor version
                            If VerArray(1) >= 50 And VerArray(1) <= 89 Then
                                ''version 3-50 to 3-89
                                If VerArray(1) >= 50 And VerArray(1) <= 59 Then
                                    'see if autosequence matches
                                    If InStr(frmMain.fAutoSeqScreen.lblSequenceName.Text, "3-60") Then
                                        VersionMismatch = 1
                                        ExpectedVersion = "3.6/3.8"
                                        GoTo VersionError
                                    End If
                                End If
                                If VerArray(1) >= 60 And VerArray(1) <= 89 Then
                                    'see if autosequence matches
                                    If InStr(frmMain.fAutoSeqScreen.lblSequenceName.Text, "3-50") Then
                                        VersionMismatch = 2
                                        ExpectedVersion = "3.5"
                                        GoTo VersionError
                                    End If
                                End If

                                ' optScriptDefault selects the embedded resource script; otherwise
                                ' the file named by frmMain.ScriptFilename is read from the fixed
                                ' Configuration folder.
                                If frmMain.optScriptDefault.Checked = True Then
                                    'read viper string from resource.resx file
                                    Dim ViperScript As String
                                    ViperScript = My.Resources.Resource1.MILATRO_ViperScript_Secure__Ver12
                                    'create string array
                                    Dim sArray() As String
                                    sArray = Split(ViperScript, vbCrLf)
                                    'send script command and wait for response
                                    Dim viperResponse As String = ""
                                    Dim num As Integer
                                    For num = 0 To UBound(sArray)
                                        ' Lines starting with // are not sent. Lines containing
                                        ' secure.script pass False as DutWrite's second argument,
                                        ' and all others pass True.
                                        If Microsoft.VisualBasic.Left(sArray(num), 2) <> "//" Then
                                            'look for viper secure script commands, set flag
                                            If InStr(sArray(num), "secure.script") <> 0 Then
                                                viperResponse = frmMain.DutWrite(sArray(num), False)
                                            Else
                                                viperResponse = frmMain.DutWrite(sArray(num), True)
                                            End If
                                            'failure response should be: unrecognized command
                                            If InStr(LCase(viperResponse), "unrecognized command") <> 0 Then
                                                'play error sound
                                                frmMain.sndError.Play()
                                                'tell user we failed
                                                If GalveviaMessageBox.GalveviaMsgbox("Unrecognized command response from DUT." & vbCrLf & vbCrLf & "Cycle power on DUT and press OK when it is finished booting.", vbOKCancel, "Download Error") = vbCancel Then
                                                    ' Cancel leaves the whole outer loop and skips the
                                                    ' rest of the script. OK clears both session flags
                                                    ' and restarts from the "viper" handshake, so the
                                                    ' script is sent again from its first line.
                                                    Exit Do
                                                End If
                                                frmMain.ViperEnabled = False
                                                frmMain.ViperMode = False
                                                GoTo GetViperVersion
                                            End If
                                            If AbortTest = True Then
                                                pnlDutUpdate.Visible = False
                                                Exit Do
                                            End If

                                        End If
                                        ' Comment lines are skipped but still advance the progress
                                        ' bar, so the last line gives 100 (a one-line script too).
                                        pgbConfigureDUT.Value = (num + 1) * 100 / (UBound(sArray) + 1)
                                    Next num
                                Else
                                    Dim scriptLength As Integer
                                    scriptLength = 0
                                    Dim strFileName As String = "\Hard Disk\BRIRODOR-2400\Configuration\" & frmMain.ScriptFilename
                                    If Not File.Exists(strFileName) Then
                                        frmMain.sndError.Play()
                                        GalveviaMessageBox.GalveviaMsgbox("Unable to find script file, browse to file on main screen and try again.", vbOKOnly, "Download Script")
                                        pnlDutUpdate.Visible = False
                                        Exit Sub
                                    End If
                                    Dim CurrentLine As String
                                    ' The file is read once only to count its lines so the
                                    ' progress bar can be scaled, then reopened for sending; a
                                    ' four-line file gives 25, 50, 75 and 100, with comment lines
                                    ' still counted.
                                    Using CurrentReader As New StreamReader(strFileName)
                                        Do
                                            CurrentLine = CurrentReader.ReadLine
                                            scriptLength = scriptLength + 1
                                        Loop Until CurrentReader.EndOfStream
                                        CurrentReader.Close()
                                    End Using
                                    Dim lineNum As Integer
                                    Dim DutResponse As String
                                    Dim lstring As String
                                    Using NewReader As New StreamReader(strFileName)
                                        lineNum = 0
                                        Do
                                            lstring = NewReader.ReadLine
                                            DutResponse = ""

                                            lineNum = lineNum + 1
                                            If Microsoft.VisualBasic.Left(lstring, 2) <> "//" Then
                                                'look for viper secure script commands, set flag
                                                If InStr(lstring, "secure.script") <> 0 Then
                                                    DutResponse = frmMain.DutWrite(lstring, False)
                                                Else
                                                    DutResponse = frmMain.DutWrite(lstring, True)
                                                End If
                                                'failure response should be: unrecognized command
                                                If InStr(LCase(DutResponse), "unrecognized command") <> 0 Then
                                                    'play error sound
                                                    frmMain.sndError.Play()
                                                    'tell user we failed
                                                    If GalveviaMessageBox.GalveviaMsgbox("Unrecognized command response from DUT." & vbCrLf & vbCrLf & "Cycle power on DUT and press OK when it is finished booting.", vbOKCancel, "Download Error") = vbCancel Then
                                                        ' This Exit Do leaves only the reader loop; the Exit
                                                        ' Do after the If block then leaves the outer loop,
                                                        ' so cancel and abort end the same way as in the
                                                        ' resource branch.
                                                        Exit Do
                                                    End If
                                                    frmMain.ViperEnabled = False
                                                    frmMain.ViperMode = False
                                                    GoTo GetViperVersion
                                                End If
                                                If AbortTest = True Then
                                                    pnlDutUpdate.Visible = False
                                                    Exit Do
                                                End If

                                            End If
                                            pgbConfigureDUT.Value = CInt(lineNum * 100 / scriptLength)
                                        Loop Until NewReader.EndOfStream

                                        NewReader.Close()
                                    End Using
                                End If
                                ' Leaving here skips VersionError, so ViperMode stays True from
                                ' the handshake for the steps that follow.
                                Exit Do
                            Else
                                ' A minor version outside 50 to 89 keeps mismatch 0 and falls
                                ' through into VersionError below.
                                VersionMismatch = 0
                            End If
                        Else
                            GoTo VersionError
                        End If
                    Else
                        GoTo VersionError
                    End If
VersionError:
                    ' Every version failure ends here. The message depends on VersionMismatch: 0
                    ' for an unsupported build, and 1 or 2 when the sequence name belongs to the
                    ' other build line. Both session flags are then cleared and the sub returns
                    ' without downloading.
                    frmMain.sndError.Play()
                    pnlDutUpdate.Visible = False

                    ''''***********************************************************************************************
                    'need to display same title in scrolling textarea
                    GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
                    Select Case VersionMismatch
                        Case 0
                            GalveviaMessageBox.GalveviaMsgbox("Reported ForceTriad Version: " & ViperVersion & vbCrLf & "The ForceTriad Software detected is not compatible with an available PM Autosequence" & vbCrLf & "Please contact MelreVia.", vbOKOnly, "ForceTriad Version Error")
                        Case 1
                            GalveviaMessageBox.GalveviaMsgbox("Reported ForceTriad Version: " & ViperVersion & vbCrLf & "The ForceTriad Software detected is not compatible with this Autosequence. Please select the ForceTriad_3-60_PM.ssq Autosequence.", vbOKOnly, "ForceTriad Version Error")
                        Case 2
                            GalveviaMessageBox.GalveviaMsgbox("Reported ForceTriad Version: " & ViperVersion & vbCrLf & "The ForceTriad Software detected is not compatible with this Autosequence. Please select the ForceTriad_3-50_PM.ssq Autosequence.", vbOKOnly, "ForceTriad Version Error")
                    End Select

                    GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
                    ''''***********************************************************************************************

                    pnlDutUpdate.Visible = False
                    frmMain.ViperMode = False
                    frmMain.ViperEnabled = False
                    Exit Sub
                Loop
                pnlDutUpdate.Visible = False
                ' DoEvents lets the hidden panel repaint before control returns.
                System.Windows.Forms.Application.DoEvents()
            End If
        End If

    End Sub
    Private Sub LookForViperend()
        Dim nextStep As Integer
        ' Scanning from SequenceStep, any entry whose first Chr(1)-separated field is not "0"
        ' makes the sub return with the session left open. If every remaining entry has "0", or
        ' none remain, the DUT is sent the two closing commands and both session flags are
        ' cleared.
        nextStep = SequenceStep
        Dim num As Integer
        Dim CurrentStep() As String
        For num = nextStep To UBound(frmMain.fAutoSeqScreen.AutoSequence)
            CurrentStep = Split(frmMain.fAutoSeqScreen.AutoSequence(num), Chr(1))
            If CurrentStep(0) <> "0" Then
                Exit Sub
            End If
        Next num
        frmMain.DutWrite("configure.rem.enable", True)
        frmMain.DutWrite("quit", False)
        frmMain.ViperMode = False
        frmMain.ViperEnabled = False
    End Sub

    Private Sub imgSequencePdfCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequencePdfCancel.Click
        frmMain.sndKeyClick.Play()
        pnlPdfMenu.Visible = False
    End Sub

    Private Sub imgSequencePdfDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequencePdfDetails.Click
        frmMain.sndKeyClick.Play()
        pnlPdfMenu.Visible = False
        lblPrintProgress.Text = "Saving PDF File."
        ' The report routine receives only the file name, so the PrintDetails field set just
        ' before the call is what distinguishes this button from the summary button.
        PrintDetails = True
        PrintPdfAutoSequenceReport(frmMain.fLoadSave.FullFilename)
        ' The label changes back only after the report call returns.
        lblPrintProgress.Text = "Printing In Progress."
    End Sub

    Private Sub imgSequencePdfSummary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequencePdfSummary.Click
        frmMain.sndKeyClick.Play()
        pnlPdfMenu.Visible = False
        lblPrintProgress.Text = "Saving PDF File."
        PrintDetails = False
        PrintPdfAutoSequenceReport(frmMain.fLoadSave.FullFilename)
        lblPrintProgress.Text = "Printing In Progress."
    End Sub

    Public Sub ConfigureCONMEDGenerator()
        'set the baud rate and open the port
        If frmMain.comBRIRODOR.BaudRate <> 19200 Then
            If frmMain.comBRIRODOR.IsOpen = True Then
                frmMain.comBRIRODOR.Close()
            End If
            frmMain.comBRIRODOR.BaudRate = 19200
        End If
        If frmMain.comBRIRODOR.IsOpen = False Then
            frmMain.comBRIRODOR.Open()
        End If

        Dim Trigger As String
        ' Trigger is field 0 of CurrentStep. A value of 1 sends DutCommand(0) and then
        ' DutCommand(1), which the power-level routine below fills. A value of 2 sends only
        ' DutCommand(0). Any other value sends nothing but still closes the port.
        Trigger = CurrentStep(0)
        Select Case Trigger
            'single trigger
            Case 1
                Dim num As Integer
                For num = 0 To 1
                    Dim strSubBytes() As String
                    Dim CrcBytes() As String
                    Dim value As Object
                    ' A command may hold several messages separated by "x". Every comma-separated
                    ' field is parsed as a hex byte and written raw, with a 100 ms pause after
                    ' each message; "A0,01xA0,02" writes A0 and 01, pauses, then writes A0 and 02.
                    strSubBytes = Split(DutCommand(num), "x")
                    Dim i As Integer
                    Dim j As Integer
                    For i = 0 To UBound(strSubBytes)
                        CrcBytes = Split(strSubBytes(i), ",")
                        For j = 0 To UBound(CrcBytes)
                            value = [Byte].Parse(CrcBytes(j), NumberStyles.HexNumber)
                            frmMain.comBRIRODOR.BaseStream.WriteByte(CByte(value))
                        Next
                        Thread.Sleep(100)
                    Next
                Next num
                'dual trigger
            Case 2
                Dim strSubBytes() As String
                Dim CrcBytes() As String
                Dim value As Object
                strSubBytes = Split(DutCommand(0), "x")
                Dim i As Integer
                Dim j As Integer
                For i = 0 To UBound(strSubBytes)
                    CrcBytes = Split(strSubBytes(i), ",")
                    For j = 0 To UBound(CrcBytes)
                        value = [Byte].Parse(CrcBytes(j), NumberStyles.HexNumber)
                        frmMain.comBRIRODOR.BaseStream.WriteByte(CByte(value))
                    Next
                    Thread.Sleep(100)
                Next i

        End Select
        frmMain.comBRIRODOR.Close()

    End Sub

    ''' <summary>
    ''' Builds a three-field hex command from the trigger configuration and Power, appends two
    ''' fields from GetCrc, escapes it, prefixes "22", stores it in DutCommand(1) and writes it at
    ''' once.
    ''' </summary>
    Private Sub SetCONMEDPowerLevel(ByVal Power As String)
        Dim strSubBytes() As String
        Dim BaseCommand(2) As String
        Dim AppendedCommand As String
        Dim Crc As String
        Dim CrcBytes() As String

        'power doesn't change when making a measurement so always send this command
        'Power must be set before any other command
        If frmMain.comBRIRODOR.BaudRate <> 19200 Then
            If frmMain.comBRIRODOR.IsOpen = True Then
                frmMain.comBRIRODOR.Close()
            End If
            frmMain.comBRIRODOR.BaudRate = 19200
        End If
        If frmMain.comBRIRODOR.IsOpen = False Then
            frmMain.comBRIRODOR.Open()
        End If


        Dim Trigger As String
        Dim num As Integer
        ' TriggerConfig fields 2 and 3 choose the first byte, the same way for trigger values 0
        ' and 1: device 0 or 3 gives "01", 1 or 4 gives "02", and 2 gives "03". Any other value
        ' leaves BaseCommand(0) empty.
        Trigger = TriggerConfig(2)
        Select Case Trigger
            'single trigger
            Case 0
                Dim device As String
                device = TriggerConfig(3)
                Select Case device
                    Case 0, 3
                        BaseCommand(0) = "01"
                    Case 1, 4
                        BaseCommand(0) = "02"
                    Case 2
                        BaseCommand(0) = "03"
                End Select
                'dual trigger
            Case 1
                Dim device As String
                device = TriggerConfig(3)
                Select Case device
                    Case 0, 3
                        BaseCommand(0) = "01"
                    Case 1, 4
                        BaseCommand(0) = "02"
                    Case 2
                        BaseCommand(0) = "03"
                End Select
        End Select

        ' Power is split into high and low hex bytes. "100" gives 00 and 64. "300" gives Hex 12C,
        ' padded to 012C, so 01 and 2C.
        If Power < 256 Then
            BaseCommand(1) = "00"
            BaseCommand(2) = Hex(Power)
        Else
            Dim strSubBytes2 As String
            strSubBytes2 = "0" & Hex(Power)
            BaseCommand(1) = Microsoft.VisualBasic.Left(strSubBytes2, 2)
            BaseCommand(2) = Microsoft.VisualBasic.Right(strSubBytes2, 2)
        End If
        Crc = frmMain.fAutoSeqScreen.GetCrc(BaseCommand)
        ' The first two and the last two characters of GetCrc's result become two more fields.
        AppendedCommand = Join(BaseCommand, ",") & "," & Microsoft.VisualBasic.Left(Crc, 2) & "," & Microsoft.VisualBasic.Right(Crc, 2)

        CrcBytes = Split(AppendedCommand, ",")
        ' Each field equal to 22 becomes 23,62 and each 23 becomes 23,63, so 22 appears only as
        ' the leading field added next. The 23 test cannot re-match a replaced field, because that
        ' field now reads "23,62".
        If InStr(AppendedCommand, "22") Or InStr(AppendedCommand, "23") Then
            For num = 0 To UBound(CrcBytes)
                If CrcBytes(num) = "22" Then
                    CrcBytes(num) = "23,62"
                End If
                If CrcBytes(num) = "23" Then
                    CrcBytes(num) = "23,63"
                End If
            Next
        End If
        DutCommand(1) = "22," & Join(CrcBytes, ",")

        'commands could be more than 1 string, break down into valid commands
        strSubBytes = Split(DutCommand(1), "x")
        Dim i As Integer
        Dim j As Integer
        Dim value2 As Object

        'write it
        For i = 0 To UBound(strSubBytes)
            CrcBytes = Split(strSubBytes(i), ",")
            For j = 0 To UBound(CrcBytes)
                value2 = [Byte].Parse(CrcBytes(j), NumberStyles.HexNumber)
                frmMain.comBRIRODOR.BaseStream.WriteByte(CByte(value2))
            Next
            Thread.Sleep(100)
        Next i
        frmMain.comBRIRODOR.Close()

    End Sub

End Class
