''' <summary>
''' Printed and PDF reports of the sequence editor and runner: pages come out of the stand-in printer
''' as PNG files, PDFs are read back with PDFsharp.
''' </summary>
Public Class PrintTests

    ' The tests' own printer folder and PDF files, in the program's style of path (MONO_IOMAP).
    Private Const Folder As String = "\Hard Disk\BRIRODOR-2400\Printer\PrintTests"
    ''' <summary>
    ''' All PDF tests write to this one file and delete it before writing, so each reads only its
    ''' own output.
    ''' </summary>
    Private Const Pdf As String = "\Hard Disk\BRIRODOR-2400\Data\PrintTests.pdf"

    ' A sequence as the editor stores it: an instruction, an RF measurement triggered over RS-232 and
    ' a load curve (30 fields each, Chr(1) between them).
    Private Shared Function Sequence() As String()
        ' Each step has 30 fields. Unset fields are Nothing, which Join writes as empty text.
        ' Field 0 holds the step kind ("0", "1", "2"). Curve field 9, "100,200,300", is printed as
        ' "100, 200, 300".
        Dim instruction(29) As String, rf(29) As String, curve(29) As String
        instruction(0) = "0" : instruction(1) = "Connect the DUT" : instruction(2) = "Plug the generator into the analyzer." : instruction(20) = "0,0,0,0,0"
        rf(0) = "1" : rf(1) = "Bipolar output check" : rf(2) = "Key the bipolar output." : rf(3) = "0" : rf(4) = "100" : rf(5) = "50" : rf(6) = "0"
        rf(16) = "1,0,40,40,2,10,10,0" : rf(20) = "1,0,0,0,0" : rf(21) = "0" : rf(22) = "9600" : rf(23) = "SETPOWER 40" & Chr(3) & Chr(3) & Chr(3) & Chr(3) : rf(24) = "0,0"
        curve(0) = "2" : curve(1) = "Cut curve" : curve(2) = "Hold the footswitch." : curve(3) = "1" : curve(4) = "50" : curve(5) = "500" : curve(6) = "0" : curve(7) = "50" : curve(8) = "10"
        curve(9) = "100,200,300" : curve(10) = "0" : curve(11) = "40" : curve(14) = "0" : curve(20) = "0,0,0,0,0" : curve(24) = "2,0,1"
        Return New String() {Join(instruction, Chr(1)), Join(rf, Chr(1)), Join(curve, Chr(1))}
    End Function

    ' The runner's results of its first two steps: pass, notes, then the readings.
    Private Shared Sub SetResults(ByVal f As frmMain)
        Dim steps As String() = Sequence()
        ' ReDim Preserve keeps only the first two steps, matching the two result entries.
        ReDim Preserve steps(1)
        f.fAutoSeqScreen.AutoSequence = steps
        ' Each result is a Chr(1) list whose first field is the pass flag. Step 1 ("False") is
        ' printed as Failed. Step 2 ("True") carries the reading 41.5, printed as "41.5 W".
        f.fRunSequence.AutoSequenceResults = New String() {"False" & Chr(1) & "", "True" & Chr(1) & "" & Chr(1) & "0" & Chr(1) & "0" & Chr(1) & "41.5"}
    End Sub

    ''' <summary>Runs a tap, answering (and returning the text of) any message box it shows.</summary>
    Private Shared Function Messages(ByVal tap As Action) As String
        Dim shown As String = ""
        Dim box As GalveviaMessageBox = Global.MILATRO.My.MyProject.Forms.GalveviaMessageBox
        ' The timer polls every 50 ms while the tap runs. When the box is visible, its message is
        ' added and setting DialogResult closes it. An empty return means no box appeared, which
        ' is why callers assert "".
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  If box.Visible Then
                                      shown &= box.txtMessage.Text & vbLf
                                      box.DialogResult = DialogResult.OK
                                  End If
                              End Sub
        poll.Start()
        Try
            tap()
        Finally
            poll.Stop()
            poll.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>
    ''' Taps a print button of a screen (shown unless Nothing), answers the printer dialog (OK unless
    ''' told otherwise) and returns the pages printed.
    ''' </summary>
    Private Shared Function Print(ByVal screen As Form, ByVal button As Resco.Controls.OutlookControls.ImageButton, _
                                  Optional ByVal answer As Action(Of GalveviaUsbPrint.Drawing.PrinterDialog) = Nothing) As String()
        ' The folder is emptied first so only this print's pages are listed. PagesFolder is
        ' swapped in and restored in Finally, so other tests print to their own place.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Dim oldFolder As String = GalveviaUsbPrint.Drawing.Printing.PagesFolder
        GalveviaUsbPrint.Drawing.Printing.PagesFolder = Folder
        Try
            If screen IsNot Nothing Then screen.Show()
            ' When no answer is given, the printer dialog is answered with OK.
            Program.WhenShown(If(answer, Sub(d) d.btnOK.PerformClick()))
            Assert.Equal("", Messages(Sub() button.PerformClick()))
        Finally
            GalveviaUsbPrint.Drawing.Printing.PagesFolder = oldFolder
            If screen IsNot Nothing Then screen.Hide()
            Program.Main().Show()
        End Try
        Dim pages As String() = Directory.GetFiles(Folder, "*.png")
        ' The pages are sorted by file name, and the tests treat that order as page order: index 0
        ' is the first page and the last index the last page.
        Array.Sort(pages)
        Return pages
    End Function

    ''' <summary>Whether a printed page holds this left-aligned text in the reports' 10-point font, pixel for pixel.</summary>
    Private Shared Function Shows(ByVal pageFile As String, ByVal text As String, Optional ByVal style As Drawing.FontStyle = Drawing.FontStyle.Regular) As Boolean
        ' The text is rendered in Arial at 10 × 150 / 95 ≈ 15.79 points on a white 400 × 40
        ' bitmap. Only the non-white pixels, kept as indices into that bitmap, must match the page
        ' exactly, so the text has to fit in 400 × 40.
        Dim page As Integer(), pageWidth As Integer, stamp As Integer(), stampWidth As Integer
        Using png As FileStream = File.OpenRead(pageFile), bmp As New Drawing.Bitmap(png)
            page = Pixels(bmp) : pageWidth = bmp.Width
        End Using
        Using bmp As New Drawing.Bitmap(400, 40), g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp), _
              font As New Drawing.Font("Arial", CSng(10 * 150 / 95), style)
            g.Clear(Drawing.Color.White)
            g.DrawString(text, font, Drawing.Brushes.Black, 0, 0)
            stamp = Pixels(bmp) : stampWidth = bmp.Width
        End Using
        Dim ink As New List(Of Integer)
        For i As Integer = 0 To stamp.Length - 1
            If stamp(i) <> Drawing.Color.White.ToArgb() Then ink.Add(i)
        Next
        Dim pageHeight As Integer = page.Length \ pageWidth
        ' The stamp is slid over every position that keeps it inside the page. Ink index i maps to
        ' row i \ 400 and column i Mod 400. The loop stops at the first pixel that differs, and a
        ' position matches only when every ink pixel agreed.
        For y As Integer = 0 To pageHeight - stamp.Length \ stampWidth
            For x As Integer = 0 To pageWidth - stampWidth
                Dim n As Integer = 0
                Do While n < ink.Count AndAlso page((y + ink(n) \ stampWidth) * pageWidth + x + ink(n) Mod stampWidth) = stamp(ink(n))
                    n += 1
                Loop
                If n = ink.Count Then Return True
            Next
        Next
        Return False
    End Function

    Private Shared Function Pixels(ByVal bmp As Drawing.Bitmap) As Integer()
        ' The pixels are copied row by row, because Stride can be wider than Width × 4. The result
        ' is Width × Height integers in row order, so pixel (x, y) is at y × Width + x.
        Dim data As Drawing.Imaging.BitmapData = bmp.LockBits(New Drawing.Rectangle(0, 0, bmp.Width, bmp.Height), Drawing.Imaging.ImageLockMode.ReadOnly, Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim values(bmp.Width * bmp.Height - 1) As Integer
        For y As Integer = 0 To bmp.Height - 1
            Runtime.InteropServices.Marshal.Copy(data.Scan0 + y * data.Stride, values, y * bmp.Width, bmp.Width)
        Next
        bmp.UnlockBits(data)
        Return values
    End Function

    ''' <summary>The text of a PDF file, as PDFsharp reads its pages back.</summary>
    Private Shared Function PdfText(ByVal fileName As String) As String
        ' Each page's content stream is parsed and every string operand is appended followed by a
        ' line feed. Text drawn by several operators therefore lands on separate lines, so the
        ' Contains checks use short phrases.
        Dim text As New Text.StringBuilder
        Using doc As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(fileName, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            For Each page As PdfSharp.Pdf.PdfPage In doc.Pages
                CollectText(PdfSharp.Pdf.Content.ContentReader.ReadContent(page), text)
            Next
        End Using
        Return text.ToString()
    End Function

    Private Shared Sub CollectText(ByVal item As PdfSharp.Pdf.Content.Objects.CObject, ByVal text As Text.StringBuilder)
        If TypeOf item Is PdfSharp.Pdf.Content.Objects.CString Then text.Append(DirectCast(item, PdfSharp.Pdf.Content.Objects.CString).Value).Append(vbLf)
        ' An operator's operands come back as a sequence, which the next branch walks, so strings
        ' nested at any depth are reached.
        If TypeOf item Is PdfSharp.Pdf.Content.Objects.COperator Then CollectText(DirectCast(item, PdfSharp.Pdf.Content.Objects.COperator).Operands, text)
        If TypeOf item Is PdfSharp.Pdf.Content.Objects.CSequence Then
            For Each part As PdfSharp.Pdf.Content.Objects.CObject In DirectCast(item, PdfSharp.Pdf.Content.Objects.CSequence)
                CollectText(part, text)
            Next
        End If
    End Sub

    <Fact>
    Public Sub EditorPrintsTheSequenceDetails()
        ' The first page must carry the RF step's name and its command text. The last page must
        ' carry the curve's points with the spaces the report adds.
        Dim editor As frmAutoSequence = Program.Main().fAutoSeqScreen
        editor.AutoSequence = Sequence()
        editor.lblSequenceName.Text = "PrintTests"
        Dim pages As String() = Print(editor, editor.imgSequencePrintDetails)
        Assert.NotEmpty(pages)
        Assert.True(Shows(pages(0), "Bipolar output check"))
        Assert.True(Shows(pages(0), "SETPOWER 40"))
        Assert.True(Shows(pages(pages.Length - 1), "100, 200, 300"))
    End Sub

    <Fact>
    Public Sub CancelInThePrinterDialogPrintsNothing()
        ' The dialog is cancelled. CreateSubKey opens the key, or makes it if absent. Screen must
        ' read 1 while the dialog is up and 0 after it, and no page may be printed.
        Dim editor As frmAutoSequence = Program.Main().fAutoSeqScreen
        editor.AutoSequence = Sequence()
        Dim volume As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ControlPanel\Volume")
        Dim screenWhileAsked As Object = Nothing
        Dim pages As String() = Print(editor, editor.imgSequencePrint, Sub(d)
                                                                           screenWhileAsked = volume.GetValue("Screen")
                                                                           d.btnCancel.PerformClick()
                                                                       End Sub)
        Assert.Empty(pages)
        Assert.Equal(1, screenWhileAsked)
        Assert.Equal(0, volume.GetValue("Screen"))
    End Sub

    <Fact>
    Public Sub EditorSavesTheSequenceAsPdf()
        Dim f As frmMain = Program.Main()
        Dim editor As frmAutoSequence = f.fAutoSeqScreen
        File.Delete(Pdf)
        editor.AutoSequence = Sequence()
        ' A row is added to the editor's list before saving and removed in Finally. The dialog
        ' handler sets the file name and filter index 0 itself, and closes the dialog through
        ' DialogResult.
        editor.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, New String() {"01"}))
        editor.lblSequenceName.Text = "PrintTests"
        Try
            editor.Show()
            Program.WhenShown(Of frmLoadSave)(Sub(d)
                                                  d.FullFilename = Pdf
                                                  d.cboPdfFilter.SelectedIndex = 0
                                                  d.DialogResult = DialogResult.OK
                                              End Sub)
            Assert.Equal("", Messages(Sub() editor.imgSaveSequence.PerformClick()))
        Finally
            editor.AdvancedList1.DataRows.Clear()
            editor.Hide()
            f.Show()
        End Try
        Dim text As String = PdfText(Pdf)
        Assert.Contains("PrintTests", text)
        Assert.Contains("Bipolar output check", text)
        Assert.Contains("SETPOWER 40", text)
        Assert.Contains("Watts RMS", text)
    End Sub

    <Fact>
    Public Sub RunnerPrintsTheResults()
        ' The runner's results print on two pages. The RF step's reading appears in bold as "41.5
        ' W" on the second page.
        Dim f As frmMain = Program.Main()
        SetResults(f)
        ' The runner's screen is not shown.
        Dim pages As String() = Print(Nothing, f.fRunSequence.imgSequencePrintDetails)
        Assert.Equal(2, pages.Length)
        Assert.True(Shows(pages(0), "Bipolar output check"))
        Assert.True(Shows(pages(1), "41.5 W", Drawing.FontStyle.Bold))
    End Sub

    <Fact>
    Public Sub RunnerSavesTheResultsAsPdf()
        Dim f As frmMain = Program.Main()
        File.Delete(Pdf)
        SetResults(f)
        ' No dialog answer is registered here. The file name is set directly on fLoadSave, so the
        ' PDF must be written there without a box. The two pass flags produce "Failed" and
        ' "Passed".
        f.fLoadSave.FullFilename = Pdf
        ' The runner's screen is not shown.
        Assert.Equal("", Messages(Sub() f.fRunSequence.imgSequencePdfDetails.PerformClick()))
        Dim text As String = PdfText(Pdf)
        Assert.Contains("41.5 W", text)
        Assert.Contains("Failed", text)
        Assert.Contains("Passed", text)
    End Sub

    <Fact>
    Public Sub RunnerDetailsOfALoadCurveStepCarryItsCurvePicture()
        Dim f As frmMain = Program.Main()
        f.fAutoSeqScreen.AutoSequence = Sequence()
        ' The third result belongs to the load curve step. Its fields after the pass flag and
        ' notes are a caption and the points "100,20", "200,35" and "300,30".
        f.fRunSequence.AutoSequenceResults = New String() {"True" & Chr(1), "True" & Chr(1) & "" & Chr(1) & "0" & Chr(1) & "0" & Chr(1) & "41.5", _
                                                           Join(New String() {"True", "", "Load,40W", "100,20", "200,35", "300,30"}, Chr(1))}
        Dim pages As String() = Print(f.fRunSequence, f.fRunSequence.imgSequencePrintDetails)
        ' The picture is the only colour on the page (the text is grey on white).
        Using png As FileStream = File.OpenRead(pages(pages.Length - 1)), bmp As New Drawing.Bitmap(png)
            ' In an ARGB integer, p And &HFF is blue and p >> 16 And &HFF is red. Grey, white and
            ' black have equal channels, so any pixel where the two differ belongs to the picture.
            Assert.Contains(Pixels(bmp), Function(p) (p And &HFF) <> (p >> 16 And &HFF))
        End Using
        File.Delete(Pdf)
        f.fLoadSave.FullFilename = Pdf
        f.fRunSequence.Show()
        Assert.Equal("", Messages(Sub() f.fRunSequence.imgSequencePdfDetails.PerformClick()))
        f.fRunSequence.Hide()
        Using doc As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(Pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            ' The last PDF page's resources must hold an /XObject dictionary, where PDF keeps
            ' embedded images.
            Assert.NotNull(doc.Pages(doc.PageCount - 1).Resources.Elements.GetDictionary("/XObject"))
        End Using
    End Sub

End Class
