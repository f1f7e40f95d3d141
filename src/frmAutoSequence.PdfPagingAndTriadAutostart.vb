' Lays out paged PDF report output, loads a preset autosequence after reading the connected
' device's software version over a serial link, and builds a checksummed device command. The PDF
' routines share the form's yOffset cursor and PageNumber counter. Callers advance yOffset as they
' draw, and CheckPdfPageBreak or ResizePdfString calls PrintNewPdfPage when the cursor nears the
' bottom margin. PrintNewPdfPage hands back a fresh page through its ByRef argument and resets the
' cursor below a new header. The autostart handler uses frmMain's serial port, picks a sequence
' file by version and fills AutoSequence and the step list, while the command builder fills
' DutCommand using GetCrc for its checksum.
Option Explicit On
Imports System.IO
Imports System.Drawing

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    'PDF Print Variables'

    Public Structure PrintHeader
        ''' <summary>
        ''' Each PrintHeader groups one header line's text with its font face, size, style, position
        ''' and StringFormat alignment.
        ''' </summary>
        Public HeaderText As String
        Public FontName As String
        Public FontSize As Single
        Public FontStyle As System.Drawing.FontStyle
        Public PrintLocation As Integer
        Public PrintAlignment As Drawing.StringFormat
    End Structure

    ''' <summary>
    ''' Starts a continuation page for CurrentStep once the cursor passes the bottom margin, given
    ''' in inches and converted with cxyInch; with the default of 0.5 the break comes inside the
    ''' last half inch. pdfPage is ByRef so the caller's variable follows the new page.
    ''' </summary>
    Private Sub CheckPdfPageBreak(ByRef pdfDoc As O2S.Components.PDF4NET.PDFDocument, ByRef pdfPage As O2S.Components.PDF4NET.PDFPage, Optional ByVal CurrentStep As Int32 = 0, Optional ByVal BottomMargin As Single = 0.5)
        If yOffset > cyPhysPage - BottomMargin * cxyInch Then PrintNewPdfPage(pdfDoc, pdfPage, True, CurrentStep)
    End Sub

    ''' <summary>
    ''' Adds a page, increments the shared PageNumber, redraws the header and leaves yOffset just
    ''' under the header rule, where callers continue drawing. ContinueStep adds a continuation note
    ''' for CurrentStepNumber.
    ''' </summary>
    Private Sub PrintNewPdfPage(ByRef pdfDoc As O2S.Components.PDF4NET.PDFDocument, ByRef pdfPage As O2S.Components.PDF4NET.PDFPage, Optional ByVal ContinueStep As Boolean = False, Optional ByVal CurrentStepNumber As Int32 = 0)
        Dim pdfPenBlack As O2S.Components.PDF4NET.Graphics.PDFPen
        Dim SmallLineSpacing As Single
        Dim pdfPenBrush As O2S.Components.PDF4NET.Graphics.PDFBrush
        Dim pdfFont As New O2S.Components.PDF4NET.Graphics.Fonts.PDFFont(O2S.Components.PDF4NET.Graphics.Fonts.PDFFontFace.Helvetica, 10)
        Dim strPrint As String

        ' Replacing pdfPage here is why document and page are passed ByRef down the call chain;
        ' the caller's later drawing lands on this new page.
        pdfPage = pdfDoc.AddPage
        PageNumber += 1

        yOffset = cyOff

        pdfFont.Bold = True
        pdfPenBrush = New O2S.Components.PDF4NET.Graphics.PDFBrush(New O2S.Components.PDF4NET.Graphics.PDFRgbColor(Color.Black))
        SmallLineSpacing = 0.0!
        SmallLineSpacing = 10.0!
        strPrint = ""
        strPrint = "Autosequence: "
        pdfPage.Canvas.DrawText(strPrint, pdfFont, Nothing, pdfPenBrush, cxOff, yOffset, 0, O2S.Components.PDF4NET.Graphics.PDFTextAlign.TopLeft)
        pdfFont.Bold = False
        strPrint = lblSequenceName.Text
        ' The name is shifted 1.06 inch right so it follows the bold label on the same line.
        pdfPage.Canvas.DrawText(strPrint, pdfFont, Nothing, pdfPenBrush, cxOff + 1.06 * cxyInch, yOffset, 0, O2S.Components.PDF4NET.Graphics.PDFTextAlign.TopLeft)

        pdfFont.Bold = True
        strPrint = "Page " & PageNumber
        ' Right-aligned at the right margin, so the number grows leftward as the page count gains
        ' digits.
        pdfPage.Canvas.DrawText(strPrint, pdfFont, Nothing, pdfPenBrush, cxPhysPage - cxOff, yOffset, 0, O2S.Components.PDF4NET.Graphics.PDFTextAlign.TopRight)
        ' The header advances the cursor 43.5 units below cyOff in total: 10*1.25 here, 12*1.25
        ' for the title gap, 12 after the Test Details line and 12/3 after the rule.
        yOffset += SmallLineSpacing * 1.25

        '' Draw Title Bar line
        SmallLineSpacing = 12.0!
        pdfFont.Size = 12 ' controls fontsize so text isn't centered vertically on the line
        yOffset += SmallLineSpacing * 1.25

        pdfFont.Bold = True
        strPrint = "Test Details:"
        ' CurrentStepNumber is zero-based, so index 4 prints 'Step 5 Continued'.
        If ContinueStep = True Then strPrint += " Step " & CurrentStepNumber + 1 & " Continued"
        pdfPage.Canvas.DrawText(strPrint, pdfFont, Nothing, pdfPenBrush, cxOff, yOffset, 0, O2S.Components.PDF4NET.Graphics.PDFTextAlign.TopLeft)
        yOffset += SmallLineSpacing

        pdfPenBlack = New O2S.Components.PDF4NET.Graphics.PDFPen(New O2S.Components.PDF4NET.Graphics.PDFRgbColor(Color.Black), 1)
        pdfPage.Canvas.DrawLine(pdfPenBlack, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
        yOffset += SmallLineSpacing / 3
    End Sub

    ''' <summary>
    ''' Measures the text word by word on a page-sized bitmap and inserts vbNewLine before any word
    ''' that would push a line past MaxWidth less cxOff. If the pending text would reach the
    ''' half-inch bottom margin, what fits is drawn at Xlocation and a continuation page for
    ''' StepNumber is started. The returned string is only the remainder, which the caller still has
    ''' to draw at yOffset.
    ''' </summary>
    Private Function ResizePdfString(ByRef pdfDoc As O2S.Components.PDF4NET.PDFDocument, ByRef pdfPage As O2S.Components.PDF4NET.PDFPage, ByVal InputString As String, ByVal MaxWidth As Integer, ByVal PrintFont As System.Drawing.Font, Optional ByVal Xlocation As Integer = 0, Optional ByVal StepNumber As Integer = 0) As String
        'Resizes a pdf string that would normally go past the right side of the page
        'Output string has added "\r\n" where the string should wrap
        Dim bm As System.Drawing.Bitmap
        Dim Measurement As System.Drawing.SizeF
        Dim FirstLine As Boolean
        Dim PrintableString As String = ""
        ' Putting a space before each existing line break lets the split below keep the break
        ' attached to the start of the next word, where MeasureString still sees it.
        InputString = Replace(InputString, vbNewLine, " " & vbNewLine)
        Dim NextCheckString As String
        Dim SplitString() As String
        Dim gr As Drawing.Graphics
        Dim pdfFont As O2S.Components.PDF4NET.Graphics.Fonts.PDFFont
        Dim tfm As O2S.Components.PDF4NET.Graphics.Shapes.PDFTextFormatOptions
        NextCheckString = "" ' if the text is empty check the first line
        ' Consecutive spaces yield empty entries, which are added back as extra spaces.
        SplitString = Split(InputString, " ") ' splits the string by space
        FirstLine = False
        pdfFont = New O2S.Components.PDF4NET.Graphics.Fonts.PDFFont()
        pdfFont.FontFace = O2S.Components.PDF4NET.Graphics.Fonts.PDFFontFace.Helvetica
        tfm = New O2S.Components.PDF4NET.Graphics.Shapes.PDFTextFormatOptions
        tfm.Align = O2S.Components.PDF4NET.Graphics.PDFTextAlign.TopLeft
        tfm.ClipText = O2S.Components.PDF4NET.Graphics.Shapes.PDFClipText.None
        tfm.LineSpacing = 1

        bm = New Bitmap(CInt(pdfPage.Width), CInt(pdfPage.Height))

        gr = Graphics.FromImage(bm)
        For intX = 0 To UBound(SplitString)
            NextCheckString = NextCheckString & SplitString(intX) & " " 'this will check the string when concatenated by the next word in the sequence
            ' MeasureString honours the embedded line breaks, so Width is the widest line and
            ' Height grows with every wrapped line.
            Measurement = gr.MeasureString(NextCheckString, PrintFont)
            ' Height is counted from the current cursor, so the test asks whether the whole
            ' pending block would run into the margin.
            If Measurement.Height + yOffset > cyPhysPage - 0.5 * cxyInch Then ' if the string has the potential to go past the bottom go ahead and print it
                ' Only text gathered before the current word is drawn; the current word starts the
                ' new page.
                pdfPage.Canvas.DrawTextBox(PrintableString, pdfFont, Nothing, New O2S.Components.PDF4NET.Graphics.PDFBrush(New O2S.Components.PDF4NET.Graphics.PDFRgbColor(Drawing.Color.Black)), Xlocation, yOffset, pdfPage.Width - cxOff - Xlocation, pdfPage.Height - yOffset, tfm)
                PrintNewPdfPage(pdfDoc, pdfPage, True, StepNumber)
                PrintableString = ""
                NextCheckString = ""
                ' Measuring the empty string gives zero width, so the current word goes onto the
                ' fresh page without a leading break.
                Measurement = gr.MeasureString(NextCheckString, PrintFont)
            End If

            ' Because NextCheckString holds all earlier lines, only a word that widens the last
            ' line past the limit triggers a break; earlier lines were already within it.
            If Measurement.Width > MaxWidth - cxOff Then
                PrintableString = PrintableString & vbNewLine & SplitString(intX) & " "
            Else
                PrintableString = PrintableString & SplitString(intX) & " " ' if the string doesn't need to be wrapped it will concatenate up until an item breaks the threshold
            End If
            NextCheckString = PrintableString 'this will check the string when concatenated by the next word in the sequence
        Next intX
        ' The bitmap exists only to supply a Graphics for measuring and is released with it.
        gr.Dispose()
        bm.Dispose()
        ResizePdfString = PrintableString
    End Function

    ''' <summary>
    ''' Asks the user to ready the device, queries its software build over frmMain's serial port and
    ''' loads the matching preset sequence file. A missing, unrecognised or unlisted version ends at
    ''' IncorrectBrirodor.
    ''' </summary>
    Private Sub ImgAutostartTriad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImgAutostartTriad.Click
        Dim FilePath As String
        Dim IntLoopIncrement As Integer
        Dim ModelMessage As String
        Dim GetVersions(0) As String
        GetVersions(0) = ""

        GalveviaMsgbox("Make sure the ForceTriad is:" & vbNewLine & _
                  "   - Powered ON" & vbNewLine & _
                  "   - Connected by RS232 cable", MsgBoxStyle.OkOnly, "Preparing for Communication")
        ModelMessage = ""
        FilePath = ""

        IntLoopIncrement = 0
        ' The query runs at 115200 baud; a port already open at another rate is reopened at this
        ' rate, and one already at 115200 is reused.
        If frmMain.comBRIRODOR.IsOpen = False Then
            frmMain.comBRIRODOR.BaudRate = 115200
            frmMain.comBRIRODOR.Open()
        Else
            If frmMain.comBRIRODOR.BaudRate <> 115200 Then
                frmMain.comBRIRODOR.Close()
                frmMain.comBRIRODOR.BaudRate = 115200
                frmMain.comBRIRODOR.Open()
            End If
        End If

        ' At most five queries are made while IntLoopIncrement runs from 0 to 4: the first two
        ' empty replies are retried without parsing, later empty or non-3 replies add to the
        ' count, and a bad reply at 4 jumps to the failure block.
        While True
            pnlConnecting.Visible = True
            ' Lets the connecting panel paint, since the sleeps below block the UI thread.
            Application.DoEvents()
            ' The mode command is sent only once; the frmMain flags remember it across retries and
            ' are cleared after the query.
            If frmMain.ViperMode = False Then
                frmMain.comBRIRODOR.Write("viper" & vbNewLine)
                frmMain.ViperMode = True
                frmMain.ViperEnabled = True
            End If
            ' Discarding twice with pauses clears anything left over from the mode switch before
            ' the build query is written.
            frmMain.comBRIRODOR.DiscardInBuffer()
            Threading.Thread.Sleep(300)
            frmMain.comBRIRODOR.DiscardInBuffer()
            Threading.Thread.Sleep(300)
            frmMain.comBRIRODOR.Write("system.report.build" & vbNewLine)
            Threading.Thread.Sleep(300)
            ' Only what arrived within 300 ms of the query is read; a slower reply is seen as
            ' empty and retried.
            ModelMessage = frmMain.comBRIRODOR.ReadExisting()
            Threading.Thread.Sleep(300)
            If ModelMessage = "" Then
                If IntLoopIncrement < 2 Then
                    IntLoopIncrement = IntLoopIncrement + 1
                    GoTo GetConnection
                End If
            End If

            ' Strips line breaks, spaces, the mode word and prompt characters so the reply reduces
            ' to dotted numbers; for example, '3.60.12' splits into 3, 60 and 12.
            ModelMessage = Replace(ModelMessage, vbNewLine, "")
            ModelMessage = Replace(ModelMessage, " ", "")
            ModelMessage = Replace(ModelMessage, "viper", "")
            ModelMessage = Replace(ModelMessage, ">", "")

            GetVersions = Split(ModelMessage, ".")
            ' Only the major number is tested here; the minor number is matched after the loop.
            If GetVersions(0) = "3" Then ' Currently the only ForceTriad is 3.xx and the only defferent version is 4.xx (the 2030, so check for true only of 3)
                Exit While
            Else
                If IntLoopIncrement >= 4 Then

                    GoTo IncorrectBrirodor

                End If
                IntLoopIncrement = IntLoopIncrement + 1
                GoTo GetConnection

            End If

' Target of the retry jumps; the loop is left only by Exit While or the jump to the failure block.
GetConnection:
        End While

        'This keeps just the version numbers for comparison.
        ModelMessage = GetVersions(0) & "." & GetVersions(1)

        'End the connection with the ForceTriad
        frmMain.comBRIRODOR.Write("quit" & vbNewLine)
        ' The port is closed before the file is chosen, so the version-mismatch jump reaches
        ' IncorrectBrirodor with the port already closed.
        pnlConnecting.Visible = False
        If frmMain.comBRIRODOR.IsOpen = True Then
            frmMain.comBRIRODOR.Close()
        End If
        frmMain.ViperMode = False
        frmMain.ViperEnabled = False

        'Check the version to determine what set of commands to execute.
        If ModelMessage = "3.50" Then
            ' '3.50' has its own file, '3.60' and '3.80' share one, and any other version such as
            ' '3.70' is rejected.
            FilePath = frmMain.ForceTriad_3_5_PM_Filename
        ElseIf ModelMessage = "3.60" Or ModelMessage = "3.80" Then
            FilePath = frmMain.ForceTriad_3_6_PM_Filename
        Else
            GoTo IncorrectBrirodor
        End If

        ' Shows the full path while loading; it is trimmed to the bare file name only after a
        ' successful read.
        lblSequenceName.Text = FilePath

        ModelMessage = "" 'Reset this string since it often contains characters that are not always shown.
        frmMain.fLoadSave.Hide()
        pnlMenu.Visible = False
        imgEditStep.Visible = False
        imgDeleteStep.Visible = False
        imgInsertStep.Visible = False
        imgCopyStep.Visible = False
        imgSaveSequence.Visible = False
        Try
            Using sr As StreamReader = New StreamReader(FilePath)
                Dim sTemp As String
                Dim NewRow As Resco.Controls.AdvancedList.Row
                Dim IntTemp As Integer
                Dim sVersion As String

                sTemp = sr.ReadLine()
                ' A wrong first line stops the load before the list is cleared, so the previous
                ' steps stay shown.
                If sTemp <> "BRIRODOR-2400 AutoSequence Program" Then
                    GalveviaMsgbox("Error Reading AutoSequence File", MsgBoxStyle.OkOnly, "")
                    Exit Try
                End If
                NewRow = New Resco.Controls.AdvancedList.Row

                IntTemp = 0

                sVersion = sr.ReadLine()
                ' The second line is either the step count or a 'Versions: ' line followed by the
                ' count; a non-numeric count throws into the Catch.
                If InStr(sVersion, "Versions: ", CompareMethod.Text) < 1 Then
                    IntTemp = CInt(sVersion)
                Else
                    IntTemp = CInt(sr.ReadLine())
                End If

                frmMain.MuteSounds = True
                ' The count is the highest index, so a count of 12 gives 13 slots and 13 lines are
                ' read.
                ReDim AutoSequence(IntTemp)
                AdvancedList1.DataRows.Clear()
                For IntX = 0 To IntTemp
                    sTemp = sr.ReadLine

                    'Check to see if the AutoSequence(intx) (Must be outside of the sub) is new steps since previous PM versions did not have as many steps.
                    If sTemp <> Nothing Then

                        ' Past the end of the file ReadLine returns Nothing, and VB compares
                        ' Nothing equal to an empty string, so missing and blank lines are both
                        ' skipped and their slots stay Nothing.
                        AutoSequence(IntX) = sTemp
                        ' Chr(2) marks line breaks stored inside fields; they are restored before
                        ' the step is split on Chr(1).
                        AutoSequence(IntX) = Replace(AutoSequence(IntX), Chr(2), vbNewLine)
                        AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row)
                        ' Each step's row is made active before UpdateListFromSequence runs, with
                        ' SequenceStep holding that step's fields.
                        AdvancedList1.ActiveRowIndex = AdvancedList1.DataRows.Count - 1

                        SequenceStep = Split(AutoSequence(IntX), Chr(1))
                        ' Steps with fewer than 30 fields are padded to 30, field 25 is set to
                        ' '0,0' and the padded step is written back; a 26-field step gains fields
                        ' 26 to 29 and has field 25 replaced.
                        If UBound(SequenceStep) < 29 Then
                            Dim TempNumber As Object

                            TempNumber = UBound(SequenceStep)
                            ReDim Preserve SequenceStep(29)
                            For IntY2 As Integer = TempNumber + 1 To UBound(SequenceStep)
                                SequenceStep(IntY2) = ""
                            Next

                            SequenceStep(25) = "0,0"
                            AutoSequence(IntX) = Join(SequenceStep, Chr(1))

                        End If

                        UpdateListFromSequence()

                    End If
                Next

                sr.Close()
                AdvancedList1.ActiveRowIndex = -1
            End Using
            ' Keeps the text between the last backslash and the last dot, so 'presets\pm35.seq'
            ' becomes 'pm35'.
            lblSequenceName.Text = Mid(FilePath, (InStrRev(FilePath, "\")) + 1, InStrRev(FilePath, ".") - (InStrRev(FilePath, "\") + 1))
            frmMain.MuteSounds = False
        Catch ex As Exception
            ' Sounds are unmuted on both paths so a read error does not leave them muted.
            frmMain.MuteSounds = False
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
        AdvancedList1.SetScrollPos(0, 0, 0)

        Exit Sub

IncorrectBrirodor:
        frmMain.sndError.Play()
        pnlConnecting.Visible = False
        GalveviaMsgbox("Unable to find a compatible ForceTriad. Verify the connected ForceTriad has software" & vbNewLine & _
                  "version 3.5x or 3.6x. or 3.8x", MsgBoxStyle.OkOnly, "Connection Failure")
        frmMain.ViperMode = False
        frmMain.ViperEnabled = False

        ' Writing quit can throw when the port is already closed, as on the version-mismatch path,
        ' so the exception is ignored.
        Try
            frmMain.comBRIRODOR.Write("quit" & vbNewLine)
        Catch ex As Exception

        End Try

        If frmMain.comBRIRODOR.IsOpen = True Then
            frmMain.comBRIRODOR.Close()
        End If

    End Sub

    Private Sub pnlCopying_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Computes a 16-bit CRC with polynomial 0x1021 and a start value of zero, feeding each byte
    ''' most significant bit first, and returns lowercase hex. The single byte '01' gives '1021',
    ''' and a result of 0x0ABC gives '0abc'.
    ''' </summary>
    Public Function GetCrc(ByVal HexValues() As String) As String
        Dim crc As Integer = &H0
        Const polynominal As Integer = &H1021
        Dim bytes() As Byte = Nothing

        ' The byte array grows by one per hex string; an entry above FF or not valid hex makes
        ' CByte throw.
        For Each strValue As String In HexValues
            If IsNothing(bytes) Then
                ReDim bytes(0)
            Else
                ReDim Preserve bytes(bytes.Length)
            End If
            bytes(bytes.Length - 1) = CByte("&H" & strValue)
        Next

        For Each b As Byte In bytes
            For a = 0 To 7
                ' The message bit XORed with the bit leaving position 15 decides whether the
                ' polynomial is applied.
                Dim bit As Boolean = ((b >> (7 - a)) And 1) = 1
                Dim c15 As Boolean = ((crc >> 15) And 1) = 1
                ' crc is an Integer, so bits above 16 pile up during the loop and are removed by
                ' the mask at the end.
                crc <<= 1
                If c15 Xor bit Then
                    crc = crc Xor polynominal
                End If
            Next
        Next
        crc = crc And &HFFFF

        Dim crc_string As String

        ' Results below 0x1000 get leading zeros so callers can take two characters from each end
        ' as the high and low bytes.
        If crc < &H1000 Then
            If crc < &H100 Then
                crc_string = "00" + Convert.ToString(crc, 16)
            Else
                crc_string = "0" + Convert.ToString(crc, 16)
            End If
        Else
            crc_string = Convert.ToString(crc, 16)
        End If
        Return crc_string
    End Function

    ''' <summary>
    ''' Fills DutCommand(0) with the mode command for the selected model, output and mode and, when
    ''' step field 0 is 1, DutCommand(1) with a framed setting packet; entries 2 to 4 are always
    ''' cleared.
    ''' </summary>
    Private Sub BuildCONMEDCommand()
        Dim strArray(2) As String
        Select Case cboBRIRODORModel.SelectedIndex
            Case 0
                ' Outputs 0 and 3 use the Cut table, 1 and 4 the Coag table and 2 the Bipo table,
                ' indexed by mode; any other model index leaves DutCommand(0) as it was.
                Select Case cboDutOutput.SelectedIndex
                    Case 0, 3
                        DutCommand(0) = CONMED5000ModeCommandCut(cboDutMode.SelectedIndex)
                    Case 1, 4
                        DutCommand(0) = CONMED5000ModeCommandCoag(cboDutMode.SelectedIndex)
                    Case 2
                        DutCommand(0) = CONMED5000ModeCommandBipo(cboDutMode.SelectedIndex)
                End Select
            Case 1
                Select Case cboDutOutput.SelectedIndex
                    Case 0, 3
                        DutCommand(0) = CONMED2450ModeCommandCut(cboDutMode.SelectedIndex)
                    Case 1, 4
                        DutCommand(0) = CONMED2450ModeCommandCoag(cboDutMode.SelectedIndex)
                    Case 2
                        DutCommand(0) = CONMED2450ModeCommandBipo(cboDutMode.SelectedIndex)
                End Select
        End Select

        If SequenceStep(0) = 1 Then
            ' Both models give the same output codes: 01 for outputs 0 and 3, 02 for 1 and 4, and
            ' 03 for 2.
            Select Case cboBRIRODORModel.SelectedIndex
                Case 0
                    Select Case cboDutOutput.SelectedIndex
                        Case 0, 3
                            strArray(0) = "01"
                        Case 1, 4
                            strArray(0) = "02"
                        Case 2
                            strArray(0) = "03"
                    End Select
                Case 1
                    Select Case cboDutOutput.SelectedIndex
                        Case 0, 3
                            strArray(0) = "01"
                        Case 1, 4
                            strArray(0) = "02"
                        Case 2
                            strArray(0) = "03"
                    End Select

            End Select
            ' Splits the setting into high and low hex bytes: 100 gives '00' and '64', while 300
            ' gives '12C', padded to '012C', so '01' and '2C'.
            If imgBrirodorSetting.TextDefault < 256 Then
                strArray(1) = "00"
                strArray(2) = Hex(imgBrirodorSetting.TextDefault)
            Else
                Dim NewPowerValue As String = "0" & Hex(imgBrirodorSetting.TextDefault)
                strArray(1) = Strings.Left(NewPowerValue, 2)
                strArray(2) = Strings.Right(NewPowerValue, 2)
            End If
            ' The CRC covers only the three payload bytes, before escaping and before the leading
            ' 22 is added.
            Dim CrcValue As String = GetCrc(strArray)
            Dim TempString As String = Join(strArray, ",") & "," & Strings.Left(CrcValue, 2) & "," & Strings.Right(CrcValue, 2)
            Dim DefaultEnd() As String
            DefaultEnd = Split(TempString, ",")
            ' Fields equal to 22 become '23,62' and fields equal to 23 become '23,63'; a field
            ' already turned into '23,62' no longer equals '23', so it is not escaped twice.
            If InStr(TempString, "22") Or InStr(TempString, "23") Then ' convert ,22, to ,23,62, and convert ,23, to ,23,63,
                For kd = 0 To UBound(DefaultEnd)
                    If DefaultEnd(kd) = "22" Then
                        DefaultEnd(kd) = "23,62"
                    End If
                    If DefaultEnd(kd) = "23" Then
                        DefaultEnd(kd) = "23,63"
                    End If
                Next
            End If
            ' Payload 01,00,64 with no escaping needed yields '22,01,00,64,' followed by the two
            ' CRC bytes.
            DutCommand(1) = "22," & Join(DefaultEnd, ",")
        Else
            DutCommand(1) = ""
        End If
        DutCommand(2) = ""
        DutCommand(3) = ""
        DutCommand(4) = ""

    End Sub

End Class
