' The program's printer layer (USB printer through GDI). The printer is a device these machines lack:
' its stand-in is a page bitmap per page, each finished page written as a PNG file into PagesFolder.
Namespace GalveviaUsbPrint.Drawing

    ''' <summary>
    ''' Carries the paper size from PrintSetupDlg.ShowDialog to Printing.CreatePrinterDC, and
    ''' InitDlgStruct fills lStructSize and hwndOwner.
    ''' </summary>
    Public Structure PAGESETUPDLGSTRUCT
        Public lStructSize As Integer
        Public hwndOwner As IntPtr
        ' Paper chosen in the dialog, in thousandths of an inch (Letter: 8500 x 11000).
        Public ptPaperSize As System.Drawing.Point
    End Structure

    ''' <summary>
    ''' StartDoc takes this by reference but reads none of its fields.
    ''' </summary>
    Public Structure DOCINFO
        Public cbSize As Integer
        Public lpszDocName As IntPtr
        Public lpszOutput As IntPtr
        Public lpszDatatype As IntPtr
        Public fwType As Integer
    End Structure

    Public Structure TEXTMETRIC
        Public tmHeight As Integer
        Public tmExternalLeading As Integer
    End Structure

    ''' <summary>
    ''' GetDeviceCaps answers only these indexes and returns 0 for any other; the numbers are GDI's
    ''' GetDeviceCaps index values.
    ''' </summary>
    Public Enum CAPS
        HORZRES = 8
        VERTRES = 10
        LOGPIXELSX = 88
        LOGPIXELSY = 90
        PHYSICALWIDTH = 110
        PHYSICALHEIGHT = 111
        PHYSICALOFFSETX = 112
        PHYSICALOFFSETY = 113
    End Enum

    ''' <summary>
    ''' The printer's page setup dialog: names the printer and its paper, OK prints, Cancel does not.
    ''' </summary>
    Public Class PrintSetupDlg
        ''' <summary>
        ''' Shared by every caller and reset to "Ok" at the start of each ShowDialog, so
        ''' GetErrorString reports only the latest call.
        ''' </summary>
        Private Shared ErrorString As String = "Ok"

        Public Shared Sub InitDlgStruct(ByRef psd As PAGESETUPDLGSTRUCT, ByVal hwndOwner As IntPtr)
            ' Marshal.SizeOf gives the structure's unmanaged size.
            psd.lStructSize = Runtime.InteropServices.Marshal.SizeOf(psd)
            psd.hwndOwner = hwndOwner
        End Sub

        ''' <summary>1 when the user pressed OK (psd then holds the paper), 0 on Cancel or error.</summary>
        Public Shared Function ShowDialog(ByRef psd As PAGESETUPDLGSTRUCT) As Integer
            ErrorString = "Ok"
            Try
                ' CreateDirectory also succeeds when the folder already exists. If it throws,
                ' EndPage could not write pages, so the reason is kept for GetErrorString and 0 is
                ' returned before the dialog is shown.
                IO.Directory.CreateDirectory(Printing.PagesFolder)
            Catch ex As Exception
                ErrorString = "Printer not ready: " & ex.Message
                Return 0
            End Try
            Using dlg As New PrinterDialog
                ' On Cancel, psd and ErrorString are left as they are, so a Cancel still reads
                ' "Ok". The Using block disposes the form on both paths.
                If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return 0
            End Using
            ' The paper is Letter on every OK, in thousandths of an inch.
            psd.ptPaperSize = New System.Drawing.Point(8500, 11000)
            Return 1
        End Function

        ''' <summary>"Ok" unless the last ShowDialog failed (a Cancel is no error).</summary>
        Public Shared Function GetErrorString() As String
            Return ErrorString
        End Function

        Public Shared Sub Close(ByRef psd As PAGESETUPDLGSTRUCT)
            ' With the paper zeroed, CreatePrinterDC returns IntPtr.Zero for this psd until
            ' ShowDialog fills it again.
            psd.ptPaperSize = System.Drawing.Point.Empty
        End Sub
    End Class

    ''' <summary>The dialog PrintSetupDlg.ShowDialog shows (320x240 screen).</summary>
    Friend Class PrinterDialog
        Inherits Form

        Friend lblPrinter As New Label
        Friend WithEvents btnOK As New Button
        Friend WithEvents btnCancel As New Button

        Public Sub New()
            Text = "Print"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ControlBox = False
            ClientSize = New System.Drawing.Size(220, 100)
            Font = New System.Drawing.Font("Arial", 9.0!, FontStyle.Regular)
            lblPrinter.SetBounds(8, 8, 204, 50)
            lblPrinter.Text = "Printer: page images in " & Printing.PagesFolder & vbCrLf & "Paper: Letter 8.5 x 11 in"
            btnOK.SetBounds(30, 66, 70, 26)
            btnOK.Text = "OK"
            btnOK.DialogResult = DialogResult.OK
            btnCancel.SetBounds(120, 66, 70, 26)
            btnCancel.Text = "Cancel"
            btnCancel.DialogResult = DialogResult.Cancel
            Controls.AddRange(New Control() {lblPrinter, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        ''' <summary>
        ''' Both buttons share this handler for the click sound. Each button's DialogResult closes
        ''' the form once its click has run.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnCancel.Click
            frmMain.sndKeyClick.Play()
        End Sub
    End Class

    ''' <summary>
    ''' The print job. A printer DC is the HDC of a page bitmap the size of the printable area
    ''' (150 dpi, a sixth of an inch unprintable at each edge); EndPage writes the page as
    ''' PagesFolder\Print_yyyyMMdd_HHmmssfff_PageN.png.
    ''' </summary>
    Public Class Printing
        ''' <summary>
        ''' ShowDialog creates this folder, the dialog label names it and EndPage writes every page
        ''' into it.
        ''' </summary>
        Public Shared PagesFolder As String = "\Hard Disk\BRIRODOR-2400\Printer"

        ''' <summary>
        ''' Holds the state of one job. All sizes are in pixels at Dpi.
        ''' </summary>
        Friend Class PrinterDC
            Public Page As System.Drawing.Bitmap
            Public PageGraphics As System.Drawing.Graphics
            Public Dpi As Integer
            Public PaperWidth As Integer
            Public PaperHeight As Integer
            Public Offset As Integer
            Public JobName As String = ""
            Public PageCount As Integer
        End Class

        ''' <summary>
        ''' Keyed by the HDC value that CreatePrinterDC returns. Every other method looks the handle
        ''' up here and returns its failure value for an unknown one.
        ''' </summary>
        Friend Shared ReadOnly DCs As New Dictionary(Of IntPtr, PrinterDC)

        Public Shared Function CreatePrinterDC(ByRef psd As PAGESETUPDLGSTRUCT) As IntPtr
            ' A paper size that is zero, as after Close, gives no DC.
            If psd.ptPaperSize.X <= 0 Or psd.ptPaperSize.Y <= 0 Then Return IntPtr.Zero
            Dim dc As New PrinterDC
            dc.Dpi = 150
            ' For Letter at 150 dpi: 8500 * 150 \ 1000 = 1275 wide and 11000 * 150 \ 1000 = 1650
            ' high. The offset is 150 \ 6 = 25, so the bitmap is 1225 x 1600.
            dc.PaperWidth = psd.ptPaperSize.X * dc.Dpi \ 1000
            dc.PaperHeight = psd.ptPaperSize.Y * dc.Dpi \ 1000
            dc.Offset = dc.Dpi \ 6
            dc.Page = New System.Drawing.Bitmap(dc.PaperWidth - 2 * dc.Offset, dc.PaperHeight - 2 * dc.Offset)
            dc.PageGraphics = System.Drawing.Graphics.FromImage(dc.Page)
            dc.PageGraphics.Clear(Color.White)
            Dim hdc As IntPtr = dc.PageGraphics.GetHdc()
            ' The HDC is released at once so that the Graphics accepts Clear and Flush again. From
            ' here on its value serves as the key into DCs.
            dc.PageGraphics.ReleaseHdc(hdc)
            ' Assigning through the indexer replaces any entry with the same handle value instead
            ' of throwing.
            DCs(hdc) = dc
            Return hdc
        End Function

        Public Shared Function StartDoc(ByVal hdc As IntPtr, ByRef di As DOCINFO) As Integer
            ' An unknown handle gives -1 here, while the other methods return 0 or False.
            If Not DCs.ContainsKey(hdc) Then Return -1
            ' The job name comes from the current time down to milliseconds and prefixes every
            ' page file. PageCount restarts so that pages number from 1.
            DCs(hdc).JobName = "Print_" & Format(Now, "yyyyMMdd_HHmmssfff")
            DCs(hdc).PageCount = 0
            Return 1
        End Function

        Public Shared Function StartPage(ByVal hdc As IntPtr) As Integer
            If Not DCs.ContainsKey(hdc) Then Return 0
            ' EndPage does not clear the bitmap, so this clear is what makes each new page start
            ' blank.
            DCs(hdc).PageGraphics.Clear(Color.White)
            Return 1
        End Function

        Public Shared Function EndPage(ByVal hdc As IntPtr) As Integer
            If Not DCs.ContainsKey(hdc) Then Return 0
            Dim dc As PrinterDC = DCs(hdc)
            ' The count is raised before the file is named, so the first page is saved as
            ' "_Page1.png".
            dc.PageCount += 1
            ' Flush pushes any pending drawing into the bitmap before it is saved.
            dc.PageGraphics.Flush()
            ' Through a managed stream: MONO_IOMAP maps the \Hard Disk\ path there, not in libgdiplus.
            Using f As New IO.FileStream(IO.Path.Combine(PagesFolder, dc.JobName & "_Page" & dc.PageCount & ".png"), IO.FileMode.Create)
                dc.Page.Save(f, System.Drawing.Imaging.ImageFormat.Png)
            End Using
            Return 1
        End Function

        Public Shared Function EndDoc(ByVal hdc As IntPtr) As Integer
            ' Pages are already on disk from EndPage, so ending the document only checks the
            ' handle.
            If Not DCs.ContainsKey(hdc) Then Return 0
            Return 1
        End Function

        Public Shared Function DeleteDC(ByVal hdc As IntPtr) As Boolean
            If Not DCs.ContainsKey(hdc) Then Return False
            ' The Graphics is disposed before the bitmap it draws on. Once the entry is removed,
            ' every later call with this handle fails.
            DCs(hdc).PageGraphics.Dispose()
            DCs(hdc).Page.Dispose()
            DCs.Remove(hdc)
            Return True
        End Function
    End Class

    Public Class GdiGraphics
        ''' <summary>The page of a printer DC: resolution, printable and paper sizes, unprintable edges.</summary>
        Public Shared Function GetDeviceCaps(ByVal hdc As IntPtr, ByVal index As CAPS) As Integer
            ' An unknown handle gives 0, the same as an index not handled below.
            If Not Printing.DCs.ContainsKey(hdc) Then Return 0
            Dim dc As Printing.PrinterDC = Printing.DCs(hdc)
            Select Case index
                Case CAPS.LOGPIXELSX, CAPS.LOGPIXELSY
                    Return dc.Dpi
                Case CAPS.HORZRES
                    ' HORZRES and VERTRES give the printable area (1225 x 1600 for Letter), while
                    ' PHYSICALWIDTH and PHYSICALHEIGHT give the whole paper (1275 x 1650).
                    Return dc.Page.Width
                Case CAPS.VERTRES
                    Return dc.Page.Height
                Case CAPS.PHYSICALWIDTH
                    Return dc.PaperWidth
                Case CAPS.PHYSICALHEIGHT
                    Return dc.PaperHeight
                Case CAPS.PHYSICALOFFSETX, CAPS.PHYSICALOFFSETY
                    ' The margin is the same at every edge, so both axes report the same offset
                    ' (25 at 150 dpi).
                    Return dc.Offset
            End Select
            Return 0
        End Function

        ''' <summary>
        ''' This returns IntPtr.Zero without reading hdc or hObject.
        ''' </summary>
        Public Shared Function SelectObject(ByVal hdc As IntPtr, ByVal hObject As IntPtr) As IntPtr
            Return IntPtr.Zero
        End Function

        Public Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
            Return True
        End Function

        Public Shared Function ExtTextOut(ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal options As Integer, ByVal lprc As IntPtr, ByVal text As String, ByVal count As Integer, ByVal lpDx As IntPtr) As Boolean
            Return True
        End Function

        Public Shared Function LineTo(ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer) As Boolean
            Return True
        End Function
    End Class

    Public Class GdiFont
        ''' <summary>
        ''' This returns True without writing to tm, so tm keeps whatever the caller put in it.
        ''' </summary>
        Public Shared Function GetTextMetrics(ByVal hdc As IntPtr, ByRef tm As TEXTMETRIC) As Boolean
            Return True
        End Function
    End Class

End Namespace
