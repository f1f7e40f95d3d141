' Prints an autosequence test report directly to a Windows printer device context chosen through a
' page setup dialog. The routine first draws a header with the logo, instrument and sequence
' names, DUT fields and signature, then a summary table with one row per step. When PrintDetails
' is set, it starts a new page and prints a detailed block for each step, laid out according to
' the step's type code. Step definitions come from frmMain.fAutoSeqScreen.AutoSequence and results
' from AutoSequenceResults: parallel arrays of Chr(1)-separated fields read at the same index.
' Positions are device pixels computed from the printer's pixels per inch, and the running
' vertical position yOffset lives outside this routine rather than being passed to CheckPageBreak,
' PrintNewPage or ResizeString. The document and page are started before any drawing, and the
' Finally block ends them and releases the device context.
Option Strict Off
Option Explicit On
Imports O2S.Components.PDF4NET


Imports System.Drawing
Imports MILATRO.GalveviaUsbPrint.Drawing
Imports System.IO
Imports Resco.Controls.AdvancedList
Imports Resco.Controls.DetailView
Imports System.Runtime.InteropServices

Imports Resco.Drawing

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    'Loop though all of the sequence results and print them all.
    Private Sub PrintAutoSequenceReport()
        ' PageNumber is reset to 1 at the start of every run, before the dialog is shown, so even
        ' a cancelled print leaves it at 1.
        PageNumber = 1
        Dim hDC As IntPtr = Nothing
        Dim hFont As IntPtr
        Dim hFontPrev As IntPtr
        Dim result As Integer
        ' The same settings structure is filled by InitDlgStruct, shown by ShowDialog, used by
        ' CreatePrinterDC to build the device context, and finally handed to PrintSetupDlg.Close
        ' in the Finally block.
        Dim PSD_Settings As PAGESETUPDLGSTRUCT = New GalveviaUsbPrint.Drawing.PAGESETUPDLGSTRUCT
        ' The key is created when missing and opened writable, because the value is written here
        ' and again on every exit.
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ControlPanel\Volume")
        ' The value stays at 1 for the whole print job and is set back to 0 on both exit paths:
        ' the early return after the dialog and the Finally block at the end.
        regKey.SetValue("Screen", 1)

        'FIND NEW FX. CALL TO INIT THE DLG STRUCTURE must be called before showing the dlg.
        PrintSetupDlg.InitDlgStruct(PSD_Settings, hDC)

        'CALL TO SHOW THE DIALOG.
        result = PrintSetupDlg.ShowDialog(PSD_Settings)
        'check results for OK(1) or error(0)
        If (result = 0) Then
            Dim strError As String
            'Ck for error 
            strError = PrintSetupDlg.GetErrorString()
            ' A result of 0 covers both a failure and a plain cancel; GetErrorString returns "Ok"
            ' when there was no error, and in that case no message box is shown.
            If strError <> "Ok" Then
                GalveviaMsgbox(strError, MsgBoxStyle.OkOnly, "PrintGdi")
            End If
            ' This return happens before the Try block starts, so the Finally cleanup does not run
            ' on this path; the registry value has to be reset and the key closed here by hand.
            regKey.SetValue("Screen", 0)
            regKey.Close()
            Return
        End If
        ' Both handles are given defined values before the Try, so the Finally block has something
        ' to pass to SelectObject and DeleteObject even when an exception is thrown before any
        ' drawing.
        hFont = IntPtr.Zero
        hFontPrev = IntPtr.Zero

        ' Everything from creating the DC to the last detail step is inside this Try. Any
        ' exception ends the report with a message and then falls through to the Finally cleanup,
        ' including conversion errors from malformed step fields that Option Strict Off only
        ' detects at run time.
        Try
            'Create the printer DC from the printer name passed.
            hdcPrinter = Printing.CreatePrinterDC(PSD_Settings)
            ' A zero handle means the DC could not be created; the bare exception routes control
            ' to the Catch, which reports it as a printer connection error.
            If (hdcPrinter.ToInt32() = 0) Then
                'Throw an exception if the DC cannot be created
                Throw New Exception

            End If

            ' When details are requested, the load curve form is shown, asked for its images and
            ' hidden again. This all runs before the progress panel appears and before the printer
            ' document is started.
            If PrintDetails Then
                frmMain.fLoadCurveImage.Show()
                frmMain.fLoadCurveImage.GetLoadCurveImages()
                frmMain.fLoadCurveImage.Hide()
            End If
            ' The progress bar starts at 0 and Refresh repaints the form now, because all the
            ' drawing that follows runs inside this same call.
            pnlPrintProgress.Visible = True
            pgbPrintStatus.Value = 0
            Me.Refresh()
            ' All drawing goes through this Graphics object built on the printer DC, so every
            ' coordinate and size below is in printer device pixels, not screen pixels.
            PrintGraphics = Graphics.FromHdc(hdcPrinter)

            'Start by creating the page
            'If you do not call StartPage, this struct is not required.
            Dim di As DOCINFO = New DOCINFO
            ' StartDoc reads cbSize to identify the structure, so it must be set before the call;
            ' Marshal.SizeOf gives the unmanaged size of the structure.
            di.cbSize = Marshal.SizeOf(di)
            'NOTE: Every call to StartDoc must have a subsequent call to
            'EndDoc, otherwise destroying device context will fail.
            Printing.StartDoc(hdcPrinter, di)

            'NOTE: Every call to StartPage must have a subsequent call to
            'EndPage, otherwise destroying device context will fail.
            'You can ALTERNATELY call EndPage prior to each call to StartPage.
            Printing.StartPage(hdcPrinter)

            'Get the page dimensions
            cxyInch = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.LOGPIXELSY)
            ' LOGPIXELSY is the vertical pixels per inch, but the same value is used for
            ' horizontal positions as well. If the driver reports 0, 150 is used instead so that
            ' inch-based positions and font sizes do not all collapse to zero.
            If (cxyInch = 0) Then cxyInch = 150
            Dim cxPage As Integer = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.HORZRES)
            Dim cyPage As Integer = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.VERTRES)
            ' The physical sizes cover the whole sheet in device pixels and the offsets are the
            ' unprintable margins. The right edge used for right-aligned text is cxPhysPage - 2 *
            ' cxOff; for example, an 8.5 inch sheet at 300 dpi with a 75 pixel offset gives 2550 -
            ' 150 = 2400.
            cxPhysPage = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.PHYSICALWIDTH)
            cyPhysPage = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.PHYSICALHEIGHT)
            cxOff = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.PHYSICALOFFSETX)
            cyOff = GdiGraphics.GetDeviceCaps(hdcPrinter, CAPS.PHYSICALOFFSETY)
            ' yOffset starts at the top margin, where the logo is drawn; it is reset below the
            ' logo before the header text is printed.
            yOffset = cyOff

            ' Print some text using graphics.DrawString() and a font based
            ' on the printer's digital resolution.
            Dim fontHeight As Single = 0
            Dim lineHeight As Single = 0
            Dim InstalledFonts As New System.Drawing.Text.InstalledFontCollection
            Dim FontFamilies() As FontFamily = InstalledFonts.Families


            Dim SectionPrinted() As String
            ReDim SectionPrinted(0)
            SectionPrinted(0) = ""

            Dim bmpLogo As Bitmap = My.Resources.Resource1.BC_Logo
            Dim Source As Rectangle
            Dim Destination As Rectangle
            Source = New Rectangle(0, 0, bmpLogo.Width, bmpLogo.Height)
            ' The logo box is 3.64 by 0.77 inches and is centred within the margin-reduced width.
            ' At 300 dpi with cxPhysPage 2550 and cxOff 75, x = (2550 - 1092 - 150) / 2 = 654, and
            ' the box is 1092 by 231 pixels.
            Destination = New Rectangle(CInt((cxPhysPage - (3.64) * cxyInch - 2 * cxOff) / 2), cyOff, CInt(3.64 * cxyInch), CInt(0.77 * cxyInch))
            ' Because DrawImage is given both a source and a destination rectangle, the whole
            ' bitmap is scaled into the box whatever its own pixel size.
            PrintGraphics.DrawImage(bmpLogo, Destination, Source, GraphicsUnit.Pixel)
            ' Progress values 5 to 20 mark the header stages; the detail loop at the end maps each
            ' step into the range 25 to 100.
            pgbPrintStatus.Value = 5


            '-------------------------------Print Header Information ----------------------------------
            'Print the basic info, the header.
            fontHeight = 12
            ' lineHeight serves both as the font em size (Font's default unit is points) and as
            ' the step for vertical spacing, so text and spacing scale together with printer
            ' resolution. With fontHeight 12 at 300 dpi it is 12 * 300 / 95, about 37.9.
            lineHeight = fontHeight * cxyInch / 95
            Dim f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
            Dim blackBrush = New SolidBrush(Color.Black)
            Dim PrintString As String = ""

            Dim stringF = New StringFormat()
            ' This one StringFormat is shared by every right-aligned draw. With Far alignment the
            ' x passed to DrawString is where the text ends, so passing cxPhysPage - cxOff * 2
            ' makes text finish at the right margin.
            stringF.Alignment = StringAlignment.Far

            pgbPrintStatus.Value = 10

            ' Header text starts directly under the logo: the 0.77 inch logo height plus the top
            ' offset.
            yOffset = 0.77 * cxyInch + cyOff
            PrintString = "BRIRODOR-2400 S/N: " & frmMain.fToolsScreen.lblSerialNumber.Text
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
            Dim SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
            'Print DutTested time info.
            If Not TestDate = "" Then
                PrintString = "Test Date: " & TestDate
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)
            End If
            pgbPrintStatus.Value = 15

            ' Each header line advances 1.75 lines; the two further advances below leave a blank
            ' line's gap before the DUT section.
            yOffset = yOffset + lineHeight * 1.75
            PrintString = "Autosequence: " & frmMain.fAutoSeqScreen.lblSequenceName.Text
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

            'print Calibration info if not blank
            If Not CalDueDate = "" Then
                PrintString = "Cal Due: " & CalDueDate
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)
            End If
            pgbPrintStatus.Value = 20

            'Move to the next line multiple times to get to the next line.
            yOffset = yOffset + lineHeight * 1.75
            yOffset = yOffset + lineHeight * 1.75


            'print DUT info
            'Print header line
            Dim penHeaderF As Pen = New Pen(Color.Black, (1 * cxyInch) / 95)
            lineHeight = (12 * cxyInch) / 95

            'Set font style, size, and text.
            f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
            PrintString = "DUT Information"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

            'Increment yaxis, set font, import data, and print data. The header is longer than this so use 1.5 and not 1.25.
            yOffset = yOffset + lineHeight * 1.5
            ' The regular font is used for label and value pairs: labels at the left margin and at
            ' 4 inches, values at 1.2 inches and 4.5 inches from the margin.
            f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
            PrintString = "Manufacturer: "
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
            ' A value is drawn only when its field is non-empty; an empty field gets an underline
            ' on the next advance instead, leaving a blank to fill in by hand.
            If frmMain.fDutInfo.txtDutManuf.Text <> "" Then
                PrintString = frmMain.fDutInfo.txtDutManuf.Text
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.2 * cxyInch, yOffset)
            End If
            PrintString = "ID #:"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4 * cxyInch, yOffset)
            If frmMain.fDutInfo.txtDutIdNumber.Text <> "" Then
                PrintString = frmMain.fDutInfo.txtDutIdNumber.Text
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4.5 * cxyInch, yOffset)
            End If

            'Increment yaxis, draw line, increment yaxis
            yOffset = yOffset + lineHeight * 1.25
            ' The underline sits 1.25 lines below the row and runs from the value column to a
            ' fixed x of 3.9 inches or 7.25 inches, positions that are not offset by cxOff.
            If frmMain.fDutInfo.txtDutManuf.Text = "" Then
                PrintGraphics.DrawLine(penHeaderF, CSng(cxOff + 1.2 * cxyInch), yOffset, CSng(3.9 * cxyInch), yOffset)
            End If
            If frmMain.fDutInfo.txtDutIdNumber.Text = "" Then
                PrintGraphics.DrawLine(penHeaderF, CSng(cxOff + 4.5 * cxyInch), yOffset, CSng(7.25 * cxyInch), yOffset)
            End If
            ' The 1.25 plus 0.75 line advances give a fixed pitch of two lines per DUT row,
            ' whether or not an underline was drawn.
            yOffset = yOffset + lineHeight * 0.75


            'Increment yaxis, set font, import data, and print data.

            PrintString = "Model:"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
            ' The Model and S/N row follows the same pattern as Manufacturer and ID: the value is
            ' printed when present, otherwise an underline is drawn after the 1.25-line advance.
            If frmMain.fDutInfo.txtDutModel.Text <> "" Then
                PrintString = frmMain.fDutInfo.txtDutModel.Text
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.2 * cxyInch, yOffset)
            End If
            PrintString = "S/N:"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4 * cxyInch, yOffset)
            If frmMain.fDutInfo.txtDutSerialNum.Text <> "" Then
                PrintString = frmMain.fDutInfo.txtDutSerialNum.Text
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4.5 * cxyInch, yOffset)
            End If


            'Increment yaxis, draw line, increment yaxis
            yOffset = yOffset + lineHeight * 1.25
            If frmMain.fDutInfo.txtDutModel.Text = "" Then
                PrintGraphics.DrawLine(penHeaderF, CSng(cxOff + 1.2 * cxyInch), yOffset, CSng(3.9 * cxyInch), yOffset)
            End If
            If frmMain.fDutInfo.txtDutSerialNum.Text = "" Then
                PrintGraphics.DrawLine(penHeaderF, CSng(cxOff + 4.5 * cxyInch), yOffset, CSng(7.25 * cxyInch), yOffset)
            End If

            yOffset = yOffset + lineHeight * 0.75

            'Increment yaxis, set font, import data, and print data. 
            PrintString = "Tested By:"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
            ' When a tester name is present, the signature image is printed under it; when it is
            ' empty, only an underline is drawn and no signature is printed.
            If Not frmMain.fDutInfo.txtDutTestedBy.Text = "" Then
                PrintString = frmMain.fDutInfo.txtDutTestedBy.Text
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.2 * cxyInch, yOffset)
                yOffset = yOffset + lineHeight * 1.5

                'Code to convert and print the signature
                Dim SigBmp As Bitmap = frmMain.fSignature.InkBox1.Image
                ' The captured signature bitmap is scaled into a 1.153 by 0.5 inch box in the
                ' value column; at 300 dpi that is 346 by 150 pixels.
                Source = New Rectangle(0, 0, SigBmp.Width, SigBmp.Height)
                Destination = New Rectangle(cxOff + 1.2 * cxyInch, yOffset, CInt(1.153 * cxyInch), CInt(0.5 * cxyInch))
                PrintGraphics.DrawImage(SigBmp, Destination, Source, GraphicsUnit.Pixel)

                ' After the signature the position moves down 1.5 lines and then 0.5625 lines
                ' (0.75 squared), which sets the gap before the next section.
                yOffset = yOffset + lineHeight * 1.5

                'Increment yaxis
                yOffset = yOffset + lineHeight * 0.75 * 0.75
            Else
                'Increment yaxis, Draw Line, increment yaxis
                yOffset = yOffset + lineHeight * 1.25
                ' The pen is recreated with the same 1/95 inch width as before; later separators
                ' and rules reuse whichever pen this variable holds.
                penHeaderF = New Pen(Color.Black, (1 * cxyInch) / 95)
                PrintGraphics.DrawLine(penHeaderF, CSng(cxOff + 1.2 * cxyInch), yOffset, CSng(3.9 * cxyInch), yOffset)

                yOffset = yOffset + lineHeight * 0.75
            End If


            '------------------------- End of print DUT Info section ------------------------------


            'Print Sequence name and Sequence results.
            yOffset = yOffset + lineHeight * 1.5
            ' Two 1.5-line gaps separate the DUT block from the sequence results heading.
            yOffset = yOffset + lineHeight * 1.5

            'Set font style, size, and text.
            f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
            ' The text of lblSequenceResults is printed as-is as a bold heading.
            PrintString = lblSequenceResults.Text
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

            '-----------------------------Test Summary Data -----------------------------


            yOffset = yOffset + lineHeight * 1.5

            ' A further 1.5-line gap is added before the Test Summary heading.
            yOffset = yOffset + lineHeight * 1.5

            'Set font style, size, and text.
            lineHeight = (12 * cxyInch) / 95
            f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
            PrintString = "Test Summary:"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

            yOffset = yOffset + lineHeight * 1.5
            ' The table switches to the smaller size: 10 * 300 / 95, about 31.6 at 300 dpi, for
            ' both the font and the row spacing.
            lineHeight = (10 * cxyInch) / 95
            f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)

            ' The column positions here are step at 0, type at 0.56 inches and title at 2.06
            ' inches. Measurement is right-aligned to end at 7.2 inches and status is
            ' right-aligned at the right margin. The row loop below reuses these same x values so
            ' rows line up under their headers.
            PrintString = "Step"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

            PrintString = "Step Type"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 0.56 * cxyInch, yOffset)

            PrintString = "Step Title"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2.06 * cxyInch, yOffset)

            'Measurement header
            PrintString = "Measurement"
            ' Measurement is right-aligned to end at 7.2 inches from the margin, using the shared
            ' Far-aligned StringFormat.
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 7.2 * cxyInch, yOffset, stringF)

            'Status Header
            PrintString = "Status"
            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)

            'Increment yaxis
            yOffset = yOffset + lineHeight + lineHeight * 0.75 * 0.75
            penHeaderF = New Pen(Color.Black, (1 * cxyInch) / 95)
            ' The rule spans from the left margin to the same right edge used for right-aligned
            ' text.
            PrintGraphics.DrawLine(penHeaderF, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)

            'Increment yaxis
            yOffset = yOffset + lineHeight * 0.75 * 0.75

            Dim PrintTestSummary() As String
            ReDim PrintTestSummary(29)
            'Print the sequence results
            For i As Integer = 0 To UBound(frmMain.fAutoSeqScreen.AutoSequence)
                'Convert the current results and the test sequence to local arrays.
                PrintTestSummary = Split(frmMain.fAutoSeqScreen.AutoSequence(i), Chr(1))
                ' In this routine a result has item 0 as the pass flag text, item 1 as notes and
                ' items from 2 onward as measurements. Result i is read for sequence step i, so
                ' both arrays must stay index-aligned and AutoSequenceResults must have at least
                ' as many entries.
                Dim ResultsArray As String() = Split(AutoSequenceResults(i), Chr(1))

                'Print the step number
                PrintGraphics.DrawString(Format(i + 1, "00"), f_tnew, blackBrush, cxOff, yOffset)
                ' SequenceType is indexed by field 0, the step type code that also drives the
                ' branches below; under Option Strict Off the string field is converted to an
                ' index at run time.
                PrintGraphics.DrawString(frmMain.fAutoSeqScreen.SequenceType(PrintTestSummary(0)), f_tnew, blackBrush, cxOff + 0.56 * cxyInch, yOffset)
                PrintGraphics.DrawString(PrintTestSummary(1), f_tnew, blackBrush, cxOff + 2.06 * cxyInch, yOffset)

                'Measurements
                stringF.Alignment = StringAlignment.Far
                ' Field 0 is compared with a number, so Option Strict Off converts the string
                ' numerically, and non-numeric text throws into the Catch. Type 1 steps show a
                ' measurement only when the results hold more than the flag and notes entries.
                If PrintTestSummary(0) = 1 And UBound(ResultsArray) > 1 Then
                    'A load curve with a load- print measurements
                    Dim LoadArray() As String = Split(PrintTestSummary(16), ",")
                    ' Field 16 is a comma list. When it has exactly seven items an eighth is added
                    ' as 0, so index 7 exists; the detail section pads it the same way.
                    If UBound(LoadArray) = 6 Then
                        ReDim Preserve LoadArray(7)
                        LoadArray(7) = 0
                    End If
                    ' Item 4 picks both the result entry and the unit. For example, item 4 = "1"
                    ' reads ResultsArray(3) and ToleranceArray(1), because under Option Strict Off
                    ' 2 + "1" adds numerically.
                    PrintString = ResultsArray(2 + LoadArray(4)) & " " & frmMain.fAutoSeqScreen.ToleranceArray(LoadArray(4))
                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 7.2 * cxyInch, yOffset, stringF)
                ElseIf PrintTestSummary(0) = 3 Then
                    ' Type 3 steps print ResultsArray(2) with an Ohms suffix only when the results
                    ' have a third entry and it is not empty.
                    If UBound(ResultsArray) < 2 Then
                        'No do nothing.
                    Else
                        If Not ResultsArray(2) = "" Then
                            PrintString = ResultsArray(2) & " Ohms"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 7.2 * cxyInch, yOffset, stringF)
                        End If
                    End If
                End If

                'Print Pass or Fail.
                If ResultsArray(0) = "True" Then
                    ' Only the exact, case-sensitive text "True" counts as a pass; "true", an
                    ' empty string or any other value prints Failed.
                    PrintString = "Passed"
                Else
                    PrintString = "Failed"
                End If
                ' The status is right-aligned at the right margin using the shared Far-aligned
                ' format.
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)
                'Increment yaxis
                yOffset = yOffset + lineHeight * 1.5
                'Check for page break
                CheckPageBreak(i, 0.5)


            Next i

            'If the Print Details flag is not set, stop printing.
            If PrintDetails = False Then
                ' When only the summary is printed, the bar jumps straight to 100 and is
                ' repainted, because the detail loop that normally advances it is skipped.
                pgbPrintStatus.Value = 100
                pgbPrintStatus.Refresh()
                ' The GoTo leaves the Try block, so the Finally block runs first, ending the page
                ' and the document and releasing the DC, before control reaches EndPrint.
                GoTo EndPrint
            End If

            'Move to the next page
            PrintNewPage(False, 0)


            'define font size and styles
            lineHeight = (10 * cxyInch) / 95

            'define blank rectangle around the image to be printed.
            Dim rect As New Rectangle(0, 0, 0, 0)

            'Print individual step data.
            For i As Integer = 0 To UBound(frmMain.fAutoSeqScreen.AutoSequence)
                ' The detail pass splits both arrays again for each step, with the same index
                ' pairing as the summary loop.
                PrintTestSummary = Split(frmMain.fAutoSeqScreen.AutoSequence(i), Chr(1))
                Dim ResultsArray As String() = Split(AutoSequenceResults(i), Chr(1))
                ' Field 20 is a comma list. ReDim Preserve sets it to exactly five entries
                ' (indexes 0 to 4), padding a short list with Nothing and cutting off any extra
                ' items, so the reads of indexes 0, 1 and 2 below stay within bounds.
                TriggerConfig = Split(PrintTestSummary(20), ",")
                ReDim Preserve TriggerConfig(4)

                'Print Step Number. header info.
                f_tnew.Dispose()
                ' Each font is disposed before being replaced, so switching many times between
                ' bold and regular inside the loop does not pile up undisposed GDI+ fonts.
                f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                PrintString = "Step Number: " & Format(i + 1, "00")
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

                'Print Step Type. Header info.
                PrintString = "Step Type: " & frmMain.fAutoSeqScreen.SequenceType(PrintTestSummary(0))
                stringF.Alignment = StringAlignment.Far
                ' The step type is right-aligned on the same line as the step number.
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)

                'Print Step Pass or Fail
                yOffset = yOffset + lineHeight * 1.5
                f_tnew.Dispose()
                f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                ' The pass test is the same exact "True" comparison used in the summary table.
                If ResultsArray(0) = "True" Then
                    PrintString = "Step Passed"
                Else
                    PrintString = "Step Failed"
                End If
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxPhysPage - cxOff * 2, yOffset, stringF)

                'Check for page skip.
                yOffset = yOffset + lineHeight * 1.5
                ' A page check follows the step header, using the same half-inch argument as most
                ' checks in this routine.
                CheckPageBreak(i, 0.5)

                'Print the Step Title.
                f_tnew.Dispose()
                f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                PrintString = "Step Title:"
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                yOffset = yOffset + lineHeight * 1.5
                f_tnew.Dispose()
                f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                ' Field 1 is the step title, printed on its own line without width fitting.
                PrintString = PrintTestSummary(1)
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                yOffset = yOffset + lineHeight * 1.5

                'Check for page skip.
                yOffset = yOffset + lineHeight * 1.5
                ' If less than one inch remains above a half-inch bottom margin, yOffset is pushed
                ' to the page height before CheckPageBreak is called. At 300 dpi with cyPhysPage
                ' 3300, this triggers once yOffset exceeds 3300 - 150 - 300 = 2850.
                If yOffset + 1 * cxyInch > cyPhysPage - 0.5 * cxyInch Then
                    yOffset = cyPhysPage
                End If
                CheckPageBreak(i, 0.5)

                'print the Step Instructions.
                f_tnew.Dispose()
                f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                PrintString = "Step Instructions:"
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                yOffset = yOffset + lineHeight * 1.5
                f_tnew.Dispose()
                f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                ' ResizeString is given the available width and the x position. Its result is
                ' measured with MeasureString and yOffset advances by that height, so instructions
                ' of any length push later content down.
                PrintString = ResizeString(PrintTestSummary(2), cxPhysPage - 2 * cxOff, f_tnew, cxOff, i)
                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                yOffset = yOffset + SizePrint.Height
                yOffset = yOffset + lineHeight * 1.5


                'Check for page skip
                yOffset = yOffset + lineHeight * 1.5
                'If you are already past the end of the page don't print new page
                If Not PrintTestSummary(0) = 0 Then
                    If yOffset + 1 * cxyInch > cyPhysPage - 0.5 * cxyInch Then
                        yOffset = cyPhysPage
                    End If
                    CheckPageBreak(i, 0.5)
                End If

                'Print Step Configuration.
                Select Case PrintTestSummary(0)
                    '------------------------ Single Load Type ---------------------------------------
                    'Single load type.
                    Case 1
                        'Print Step Configuration.

                        'Print Step Configuration header.
                        f_tnew.Dispose()
                        ' Case 1 steps print their configuration in two columns: labels at the
                        ' margin and at 3.5 inches, values at 1.5 inches and 4.5 inches.
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                        PrintString = "Step Configuration:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        yOffset = yOffset + lineHeight * 1.5
                        f_tnew.Dispose()
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)

                        'Print measurement mode.
                        PrintString = "Measurement Mode:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' TestDisp is indexed by field 3 to give the measurement mode text.
                        PrintString = TestDisp(PrintTestSummary(3))
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)

                        'Print Load Information.
                        PrintString = "Load:"
                        ' Field 6 chooses the load shown: 0 prints field 4, 1 prints field 5, and
                        ' any other value prints the two summed.
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 3.5 * cxyInch, yOffset)
                        'If is a single load without a trigger setup
                        If PrintTestSummary(6) = 0 Then
                            PrintString = PrintTestSummary(4)
                        ElseIf PrintTestSummary(6) = 1 Then
                            PrintString = PrintTestSummary(5)
                        Else
                            ' CDec is needed because + on two strings concatenates under Option
                            ' Strict Off. With "50" and "25" this prints "75", where plain + would
                            ' give "5025".
                            PrintString = Format(CDec(PrintTestSummary(4)) + CDec(PrintTestSummary(5)), "0")
                        End If
                        PrintString = PrintString & " Ohms"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4.5 * cxyInch, yOffset)
                        yOffset = yOffset + lineHeight * 1.5

                        'Print DUT Output information.
                        'Split the output string to read each of the items. This section may need to be modified 
                        'if a new DUT/button table is created.
                        Dim TestCodeArray As String() = Split(PrintTestSummary(16), ",")
                        ' This pads the field-16 list in the same way as the summary row, so index
                        ' 7 exists for the limit format choice below.
                        If UBound(TestCodeArray) = 6 Then
                            ReDim Preserve TestCodeArray(7)
                            TestCodeArray(7) = 0
                        End If

                        'Print DUT Output
                        PrintString = "DUT Output:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' The DUT output text is the combo box item at the index held in item 0.
                        PrintString = frmMain.fAutoSeqScreen.cboBrirodorMode.Items(TestCodeArray(0))
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)

                        'Print DUT setting
                        PrintString = "DUT Setting:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 3.5 * cxyInch, yOffset)
                        PrintString = TestCodeArray(2)
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4.5 * cxyInch, yOffset)
                        yOffset = yOffset + lineHeight * 1.5

                        'Print Expected Reading and tolerance
                        PrintString = "Expected Reading:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' Item 3 is the expected value and item 4 selects the unit from
                        ' ToleranceArray.
                        PrintString = TestCodeArray(3) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)

                        'Print Limits
                        PrintString = "Limits:"
                        ' Item 7 chooses the limit format. 0 prints a percentage band around the
                        ' expected value, using item 6 for the low side and item 5 for the high
                        ' side. 1 prints "Less than", 2 prints "More than", and anything else
                        ' prints an absolute band. For example, expected 100 with item 6 = 5 and
                        ' item 5 = 10 prints "95 - 110".
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 3.5 * cxyInch, yOffset)
                        'Print Limit depending on selection.
                        'Select Types

                        If TestCodeArray(7) = 0 Then
                            'Print UL - LL limits
                            PrintString = ((1 - (TestCodeArray(6) / 100)) * TestCodeArray(3)) & " - " & ((1 + (TestCodeArray(5) / 100)) * TestCodeArray(3)) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                        ElseIf TestCodeArray(7) = 1 Then
                            PrintString = "Less than " & TestCodeArray(3) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                        ElseIf TestCodeArray(7) = 2 Then
                            PrintString = "More than " & TestCodeArray(3) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                        Else 'Uses absolute limits
                            ' For the absolute band, the minus converts both strings numerically,
                            ' but a plus on two strings would concatenate, so that side uses CDec.
                            ' Expected 100, item 6 = 5 and item 5 = 10 prints "95 - 110".
                            PrintString = (TestCodeArray(3) - TestCodeArray(6)) & " - " & (CDec(TestCodeArray(5)) + CDec(TestCodeArray(3))) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                        End If

                        'Print 
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 4.5 * cxyInch, yOffset)


                        'Increment yaxis, check page break
                        yOffset = yOffset + lineHeight * 1.5
                        yOffset = yOffset + lineHeight * 1.5
                        ' Two 1.5-line advances precede the page check before the trigger block.
                        CheckPageBreak(i, 0.5)

                        'print trigger information
                        PrintString = "DUT Trigger Setup:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' TriggerConfig(0) selects the trigger text: 0 is operator-triggered, 1 is
                        ' manual configuration, and anything else is setup by model. The load
                        ' curve case repeats this block line for line, so any change must be made
                        ' in both places.
                        If TriggerConfig(0) = 0 Then
                            PrintString = "Operator Triggers DUT"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                        ElseIf TriggerConfig(0) = 1 Then
                            PrintString = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "Footswitch Output:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            ' The footswitch output is stored zero-based and printed one-based, so
                            ' a stored "0" prints 1.
                            PrintString = CDec(PrintTestSummary(21)) + 1
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "RS-232:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

                            ' A field 22 of zero prints Disabled; any other value is printed after
                            ' "Enabled, ".
                            If PrintTestSummary(22) = 0 Then
                                'disable rs232
                                PrintString = "Disabled"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5
                            Else
                                'Enable RS-232
                                PrintString = "Enabled, " & PrintTestSummary(22)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                'Print out the RS232 string here
                                PrintString = "DUT Commands:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' Field 23 holds Chr(3)-separated commands and is padded to at
                                ' least five entries. Only the first entry is printed, with each
                                ' Chr(2) turned into a line break, so "A" & Chr(2) & "B" prints on
                                ' two lines.
                                Dim CommandArray As String() = Split(PrintTestSummary(23), Chr(3))
                                If UBound(CommandArray) < 4 Then
                                    ReDim Preserve CommandArray(4)
                                End If
                                PrintString = Replace(CommandArray(0), Chr(2), vbCrLf)
                                ' The width given to ResizeString is the full printable width less
                                ' the 1.5-inch value column offset, matching the x where the text
                                ' is drawn.
                                PrintString = ResizeString(PrintString, cxPhysPage - 2 * cxOff - 1.5 * cxyInch, f_tnew, cxOff + 1.5 * cxyInch, i)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                                yOffset = yOffset + SizePrint.Height
                                'Print on the RS-232.
                                yOffset = yOffset + lineHeight * 1.5
                            End If
                            'Trigger DUT by sensing model number
                        Else
                            PrintString = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "Selected DUT:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            ' Only the listed combinations of TriggerConfig(1) and
                            ' TriggerConfig(2) set a name. Any other pair leaves TriggerMode
                            ' empty, so the printed line ends in ", ".
                            Dim TriggerMode As String = ""
                            'The model number is selected.
                            Select Case TriggerConfig(1)
                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            TriggerMode = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            TriggerMode = "System 5000"
                                        Case 1
                                            TriggerMode = "System 2450"
                                    End Select
                            End Select
                            ' The manufacturer text is the cboBRIRODORMan item at index
                            ' TriggerConfig(1).
                            PrintString = frmMain.fAutoSeqScreen.cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & TriggerMode
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                        End If

                        ' A further 1.5-line gap is added before the page check that precedes the
                        ' measurement.
                        yOffset = yOffset + lineHeight * 1.5
                        'Check for page skip
                        CheckPageBreak(i, 0.5)

                        'print the measurement If it exists.
                        'Print Measurement
                        If UBound(ResultsArray) = 1 Then
                            'Do nothing.
                        Else
                            'Print the measured value
                            f_tnew.Dispose()
                            ' The measurement uses the same 2 + item 4 index and unit lookup as
                            ' the summary row, and is printed only when the results hold more than
                            ' the flag and notes entries.
                            f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                            PrintString = "Measurement:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = ResultsArray(2 + TestCodeArray(4)) & " " & frmMain.fAutoSeqScreen.ToleranceArray(TestCodeArray(4))
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                            yOffset = yOffset + lineHeight * 1.5
                        End If


                        'Done Printing 1 step sequence
                        '----------------------------------------------------------------------------------------
                        f_tnew.Dispose()
                        ' The font is left regular here so the notes header and the following step
                        ' start from the same state as other step types.
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)

                        '---------- Load Curve Section ------------
                    Case 2
                        'Print the configuration
                        'Print the header
                        f_tnew.Dispose()
                        ' Case 2 steps print their load setup, output reading, power setup and
                        ' trigger setup, then a chart with the measurement rows beside it.
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                        PrintString = "Step Configuration:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        yOffset = yOffset + lineHeight * 1.5

                        f_tnew.Dispose()
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                        PrintString = "Loads:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        'Print the Reading array
                        If PrintTestSummary(3) = 0 Then
                            ' Field 3 of zero means step-based loads, read from fields 4 to 8:
                            ' start, end, step kind, step size and step count. Any other value
                            ' means a table held in field 9.
                            PrintString = "Step Based"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the Start State
                            PrintString = "Start Load:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = PrintTestSummary(4) & " Ohms"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the End State
                            PrintString = "End Load:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = PrintTestSummary(5) & " Ohms"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the type of steps
                            PrintString = "Step Type:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            If PrintTestSummary(6) = 0 Then
                                PrintString = PrintTestSummary(7) & " Ohm steps"
                            Else
                                PrintString = PrintTestSummary(8) & " Steps total"
                            End If
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                            yOffset = yOffset + lineHeight * 1.5
                        Else
                            PrintString = "Table Based"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the Start State
                            PrintString = "Load List:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            ' Replace turns "10,20,30" into "10, 20, 30" before the text is fitted
                            ' to the width left after the value column.
                            PrintString = Replace(PrintTestSummary(9), ",", ", ")
                            PrintString = ResizeString(PrintString, cxPhysPage - 2 * cxOff - 1.5 * cxyInch, f_tnew, cxOff + 1.5 * cxyInch, i)
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                            yOffset = yOffset + SizePrint.Height
                            yOffset = yOffset + lineHeight * 1.5
                        End If

                        'Print DUT Output Information
                        'Split the output string to read each of the items. This section may need to be modified 
                        'if a new DUT/button table is created.
                        Dim TestCodeArray As String() = Split(PrintTestSummary(24), ",")
                        ' Field 24 of a load curve holds the meter's range, mode and filter; the
                        ' curve reads forward power, so a missing reading item 3 is Watts RMS.
                        If UBound(TestCodeArray) < 3 Then ReDim Preserve TestCodeArray(3) : TestCodeArray(3) = 2
                        PrintString = "Output: "
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' ReadingArray is indexed by item 3 of the field-24 list to give the
                        ' output name.
                        PrintString = ReadingArray(TestCodeArray(3))
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                        ' A three-line advance separates the output line from the power block.
                        yOffset = yOffset + lineHeight * 3

                        'Print the power String
                        PrintString = "Power:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' Field 10 selects the power mode. 0 is a single power from field 11, 1 is
                        ' step-based using fields 12 to 16, and 2 is a table from field 17. Any
                        ' other value prints only the "Power:" label.
                        If PrintTestSummary(10) = 0 Then
                            PrintString = "Single Power, " & PrintTestSummary(11) & " Watts"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                        ElseIf PrintTestSummary(10) = 1 Then
                            PrintString = "Step Based"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the Start State
                            PrintString = "Start Power:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = PrintTestSummary(12) & " Watts"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the End State
                            PrintString = "End Power:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = PrintTestSummary(13) & " Watts"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the type of steps
                            PrintString = "Step Type:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            ' Field meanings depend on the step type code. Here field 16 is a step
                            ' count, while in single-load steps the same index holds the
                            ' comma-separated test code list.
                            If PrintTestSummary(14) = 0 Then
                                PrintString = PrintTestSummary(15) & " Watt steps"
                            Else
                                PrintString = PrintTestSummary(16) & " Steps total"
                            End If
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                        ElseIf PrintTestSummary(10) = 2 Then
                            PrintString = "Table Based"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            'Print the Start State
                            PrintString = "Power List:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = Replace(PrintTestSummary(17), ",", ", ")
                            PrintString = ResizeString(PrintString, cxPhysPage - 2 * cxOff - 1.5 * cxyInch, f_tnew, cxOff + 1.5 * cxyInch, i)
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                            yOffset = yOffset + SizePrint.Height
                            yOffset = yOffset + lineHeight * 1.5
                        End If


                        yOffset = yOffset + lineHeight * 1.5
                        ' A page check precedes the trigger block, as in the single-load case.
                        CheckPageBreak(i, 0.5)

                        'Print the Trigger Setup information
                        PrintString = "DUT Trigger Setup:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        ' The trigger block follows the same rules as the single-load case, with
                        ' the same field indexes 21, 22 and 23.
                        If TriggerConfig(0) = 0 Then
                            PrintString = "Operator Triggers DUT"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                        ElseIf TriggerConfig(0) = 1 Then
                            PrintString = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "Footswitch Output:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            PrintString = CDec(PrintTestSummary(21)) + 1
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "RS-232:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)

                            If PrintTestSummary(22) = 0 Then
                                'disable rs232
                                PrintString = "Disabled"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5
                            Else
                                'Enable RS-232
                                PrintString = "Enabled, " & PrintTestSummary(22)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                'Print out the RS232 string here
                                PrintString = "DUT Commands:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                Dim CommandArray As String() = Split(PrintTestSummary(23), Chr(3))
                                If UBound(CommandArray) < 4 Then
                                    ReDim Preserve CommandArray(4)
                                End If
                                PrintString = Replace(CommandArray(0), Chr(2), vbCrLf)
                                PrintString = ResizeString(PrintString, cxPhysPage - 2 * cxOff - 1.5 * cxyInch, f_tnew, cxOff + 1.5 * cxyInch, i)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                                SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                                yOffset = yOffset + SizePrint.Height
                                'Print on the RS-232.
                                yOffset = yOffset + lineHeight * 1.5
                            End If
                            'Trigger DUT by sensing model number
                        Else
                            PrintString = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5

                            PrintString = "Selected DUT:"
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                            Dim TriggerMode As String = ""
                            'The model number is selected.
                            Select Case TriggerConfig(1)
                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            TriggerMode = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            TriggerMode = "System 5000"
                                        Case 1
                                            TriggerMode = "System 2450"
                                    End Select
                            End Select
                            PrintString = frmMain.fAutoSeqScreen.cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & TriggerMode
                            PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 1.5 * cxyInch, yOffset)
                            yOffset = yOffset + lineHeight * 1.5
                        End If

                        yOffset = yOffset + lineHeight * 1.5
                        'Check for page skip
                        CheckPageBreak(i, 1.6)

                        ' LoadChartFromSequence is called with the step index just before the code
                        ' looks for a chart bitmap whose file name ends with that same index.
                        LoadChartFromSequence(i)


                        ' LocalBack holds the top of the chart and measurement block; because it
                        ' is an Integer, the fractional part of yOffset is rounded off.
                        Dim LocalBack As Integer = yOffset
                        'Print the load curve. If it exists.
                        If File.Exists("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & i & ".bmp") Then
                            ' The file's bytes are read into memory first, so the Bitmap is built
                            ' from a MemoryStream instead of holding the file open; it is disposed
                            ' right after drawing.
                            Dim bmpLoadCurve As Bitmap = New Bitmap(New MemoryStream(File.ReadAllBytes("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & i & ".bmp")))
                            Source = New Rectangle(0, 0, bmpLoadCurve.Width, bmpLoadCurve.Height)
                            ' The chart box sits 4.15 inches from the margin and measures 3.33 by
                            ' 1.58 inches. The measurement rows are drawn to its left, starting at
                            ' the same yOffset.
                            Destination = New Rectangle(CInt(4.15 * cxyInch + cxOff), yOffset, CInt(3.33 * cxyInch), CInt(1.58 * cxyInch))
                            PrintGraphics.DrawImage(bmpLoadCurve, Destination, Source, GraphicsUnit.Pixel)
                            bmpLoadCurve.Dispose()
                        End If

                        f_tnew.Dispose()
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                        PrintString = "Measurements:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        yOffset = yOffset + lineHeight * 1.5
                        f_tnew.Dispose()
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)


                        ' Each result entry from index 2 onward becomes one row. Its
                        ' comma-separated values are placed one inch apart, so "10,25.3,OK" prints
                        ' at 0, 1 and 2 inches from the margin.
                        For x As Integer = 2 To UBound(ResultsArray)
                            Dim MeasurementArray As String() = Split(ResultsArray(x), ",")
                            For Z As Integer = 0 To UBound(MeasurementArray)
                                'Print each element of test code.
                                PrintString = MeasurementArray(Z)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + Z * cxyInch, yOffset)
                            Next
                            'Increment Y
                            yOffset = yOffset + lineHeight * 1.5
                            CheckPageBreak(i, 0.5)
                        Next
                        ' The block is kept at least 1.6 inches tall so the next content clears
                        ' the 1.58 inch chart. At 300 dpi with LocalBack 1000, yOffset becomes at
                        ' least 1480.
                        If yOffset < LocalBack + 1.6 * cxyInch Then
                            'If the dataSummary Section is too short add some extra space.
                            yOffset = LocalBack + 1.6 * cxyInch
                        End If

                        ' A 1.5-line gap closes the load curve block before the notes and
                        ' separator.
                        yOffset = yOffset + lineHeight * 1.5
                        '-----------------------------------------------------------
                        '------------------ Bulk CQM Section -----------------------
                        'Done with the load curve portion. Beginning the CQM portion of the routine
                    Case 3
                        'Print the configuration
                        'Print the header
                        f_tnew.Dispose()
                        ' Case 3 steps print a CQM configuration whose layout depends on field 5.
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                        PrintString = "Step Configuration:"
                        PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                        yOffset = yOffset + lineHeight * 1.5

                        f_tnew.Dispose()
                        f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                        ' Field 5 selects the mode: an empty string or 0 is manual, 1 is auto with
                        ' a single resistance, 2 is a start and end range, and 3 is a resistance
                        ' table.
                        Select Case PrintTestSummary(5)
                            Case "", 0 'Manual CQM
                                PrintString = "Manual CQM Resistance:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                'print resistance
                                If Not PrintTestSummary(3) = "Open" Then
                                    PrintString = PrintTestSummary(3) & " Ohms"
                                Else
                                    PrintString = "Open"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)

                                'print to edit res yes/no
                                PrintString = "Allow User to modify resistance:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 3.5 * cxyInch, yOffset)
                                ' Field 4 of zero prints No; any other value prints Yes.
                                If PrintTestSummary(4) = 0 Then
                                    PrintString = "No"
                                Else
                                    PrintString = "Yes"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 6 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                yOffset = yOffset + lineHeight * 1.5

                            Case 1
                                PrintString = "Auto CQM Resistance:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                'print resistance
                                If Not PrintTestSummary(3) = "Open" Then
                                    PrintString = PrintTestSummary(3) & " Ohms"
                                Else
                                    PrintString = "Open"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "Expected CQM Status:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' Field 6 of zero prints Normal State; any other value prints
                                ' Alarm State.
                                If PrintTestSummary(6) = 0 Then
                                    PrintString = "Normal State"
                                Else
                                    PrintString = "Alarm State"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                yOffset = yOffset + lineHeight * 1.5

                            Case 2 'Start End Range Configured
                                'Note This section is a clone of what is in AutoSeqScreen. If this section is changed, change it there.
                                PrintString = "Step Based Auto CQM"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                ' This page check uses a one-inch argument ahead of the start, end
                                ' and step lines.
                                CheckPageBreak(i, 1)

                                PrintString = "Start Resistance:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                PrintString = PrintTestSummary(7) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "End Resistance:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                PrintString = PrintTestSummary(8) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "Step Type:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' Field 9 of zero prints a step size from field 10; otherwise a
                                ' total step count from field 11 is printed.
                                If PrintTestSummary(9) = 0 Then
                                    PrintString = PrintTestSummary(10) & " Ohm steps"
                                Else
                                    PrintString = PrintTestSummary(11) & " Steps total"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "Stop CQM Sequence on:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' In the range mode, field 12 chooses the stop state; the table
                                ' mode reads field 14 for the same line.
                                If PrintTestSummary(12) = 0 Then
                                    PrintString = "Normal State"
                                Else
                                    PrintString = "Alarm State"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                'Print the expected CQM trip point. 

                                yOffset = yOffset + lineHeight * 1.5
                                CheckPageBreak(i, 0.75)

                                PrintString = "Expected CQM trip point:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' Both auto modes print the expected trip point from field 15 and
                                ' the valid range from fields 16 to 17.
                                PrintString = PrintTestSummary(15) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                'Print the valid CQM trip range. 
                                PrintString = "Valid CQM trip range:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                PrintString = PrintTestSummary(16) & " - " & PrintTestSummary(17) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                'print separator, print separator.
                                yOffset = yOffset + lineHeight * 1.5

                                'print the measured results from the sequence.
                                If UBound(ResultsArray) < 2 Then
                                    'nothing to print.
                                ElseIf Not ResultsArray(2) = "" Then
                                    ' The trip resistance is printed only when the results have a
                                    ' third entry and it is not empty; the font is switched to
                                    ' bold for this one line and back to regular afterwards.
                                    f_tnew.Dispose()
                                    f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                                    PrintString = "CQM Trip Resistance:"
                                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                    PrintString = ResultsArray(2) & " Ohms"
                                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)

                                    f_tnew.Dispose()
                                    f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                                    yOffset = yOffset + lineHeight * 1.5
                                    yOffset = yOffset + lineHeight * 1.5
                                End If
                            Case 3
                                PrintString = "Table Based Auto CQM"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                CheckPageBreak(i, 1)

                                PrintString = "Resistance List:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' The resistance table in field 13 is spaced after each comma and
                                ' fitted to the width right of the 2-inch value column.
                                PrintString = Replace(PrintTestSummary(13), ",", ", ")
                                PrintString = ResizeString(PrintString, cxPhysPage - 2 * cxOff - 2 * cxyInch, f_tnew, cxOff + 2 * cxyInch, i)
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                                yOffset = yOffset + SizePrint.Height

                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "Stop CQM Sequence on:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                ' Field 14 of zero prints Normal State; any other value prints
                                ' Alarm State.
                                If PrintTestSummary(14) = 0 Then
                                    PrintString = "Normal State"
                                Else
                                    PrintString = "Alarm State"
                                End If
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                yOffset = yOffset + lineHeight * 1.5
                                CheckPageBreak(i, 0.75)

                                PrintString = "Expected CQM trip point:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                PrintString = PrintTestSummary(15) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                PrintString = "Valid CQM trip range:"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                PrintString = PrintTestSummary(16) & " - " & PrintTestSummary(17) & " Ohms"
                                PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)
                                yOffset = yOffset + lineHeight * 1.5

                                yOffset = yOffset + lineHeight * 1.5
                                'print the measured results from the sequence.
                                If UBound(ResultsArray) < 2 Then
                                    'nothing to print.
                                ElseIf Not ResultsArray(2) = "" Then
                                    f_tnew.Dispose()
                                    f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                                    PrintString = "CQM Trip Resistance:"
                                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                                    PrintString = ResultsArray(2) & " Ohms"
                                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff + 2 * cxyInch, yOffset)

                                    f_tnew.Dispose()
                                    f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                                    yOffset = yOffset + lineHeight * 1.5
                                    yOffset = yOffset + lineHeight * 1.5
                                End If
                        End Select

                End Select

                '---------- Print the notes section at the bottom of a step.  (May need to change this to be at the bottom of the page)
                'Print Notes
                If Not ResultsArray(1) = "" Then
                    'Check Page break
                    CheckPageBreak(i, 0.5)

                    'print NOTES header
                    f_tnew.Dispose()
                    ' Notes come from ResultsArray(1), are printed only when non-empty, and are
                    ' fitted to the full printable width.
                    f_tnew = New Font("Arial", lineHeight, FontStyle.Bold)
                    PrintString = "Notes:"
                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                    yOffset = yOffset + lineHeight * 1.5
                    'print the actual notes.
                    f_tnew.Dispose()
                    f_tnew = New Font("Arial", lineHeight, FontStyle.Regular)
                    PrintString = ResizeString(ResultsArray(1), cxPhysPage - 2 * cxOff, f_tnew, cxOff, i)
                    PrintGraphics.DrawString(PrintString, f_tnew, blackBrush, cxOff, yOffset)
                    SizePrint = PrintGraphics.MeasureString(PrintString, f_tnew)
                    yOffset = yOffset + SizePrint.Height
                    yOffset = yOffset + lineHeight * 1.5
                    yOffset = yOffset + lineHeight * 1.5
                End If

                'Check page break.
                If yOffset > 0.75 * cyPhysPage And i < UBound(frmMain.fAutoSeqScreen.AutoSequence) Then
                    ' A new page starts once the position passes three quarters of the page
                    ' height, unless this is the last step, so no page is begun after the final
                    ' step. At 300 dpi with cyPhysPage 3300 the threshold is 2475; otherwise a
                    ' separator rule is drawn.
                    Me.PrintNewPage(False, 0)
                Else
                    'print separator
                    yOffset = yOffset + lineHeight * 0.75
                    ' The separator reuses penHeaderF and spans the same width as the table rule
                    ' on the summary page.
                    PrintGraphics.DrawLine(penHeaderF, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)
                    'Increment yaxis
                    yOffset = yOffset + lineHeight * 0.75
                End If

                ' Progress maps the steps into 25 to 100, dividing by the number of results. With
                ' 4 results, after the second step this is 25 + 0.5 * 75 = 62.5, which the Integer
                ' conversion rounds to even (62); the last step gives 100.
                pgbPrintStatus.Value = 25 + (((i + 1) / (UBound(AutoSequenceResults) + 1)) * 75)
            Next i
            f_tnew.Dispose()

        Catch ex As Exception
            ' The message includes ex.ToString, which carries the exception type and stack trace
            ' as well as the message text.
            GalveviaMsgbox("Error connecting to printer." & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Print Autosequence Report")
            'Clean up any resources being used.
        Finally
            ' The Graphics object wraps the printer DC, so it is disposed before the DC is
            ' deleted. EndPage and EndDoc pair with the StartPage and StartDoc calls made inside
            ' the Try.
            If PrintGraphics IsNot Nothing Then PrintGraphics.Dispose()
            Printing.EndPage(hdcPrinter)
            Printing.EndDoc(hdcPrinter)
            GdiGraphics.SelectObject(hdcPrinter, hFontPrev)
            GdiGraphics.DeleteObject(hFont)
            Printing.DeleteDC(hdcPrinter)
            ' Close is given the same settings structure that InitDlgStruct filled before the
            ' dialog was shown.
            PrintSetupDlg.Close(PSD_Settings)
            ' The registry value goes back to 0 on every path that reaches the Finally block,
            ' including errors and the summary-only GoTo.
            regKey.SetValue("Screen", 0)
            regKey.Close()
            ' The progress panel is hidden even after an error, so it never stays visible once the
            ' routine ends.
            pnlPrintProgress.Visible = False
        End Try


' The summary-only path jumps to this label; the Finally block has already run by the time control
' arrives here.
EndPrint:

    End Sub

End Class
