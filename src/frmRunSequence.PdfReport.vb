' Builds a PDF report of the autosequence run on this form and saves it to the given file. Header
' and device-under-test values come from controls on frmMain's child screens. Each AutoSequence
' entry and its matching AutoSequenceResults entry are split on Chr(1) into configuration and
' result fields. The form-level yOffset cursor, in page units of 72 per inch, is advanced after
' every block, and CheckPdfPageBreak and PrintNewPdfPage are handed the document, page and step
' index whenever a page may fill. A one-row-per-step summary table is always written, and per-step
' detail pages follow only when PrintDetails is set.
Imports Resco.Controls.OutlookControls
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Ports
Imports OpenNETCF
Imports OpenNETCF.Net
Imports OpenNETCF.Net.Ftp
Imports OpenNETCF.IO.Ports
Imports OpenNETCF.Windows.Forms
Imports OpenNETCF.Windows
Imports OpenNETCF.Drawing
Imports O2S.Components.PDF4NET
Imports O2S.Components.PDF4NET.Graphics.Fonts
Imports O2S.Components.PDF4NET.Graphics

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region " Print "

    ''' <summary>
    ''' Filename is passed to Document.Save at one of two exits: right after the summary table when
    ''' PrintDetails is False, or after the detail loop. Any exception goes to the Catch, which
    ''' shows a message and skips saving, so no partial file is written. The progress panel is shown
    ''' for the whole run and hidden in Finally on every path.
    ''' </summary>
    Private Sub PrintPdfAutoSequenceReport(ByVal Filename As String)
        ' PageNumber is form-level state and is reset here, before any page exists, at the start
        ' of every report.
        PageNumber = 1

        'Create a new document with a page size of letter and portrait
        Dim Document As New PDFDocument()
        ' Page is the target of every draw call below and is handed to the page-break helpers
        ' whenever the layout may need a new one.
        Dim Page As PDFPage = Document.AddPage()
        ' bmp, ptr and fntFont are declared outside the Try so Finally can dispose whichever of
        ' them were created, including on the early summary-only exit, where all three are still
        ' Nothing.
        Dim bmp As Bitmap = Nothing
        Dim ptr As System.Drawing.Graphics = Nothing
        Dim fntFont As System.Drawing.Font = Nothing

        Try

            'Initialize print objects
            Dim pdfimg As Graphics.Shapes.PDFImage
            Dim HeaderFontSize As Single
            Dim rcLoc As System.Drawing.Rectangle
            Dim pen As PDFPen
            Dim FontSize As Single
            Dim rcBounds As Rectangle
            Dim brush As Graphics.PDFBrush
            Dim f As Graphics.Fonts.PDFFont
            Dim strChart() As String
            Dim s As String
            Dim align As PDFTextAlign
            Dim rcSource As Rectangle
            Dim ResultsArray() As String
            Dim pdfimg1 As Graphics.Shapes.PDFImage
            Dim I As Integer
            Dim strFunctions() As String
            Dim T As Integer
            Dim SizeMeasure As System.Drawing.SizeF
            Dim Bullet() As String
            Dim StepMeasure() As String
            Dim pdfimg2 As Graphics.Shapes.PDFImage
            Dim p As Integer
            Dim strReps() As String
            Dim r As Integer

            'Load load curve images
            frmMain.fLoadCurveImage.Show()
            ' Runs before any drawing. The detail section later looks on disk for a LoadCurve
            ' bitmap per step and leaves the chart out of a step when its file is missing.
            frmMain.fLoadCurveImage.GetLoadCurveImages()
            frmMain.fLoadCurveImage.Hide()

            ' The bar moves in fixed steps through the header (5, 10, 15, 20) and is not moved by
            ' the summary table. The detail loop then fills 25 to 100.
            pnlPrintProgress.Visible = True
            pgbPrintStatus.Value = 0
            ' Repaints the form so the progress panel shows before the long drawing work starts.
            Me.Refresh()

            'Set format options
            Dim FormatOptions As New Graphics.Shapes.PDFTextFormatOptions
            ' These options are used only by the DrawTextBox calls for wrapped blocks
            ' (instructions, DUT commands, load, power and resistance lists, notes). Text is not
            ' clipped to the box, so the cursor after each box is moved by a MeasureString height,
            ' not by the box size.
            FormatOptions.Align = PDFTextAlign.TopLeft
            FormatOptions.ClipText = Graphics.Shapes.PDFClipText.ClipNone
            FormatOptions.LineSpacing = 1.0

            'Page Formatting
            'Dimesions in inches
            cxyInch = 72            '72 user units = 1 inch
            ' 612 x 792 units is a letter-size portrait page at 72 units per inch. Right-aligned
            ' items use cxPhysPage - cxOff = 592 as their right edge.
            cxPhysPage = 612        '612 units = 8.5 inches
            cyPhysPage = 792        '792 units = 11 inches

            'Dimensions in units
            cxOff = 20
            ' A 20-unit margin (about 0.28 inch) on the left, right and top. The cursor starts at
            ' the top margin.
            cyOff = 20
            yOffset = cyOff
            HeaderFontSize = 0.0
            FontSize = 0.0

            ReDim Bullet(0)
            Bullet(0) = ""

            'Add Logo
            pdfimg = New Graphics.Shapes.PDFImage(My.Resources.Resource1.BC_Logo)
            rcSource = New Rectangle(0, 0, pdfimg.Width, pdfimg.Height)
            ' The logo box is 3.64 x 0.77 inch, about 262 x 55 units. The drawn x comes from the
            ' page width: 612 / 2 - 262 / 2 = 175, which centres the logo. The top is at cyOff =
            ' 20, and the aspect ratio is kept inside that box.
            rcLoc = New Rectangle((cxPhysPage - (3.64 * cxyInch) - (2 * cxOff)) / 2, cyOff, 3.64 * cxyInch, 0.77 * cxyInch)
            Page.Canvas.DrawImage(pdfimg, (Page.Width / 2) - (rcLoc.Width / 2), rcLoc.Top, rcLoc.Width, rcLoc.Height, 0, Graphics.Shapes.PDFKeepAspectRatio.Always, Graphics.PDFContentMirroring.None)

            pgbPrintStatus.Value = 5

            'Add Header Line (BRIRODOR-2400 S/N, Test Date)
            'Add "BRIRODOR-2400 S/N: #" to top left of printout
            HeaderFontSize = 12
            FontSize = HeaderFontSize
            ' One PDFFont object serves the whole report. Its Size and Bold are changed in place
            ' before each block, so every block sets Bold explicitly rather than relying on what
            ' the previous block left.
            f = New Graphics.Fonts.PDFFont(Graphics.Fonts.PDFFontFace.Helvetica, FontSize)
            f.Bold = True
            brush = New Graphics.PDFBrush(New PDFRgbColor(System.Drawing.Color.Black))

            s = ""
            align = Nothing

            'Print the serial number
            align = PDFTextAlign.TopRight
            pgbPrintStatus.Value = 10

            ' 0.77 * 72 + 20 = 75.44, which puts the first header line directly under the logo's
            ' bottom edge.
            yOffset = (0.77 * cxyInch) + cyOff
            s = "BRIRODOR-2400 S/N: " & frmMain.fToolsScreen.lblSerialNumber.Text
            ' The serial number is drawn at the left margin. The test date shares the same line,
            ' right-aligned to 592, and is drawn only when TestDate is non-empty.
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            'Print the Test Date
            If TestDate <> "" Then
                s = "Test Date: " & TestDate
                Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)
            End If

            pgbPrintStatus.Value = 15

            'Add Header Line (Autosequence, Cal Due)
            yOffset = yOffset + (FontSize * 1.45)

            ' Header lines step by 1.45 times the font size, 12 * 1.45 = 17.4 units. Two more such
            ' steps follow this line, one to end it and one as a blank gap before the DUT block.
            s = "Autosequence: " & frmMain.fAutoSeqScreen.lblSequenceName.Text
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            'Write the Calibration Due date
            If CalDueDate <> "" Then
                s = "Cal Due: " & CalDueDate
                Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)
            End If

            pgbPrintStatus.Value = 20

            'increment Yoffset for table
            yOffset = yOffset + (FontSize * 1.45)

            'add a blank seperation line
            yOffset = yOffset + (FontSize * 1.45)

            'Create pen for table cell lines
            pen = New Graphics.PDFPen(New PDFRgbColor(System.Drawing.Color.Black), 1.0)

            'Add DUT Information
            FontSize = 12
            ' FontSize is kept in step with f.Size by hand. Every line advance uses FontSize, so
            ' the two must always be changed together.
            f.Size = 12
            s = "DUT Information"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            ' Body rows advance by 1.25 times the font size: 15 units at 12 pt and 12.5 units at
            ' 10 pt.
            yOffset = yOffset + (FontSize * 1.25)

            'Add Manufacturer
            f.Bold = False

            'Write the DUT manufacturer
            s = "Manufacturer: "
            ' Each DUT field follows the same pattern. The label is always drawn, with value
            ' columns at cxOff + 1.2 inch = 106.4 (left pair) and cxOff + 4.5 inch = 344 (right
            ' pair, label at 308). An empty value is replaced by an underline drawn further down.
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            If frmMain.fDutInfo.txtDutManuf.Text <> "" Then
                s = frmMain.fDutInfo.txtDutManuf.Text
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
            End If

            'Write the ID Number
            s = "ID #:"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

            If frmMain.fDutInfo.txtDutIdNumber.Text <> "" Then
                s = frmMain.fDutInfo.txtDutIdNumber.Text
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
            End If

            ' Moves down one font height to where the underlines sit. The following FontSize / 3 =
            ' 4 unit gap makes each DUT row 16 units tall at 12 pt.
            yOffset = yOffset + FontSize

            'Draw Lines
            If frmMain.fDutInfo.txtDutManuf.Text = "" Then
                ' The left-column blank runs from x = 106.4 to 3.9 * 72 = 280.8. The right column
                ' runs from 344 to 7.25 * 72 = 522. The end points are absolute and are not offset
                ' by cxOff.
                Page.Canvas.DrawLine(pen, cxOff + (1.2 * cxyInch), yOffset, (3.9 * cxyInch), yOffset)
            End If

            If frmMain.fDutInfo.txtDutIdNumber.Text = "" Then
                Page.Canvas.DrawLine(pen, cxOff + (4.5 * cxyInch), yOffset, (7.25 * cxyInch), yOffset)
            End If

            yOffset = yOffset + (FontSize / 3)

            'Write the DUT Model
            s = "Model:"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            If frmMain.fDutInfo.txtDutModel.Text <> "" Then
                s = frmMain.fDutInfo.txtDutModel.Text
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
            End If

            'Write the DUT Serial Number
            s = "S/N:"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

            If frmMain.fDutInfo.txtDutSerialNum.Text <> "" Then
                s = frmMain.fDutInfo.txtDutSerialNum.Text
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
            End If

            yOffset = yOffset + FontSize

            'Draw Lines
            If frmMain.fDutInfo.txtDutModel.Text = "" Then
                Page.Canvas.DrawLine(pen, cxOff + (1.2 * cxyInch), yOffset, (3.9 * cxyInch), yOffset)
            End If

            If frmMain.fDutInfo.txtDutSerialNum.Text = "" Then
                Page.Canvas.DrawLine(pen, cxOff + (4.5 * cxyInch), yOffset, (7.25 * cxyInch), yOffset)
            End If

            yOffset = yOffset + (FontSize / 3)

            'Write the Name of the Tester
            s = "Tested By:"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            ' The signature picture is added only when a tester name is entered. It is placed 1.25
            ' lines below the name. That branch advances the cursor 15 + 15 + 12 = 42 units past
            ' the name row, against 12 + 4 = 16 units for the blank-line branch.
            If frmMain.fDutInfo.txtDutTestedBy.Text <> "" Then
                s = frmMain.fDutInfo.txtDutTestedBy.Text
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                yOffset = yOffset + (FontSize * 1.25)

                'Add Signature
                pdfimg1 = New Graphics.Shapes.PDFImage(frmMain.fSignature.InkBox1.Image)
                rcSource = New Rectangle(0, 0, pdfimg1.Width, pdfimg1.Height)
                rcLoc = New Rectangle(cxOff + (1.2 * cxyInch), yOffset, 1.153 * cxyInch, 0.5 * cxyInch)
                Page.Canvas.DrawImage(pdfimg1, rcLoc.Left, rcLoc.Top, rcLoc.Width, rcLoc.Height, 0, Graphics.Shapes.PDFKeepAspectRatio.Always, Graphics.PDFContentMirroring.None)

                yOffset = yOffset + (FontSize * 1.25)
                yOffset = yOffset + FontSize
            Else
                yOffset = yOffset + FontSize

                'Draw Lines
                Page.Canvas.DrawLine(pen, cxOff + (1.2 * cxyInch), yOffset, (3.9 * cxyInch), yOffset)
                yOffset = yOffset + (FontSize / 3)
            End If

            ' Together with the next advance this leaves 30 units of space before the overall
            ' result line.
            yOffset = yOffset + (FontSize * 1.25)

            yOffset = yOffset + (FontSize * 1.25)

            'Add Sequence Results
            f.Bold = True
            ' The form's result label text is reproduced in bold as the overall outcome line of
            ' the report.
            s = lblSequenceResults.Text
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            yOffset = yOffset + (FontSize * 1.25)
            yOffset = yOffset + (FontSize * 1.25)

            'Add Table Header
            FontSize = 12
            f.Bold = True
            f.Size = 12

            s = "Test Summary:"
            'Write title
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
            yOffset = yOffset + (FontSize * 1.25)

            'Draw Table Middle
            FontSize = 10
            f.Size = 10
            f.Bold = False

            ' Column layout shared with the rows below: Step at x 20, Step Type at cxOff + 0.56
            ' inch = 60.3, Step Title at 168.3, Measurement right-aligned to cxOff + 7.2 inch =
            ' 538.4, and Status right-aligned to 592.
            s = "Step"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

            s = "Step Type"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (0.56 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

            s = "Step Title"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2.06 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

            s = "Measurement"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (7.2 * cxyInch), yOffset, 0, PDFTextAlign.TopRight)

            s = "Status"
            Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)

            yOffset = yOffset + FontSize
            ' A full-width rule from margin to margin separates the header row from the step rows,
            ' followed by a 10 / 3 unit gap.
            Page.Canvas.DrawLine(pen, cxOff, yOffset, cxPhysPage - cxOff, yOffset)

            yOffset = yOffset + (FontSize / 3)

            ReDim strChart(29)

            'Loop through all the steps and check the status of each
            For I = 0 To UBound(frmMain.fAutoSeqScreen.AutoSequence)
                'Print a row
                strChart = Split(frmMain.fAutoSeqScreen.AutoSequence(I), Chr(1))
                ' Result fields: 0 is the pass flag text and 1 is the notes, with any readings
                ' from index 2 on. Config fields: 0 is the step type code and 1 is the title.
                ' AutoSequenceResults needs at least as many entries as AutoSequence; a shorter
                ' array throws into the Catch.
                ResultsArray = Split(AutoSequenceResults(I), Chr(1))

                ' One-based step number padded to two digits: I = 0 prints "01" and I = 11 prints
                ' "12". Step 100 and above prints three digits.
                Page.Canvas.DrawText(Format(I + 1, "00"), f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                ' SequenceType on the sequence screen turns the numeric type code in field 0 into
                ' its display name.
                Page.Canvas.DrawText(frmMain.fAutoSeqScreen.SequenceType(strChart(0)), f, Nothing, brush, cxOff + (0.56 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                Page.Canvas.DrawText(strChart(1), f, Nothing, brush, cxOff + (2.06 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                'check the two step types that need resistance readings 
                If (CDbl(strChart(0)) = 1) And (UBound(ResultsArray) > 1) Then
                    ' Reached only for type 1 steps with at least three result fields. Field 16 is
                    ' a comma list. A 7-item list gets an eighth item of 0 so index 7, the limit
                    ' mode, always exists, and 0 selects the percentage limit form in the detail
                    ' section.
                    strFunctions = Split(strChart(16), ",")
                    If UBound(strFunctions) = 6 Then
                        ReDim Preserve strFunctions(7)
                        strFunctions(7) = 0
                    End If

                    ' Result fields 0 and 1 hold status and notes, so readings start at index 2.
                    ' The unit index picks both the result column and its unit text. Example: unit
                    ' index 1 reads ResultsArray(3).
                    s = ResultsArray(2 + strFunctions(4)) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))

                    ' Right-aligned to 538.4, under the Measurement heading.
                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (7.2 * cxyInch), yOffset, 0, PDFTextAlign.TopRight)

                ElseIf CDbl(strChart(0)) = 3 Then

                    ' A type 3 step with fewer than three result fields, or an empty third field,
                    ' leaves the Measurement column blank. Any other step type never fills it.
                    If UBound(ResultsArray) < 2 Then
                    ElseIf ResultsArray(2) <> "" Then
                        s = ResultsArray(2) + " Ohms"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (7.2 * cxyInch), yOffset, 0, PDFTextAlign.TopRight)
                    End If
                End If

                ' Only the exact text "True" counts as a pass. "False", an empty field or any
                ' other text prints Failed.
                If ResultsArray(0) = "True" Then
                    s = "Passed"
                Else
                    s = "Failed"
                End If

                Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)

                yOffset = yOffset + (FontSize * 1.25)

                ' Called after every row with 0.5 (inch) and the current index, so the table can
                ' continue on following pages.
                CheckPdfPageBreak(Document, Page, I, 0.5)

            Next

            'If we aren't printing details, we are done here, exit the sub
            If Not PrintDetails Then
                ' Summary-only path. The bar jumps straight to 100, the file is saved and the Sub
                ' exits. Finally still runs and hides the panel.
                pgbPrintStatus.Value = 100
                pgbPrintStatus.Refresh()
                Document.Save(Filename)
                Exit Sub
            End If

            ' The bitmap exists only so MeasureString has a Graphics to measure against. Its size
            ' is the page size in units, 612 x 792. Both are disposed in Finally.
            bmp = New Bitmap(CInt(Page.Width), CInt(Page.Height))
            ptr = System.Drawing.Graphics.FromImage(bmp)

            'Change the page to print details
            PrintNewPdfPage(Document, Page, False, 0)

            ' The detail section starts on a new page, opened by the PrintNewPdfPage call above,
            ' and stays at 10 pt throughout. Headings switch only Bold.
            FontSize = 10
            f.Size = 10

            'Overall font measuring rectangle
            rcBounds = New Rectangle(0, 0, 0, 0)

            'Loop through all the seqiuence stesp and print their details
            For T = 0 To UBound(frmMain.fAutoSeqScreen.AutoSequence)

                'Seperate the autosequence entries into a string array
                strChart = Split(frmMain.fAutoSeqScreen.AutoSequence(T), Chr(1))
                ' The detail loop re-reads each step's configuration and result fields by index T,
                ' in the same order as the summary.
                ResultsArray = Split(AutoSequenceResults(T), Chr(1))

                'Print the step number and type
                TriggerConfig = Split(strChart(20), ",")
                ' TriggerConfig is form-level. Padding it to five items makes indices 0 to 4
                ' addressable even when field 20 held fewer comma values. Added items are Nothing,
                ' and values past the fifth are dropped.
                ReDim Preserve TriggerConfig(4)

                f.Bold = True
                ' The step number sits on the left and the type name is right-aligned on the same
                ' line. Pass or fail is right-aligned on the next line.
                s = "Step Number: " & Format(T + 1, "00")
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                s = "Step Type: " & frmMain.fAutoSeqScreen.SequenceType(strChart(0))
                Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)

                yOffset = yOffset + (FontSize * 1.25)

                'Add the step status
                f.Bold = False
                If ResultsArray(0) = "True" Then
                    s = "Step Passed"
                Else
                    s = "Step Failed"
                End If

                Page.Canvas.DrawText(s, f, Nothing, brush, cxPhysPage - cxOff, yOffset, 0, PDFTextAlign.TopRight)
                yOffset = yOffset + (FontSize * 1.25)

                ' Checked before the title so a step heading and its title are kept apart from a
                ' nearly full page bottom.
                CheckPdfPageBreak(Document, Page, T, 0.5)

                'Print the step title
                f.Bold = True
                s = "Step Title:"
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                yOffset = yOffset + (FontSize * 1.25)

                f.Bold = False
                s = strChart(1)
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                yOffset = yOffset + (FontSize * 1.25)
                yOffset = yOffset + (FontSize * 1.25)

                'Check if there is space for the next title
                If yOffset + (1 * cxyInch) > cyPhysPage - (0.5 * cxyInch) Then
                    ' Tests whether at least 1 inch is left above a 0.5 inch bottom margin, that
                    ' is whether yOffset exceeds 792 - 36 - 72 = 684. If not, the cursor is pushed
                    ' to the page bottom so the page check that follows sees no room and the
                    ' heading is not split from its text. Example: 690 becomes 792.
                    yOffset = cyPhysPage
                End If

                CheckPdfPageBreak(Document, Page, T, 0.5)

                f.Bold = True
                s = "Step Instructions:"
                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                yOffset = yOffset + (FontSize * 1.25)

                'Print the step instructions
                If fntFont IsNot Nothing Then fntFont.Dispose()
                ' GDI measuring font at FontSize * 72 / 95, which is 10 * 72 / 95 ≈ 7.58. It is
                ' used only by ResizePdfString and MeasureString to size wrapped blocks, while the
                ' PDF text itself is drawn with f. It is rebuilt for each step, the previous one
                ' disposed first, and the last one disposed in Finally.
                fntFont = New System.Drawing.Font("Arial", (FontSize * cxyInch) / 95, System.Drawing.FontStyle.Regular)
                f.Bold = False
                ' ResizePdfString receives the text, the usable width 612 - 40 = 572, the
                ' measuring font, the left x of 20 and the step index. Its returned string is both
                ' drawn and measured, so the cursor advance matches the text actually placed.
                s = ResizePdfString(Document, Page, strChart(2), cxPhysPage - (2 * cxOff), fntFont, cxOff, T)

                ' The box runs from the left margin to the page bottom, so a long block is laid
                ' out on the current page only.
                Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff, yOffset, Page.Width - cxOff, Page.Height - yOffset, FormatOptions)

                ' The measured height of the wrapped block moves the cursor below it. Two
                ' 12.5-unit steps then add a blank line before the next heading.
                SizeMeasure = ptr.MeasureString(s, fntFont)

                yOffset = yOffset + SizeMeasure.Height
                yOffset = yOffset + (FontSize * 1.25)

                'Add a seperator after the instructions
                yOffset = yOffset + (FontSize * 1.25)

                ' Type 0 steps draw no configuration block, so the space check before one is
                ' skipped for them. The field text is compared numerically.
                If strChart(0) <> 0 Then

                    'Check if there is space for the next title
                    If yOffset + (1 * cxyInch) > cyPhysPage - (0.5 * cxyInch) Then
                        yOffset = cyPhysPage
                    End If

                    CheckPdfPageBreak(Document, Page, T, 0.5)

                End If

                ' Cases 1, 2 and 3 compare the string field numerically. Any other code, including
                ' 0, falls to the empty Case Else, which leaves only the title, instructions and
                ' notes.
                Select Case strChart(0)

                    Case 1
                        'Add a Step Config Title for Measurements
                        f.Bold = True
                        s = "Step Configuration:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + (FontSize * 1.25)

                        f.Bold = False

                        'Print the type of measurement
                        s = "Measurement Mode:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' TestDisp turns the mode code in field 3 into its display text.
                        s = TestDisp(strChart(3))
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        'print the load in the middle of the page
                        s = "Load:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (3.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        ' Field 6 picks the load value: 0 uses field 4, 1 uses field 5, and any
                        ' other value prints their sum rounded to a whole number. Example: 200 and
                        ' 300 print "500 Ohms".
                        If strChart(6) = 0 Then
                            s = strChart(4)

                        ElseIf strChart(6) = 1 Then
                            s = strChart(5)

                        Else
                            s = Format(CDec(strChart(4)) + CDec(strChart(5)), "0")
                        End If

                        s = s + " Ohms"

                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + (FontSize * 1.25)

                        ' strFunctions still holds whatever the summary loop left in it, so it is
                        ' split again from this step's field 16 and padded to eight items the same
                        ' way.
                        strFunctions = Split(strChart(16), ",")
                        If UBound(strFunctions) = 6 Then
                            ReDim Preserve strFunctions(7)
                            strFunctions(7) = 0
                        End If

                        s = "DUT Output:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' strFunctions(0) indexes the BRIRODOR mode list directly. A value outside that
                        ' list throws into the Catch.
                        s = CStr(frmMain.fAutoSeqScreen.cboBrirodorMode.Items(strFunctions(0)))
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        'print the DUT output value in voltage, current, power or resistance
                        s = "DUT Setting:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (3.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        ' Comma positions in field 16: 0 is the mode list index, 2 the DUT
                        ' setting, 3 the expected value, 4 the unit index, 5 and 6 the upper and
                        ' lower tolerance, and 7 the limit mode.
                        s = strFunctions(2)
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + (FontSize * 1.25)

                        s = "Expected Reading:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        s = strFunctions(3) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        s = "Limits:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (3.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        ' Limit mode 0 treats items 5 and 6 as percentages: expected 100, lower 5
                        ' and upper 10 print "95 - 110". Mode 3 treats them as absolute offsets:
                        ' 100 - 5 and 10 + 100 also print "95 - 110". Modes 1 and 2 print a
                        ' one-sided bound.
                        If strFunctions(7) = 0 Then
                            s = CStr((1 - (CDbl(strFunctions(6)) / 100)) * CDbl(strFunctions(3))) + " - " + CStr((1 + (CDbl(strFunctions(5)) / 100)) * CDbl(strFunctions(3))) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                        ElseIf strFunctions(7) = 1 Then
                            s = "Less than " & strFunctions(3) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                        ElseIf strFunctions(7) = 2 Then
                            s = "More than " & strFunctions(3) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                        Else
                            s = CStr(CDbl(strFunctions(3)) - CDbl(strFunctions(6))) + " - " + CStr(CDec(strFunctions(5)) + CDec(strFunctions(3))) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                        End If

                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (4.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + (FontSize * 1.25)
                        yOffset = yOffset + (FontSize * 1.25)

                        CheckPdfPageBreak(Document, Page, T, 0.5)

                        'Print the Trigger Configuration with sub-function
                        s = "DUT Trigger Setup:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' TriggerConfig(0) picks the trigger text: 0 is operator triggered, 1 is
                        ' manual configuration with footswitch and serial details, and any other
                        ' value is set up by model from TriggerConfig(1) and (2).
                        If TriggerConfig(0) = 0 Then
                            s = "Operator Triggers DUT"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                        ElseIf TriggerConfig(0) = 1 Then
                            s = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            'Write the Footswitch Output
                            s = "Footswitch Output:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            ' The footswitch output is stored zero-based and shown one-based: a
                            ' stored 0 prints "1".
                            s = CStr(CDec(strChart(21)) + 1)
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                            yOffset = yOffset + (FontSize * 1.25)

                            'Print whether or not an RS-232 trigger is set up
                            s = "RS-232:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            ' Field 22 equal to 0 means the serial trigger is off. Any other value
                            ' is printed after "Enabled, ", and the command text from field 23
                            ' follows.
                            If strChart(22) = 0 Then
                                'disabled
                                s = "Disabled"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)

                            Else
                                'enabled - the variable will have the name of the rs232 string on the same line
                                s = "Enabled, " & strChart(22)
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)

                                s = "DUT Commands:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                                ' Field 23 is split on Chr(3), and padding to five items makes
                                ' index 0 always present. Within the first item, Chr(2) marks line
                                ' ends and becomes CRLF before wrapping.
                                StepMeasure = Split(strChart(23), Chr(3))
                                If UBound(StepMeasure) < 4 Then
                                    ReDim Preserve StepMeasure(4)
                                End If

                                s = Replace(StepMeasure(0), Chr(2), vbCrLf)
                                ' Commands are indented to the value column: the usable width is
                                ' 572 - 108 = 464, starting at x = 20 + 108 = 128.
                                s = ResizePdfString(Document, Page, s, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), fntFont, CInt(cxOff + (1.5 * cxyInch)), T)
                                Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, Page.Width - (cxOff + (1.5 * cxyInch)), Page.Height - yOffset, FormatOptions)

                                SizeMeasure = ptr.MeasureString(s, fntFont)
                                yOffset = yOffset + SizeMeasure.Height

                                yOffset = yOffset + (FontSize * 1.25)
                            End If

                        Else
                            s = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Selected DUT:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            'Set DUT type defined in next case
                            Dim DUTModelType As String = ""
                            ' TriggerConfig(1) selects the manufacturer and TriggerConfig(2) the
                            ' model within it. A pair not listed leaves the model text empty, so
                            ' only the manufacturer name and a trailing comma print.
                            Select Case TriggerConfig(1)

                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            DUTModelType = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            DUTModelType = "System 5000"
                                        Case 1
                                            DUTModelType = "System 2450"
                                    End Select
                            End Select

                            ' TriggerConfig(1) also indexes the manufacturer list on the sequence
                            ' screen, and an index outside that list throws into the Catch.
                            s = CStr(frmMain.fAutoSeqScreen.cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & DUTModelType)
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                        End If

                        yOffset = yOffset + (FontSize * 1.25)

                        CheckPdfPageBreak(Document, Page, T, 0.5)

                        'Add Measurments
                        'Only add the measurement if it is present
                        If UBound(ResultsArray) <> 1 Then
                            ' Printed only when the result entry has more than the two status and
                            ' notes fields. The reading column and unit text are chosen by
                            ' strFunctions(4), as in the summary row.
                            f.Bold = True
                            s = "Measurement:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            s = ResultsArray(2 + strFunctions(4)) + " " + frmMain.fAutoSeqScreen.ToleranceArray(strFunctions(4))
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                            yOffset = yOffset + (FontSize * 1.25)
                            yOffset = yOffset + (FontSize * 1.25)
                        End If

                        f.Bold = False


                    ' Load curve steps. Loads and power each come from a step range or a comma
                    ' table, and the measured points are printed next to a chart image when one
                    ' exists.
                    Case 2

                        'Add a Step Config Title for Measurements
                        f.Bold = True
                        s = "Step Configuration:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + (FontSize * 1.25)
                        f.Bold = False

                        'Write Loads
                        s = "Loads:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' Field 3 picks the load form. 0 is a step range using fields 4 and 5. Any
                        ' other value lists the loads from field 9.
                        If strChart(3) = 0 Then

                            s = "Step Based"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Start Load:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strChart(4) + " Ohms"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "End Load:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strChart(5) + " Ohms"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Step Type:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            ' Field 6 decides how the range is split: 0 prints the step size from
                            ' field 7, and any other value prints the step count from field 8.
                            If strChart(6) = 0 Then
                                s = strChart(7) + " Ohm steps"
                            Else
                                s = strChart(8) + " Steps total"
                            End If

                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)
                            yOffset = yOffset + (FontSize * 1.25)

                        Else
                            s = "Table Based"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Load List:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            ' A space is added after each comma so the wrapper can break the list
                            ' between values.
                            s = Replace(strChart(9), ",", ", ")
                            s = ResizePdfString(Document, Page, s, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), fntFont, CInt(cxOff + (1.5 * cxyInch)), T)

                            Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, Page.Width - (cxOff + (1.5 * cxyInch)), Page.Height - yOffset, FormatOptions)

                            SizeMeasure = ptr.MeasureString(s, fntFont)

                            yOffset = yOffset + SizeMeasure.Height
                            yOffset = yOffset + (FontSize * 1.25)
                        End If

                        'Add Measurments

                        StepMeasure = Split(strChart(24), ",")
                        ' Field 24 of a load curve holds the meter's range, mode and filter; the
                        ' curve reads forward power, so a missing reading item is Watts RMS.
                        If UBound(StepMeasure) < 3 Then ReDim Preserve StepMeasure(3) : StepMeasure(3) = 2

                        s = "Output: "
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' The fourth comma value of field 24 indexes ReadingArray.
                        s = ReadingArray(StepMeasure(3))
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)

                        ' A 30-unit gap, three font heights, follows the output line.
                        yOffset = yOffset + (3 * FontSize)

                        s = "Power:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        ' Field 10 picks the power form: 0 is one power from field 11, 1 is a
                        ' range from fields 12 and 13 split by field 14, and 2 lists powers from
                        ' field 17. Any other value prints only the label.
                        If strChart(10) = 0 Then
                            s = "Single Power, " + strChart(11) + " Watts"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                        ElseIf strChart(10) = 1 Then

                            s = "Step Based"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Start Power:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strChart(12) + " Watts"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "End Power:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = strChart(13) + " Watts"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Step Type:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            If strChart(14) = 0 Then
                                s = strChart(15) + " Watt steps"
                            Else
                                ' For load curve steps field 16 is a step count, not the comma
                                ' list that type 1 steps keep there.
                                s = strChart(16) + " Steps total"
                            End If

                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                        ElseIf strChart(10) = 2 Then

                            s = "Table Based"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Power List:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                            s = Replace(strChart(17), ",", ", ")

                            s = ResizePdfString(Document, Page, s, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), fntFont, CInt(cxOff + (1.5 * cxyInch)), T)

                            Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, Page.Width - (cxOff + (1.5 * cxyInch)), Page.Height - yOffset, FormatOptions)

                            SizeMeasure = ptr.MeasureString(s, fntFont)

                            yOffset = yOffset + SizeMeasure.Height
                            yOffset = yOffset + (FontSize * 1.25)

                        End If

                        yOffset = yOffset + (FontSize * 1.25)

                        CheckPdfPageBreak(Document, Page, T, 0.5)

                        'Print the DUT Trigger Setup
                        s = "DUT Trigger Setup:"
                        ' Same trigger layout as for type 1 steps, reading the same TriggerConfig
                        ' items and fields 21 to 23.
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        If TriggerConfig(0) = 0 Then
                            s = "Operator Triggers DUT"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                        ElseIf TriggerConfig(0) = 1 Then
                            s = "BRIRODOR-2400 Triggers DUT, Manual Configuration"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            'Write the Footswitch Output
                            s = "Footswitch Output:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            s = CStr(CDec(strChart(21)) + 1)
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            'Print whether or not an RS-232 trigger is set up
                            s = "RS-232:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            If strChart(22) = 0 Then
                                'disabled
                                s = "Disabled"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)

                            Else
                                'enabled - the variable will have the name of the rs232 string on the same line
                                s = "Enabled, " & strChart(22)
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)

                                s = "DUT Commands:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                                StepMeasure = Split(strChart(23), Chr(3))
                                If UBound(StepMeasure) < 4 Then
                                    ReDim Preserve StepMeasure(4)
                                End If

                                s = Replace(StepMeasure(0), Chr(2), vbCrLf)
                                s = ResizePdfString(Document, Page, s, CInt(cxPhysPage - (2 * cxOff) - (1.5 * cxyInch)), fntFont, CInt(cxOff + (1.5 * cxyInch)), T)
                                Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, Page.Width - (cxOff + (1.5 * cxyInch)), Page.Height - yOffset, FormatOptions)

                                SizeMeasure = ptr.MeasureString(s, fntFont)
                                yOffset = yOffset + SizeMeasure.Height

                                yOffset = yOffset + (FontSize * 1.25)
                            End If

                        Else
                            s = "BRIRODOR-2400 Triggers DUT, Setup by Model"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)

                            s = "Selected DUT:"
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                            'Set DUT type defined in next case
                            Dim DUTModelType As String = ""
                            Select Case TriggerConfig(1)

                                Case 0
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            DUTModelType = "Force Fx"
                                    End Select
                                Case 1
                                    Select Case TriggerConfig(2)
                                        Case 0
                                            DUTModelType = "System 5000"
                                        Case 1
                                            DUTModelType = "System 2450"
                                    End Select
                            End Select

                            s = CStr(frmMain.fAutoSeqScreen.cboBRIRODORMan.Items(TriggerConfig(1)) & ", " & DUTModelType)
                            Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (1.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                            yOffset = yOffset + (FontSize * 1.25)
                        End If

                        yOffset = yOffset + (FontSize * 1.25)

                        ' Passes 1.6 inch, matching the chart's height, so the chart and the
                        ' measurements beside it start on one page.
                        CheckPdfPageBreak(Document, Page, T, 1.6)

                        'Create the load curve
                        LoadChartFromSequence(T)

                        'Add Measurments
                        Dim ynow As Integer = yOffset
                        ' ynow, set just above, is an Integer, so the cursor is rounded to whole
                        ' units when saved. The chart file is named by the zero-based step index,
                        ' so step 1 reads LoadCurve0.bmp.
                        If System.IO.File.Exists("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & T & ".bmp") Then
                            pdfimg2 = New Graphics.Shapes.PDFImage("\Hard Disk\BRIRODOR-2400\ScreenShots\LoadCurve" & T & ".bmp")
                            rcSource = New Rectangle(0, 0, pdfimg2.Width, pdfimg2.Height)

                            ' The chart sits on the right half: x = 4.15 * 72 + 20 = 318.8, in a
                            ' box of about 240 x 114 units, while the text runs down the left
                            ' side.
                            rcLoc = New Rectangle(4.15 * cxyInch + cxOff, yOffset, 3.33 * cxyInch, 1.58 * cxyInch)
                            Page.Canvas.DrawImage(pdfimg2, rcLoc.Left, rcLoc.Top, rcLoc.Width, rcLoc.Height, 0, Graphics.Shapes.PDFKeepAspectRatio.Always, Graphics.PDFContentMirroring.None)
                        End If

                        f.Bold = True
                        s = "Measurements:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                        yOffset = yOffset + (FontSize * 1.25)
                        f.Bold = False

                        'Print each measurement line
                        For p = 2 To UBound(ResultsArray)
                            ' Each result field from index 2 on is one measurement line. Its comma
                            ' values are placed in columns one inch apart, column r at x = 20 + 72
                            ' * r.
                            strReps = Split(ResultsArray(p), ",")

                            For r = 0 To UBound(strReps)
                                s = strReps(r)
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + r * cxyInch, yOffset, 0, PDFTextAlign.TopLeft)
                            Next
                            yOffset = yOffset + (FontSize * 1.25)
                            ' The page check runs after every measurement line, so a long list can
                            ' continue on a new page.
                            CheckPdfPageBreak(Document, Page, T, 0.5)
                        Next

                        ' Makes sure the cursor clears the chart. Example: ynow 400 with three
                        ' lines ends at 437.5, below 400 + 115.2, so the cursor moves to 515.2.
                        If yOffset < ynow + (1.6 * cxyInch) Then yOffset = ynow + (1.6 * cxyInch)
                        yOffset = yOffset + (FontSize * 1.25)

                    Case 3

                        'Add a Step Config Title for Measurements
                        f.Bold = True
                        s = "Step Configuration:"
                        Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)

                        yOffset = yOffset + (FontSize * 1.25)
                        f.Bold = False
                        Select Case strChart(5) 'This val. stores the CQM setup method

                            ' Field 5 picks the CQM setup method: empty or 0 is manual, 1 auto, 2
                            ' step based, 3 table based, and 4 prints nothing.
                            Case "", 0 'Manual
                                'Write Loads
                                s = "Manual CQM Resistance:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 3 holds either a resistance or the literal text "Open".
                                ' Only a resistance gets " Ohms" added.
                                If strChart(3) <> "Open" Then
                                    s = strChart(3) + " Ohms"
                                Else
                                    s = "Open"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                s = "Allow User to modify resistance:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (3.5 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 4 set to 0 prints No, and any other value prints Yes.
                                If strChart(4) = 0 Then
                                    s = "No"
                                Else
                                    s = "Yes"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (6 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)

                            Case 1 'Auto
                                s = "Auto CQM Resistance:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                If strChart(3) <> "Open" Then
                                    s = strChart(3) + " Ohms"
                                Else
                                    s = "Open"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "Expected CQM Status:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 6 set to 0 prints Normal State, and any other value prints
                                ' Alarm State.
                                If strChart(6) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)

                            Case 2 'StepBased
                                s = "Step Based Auto CQM"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                ' Keeps the step-based heading and its range lines on one page
                                ' when less than an inch remains.
                                CheckPdfPageBreak(Document, Page, T, 1)
                                'add details
                                s = "Start Resistance:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = strChart(7) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "End Resistance:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = strChart(8) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "Step Type:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 9 set to 0 prints the step size from field 10. Otherwise
                                ' the step count from field 11 is printed.
                                If strChart(9) = 0 Then
                                    s = strChart(10) + " Ohm steps"
                                Else
                                    s = strChart(11) + " Steps total"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "Stop CQM Sequence on:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                If strChart(12) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)
                                CheckPdfPageBreak(Document, Page, T, 0.75)

                                'Added Rev e1.00
                                s = "Expected CQM trip point:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' The expected trip point is field 15, and the valid trip range is
                                ' fields 16 to 17, all in ohms.
                                s = strChart(15) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                Rem Revised Dec. 10, 2012
                                s = "Valid CQM trip range:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = strChart(16) + " - " + strChart(17) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)
                                'Add details
                                If UBound(ResultsArray) < 2 Then Exit Select
                                ' When fewer than three result fields exist, Exit Select leaves
                                ' only the CQM method Select, so the notes block below still
                                ' prints.
                                If ResultsArray(2) <> "" Then
                                    f.Bold = True
                                    s = "CQM Trip Resistance:"
                                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                    s = ResultsArray(2) + " Ohms"
                                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                    f.Bold = False
                                    yOffset = yOffset + (FontSize * 1.25)
                                    yOffset = yOffset + (FontSize * 1.25)
                                End If

                            Case 3 'Tablebased
                                s = "Table Based Auto CQM"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                CheckPdfPageBreak(Document, Page, T, 1)
                                'add details
                                s = "Resistance List:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = Replace(strChart(13), ",", ", ")
                                ' The list is indented two inches: the usable width is 572 - 144 =
                                ' 428, starting at x = 164.
                                s = ResizePdfString(Document, Page, s, (cxPhysPage - (2 * cxOff) - (2 * cxyInch)), fntFont, (cxOff + (2 * cxyInch)), T)
                                Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff + 2 * cxyInch, yOffset, Page.Width - (cxOff + 2 * cxyInch), Page.Height - yOffset, FormatOptions)
                                SizeMeasure = ptr.MeasureString(s, fntFont)
                                yOffset = yOffset + SizeMeasure.Height
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "Stop CQM Sequence on:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                ' Field 14 chooses the stop state for the table form, in the same
                                ' way field 12 does for the step form.
                                If strChart(14) = 0 Then
                                    s = "Normal State"
                                Else
                                    s = "Alarm State"
                                End If
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)
                                CheckPdfPageBreak(Document, Page, T, 0.75)
                                s = "Expected CQM trip point:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = strChart(15) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                s = "Valid CQM trip range:"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                s = strChart(16) + " - " + strChart(17) + " Ohms"
                                Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                yOffset = yOffset + (FontSize * 1.25)
                                yOffset = yOffset + (FontSize * 1.25)
                                'Add details
                                If UBound(ResultsArray) < 2 Then Exit Select
                                If ResultsArray(2) <> "" Then
                                    f.Bold = True
                                    s = "CQM Trip Resistance:"
                                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                                    s = ResultsArray(2) + " Ohms"
                                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff + (2 * cxyInch), yOffset, 0, PDFTextAlign.TopLeft)
                                    f.Bold = False
                                    yOffset = yOffset + (FontSize * 1.25)
                                    yOffset = yOffset + (FontSize * 1.25)
                                End If
                                Exit Select

                            ' Method 4 draws nothing beyond the configuration heading.
                            Case 4 'Not implemented
                                Exit Select

                        End Select

                    ' Other step codes add no configuration block.
                    Case Else
                End Select

                ' Notes from result field 1 are printed only when non-empty. They are wrapped at
                ' full width and measured like the instructions.
                If ResultsArray(1) <> "" Then
                    CheckPdfPageBreak(Document, Page, T, 0.5)
                    f.Bold = False
                    s = "Notes:"
                    Page.Canvas.DrawText(s, f, Nothing, brush, cxOff, yOffset, 0, PDFTextAlign.TopLeft)
                    yOffset = yOffset + (FontSize * 1.25)

                    f.Bold = False
                    s = ResizePdfString(Document, Page, ResultsArray(1), cxPhysPage - (2 * cxOff), fntFont, cxOff, T)
                    Page.Canvas.DrawTextBox(s, f, Nothing, brush, cxOff, yOffset, Page.Width - cxOff, Page.Height - yOffset, FormatOptions)
                    SizeMeasure = ptr.MeasureString(s, fntFont)
                    yOffset = yOffset + SizeMeasure.Height
                    yOffset = yOffset + (FontSize * 1.25)
                    yOffset = yOffset + (FontSize * 1.25)
                End If

                'Either initiates a new page or prints another line
                If yOffset > (0.75 * cyPhysPage) And T < UBound(frmMain.fAutoSeqScreen.AutoSequence) Then
                    ' Past three quarters of the page (594 units), a new page starts, unless this
                    ' is the last step. Example: a step ending at 610 moves the next step onto a
                    ' fresh page.
                    PrintNewPdfPage(Document, Page, False, 0)
                Else
                    yOffset = yOffset + FontSize
                    ' Otherwise a full-width rule separates this step from the next on the same
                    ' page.
                    Page.Canvas.DrawLine(pen, cxOff, yOffset, cxPhysPage - cxOff, yOffset)
                    yOffset = yOffset + (FontSize / 3)
                End If
                ' The detail loop fills 25 to 100 in proportion to the steps done. With 4 result
                ' entries, finishing T = 1 gives 25 + 2 / 4 * 75 = 62.5, which is converted to the
                ' bar's whole-number value.
                pgbPrintStatus.Value = 25 + ((T + 1) / (UBound(AutoSequenceResults) + 1)) * 75
            Next

            'Save the docuemnt
            Document.Save(Filename)

        Catch ex As Exception
            ' Every failure, whether drawing, field parsing, indexing or saving, ends here. The
            ' exception text is shown, and the document is not saved.
            GalveviaMessageBox.GalveviaMsgbox("Error connecting to printer." & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Print Autosequence Report")
        Finally
            ' The measuring Graphics is disposed before the bitmap it draws on, and the last
            ' measuring font is released too. The progress panel is hidden on every exit path.
            If ptr IsNot Nothing Then ptr.Dispose()
            If bmp IsNot Nothing Then bmp.Dispose()
            If fntFont IsNot Nothing Then fntFont.Dispose()
            pnlPrintProgress.Visible = False
        End Try
    End Sub

#End Region '/ print

End Class
