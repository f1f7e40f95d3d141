' Prints an autosequence report straight to a printer device context, one text line at a time. The
' user picks a printer in a setup dialog, and that dialog's structure is used to create the
' printer DC. The report draws a logo and header, then a one-line summary row for each step. When
' PrintDetails is set, it then draws a detailed block for each step, laid out by step type. Layout
' is held in class-level fields (yOffset, cxyInch, page size and offsets) that CheckPageBreak,
' ResizeString and PrintNewPage also receive or share. A Finally block ends the document, releases
' GDI objects and restores the registry value on every path after the dialog.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports MILATRO.GalveviaUsbPrint

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds and prints the whole report in one pass, moving the shared yOffset cursor down after
    ''' each drawn row. Every horizontal position is written in inches times cxyInch, so the layout
    ''' keeps the same size at any printer resolution. A printer or data error jumps to the Catch
    ''' block. The Finally block always closes the page and document.
    ''' </summary>
    Private Sub PrintAutoSequenceReport()
        Dim hCurrentFont As IntPtr
        Dim hOldFont As IntPtr
        Dim intReturnVal As Integer
        ' This structure is filled by the setup dialog and then passed to CreatePrinterDC, so the
        ' chosen printer and page settings reach the device context through it. It is closed in
        ' the Finally block.
        Dim printSetupInfo As New Drawing.PAGESETUPDLGSTRUCT
        Dim RegKey As RegistryKey

        frmMain.sndKeyClick.Play()

        ' Resets the shared page counter so each report starts at page 1, whatever an earlier
        ' print run left behind.
        PageNumber = 1

        'Display the print dialog to get the user settings
        RegKey = Registry.CurrentUser.CreateSubKey("ControlPanel\Volume")
        ' From this point every exit path writes the value back to 0: the cancel branch below does
        ' it, and so does the Finally block.
        RegKey.SetValue("Screen", 1)
        ' The structure must be initialised before ShowDialog reads it. The same instance is used
        ' for the DC and for the final Close call.
        Drawing.PrintSetupDlg.InitDlgStruct(printSetupInfo, IntPtr.Zero)
        intReturnVal = GalveviaUsbPrint.Drawing.PrintSetupDlg.ShowDialog(printSetupInfo)

        'A New RegKey Value has to be added under Control Panel\Volume
        'Set it to 1 to disable screenshot that usually occurs when holding the ON Key.
        'Set it back to 0 to Enable Screenshot before the Close command
        If intReturnVal = FALSE Then
            ' The error string is only shown when it is something other than "Ok". Any dialog
            ' result that comes back as FALSE still restores the registry value and leaves without
            ' printing.
            Dim error_string As String = GalveviaUsbPrint.Drawing.PrintSetupDlg.GetErrorString
            If error_string <> "Ok" Then
                GalveviaMsgbox(error_string, vbOKOnly, "PrintGdi")
            End If
            ' This early exit happens before the Try block, so the Finally cleanup does not run
            ' here, and the registry value has to be restored by hand.
            RegKey.SetValue("Screen", 0)
            Exit Sub
        End If

        'Create the printer dialog
        hCurrentFont = IntPtr.Zero
        hOldFont = IntPtr.Zero

        'Get logos and convert to Bitmap
        Try
            ' The DC is stored in the class-level hdcPrinter field, so the page-break and new-page
            ' helpers draw on the same device.
            hdcPrinter = Drawing.Printing.CreatePrinterDC(printSetupInfo)
            ' Nothing compared with an Integer is 0, so this is a test for a non-zero handle. A
            ' zero handle reaches the Throw in the Else branch and is reported through the Catch
            ' block.
            If hdcPrinter.ToInt32 <> Nothing Then
                pnlPrintProgress.Visible = True
                pgbPrintStatus.Value = 0
                ' Refresh is called before the slow GDI work starts, so the progress panel appears
                ' at once.
                Refresh()
                Dim di As New Drawing.DOCINFO
                Dim mivavo As System.Drawing.Bitmap
                Dim cxHorzRes As Integer
                Dim cyVertRes As Integer
                Dim cxScalar As Single
                Dim rect_logo As Rectangle
                Dim fcAvailableFontCollection As System.Drawing.Text.InstalledFontCollection
                Dim ffAvailableFontFamily() As System.Drawing.FontFamily
                Dim fcPen As System.Drawing.Pen
                Dim cyScalar As Single
                Dim rect_src As Rectangle
                Dim rect_logo_src As Rectangle
                Dim PrintBrush As SolidBrush
                Dim PrintFont As Font
                Dim TempArray() As String
                Dim ThisString As String
                Dim sfAlign As StringFormat
                Dim sfOneInch As Rectangle
                Dim szTextString As SizeF

                '**Fill in Device Context (DC) and PrintGraphics with printer specifications
                PrintGraphics = System.Drawing.Graphics.FromHdc(hdcPrinter)

                'Set up doc info
                di.cbSize = System.Runtime.InteropServices.Marshal.SizeOf(di)
                ' StartDoc and StartPage must come before any drawing. EndPage and EndDoc in
                ' Finally close them, even when an exception stops the layout partway.
                Drawing.Printing.StartDoc(hdcPrinter, di)
                Drawing.Printing.StartPage(hdcPrinter)

                'Get device capabilities
                cxyInch = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.LOGPIXELSY)
                ' A driver that reports 0 would make every inch-based position collapse to zero,
                ' so 150 dpi is used instead.
                If cxyInch = 0 Then cxyInch = 150
                cxHorzRes = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.HORZRES)
                cyVertRes = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.VERTRES)
                ' The physical page size and the unprintable offsets (cxOff, cyOff) bound every
                ' line and right-aligned string below. For example, an 8.5 inch page at 600 dpi
                ' gives cxPhysPage = 5100.
                cxPhysPage = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.PHYSICALWIDTH)
                cyPhysPage = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.PHYSICALHEIGHT)
                cxOff = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.PHYSICALOFFSETX)
                cyOff = Drawing.GdiGraphics.GetDeviceCaps(hdcPrinter, Drawing.CAPS.PHYSICALOFFSETY)
                ' The drawing cursor starts at the top printable offset, which is where the logo
                ' goes.
                yOffset = cyOff

                'Set up Scalar
                cxScalar = 0
                cyScalar = 0

                'Set up available font family
                fcAvailableFontCollection = New System.Drawing.Text.InstalledFontCollection
                ffAvailableFontFamily = fcAvailableFontCollection.Families
                mivavo = My.Resources.Resource1.MivaVo
                rect_logo_src = New Rectangle(0, 0, mivavo.Width, mivavo.Height)

                'Print logo ( 3.64" x 0.77" centered on the width of the page, starting at yOffset )
                rect_logo = New Rectangle(CInt((cxPhysPage - 3.64 * cxyInch - 2 * cxOff) / 2), cyOff, CInt(3.64 * cxyInch), CInt(0.77 * cxyInch))
                ' Source rectangle rect_logo_src covers the whole bitmap in pixels, so the full
                ' image is scaled into rect_logo.
                PrintGraphics.DrawImage(mivavo, rect_logo, rect_logo_src, GraphicsUnit.Pixel)

                '**Print report headers
                pgbPrintStatus.Value = 5
                cxScalar = 12
                ' The font size grows with printer resolution: size = points * dpi / 95. For
                ' example, 12 * 600 / 95 ≈ 75.8, and rows below then step by 1.5 times this (about
                ' 113.7 units).
                cyScalar = cxScalar * cxyInch / 95
                PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                PrintBrush = New SolidBrush(Color.Black)
                ThisString = ""
                sfAlign = New StringFormat
                ' Far alignment makes DrawString treat the x coordinate as the right edge of the
                ' text. The date and the per-step type line are right-aligned this way.
                sfAlign.Alignment = StringAlignment.Far
                pgbPrintStatus.Value = 10
                ' The header row starts just below the logo. For example, 0.77 * 600 + 100 = 562.
                yOffset = 0.77 * cxyInch + cyOff

                'Print serial number at left
                ThisString = "BRIRODOR-2400 S/N: " & frmMain.fToolsScreen.lblSerialNumber.Text
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                'Print date at right
                ThisString = "Print Date: " & Format(Today, "M/dd/yyyy")
                szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                ' The right edge is placed at cxPhysPage - 2 * cxOff, the same right limit used
                ' for the separator lines.
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxPhysPage - (cxOff * 2), yOffset, sfAlign)

                'Print the sequence name
                pgbPrintStatus.Value = 15
                yOffset += cyScalar * 1.5
                ThisString = "Autosequence: "
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                ' The label is bold and the value regular. The value starts 1.25 inches in, so it
                ' clears the label.
                PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                ThisString = lblSequenceName.Text
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.25 * cxyInch, yOffset)

                'Print a short summary
                pgbPrintStatus.Value = 20
                yOffset += cyScalar * 1.5
                yOffset += cyScalar * 1.5

                ' Gives the same 12-point scale as above, recomputed here so this heading does not
                ' depend on the earlier value.
                cyScalar = (12 * cxyInch) / 95
                PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                ThisString = "Test Summary:"
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                yOffset += cyScalar * 1.5

                'Print headers
                cyScalar = (10 * cxyInch) / 95
                PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                ThisString = "Step"
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                ThisString = "Step Type"
                ' The columns at 0.56 and 2.06 inches must match the step rows drawn in the loop
                ' below.
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 0.56 * cxyInch, yOffset)
                ThisString = "Step Title"
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 2.06 * cxyInch, yOffset)
                ' Leaves 1.5625 row heights above the rule and 0.5625 below it. For example, 63.2
                ' + 35.5 before the line and 35.5 after it.
                yOffset += cyScalar + cyScalar * 0.75 * 0.75
                ' The rule width also scales with resolution: cxyInch / 95, which is about 6.3
                ' units at 600 dpi.
                fcPen = New System.Drawing.Pen(Color.Black, (1 * cxyInch) / 95)
                PrintGraphics.DrawLine(fcPen, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)
                yOffset += cyScalar * 0.75 * 0.75

                'Print the step info
                ReDim TempArray(29)
                ' Each AutoSequence entry is one step whose fields are joined by Chr(1). Field 0
                ' is the step-type index into SequenceType, field 1 is the title and field 2 is
                ' the instructions.
                For sInt As Integer = 0 To UBound(AutoSequence)
                    TempArray = Split(AutoSequence(sInt), Chr(1))
                    ' Step numbers are 1-based and zero-padded, so index 0 prints as "01".
                    PrintGraphics.DrawString(Format(sInt + 1, "00"), PrintFont, PrintBrush, cxOff, yOffset)
                    PrintGraphics.DrawString(SequenceType(CInt(TempArray(0))), PrintFont, PrintBrush, cxOff + 0.56 * cxyInch, yOffset)
                    PrintGraphics.DrawString(TempArray(1), PrintFont, PrintBrush, cxOff + 2.06 * cxyInch, yOffset)
                    yOffset += cyScalar * 1.5
                    ' The step index and a spacing value go to CheckPageBreak after every row, so
                    ' a long summary list can move onto further pages.
                    CheckPageBreak(sInt, 0.5F)
                Next sInt

                ''Goto report footer if print detail is not checked in the file menu
                If PrintDetails = False Then
                    pgbPrintStatus.Value = 100
                    pgbPrintStatus.Refresh()
                    ' Jumps to the label at the end of the Try block, so the detail section is
                    ' skipped but Finally still ends the page and the document.
                    GoTo ReportFooter
                End If

                '**Print detailed step information for each step
                cyScalar = (12 * cxyInch) / 95
                yOffset += cyScalar * 1.5
                PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                ThisString = "Test Details:"
                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                yOffset += cyScalar * 1.5
                yOffset += cyScalar * 0.75 * 0.75
                PrintGraphics.DrawLine(fcPen, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)
                yOffset += cyScalar * 0.75 * 0.75

                cyScalar = (10 * cxyInch) / 95
                rect_src = New Rectangle(0, 0, 0, 0)
                For sInt As Integer = 0 To UBound(AutoSequence)

                    'Get the step array
                    TempArray = Split(AutoSequence(sInt), Chr(1))
                    ' Field 20 holds the trigger settings as a comma list. The ReDim Preserve pads
                    ' the list to five entries, so the indexes 0 to 2 read below exist even when
                    ' fewer values were saved.
                    TriggerConfig = Split(TempArray(20), ",")
                    ReDim Preserve TriggerConfig(4)

                    'Print the step number/type in the header
                    PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                    ThisString = "Step Number: " & Format(sInt + 1, "00")
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                    ThisString = "Step Type: " & SequenceType(CInt(TempArray(0)))
                    sfAlign.Alignment = StringAlignment.Far
                    ' The step type is right-aligned on the same row as the step number, using the
                    ' Far alignment set above.
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxPhysPage - (cxOff * 2), yOffset, sfAlign)
                    yOffset += cyScalar * 1.5
                    yOffset += cyScalar * 1.5

                    'Print the step name
                    CheckPageBreak(sInt, 0.5F)
                    ThisString = "Step Title:"
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                    yOffset += cyScalar * 1.5
                    PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                    ThisString = TempArray(1)
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                    yOffset += cyScalar * 1.5
                    yOffset += cyScalar * 1.5

                    'Print the instructions
                    If yOffset + (1 * cxyInch) > cyPhysPage - (0.5 * cxyInch) Then
                        yOffset = cyPhysPage
                    End If
                    CheckPageBreak(sInt, 0.5F)
                    PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                    ThisString = "Step Instructions:"
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                    yOffset += cyScalar * 1.5
                    PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                    ' ResizeString gets the full printable width, the font and the left x, and
                    ' returns the text that is then drawn. The drawn height is measured
                    ' afterwards, because the result can span several lines.
                    ThisString = ResizeString(TempArray(2), cxPhysPage - (2 * cxOff), PrintFont, cxOff, sInt)
                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                    szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                    ' The cursor advances by the measured height, not by a fixed row, so
                    ' multi-line instructions do not overlap the next block.
                    yOffset += szTextString.Height
                    yOffset += cyScalar * 1.5
                    yOffset += cyScalar * 1.5

                    ' Step type 0 has no configuration block, so it needs no extra page check.
                    ' Every other type gets the same 1-inch room test as the instructions.
                    If TempArray(0) = 0 Then
                        'Nothing to print
                    Else
                        If yOffset + (1 * cxyInch) > cyPhysPage - (0.5 * cxyInch) Then
                            yOffset = cyPhysPage
                        End If
                        CheckPageBreak(sInt, 0.5F)
                    End If

                    ' Field meanings after index 2 depend on the step type chosen here. For
                    ' example, field 16 is the DUT list for type 1 but a step count for type 2.
                    ' Types other than 1, 2 and 3 print only the header, title and instructions.
                    Select Case TempArray(0)
                        Case 1 'Measurement Step:
                            'Print the Step Configuration
                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                            ThisString = "Step Configuration:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            yOffset += cyScalar * 1.5

                            'Print the meter mode
                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                            ThisString = "Measurement Mode:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            ThisString = TestDisp(CInt(TempArray(3)))
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                            ThisString = "Load:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 3.5 * cxyInch, yOffset)
                            ' Field 6 picks which load to show: 0 shows field 4, 1 shows field 5,
                            ' and any other value shows their sum. For example, "50" and "100"
                            ' print "150 Ohms".
                            If TempArray(6) = 0 Then
                                ThisString = TempArray(4)
                            ElseIf TempArray(6) = 1 Then
                                ThisString = TempArray(5)
                            Else
                                ThisString = Format(CDec(TempArray(4)) + CDec(TempArray(5)), "0")
                            End If
                            ThisString = ThisString & " Ohms"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 4.5 * cxyInch, yOffset)
                            yOffset += cyScalar * 1.5

                            'Print the mode/trigger selection/setup
                            ' Print what the DUT Output will be and the setting for the dut output
                            Dim DutArray() As String
                            ' Field 16 is a comma list of DUT settings. Entry 0 is the mode, 2 the
                            ' setting, 3 the expected value, 4 the unit index, 5 and 6 the upper
                            ' and lower margins, and 7 the limit style.
                            DutArray = Split(TempArray(16), ",")
                            ' A list with exactly seven entries gets an eighth entry set to 0, so
                            ' the limits below fall back to the percentage form.
                            If UBound(DutArray) = 6 Then
                                ReDim Preserve DutArray(7)
                                DutArray(7) = 0
                            End If
                            ThisString = "DUT Output:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            ' DutArray(0) indexes the cboBrirodorMode list, and DutArray(4) indexes
                            ' ToleranceArray for the units. Out-of-range values throw and end the
                            ' report in the catch block.
                            ThisString = cboBrirodorMode.Items(CInt(DutArray(0)))
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                            ThisString = "DUT Setting:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 3.5 * cxyInch, yOffset)
                            ThisString = DutArray(2)
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 4.5 * cxyInch, yOffset)
                            yOffset += cyScalar * 1.5

                            'Print the limits/tolerance
                            ThisString = "Expected Reading:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            ThisString = DutArray(3) & " " & ToleranceArray(CInt(DutArray(4)))
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                            ThisString = "Limits:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 3.5 * cxyInch, yOffset)
                            ' Limit style 0 is percentage margins around the expected value. For
                            ' example, 100 with upper 10 and lower 5 prints "95 - 110". Style 3
                            ' subtracts and adds the margins as absolute amounts, so the same
                            ' values also print "95 - 110".
                            If DutArray(7) = 0 Then
                                ThisString = (1 - (DutArray(6) / 100)) * DutArray(3) & " - " & (1 + (DutArray(5) / 100)) * DutArray(3) & " " & ToleranceArray(CInt(DutArray(4)))
                            ElseIf DutArray(7) = 1 Then
                                ThisString = "Less than " & DutArray(3) & " " & ToleranceArray(CInt(DutArray(4)))
                            ElseIf DutArray(7) = 2 Then
                                ThisString = "More than " & DutArray(3) & " " & ToleranceArray(CInt(DutArray(4)))
                            Else
                                ThisString = CStr(CDbl(DutArray(3)) - CDbl(DutArray(6))) & " - " & CDec(DutArray(5)) + CDec(DutArray(3)) & " " & ToleranceArray(CInt(DutArray(4)))
                            End If
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 4.5 * cxyInch, yOffset)
                            yOffset += cyScalar * 1.5
                            yOffset += cyScalar * 1.5


                            ' The trigger block can take several rows, so the page is checked
                            ' before it starts.
                            CheckPageBreak(sInt, 0.5F)
                            ThisString = "DUT Trigger Setup:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            'Print whether, and how the DUT is triggered

                            If TriggerConfig(0) = 0 Then
                                'DUT is triggered by operator
                                ThisString = "Operator Triggers DUT"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                            ElseIf TriggerConfig(0) = 1 Then
                                'DUT is triggered by the BRIRODOR
                                ThisString = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                'Print the footswitch output
                                ThisString = "Footswitch Output:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ' The stored output number is 0-based and is printed 1-based. For
                                ' example, "0" prints as "1".
                                ThisString = CDec(TempArray(21)) + 1
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                'Print the config of the RS-232, and the dut commands
                                ThisString = "RS-232:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                ' Field 22 is 0 when RS-232 is off. Any other value is printed
                                ' after "Enabled, ".
                                If TempArray(22) = 0 Then
                                    'RS-232 is disabled
                                    ThisString = "Disabled"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    yOffset += cyScalar * 1.5

                                Else
                                    'RS-232 is enabled, thus print the setup
                                    ThisString = "Enabled, " & TempArray(22)
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    yOffset += cyScalar * 1.5

                                    'Print the dut commands
                                    ThisString = "DUT Commands:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                    Dim CommandArray() As String
                                    ' Field 23 holds the DUT command groups, separated by Chr(3).
                                    ' The list is padded to five entries so index 0 exists even
                                    ' when the field is empty.
                                    CommandArray = Split(TempArray(23), Chr(3))

                                    If UBound(CommandArray) < 4 Then
                                        ReDim Preserve CommandArray(4)
                                    End If
                                    ' Only the first command group is printed. Chr(2) separates
                                    ' single commands inside it, so each command goes on its own
                                    ' line.
                                    ThisString = Replace(CommandArray(0), Chr(2), vbCrLf)
                                    ' The wrap width leaves out the 1.5 inch label column, because
                                    ' the commands are drawn starting at that column.
                                    ThisString = ResizeString(ThisString, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), PrintFont, CInt(cxOff + 1.5 * cxyInch), sInt)
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                                    yOffset += szTextString.Height
                                    yOffset += cyScalar * 1.5
                                End If

                            Else
                                'BRIRODOR-2400 Triggers DUT, setup by model
                                ThisString = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                ThisString = "Selected DUT:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                ' tempString stays empty for trigger-setting pairs not listed
                                ' below, so only the manufacturer name and a trailing ", " print.
                                Dim tempString As String = ""
                                ' TriggerConfig(1) picks the manufacturer and TriggerConfig(2)
                                ' picks the model within it.
                                Select Case TriggerConfig(1)
                                    Case 0 'ERBE VIO
                                        Select Case TriggerConfig(2)
                                            Case 0 'Force Fx
                                                tempString = "Force Fx"
                                        End Select
                                    Case 1 'Stryker
                                        Select Case TriggerConfig(2)
                                            Case 0 'System 5000
                                                tempString = "System 5000"
                                            Case 1 'System 2450
                                                tempString = "System 2450"
                                        End Select
                                End Select
                                ' The manufacturer name comes from cboBRIRODORMan by index, so
                                ' TriggerConfig(1) must be within that list.
                                ThisString = cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & tempString
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                            End If

                            ' Leaves a blank row after the trigger block, before the separator or
                            ' page test at the end of the step.
                            yOffset += cyScalar * 1.5

                        ' Source table steps use fields 3 to 17 for loads and power. Their trigger
                        ' block repeats the measurement step's block line for line, so a change to
                        ' one block must be made in the other too.
                        Case 2 'Source Table Step:
                            'Print the Step Configuration
                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                            ThisString = "Step Configuration:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            yOffset += cyScalar * 1.5

                            'Print the load configuration
                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                            ThisString = "Loads:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            ' Field 3 is 0 for a start/end load range. Any other value means a
                            ' list of loads taken from field 9.
                            If TempArray(3) = 0 Then
                                ThisString = "Step Based"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Start Load:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ThisString = TempArray(4) & " Ohms"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "End Load:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ThisString = TempArray(5) & " Ohms"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Step Type:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ' Field 6 chooses how the range is divided: 0 prints the ohm
                                ' increment from field 7, and any other value prints the step
                                ' count from field 8.
                                If TempArray(6) = 0 Then
                                    ThisString = TempArray(7) & " Ohm steps"
                                Else
                                    ThisString = TempArray(8) & " Steps total"
                                End If
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                yOffset += cyScalar * 1.5

                            Else
                                ThisString = "Table Based"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Load List:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ' A space is added after each comma, so the list can wrap at
                                ' commas, within the narrower column right of the label.
                                ThisString = Replace(TempArray(9), ",", ", ")
                                ThisString = ResizeString(ThisString, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), PrintFont, CInt(cxOff + 1.5 * cxyInch), sInt)
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                                yOffset += szTextString.Height
                                yOffset += cyScalar * 1.5
                            End If

                            'Print the power configuration
                            ThisString = "Power:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            ' Field 10 is the power mode: 0 is a single value (field 11), 1 is a
                            ' start/end range (fields 12 to 16), and 2 is a list (field 17). Other
                            ' values print only the label.
                            If TempArray(10) = 0 Then
                                ThisString = "Single Power, " & TempArray(11) & " Watts"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                            ElseIf TempArray(10) = 1 Then
                                ThisString = "Step Based"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Start Power:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ThisString = TempArray(12) & " Watts"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "End Power:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ThisString = TempArray(13) & " Watts"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Step Type:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ' Field 14 works for power the way field 6 works for loads: 0
                                ' prints the watt increment in field 15, and any other value
                                ' prints the count in field 16.
                                If TempArray(14) = 0 Then
                                    ThisString = TempArray(15) & " Watt steps"
                                Else
                                    ThisString = TempArray(16) & " Steps total"
                                End If
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                            ElseIf TempArray(10) = 2 Then
                                ThisString = "Table Based"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                                ThisString = "Power List:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ThisString = Replace(TempArray(17), ",", ", ")
                                ThisString = ResizeString(ThisString, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), PrintFont, CInt(cxOff + 1.5 * cxyInch), sInt)
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                                yOffset += szTextString.Height
                                yOffset += cyScalar * 1.5
                            End If

                            yOffset += cyScalar * 1.5

                            ' Same page check before the trigger block as in the measurement step.
                            CheckPageBreak(sInt, 0.5F)
                            ThisString = "DUT Trigger Setup:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            'Print whether, and how the DUT is triggered

                            If TriggerConfig(0) = 0 Then
                                'DUT is triggered by operator
                                ThisString = "Operator Triggers DUT"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5
                            ElseIf TriggerConfig(0) = 1 Then
                                'DUT is triggered by the BRIRODOR
                                ThisString = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                'Print the footswitch output
                                ThisString = "Footswitch Output:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                ' Shown 1-based, as in the measurement step.
                                ThisString = CDec(TempArray(21)) + 1
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                'Print the config of the RS-232, and the dut commands
                                ThisString = "RS-232:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                If TempArray(22) = 0 Then
                                    'RS-232 is disabled
                                    ThisString = "Disabled"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    yOffset += cyScalar * 1.5

                                Else
                                    'RS-232 is enabled, thus print the setup
                                    ThisString = "Enabled, " & TempArray(22)
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    yOffset += cyScalar * 1.5

                                    'Print the dut commands
                                    ThisString = "DUT Commands:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                    Dim CommandArray() As String
                                    ' Same command layout as the measurement step: groups split by
                                    ' Chr(3), and only the first group is printed, one command per
                                    ' line.
                                    CommandArray = Split(TempArray(23), Chr(3))

                                    If UBound(CommandArray) < 4 Then
                                        ReDim Preserve CommandArray(4)
                                    End If
                                    ThisString = Replace(CommandArray(0), Chr(2), vbCrLf)
                                    ThisString = ResizeString(ThisString, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), PrintFont, CInt(cxOff + 1.5 * cxyInch), sInt)
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                    szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                                    yOffset += szTextString.Height
                                    yOffset += cyScalar * 1.5
                                End If

                            Else
                                'BRIRODOR-2400 Triggers DUT, setup by model
                                ThisString = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                                ThisString = "Selected DUT:"
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)

                                ' Empty unless the trigger-setting pair matches one of the cases
                                ' below.
                                Dim tempString As String = ""
                                Select Case TriggerConfig(1)
                                    Case 0 'ERBE VIO
                                        Select Case TriggerConfig(2)
                                            Case 0 'Force Fx
                                                tempString = "Force Fx"
                                        End Select
                                    Case 1 'Stryker
                                        Select Case TriggerConfig(2)
                                            Case 0 'System 5000
                                                tempString = "System 5000"
                                            Case 1 'System 2450
                                                tempString = "System 2450"
                                        End Select
                                End Select
                                ' TriggerConfig(1) is used as an index into cboBRIRODORMan, so it
                                ' must be within that list's range.
                                ThisString = cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & tempString
                                PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 1.5 * cxyInch, yOffset)
                                yOffset += cyScalar * 1.5

                            End If

                            yOffset += cyScalar * 1.5
                        Case 3 'Auto CQM:
                            'Print the Step Configuration
                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Bold)
                            ThisString = "Step Configuration:"
                            PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                            yOffset += cyScalar * 1.5

                            PrintFont = New System.Drawing.Font("Arial", cyScalar, FontStyle.Regular)
                            ' Field 5 is the CQM mode. An empty field counts as manual, so steps
                            ' saved without this field print as manual CQM.
                            Select Case (TempArray(5))
                                Case "", 0 'Manual CQM

                                    'Print the Step Resistance
                                    ThisString = "Manual CQM Resistance:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ' Field 3 is either a resistance number or the literal "Open".
                                    ' Only numbers get the " Ohms" suffix.
                                    If TempArray(3) <> "Open" Then
                                        ThisString = TempArray(3) & " Ohms"
                                    Else
                                        ThisString = "Open"
                                    End If
                                    ' CQM values sit in a 2-inch column, wider than the 1.5 inches
                                    ' used by the other step types, because these labels are
                                    ' longer.
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)

                                    'Print whether the User should be allowed to modify the resistance
                                    ThisString = "Allow User to modify resistance:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + 3.5 * cxyInch, yOffset)
                                    ' Field 4 is 0 for "No". Any other value prints "Yes". The
                                    ' value column at 6 inches sits right of the label that starts
                                    ' at 3.5 inches.
                                    If TempArray(4) = 0 Then
                                        ThisString = "No"
                                    Else
                                        ThisString = "Yes"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (6 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5
                                Case 1 'Auto CQM
                                    '  Print Step Condition:
                                    ThisString = "Auto CQM Resistance:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    If TempArray(3) <> "Open" Then
                                        '   Print Ohms Units:
                                        ThisString = TempArray(3) & " Ohms"
                                    Else
                                        '   Print Open:
                                        ThisString = "Open"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5

                                    '  Print CQM Expected Status
                                    ThisString = "Expected CQM Status:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    If TempArray(6) = 0 Then
                                        '   Print NORMAL STATUS:
                                        ThisString = "Normal State"
                                    Else
                                        '   Print ALARM STATUS:
                                        ThisString = "Alarm State"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5

                                ' The step-based mode uses fields 7 to 12 for the resistance sweep
                                ' and fields 15 to 17 for the trip point. The table mode shares
                                ' fields 15 to 17.
                                Case 2 'Step Based Auto CQM:
                                    'Print the Resistance Step Type:
                                    ThisString = "Step Based Auto CQM"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    yOffset += cyScalar * 1.5

                                    'Print the start/stop Ohms
                                    CheckPageBreak(sInt, 1.0F)
                                    '   Print start resistance:
                                    ThisString = "Start Resistance:"
                                    ' The start and end resistance rows are drawn right after a
                                    ' page check, so they stay together on one page.
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ThisString = TempArray(7) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)

                                    '   Print end resistance:
                                    yOffset += cyScalar * 1.5
                                    ThisString = "End Resistance:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ThisString = TempArray(8) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5

                                    '   Print step type:
                                    ThisString = "Step Type:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    If TempArray(9) = 0 Then
                                        '   Print the ohm step size:
                                        ThisString = TempArray(10) & " Ohm steps"
                                    Else
                                        '   Print the total number of steps
                                        ThisString = TempArray(11) & " Steps total"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5

                                    'Print expected CQM state trigger
                                    ThisString = "Stop CQM Sequence on:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ' Field 12 is 0 for stopping on the normal state. Any other
                                    ' value means the alarm state.
                                    If TempArray(12) = 0 Then
                                        ThisString = "Normal State"
                                    Else
                                        ThisString = "Alarm State"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5

                                    ' The trip point rows get their own page check, so the
                                    ' expected value and its valid range print together.
                                    CheckPageBreak(sInt, 0.75F)
                                    'Print the necessary CQM trip point settings
                                    '   Print the expected CQM trip point
                                    ThisString = "Expected CQM trip point:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ThisString = TempArray(15) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5

                                    '   Print the CQM trip point range
                                    ThisString = "Valid CQM trip range:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ' The valid range prints as "low - high Ohms", using fields 16
                                    ' and 17 unchanged.
                                    ThisString = TempArray(16) & " - " & TempArray(17) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5

                                ' The table mode replaces the sweep fields with a resistance list
                                ' in field 13 and a stop state in field 14.
                                Case 3 'Table based CQM

                                    'Print the Resistance Step Type: (Table Based)
                                    ThisString = "Table Based Auto CQM"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    yOffset += cyScalar * 1.5

                                    'Print the Step Table
                                    CheckPageBreak(sInt, 1.0F)
                                    ' The list starts right after the page check, so its label and
                                    ' first lines print on the same page.
                                    ThisString = "Resistance List:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ' Commas get a following space so ResizeString can wrap the
                                    ' list inside the column that starts 2 inches in.
                                    ThisString = Replace(TempArray(13), ",", ", ")
                                    ThisString = ResizeString(ThisString, CInt(cxPhysPage - (2 * cxOff) - (2 * cxyInch)), PrintFont, cxOff + (2 * cxyInch), sInt)
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    szTextString = PrintGraphics.MeasureString(ThisString, PrintFont)
                                    yOffset += szTextString.Height
                                    yOffset += cyScalar * 1.5

                                    'Print expected CQM state trigger
                                    ThisString = "Stop CQM Sequence on:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ' Field 14 plays the same role here that field 12 plays in the
                                    ' step-based mode.
                                    If TempArray(14) = 0 Then
                                        ThisString = "Normal State"
                                    Else
                                        ThisString = "Alarm State"
                                    End If
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5

                                    ' Same grouping of the trip point rows as in the step-based
                                    ' mode.
                                    CheckPageBreak(sInt, 0.75F)
                                    'Print the necessary CQM trip point settings
                                    '   Print the expected CQM trip point
                                    ThisString = "Expected CQM trip point:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ThisString = TempArray(15) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5

                                    '   Print the CQM trip point range
                                    ThisString = "Valid CQM trip range:"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff, yOffset)
                                    ThisString = TempArray(16) & " - " & TempArray(17) & " Ohms"
                                    PrintGraphics.DrawString(ThisString, PrintFont, PrintBrush, cxOff + (2 * cxyInch), yOffset)
                                    yOffset += cyScalar * 1.5
                                    yOffset += cyScalar * 1.5
                                ' Any other CQM mode prints only the "Step Configuration:"
                                ' heading.
                                Case Else

                            End Select


                        ' Any other step type adds nothing after the instructions.
                        Case Else

                    End Select


                    'Detect need for new page, or draw the seperating line
                    If yOffset > (0.75 * cyPhysPage) And sInt < UBound(AutoSequence) Then
                        ' Once a step ends below three quarters of the page, a new page is started
                        ' for the next step instead of a separator. The test skips the last step,
                        ' so no blank page is added at the end. For example, past 4950 units on a
                        ' 6600-unit page.
                        PrintNewPage(False, sInt)

                    Else
                        ' The separator gets 0.75 row of space above and below it, so consecutive
                        ' steps are clearly divided.
                        yOffset += cyScalar * 0.75
                        PrintGraphics.DrawLine(fcPen, cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset)
                        yOffset += cyScalar * 0.75
                    End If

                    ' The detail section fills progress from 25 to 100 in proportion to the steps
                    ' done. For example, after step 2 of 4: 2 / 4 * 75 + 25 = 62.5, which the
                    ' implicit conversion to Integer rounds to 62.
                    pgbPrintStatus.Value = ((sInt + 1) / (UBound(AutoSequence) + 1) * 75) + 25
                Next
            Else
                ' A zero printer handle becomes an exception, so it is reported through the same
                ' message as other printing errors.
                Throw New Exception
            End If

