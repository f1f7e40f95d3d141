' Renders a stored auto sequence into a Letter-size PDF report and saves it to the given path,
' updating a progress bar on the form as it goes. SavePdfFile first draws a header with the logo,
' instrument serial number, print date and sequence name. It then draws a one-row-per-step summary
' table, followed by a detail block per step whose layout depends on the numeric step type in
' field 0 of each Chr(1)-separated record in AutoSequence. Layout follows the vertical cursor
' yOffset, which every drawn row advances. Between rows the page-break helpers CheckPdfPageBreak
' and PrintNewPdfPage and the text helper ResizePdfString are called with the document, the
' current page and the step index. Any error is caught and reported, and the file is saved only
' after every step has rendered.
#Region "Import Directives"
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.IO
Imports O2S.Components.PDF4NET
Imports O2S.Components.PDF4NET.Graphics
Imports O2S.Components.PDF4NET.Graphics.Shapes

#End Region

#Region "Main Class"
Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form

#Region "PDF Print Functions"
    ''' <summary>
    ''' Saves the auto sequence details to a PDF file
    ''' </summary>
    ''' <param name="FileName">Output filename</param>
    ''' <remarks></remarks>
    Private Sub SavePdfFile(ByVal FileName As String)

        Dim e As New PDFDocument ' Create new PDF document
        ' b and g are declared outside the Try so the Finally block can dispose them even when
        ' drawing fails partway; both stay Nothing until the summary table is finished.
        Dim b As Bitmap = Nothing
        Dim g As System.Drawing.Graphics = Nothing
        ' p is the page currently being drawn on; it is passed, along with e, to every page-break
        ' and text helper below.
        Dim p As PDFPage = e.AddPage  ' We'll need to add a page to start.
        ' PageNumber is not declared in this method, so it is form-level state; it is reset to 1
        ' on every export before any drawing.
        PageNumber = 1
        Try
            ' The whole export runs synchronously on the form's thread, so Refresh paints the
            ' progress panel at 0 before the long drawing work holds the thread.
            pnlPrintProgress.Visible = True
            pgbPrintStatus.Value = 0
            Me.Refresh()

            ' String formatting options
            Dim sfo As New PDFTextFormatOptions
            ' sfo is used only by the DrawTextBox calls for multi-line fields: text starts in the
            ' box's top-left corner and wraps at word boundaries inside the box width.
            sfo.Align = PDFTextAlign.TopLeft
            sfo.ClipText = PDFClipText.WordWrap
            sfo.LineSpacing = 1.0

            ' cxyInch is the number of PDF units per inch, and every column or gap below written
            ' in inches is multiplied by it, e.g. 1.5 * 72 = 108 units.
            cxyInch = 72

            ' Letter size 8.5 x 11 @ 72 pixels per inch
            cxPhysPage = 612
            cyPhysPage = 792

            ' Page margins
            cxOff = 20
            cyOff = 20

            Dim z As Integer '  used in summary loop
            Dim aa As Integer ' used for details loop
            Dim s As String

            ' yOffset is the running vertical cursor for the whole report: each row is drawn at
            ' yOffset, and then yOffset moves down by a multiple of the current line height dy.
            yOffset = cyOff
            ' dy is the current line height in units and is kept equal to the font size in use, 12
            ' for headings and 10 for body text.
            Dim headerY As Single = 0
            Dim dy As Single = 0

            ' draw BRIRODOR logo
            Dim bLogo As New PDFImage(My.Resources.Resource1.BC_Logo) ' load the image resource
            Dim LogoRect As New Rectangle(0, 0, bLogo.Width, bLogo.Height)    ' set bounding rectangle for logo
            ' The logo box is 3.64 by 0.77 inches, which CInt turns into 262 by 55 units, with its
            ' top at the margin of 20. The image is centred by taking half the page width minus
            ' half the box width, 306 - 131 = 175 on a 612-unit page, and keeps its aspect ratio
            ' inside the box.
            Dim myStringRect As New Rectangle((cxPhysPage - 3.64 * cxyInch - (2 * cxOff)) / 2, cyOff, CInt(3.64 * cxyInch), CInt(0.77 * cxyInch)) ' define a string rectangle

            ' calculate centered image rectangle in string rectangle
            p.Canvas.DrawImage(bLogo, p.Width / 2 - myStringRect.Width / 2, _
                myStringRect.Top, _
                myStringRect.Width, _
                myStringRect.Height, 0, PDFKeepAspectRatio.Always, PDFContentMirroring.None)

            ' Progress values 5 to 20 mark header milestones; the detail loop later fills 25 to
            ' 100.
            pgbPrintStatus.Value = 5

            headerY = 12
            dy = headerY

            ' The same PDFFont object is reused for all text, so every change to Bold or Size
            ' carries over to later DrawText calls until it is changed again; the label and value
            ' pairs below depend on toggling Bold between them.
            Dim font As New Fonts.PDFFont(Fonts.PDFFontFace.Helvetica, dy)
            font.Bold = True

            Dim br As New PDFBrush(New PDFRgbColor(Color.Black))
            s = ""
            Dim textalign As New PDFTextAlign
            textalign = PDFTextAlign.TopRight

            pgbPrintStatus.Value = 10

            'Serial Number section
            yOffset = 0.77 * cxyInch + cyOff

            ' The header row starts just under the logo box, at 0.77 * 72 + 20 = 75.44 units from
            ' the top. The serial number is the current text of a label reached through frmMain.
            s = "BRIRODOR-2400 S/N: " & frmMain.fToolsScreen.lblSerialNumber.Text
            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            ' Date
            s = "Print Date: " & Format(Today, "M/dd/yyyy")

            ' Drawing at cxPhysPage - cxOff = 592 with TopRight alignment makes the date end at
            ' the right margin, on the same row as the serial number.
            p.Canvas.DrawText(s, font, Nothing, br, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)

            pgbPrintStatus.Value = 15

            'Autosequence Name Section
            yOffset = yOffset + dy * 1.25
            ' The sequence name row sits 1.25 lines lower, at 75.44 + 15 = 90.44; the label is
            ' bold, and the name, at x 20 + 90 = 110, is regular.
            s = "Autosequence: "
            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            font.Bold = False
            s = lblSequenceName.Text
            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.25 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

            pgbPrintStatus.Value = 20

            ' spacer
            yOffset = yOffset + dy * 1.25
            ' Two 15-unit steps leave a blank line, so the summary heading lands at 120.44.
            yOffset = yOffset + dy * 1.25

            dy = 12
            font.Size = dy
            font.Bold = True
            s = "Test Summary:" ' Print Data Report
            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            ' Column headers follow at 135.44 in 10-unit type: Step at x 20, Step Type at 20 +
            ' 40.32 = 60.32 and Step Title at 20 + 148.32 = 168.32. The rows below reuse these x
            ' positions.
            yOffset = yOffset + dy * 1.25
            font.Bold = False
            font.Size = 10
            dy = 10
            s = "Step"
            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            s = "Step Type"
            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 0.56 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
            s = "Step Title"
            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 2.06 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
            ' The rule is drawn one line below the headers, across the width between the margins,
            ' and a third of a line separates it from the first row.
            yOffset = yOffset + dy
            Dim pn As New PDFPen(New PDFRgbColor(Color.Black), 1)
            p.Canvas.DrawLine(pn, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
            yOffset = yOffset + dy / 3
            ' The initial size of strTemp does not limit the records: each Split below replaces
            ' the array with one sized by that record's own field count. A record with too few
            ' fields therefore makes a later index read throw, which ends the report in the Catch.
            Dim strTemp(29) As String

            ' Each AutoSequence entry is one step stored as Chr(1)-separated fields, with field 0
            ' the numeric step type and field 1 the title. An empty array, with UBound -1, skips
            ' both loops and gives a header-only report.
            For z = 0 To UBound(AutoSequence)
                strTemp = Split(AutoSequence(z), Chr(1))

                ' Step numbers are one-based and zero-padded, so index 0 prints as 01 and index 11
                ' as 12.
                p.Canvas.DrawText(Format(z + 1, "00"), font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                ' SequenceType turns field 0 into the type text shown in the table.
                p.Canvas.DrawText(SequenceType(strTemp(0)), font, Nothing, br, cxOff + 0.56 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                p.Canvas.DrawText(strTemp(1), font, Nothing, br, cxOff + 2.06 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                ' Summary rows are 1.2 lines apart, 12 units, tighter than the 1.25 spacing used
                ' elsewhere.
                yOffset = yOffset + dy * 1.2
                ' The page-break check runs after every row with the current step index, so a long
                ' summary can span pages before the detail section starts.
                CheckPdfPageBreak(e, p, z, 0.5)
            Next z
            ' This bitmap and its Graphics never reach the PDF. g.MeasureString with the GDI font
            ' f gives the height of each wrapped text box, because DrawTextBox itself leaves
            ' yOffset unchanged.
            b = New Bitmap(p.Width, p.Height)
            g = System.Drawing.Graphics.FromImage(b)
            dy = 12
            font.Size = 12
            ' The details heading gets a 15-unit gap above it, then a rule 13.2 units lower and a
            ' 6-unit gap before the first step.
            yOffset = yOffset + dy * 1.25
            font.Bold = True
            s = "Test Details:"
            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            yOffset = yOffset + dy * 1.1
            p.Canvas.DrawLine(pn, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
            yOffset = yOffset + dy * 0.5
            dy = 10
            font.Size = 10
            Dim rec As New Rectangle(0, 0, 0, 0)

            ' Each step gets a detail block. Field meanings after field 2 depend on field 0, so
            ' the same field number holds different settings for different step types.
            For aa = 0 To UBound(AutoSequence)
                strTemp = Split(AutoSequence(aa), Chr(1))

                ' Field 20 holds comma-separated trigger settings in the form-level TriggerConfig.
                ' ReDim Preserve forces exactly five entries: short lists gain empty trailing
                ' entries, and longer ones are cut to five, so the reads of TriggerConfig(0) to
                ' (2) below have entries to read.
                TriggerConfig = Split(strTemp(20), ",")
                ReDim Preserve TriggerConfig(4)

                font.Bold = True
                ' Step number and step type share one row, with the number at the left margin and
                ' the type right-aligned to the right margin.
                s = "Step Number: " & Format(aa + 1, "00")
                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                s = "Step Type: " & SequenceType(strTemp(0))
                p.Canvas.DrawText(s, font, Nothing, br, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)
                ' Two line steps, 25 units, leave a blank line before the title, and the
                ' page-break check runs before the title is drawn.
                yOffset = yOffset + dy * 1.25
                yOffset = yOffset + dy * 1.25
                CheckPdfPageBreak(e, p, aa, 0.5)

                s = "Step Title:"
                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                yOffset = yOffset + dy * 1.25
                font.Bold = False
                ' The title is drawn on a single line with DrawText and is not wrapped, unlike the
                ' instructions below.
                s = strTemp(1)
                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                yOffset = yOffset + dy * 1.25
                yOffset = yOffset + dy * 1.25

                ' When less than one inch would remain above the half-inch bottom band, that is
                ' when yOffset + 72 > 792 - 36 = 756, or yOffset > 684, the cursor is set to the
                ' page height before CheckPdfPageBreak runs. For example, at yOffset 700 the sum
                ' is 772, so the cursor becomes 792.
                If (yOffset + (1 * cxyInch) > (cyPhysPage - (0.5 * cxyInch))) Then
                    yOffset = cyPhysPage
                End If

                CheckPdfPageBreak(e, p, aa, 0.5)
                font.Bold = True
                s = "Step Instructions:"
                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                yOffset = yOffset + dy * 1.25

                ' f is a GDI Arial font sized dy * 72 / 95, about 7.58 for dy 10. Its height from
                ' MeasureString is what moves yOffset past each text box; a new f is created on
                ' every pass.
                Dim f As New Font("Arial", (dy * cxyInch / 95), FontStyle.Regular)

                font.Bold = False
                ' Field 2 holds the instructions. ResizePdfString gets the usable width 612 - 40 =
                ' 572, the left x of 20, the document, the page and the step index, and the text
                ' it returns is what gets drawn and measured.
                s = ResizePdfString(e, p, strTemp(2), cxPhysPage - (2 * cxOff), f, cxOff, aa)

                ' The text box runs from the cursor down to the page bottom, and across the page
                ' width less both margins, so sfo word-wraps the text inside it.
                p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff, yOffset, p.Width - (2 * cxOff), p.Height - yOffset, sfo)
                Dim MeasuredSize As SizeF
                ' The measured height of the same string in f moves the cursor below the box;
                ' without this step, the next section would be drawn over the instructions.
                MeasuredSize = g.MeasureString(s, f) '  measure string
                yOffset = yOffset + MeasuredSize.Height

                yOffset = yOffset + dy * 1.25
                yOffset = yOffset + dy * 1.25

                ' Add LCDS, Ohms/Watt Mode, CQM Mode and Feedback Mode configuration information for LCDS
                If strTemp(0) <> 0 Then
                    ' Step types other than 0 have a configuration section, so the same
                    ' one-inch-remaining test as above runs before it; type 0 skips both the test
                    ' and the section. The comparison converts field 0 to a number, so a
                    ' non-numeric type throws.
                    If (yOffset + (1 * cxyInch) > (cyPhysPage - (0.5 * cxyInch))) Then
                        yOffset = cyPhysPage
                    End If
                    CheckPdfPageBreak(e, p, aa, 0.5)
                End If
                ' Field 0 is compared numerically with 1, 2 and 3; any other type value draws no
                ' configuration section.
                Select Case strTemp(0)
                    ' Type 1 uses field 3 for the measurement mode, fields 4 to 6 for the load,
                    ' field 16 for the comma-separated output settings and fields 20 to 23 for the
                    ' trigger setup.
                    Case 1              'LCDS configuration information
                        font.Bold = True
                        s = "Step Configuration:"  'Measurement mode
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + dy * 1.25

                        font.Bold = False
                        s = "Measurement Mode:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' TestDisp turns the mode value in field 3 into its printed text.
                        s = TestDisp(strTemp(3))

                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        ' first col
                        s = "Load:"
                        ' The load value printed next depends on field 6: 0 prints field 4, 1
                        ' prints field 5, and any other value prints the two added together.
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 3.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        ' second col
                        If strTemp(6) = 0 Then  'table based or step based
                            s = CStr(strTemp(4)) 'start value for step based
                        ElseIf strTemp(6) = 1 Then
                            s = CStr(strTemp(5)) 'single load value for table based
                        Else
                            ' CDec makes this a numeric addition, because + between two strings
                            ' would join them; fields 50 and 25 therefore print as 75 Ohms rather
                            ' than 5025.
                            s = Format(CDec(strTemp(4)) + CDec(strTemp(5)), "0")
                        End If
                        s = s & " Ohms"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 4.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + dy * 1.25

                        Dim DutArray() As String ' new feedback mode

                        ' Field 16 splits into the output settings. Item 0 selects the mode text,
                        ' 2 the setting, 3 the expected reading, 4 the unit index, 5 and 6 the
                        ' upper and lower limits, and 7 the limit style. A seven-item list is
                        ' widened to eight with style 0, while lists of other lengths are left as
                        ' they are.
                        DutArray = Split(strTemp(16), ",")
                        ' modification made to handle old report format
                        If UBound(DutArray) = 6 Then   ' old format
                            ReDim Preserve DutArray(7)
                            DutArray(7) = 0            ' Add "fixed output" for old sequences
                        End If

                        s = "DUT Output:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' DutArray(0) is a string used as an index into cboBrirodorMode's items; a value
                        ' outside the list throws and ends the report.
                        s = cboBrirodorMode.Items(DutArray(0))
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                        s = "DUT Setting:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 3.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        ' Item 2 is printed as stored, with no unit.
                        s = DutArray(2)
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 4.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + dy * 1.25

                        s = "Expected Reading:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' ToleranceArray turns the unit index in item 4 into the unit text printed
                        ' after the reading.
                        s = DutArray(3) & " " & ToleranceArray(DutArray(4))
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        s = "Limits:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 3.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                        ' Item 7 picks the limit style. Style 0 treats items 6 and 5 as
                        ' percentages below and above the reading, so a reading of 100 with 10 and
                        ' 5 prints 90 - 105. Styles 1 and 2 print one-sided bounds, and any other
                        ' value treats items 6 and 5 as absolute offsets.
                        If DutArray(7) = 0 Then
                            s = CStr((1 - (DutArray(6) / 100)) * DutArray(3)) & " - " & CStr((1 + (DutArray(5) / 100)) * DutArray(3)) & " " & ToleranceArray(DutArray(4))
                        ElseIf DutArray(7) = 1 Then
                            s = "Less than " & DutArray(3) & " " & ToleranceArray(DutArray(4))
                        ElseIf DutArray(7) = 2 Then
                            s = "More than " & DutArray(3) & " " & ToleranceArray(DutArray(4))
                        Else
                            ' Here items 6 and 5 are absolute amounts, so 100 with 10 and 5 gives
                            ' 100 - 10 = 90 and 5 + 100 = 105, again 90 - 105. CDec on the upper
                            ' bound keeps + numeric instead of joining the strings.
                            s = CStr(DutArray(3) - DutArray(6)) & " - " & CStr(CDec(DutArray(5)) + CDec(DutArray(3))) & " " & ToleranceArray(DutArray(4))
                        End If

                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 4.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + dy * 1.25
                        yOffset = yOffset + dy * 1.25

                        ' The page-break check runs again before the trigger setup rows.
                        CheckPdfPageBreak(e, p, aa, 0.5)

                        s = "DUT Trigger Setup:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' Any TriggerConfig(0) other than 0 or 1 falls through to the
                        ' setup-by-model branch.
                        If CDbl(TriggerConfig(0)) = 0 Then      '0-Operator triggers the DUT, 1- BRIRODOR triggers the DUT
                            s = "Operator Triggers DUT"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                        ElseIf CDbl(TriggerConfig(0)) = 1 Then ' BRIRODOR triggers the DUT, manual configuration

                            s = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Footswitch Output:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            ' Field 21 is stored zero-based, so 0 prints as 1; the Decimal sum
                            ' becomes text when it is assigned to s.
                            s = CDec(strTemp(21)) + 1    'Footswitch Number
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25

                            s = "RS-232:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            ' A field 22 value of 0 means RS-232 is off. Any other value is
                            ' printed after Enabled and adds the command list below.
                            If strTemp(22) = 0 Then
                                s = "Disabled"

                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                            Else

                                s = "Enabled, " & strTemp(22) 'RS-232 mode

                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25

                                s = "DUT Commands:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                                ' Field 23 holds command entries separated by Chr(3), with line
                                ' breaks inside an entry stored as Chr(2). The array is padded to
                                ' at least five entries, and only the first entry is printed.
                                Dim cmd() As String = Split(strTemp(23), Chr(3))

                                If UBound(cmd) < 4 Then ReDim Preserve cmd(4)

                                ' Replacing Chr(2) with CRLF turns the stored breaks into real
                                ' ones, so each command prints on its own line.
                                s = Replace(cmd(0), Chr(2), vbCrLf)

                                'Clips text to the next line if necessary
                                s = ResizePdfString(e, p, s, (cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), f, cxOff + 1.5 * cxyInch, aa)

                                ' The commands box starts 1.5 inches in, at x 128, which matches
                                ' the 612 - 40 - 108 = 464 width given to ResizePdfString.
                                p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, p.Width - (cxOff + 1.5 * cxyInch), p.Height - yOffset, sfo)

                                ' As with the instructions, the GDI height of the text moves the
                                ' cursor below the box.
                                MeasuredSize = g.MeasureString(s, f) '  measure string
                                yOffset = yOffset + MeasuredSize.Height

                                yOffset = yOffset + dy * 1.25
                            End If


                        Else      ' BRIRODOR triggers the DUT, setup by model
                            ' This branch covers every remaining TriggerConfig(0) value.
                            s = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Selected DUT:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            Dim dutName As String = ""
                            ' TriggerConfig(1) and (2) select the named device. The pairs 0,0, 1,0
                            ' and 1,1 each set a name; any other pair leaves dutName empty, so
                            ' only the list item and a trailing comma print.
                            Select Case TriggerConfig(1)
                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            dutName = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            dutName = "System 5000"
                                        Case 1
                                            dutName = "System 2450"
                                    End Select
                            End Select

                            ' TriggerConfig(1) is also an index into cboBRIRODORMan's items; a value
                            ' outside the list throws and ends the report.
                            s = cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & dutName

                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25

                        End If
                        ' A blank line closes the type 1 block before the end-of-step handling
                        ' shared by all types.
                        yOffset = yOffset + dy * 1.25
                    ' Type 2 uses field 3 for the load mode, fields 4 to 9 for the loads, fields
                    ' 10 to 17 for power, field 24 for the output reading and fields 20 to 23 for
                    ' the same trigger setup as type 1.
                    Case 2   'Power sequence
                        font.Bold = True
                        s = "Step Configuration:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + dy * 1.25
                        font.Bold = False

                        s = "Loads:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' A field 3 value of 0 means step-based loads running from field 4 to
                        ' field 5; any other value means a load table held in field 9.
                        If strTemp(3) = 0 Then  'table based or step based
                            s = "Step Based"

                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                            yOffset = yOffset + dy * 1.25
                            s = "Start Load:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strTemp(4) & " Ohms"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "End Load:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strTemp(5) & " Ohms"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Step Type:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            ' A field 6 value of 0 prints field 7 as the step size in ohms; any
                            ' other value prints field 8 as the total step count.
                            If strTemp(6) = 0 Then
                                s = strTemp(7) & " Ohm steps"
                            Else
                                s = strTemp(8) & " Steps total"
                            End If
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            yOffset = yOffset + dy * 1.25
                        Else
                            s = "Table Based"

                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Load List:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            ' A space is added after each comma so the list can break between
                            ' values when it wraps.
                            s = Replace(strTemp(9), ",", ", ")
                            s = ResizePdfString(e, p, s, (cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), f, cxOff + 1.5 * cxyInch, aa)
                            p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, p.Width - (cxOff + 1.5 * cxyInch), p.Height - yOffset, sfo)

                            MeasuredSize = g.MeasureString(s, f) '  measure string
                            yOffset = yOffset + MeasuredSize.Height
                            yOffset = yOffset + dy * 1.25

                        End If
                        Dim StepMeasure() As String

                        ' Field 24 of a load curve holds the meter's range, mode and filter; the
                        ' curve reads forward power, so a missing reading item is Watts RMS.
                        StepMeasure = Split(strTemp(24), ",")
                        ' In a single-line If, every statement after Then, including the one after
                        ' the colon, runs only when the list has fewer than four items. In that
                        ' case the list is widened to four and item 3 is set to 2, while longer
                        ' lists keep their own item 3.
                        If UBound(StepMeasure) < 3 Then ReDim Preserve StepMeasure(3) : StepMeasure(3) = 2
                        s = "Output: "
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' StepMeasure(3) indexes ReadingArray.
                        s = ReadingArray(StepMeasure(3))
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)

                        ' Three line heights, 30 units, separate the output row from the power
                        ' settings.
                        yOffset = yOffset + dy * 3

                        s = "Power:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' Field 10 chooses the power mode: 0 prints the single value in field 11,
                        ' 1 prints the step settings in fields 12 to 16, and 2 prints the list in
                        ' field 17. Any other value leaves only the Power label.
                        If strTemp(10) = 0 Then             'single, step based or table based
                            s = "Single Power, " & strTemp(11) & " Watts"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                        ElseIf strTemp(10) = 1 Then
                            s = "Step Based"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Start Power:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strTemp(12) & " Watts"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "End Power:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strTemp(13) & " Watts"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Step Type:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            ' A field 14 value of 0 prints field 15 as the watt step size; any
                            ' other value prints field 16 as the step count.
                            If strTemp(14) = 0 Then
                                s = strTemp(15) & " Watt steps"
                            Else
                                s = strTemp(16) & " Steps total"
                            End If
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                        ElseIf strTemp(10) = 2 Then
                            s = "Table Based"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Power List:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = Replace(strTemp(17), ",", ", ")
                            s = ResizePdfString(e, p, s, (cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), f, cxOff + 1.5 * cxyInch, aa)
                            p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, p.Width - (cxOff + 1.5 * cxyInch), p.Height - yOffset, sfo)
                            MeasuredSize = g.MeasureString(s, f) '  measure string
                            yOffset = yOffset + MeasuredSize.Height
                            yOffset = yOffset + dy * 1.25
                        End If

                        ' After a blank line, the page-break check runs before the trigger setup.
                        yOffset = yOffset + dy * 1.25
                        CheckPdfPageBreak(e, p, aa, 0.5)
                        s = "DUT Trigger Setup:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        ' This trigger rendering repeats the type 1 block line for line and reads
                        ' the same fields 20 to 23, so a change to one should be matched in the
                        ' other.
                        If CDbl(TriggerConfig(0)) = 0 Then      '0-Operator triggers the DUT, 1- BRIRODOR triggers the DUT
                            s = "Operator Triggers DUT"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                        ElseIf CDbl(TriggerConfig(0)) = 1 Then ' BRIRODOR triggers the DUT, manual configuration

                            s = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "Footswitch Output:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            ' Field 21 is zero-based and printed plus one, as in the type 1 block.
                            s = CDec(strTemp(21)) + 1   ' Footswitch output
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25
                            s = "RS-232:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            If strTemp(22) = 0 Then
                                s = "Disabled"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                            Else
                                s = "Enabled, " & strTemp(22) 'RS-232 mode
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "DUT Commands:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                Dim cmd() As String = Split(strTemp(23), Chr(3))
                                If UBound(cmd) < 4 Then ReDim Preserve cmd(4)
                                s = Replace(cmd(0), Chr(2), vbCrLf)

                                'Clips text to the next line if necessary
                                s = ResizePdfString(e, p, s, (cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), f, cxOff + 1.5 * cxyInch, aa)

                                p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, p.Width - (cxOff + 1.5 * cxyInch), p.Height - yOffset, sfo)

                                MeasuredSize = g.MeasureString(s, f) '  measure string
                                yOffset = yOffset + MeasuredSize.Height

                                yOffset = yOffset + dy * 1.25

                            End If

                        Else      ' BRIRODOR triggers the DUT, setup by model
                            s = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25

                            s = "Selected DUT:"
                            p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            Dim dutName As String = ""
                            Select Case TriggerConfig(1)
                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            dutName = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            dutName = "System 5000"
                                        Case 1
                                            dutName = "System 2450"
                                    End Select
                            End Select

                            s = cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & dutName

                            p.Canvas.DrawText(s, font, Nothing, br, cxOff + 1.5 * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + dy * 1.25

                        End If
                        ' A blank line closes the type 2 block.
                        yOffset = yOffset + dy * 1.25

                    ' Type 3 uses field 5 for the mode, fields 3 and 4 for the resistance
                    ' settings, field 6 for the expected status, fields 7 to 12 for step mode,
                    ' fields 13 and 14 for table mode, and fields 15 to 17 for the trip point and
                    ' range.
                    Case 3 'CQM
                        font.Bold = True
                        s = "Step Configuration:"
                        p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + dy * 1.25
                        font.Bold = False
                        Select Case strTemp(5)
                            ' Select tests the values in order, so an empty field 5 matches ""
                            ' before the numeric test against 0, which would otherwise have to
                            ' convert the empty string to a number.
                            Case "", 0
                                s = "Manual CQM Resistance:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 3 is either the word Open or a resistance value, and only
                                ' a value gets the Ohms unit.
                                If strTemp(3) <> "Open" Then
                                    s = CStr(strTemp(3)) & " Ohms"
                                Else
                                    s = "Open"
                                End If
                                ' Values in this section sit 2 inches in, at x 164; the second
                                ' label sits at 3.5 inches, x 272, and its answer at 6 inches, x
                                ' 452.
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                s = "Allow User to modify resistance:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (3.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                ' A field 4 value of 0 prints No; any other value prints Yes.
                                If strTemp(4) = 0 Then
                                    s = "No"
                                Else
                                    s = "Yes"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (6 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                            Case 1
                                s = "Auto CQM Resistance:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                If strTemp(3) <> "Open" Then
                                    s = CStr(strTemp(3)) & " Ohms"
                                Else
                                    s = "Open"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "Expected CQM Status:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' A field 6 value of 0 expects the normal state; any other value
                                ' expects the alarm state.
                                If strTemp(6) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                            Case 2
                                s = "Step Based Auto CQM"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                CheckPdfPageBreak(e, p, aa, 0.5)
                                s = "Start Resistance:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = CStr(strTemp(7)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "End Resistance:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = CStr(strTemp(8)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "Step Type:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' A field 9 value of 0 prints field 10 as the ohm step size; any
                                ' other value prints field 11 as the step count.
                                If strTemp(9) = 0 Then
                                    s = strTemp(10) & " Ohm steps"
                                Else
                                    s = CStr(strTemp(11)) & " Steps total"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "Stop CQM Sequence on:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 12 sets the state that ends the sequence: 0 means normal,
                                ' and any other value means alarm.
                                If strTemp(12) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                                CheckPdfPageBreak(e, p, aa, 0.75)
                                s = "Expected CQM trip point:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = CStr(strTemp(15)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "Valid CQM trip range:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' The valid range prints fields 16 and 17 as low - high in ohms.
                                s = CStr(strTemp(16)) & " - " & CStr(strTemp(17)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                            Case 3
                                s = "Table Based Auto CQM"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                CheckPdfPageBreak(e, p, aa, 1.0)

                                s = "Resistance List:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                                ' The list in field 13 gets spaces after its commas. It is wrapped
                                ' to the width right of the 2-inch column, 612 - 40 - 144 = 428,
                                ' starting at x 164.
                                s = Replace(strTemp(13), ",", ", ")
                                s = ResizePdfString(e, p, s, cxPhysPage - (2 * cxOff) - (2 * cxyInch), f, cxOff + (2 * cxyInch), aa)
                                p.Canvas.DrawTextBox(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, p.Width - (cxOff + (2 * cxyInch)), p.Height - yOffset, sfo)

                                MeasuredSize = g.MeasureString(s, f) '  measure string
                                yOffset = yOffset + MeasuredSize.Height
                                yOffset = yOffset + dy * 1.25

                                s = "Stop CQM Sequence on:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 14 holds the stop state for table mode, where step mode
                                ' uses field 12.
                                If strTemp(14) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                                CheckPdfPageBreak(e, p, aa, 0.75)

                                s = "Expected CQM trip point:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = CStr(strTemp(15)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                s = "Valid CQM trip range:"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = CStr(strTemp(16)) & " - " & CStr(strTemp(17)) & " Ohms"
                                p.Canvas.DrawText(s, font, Nothing, br, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + dy * 1.25
                                yOffset = yOffset + dy * 1.25
                            ' Mode values other than empty and 0 to 3 add nothing after the
                            ' heading.
                            Case Else
                        End Select
                End Select

                ' A new page is started once the cursor passes three quarters of the page, 0.75 *
                ' 792 = 594, except after the last step. Otherwise a separator rule is drawn one
                ' line lower, followed by a third-of-a-line gap. At yOffset 600 with steps
                ' remaining, PrintNewPdfPage runs and no rule is drawn.
                If yOffset > 0.75 * cyPhysPage And aa < UBound(AutoSequence) Then
                    PrintNewPdfPage(e, p, False, aa)
                Else
                    yOffset = yOffset + dy
                    p.Canvas.DrawLine(pn, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
                    yOffset = yOffset + dy / 3
                End If
                ' Progress maps the count of finished steps onto 25 to 100. With four steps, the
                ' first pass gives 25 + 0.25 * 75 = 43.75, which rounds to 44 on assignment, and
                ' the last pass gives exactly 100.
                pgbPrintStatus.Value = 25 + (aa + 1) / (UBound(AutoSequence) + 1) * 75
                ' f is created at the top of each pass, so it is disposed here at the end of each
                ' pass.
                f.Dispose()
            Next aa

            ' Saving happens only after every step has rendered; any exception above jumps to
            ' Catch, and then no file is written.
            e.Save(FileName)
        Catch ex As Exception
            ' The message box shows the full exception text, including its stack trace.
            GalveviaMessageBox.GalveviaMsgbox("Error generating PDF file." & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Save as PDF")
        Finally
            ' On both success and failure, the progress panel is hidden and the Graphics is
            ' released before the Bitmap it draws on; either can still be Nothing if the error
            ' happened during the header or summary.
            pnlPrintProgress.Visible = False
            If g IsNot Nothing Then g.Dispose()
            If b IsNot Nothing Then b.Dispose()
        End Try
    End Sub
#End Region

End Class
#End Region