' Target of the GoTo above. It sits at the end of the Try block, so the summary-only path goes on
' into Finally.
ReportFooter:
        Catch ex As Exception
            ' The full exception text, with its stack, goes into the message. Errors from bad step
            ' fields, as well as printer errors, end up here.
            GalveviaMsgbox("Error connecting to printer." & vbCrLf & ex.ToString, vbOKOnly, "Print Autosequence Report")
        Finally
            'End the page and doc
            If PrintGraphics IsNot Nothing Then PrintGraphics.Dispose()
            ' These calls run on every path, including the zero-handle and exception paths, so the
            ' print job is always closed.
            Drawing.Printing.EndPage(hdcPrinter)
            Drawing.Printing.EndDoc(hdcPrinter)
            Drawing.GdiGraphics.SelectObject(hdcPrinter, hOldFont)
            Drawing.GdiGraphics.DeleteObject(hCurrentFont)
            ' Deleting the DC is the last step that uses hdcPrinter, so it comes after everything
            ' that still needs the handle.
            Drawing.Printing.DeleteDC(hdcPrinter)
            ' Releases what the setup dialog put in the structure, now that the DC made from it is
            ' gone.
            Drawing.PrintSetupDlg.Close(printSetupInfo)
            ' Sets the registry value back to 0 after the report ends, whether it succeeded or
            ' failed.
            RegKey.SetValue("Screen", 0)
            ' Hides the progress panel on every path, including errors.
            pnlPrintProgress.Visible = False
        End Try
    End Sub

End Class
