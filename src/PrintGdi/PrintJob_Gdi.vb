' Prints the text of a TextBox to a printer device context as one GDI document, one text line per
' row, starting a new page when the next row would fall past the bottom margin. It reads the
' device's resolution and its physical page size and offsets to place one-inch margins, and it
' takes the line height from the font currently selected into the hdc. It then opens the document
' and the first page, draws each line with ExtTextOut, and closes the last page and the document
' in a Finally block.
Namespace PrintGdi
Public Class PrintJob_Gdi

    Public Shared Sub PrintText(ByVal textIn As TextBox, ByVal hdc As IntPtr)
        Dim delim(0) As Char
        delim(0) = Chr(10)
        Dim chCR As Char = CChar(vbCr)
        Dim s1 As String
        Dim sArr() As String
        s1 = textIn.Text
        ' Splitting on LF only leaves the CR of each CRLF pair at the end of its line.
        sArr = s1.Split(delim)
        'determine the longest line
        Dim iMaxChars As Integer = 0
        Dim iLineCount As Integer
        Dim i As Integer
        iLineCount = sArr.Length
        ' Finds the longest line's character count.
        For i = 0 To iLineCount - 1
            If sArr(i).Length > iMaxChars Then iMaxChars = sArr(i).Length
        Next
        Dim tmp As Byte()
        ReDim tmp(iMaxChars)

        Dim carr(iMaxChars) As Char
        Dim encDef As System.Text.Encoder
        encDef = System.Text.Encoding.UTF8.GetEncoder

        Dim BytesSrc As Integer
        Dim LogPixelsY As Integer
        Dim LogPixelsX As Integer
        Dim PhysWidthPixels As Integer
        Dim PhysHeightPixels As Integer
        Dim PhysOffsetX As Integer
        Dim PhysOffsetY As Integer
        Dim FullPageWidth As Integer
        Dim FullPageHeight As Integer

        LogPixelsY = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.LOGPIXELSY)
        ' If the device reports zero vertical dots per inch, 150 is assumed, and the horizontal
        ' value then falls back to the vertical one.
        If LogPixelsY = 0 Then LogPixelsY = 150
        LogPixelsX = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.LOGPIXELSX)
        If LogPixelsX = 0 Then LogPixelsX = LogPixelsY

        PhysWidthPixels = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.PHYSICALWIDTH)
        PhysHeightPixels = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.PHYSICALHEIGHT)
        PhysOffsetX = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.PHYSICALOFFSETX)
        PhysOffsetY = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.PHYSICALOFFSETY)

        FullPageWidth = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.HORZRES)
        FullPageHeight = GalveviaUsbPrint.Drawing.GdiGraphics.GetDeviceCaps(hdc, GalveviaUsbPrint.Drawing.CAPS.VERTRES)

        Dim tm As GalveviaUsbPrint.Drawing.TEXTMETRIC
        tm = New GalveviaUsbPrint.Drawing.TEXTMETRIC
        Call GalveviaUsbPrint.Drawing.GdiFont.GetTextMetrics(hdc, tm)

        Dim LineHeight As Integer
        ' The row pitch is the cell height plus the font's recommended extra spacing, for example
        ' 50 + 10 = 60 device units.
        LineHeight = tm.tmHeight + tm.tmExternalLeading

        ' One inch in device units minus the unprintable offset gives a one-inch margin measured
        ' from the printable origin, for example 600 - 100 = 500.
        Dim LeftMargin As Integer = LogPixelsX - PhysOffsetX    ' in logical coordinates
        Dim iTopMargin As Integer = LogPixelsY - PhysOffsetY   ' in logical coordinates
        Dim CurLine As Integer = iTopMargin
        ' This sits one inch above the physical bottom, converted to printable coordinates, for
        ' example 6600 - 600 - 100 = 5900.
        Dim iBottomMargin As Integer = PhysHeightPixels - LogPixelsY - PhysOffsetY ' in logical coordinates

        Try
            Dim di As New GalveviaUsbPrint.Drawing.DOCINFO()
            ' The structure size must be set before StartDoc reads the structure.
            di.cbSize = System.Runtime.InteropServices.Marshal.SizeOf(di)

            GalveviaUsbPrint.Drawing.Printing.StartDoc(hdc, di)
            GalveviaUsbPrint.Drawing.Printing.StartPage(hdc)
            Dim iAdjust As Integer
            Dim iLinelen As Integer

            For i = 0 To iLineCount - 1
                iLinelen = sArr(i).Length
                'see if the last char is a Carriage return
                'and set the ExtTextOut length appropriately
                iAdjust = 0
                ' A trailing CR from a CRLF pair is dropped from the drawn length so it is not
                ' rendered.
                If iLinelen > 0 AndAlso sArr(i).Chars(iLinelen - 1) = chCR Then iAdjust = -1
                If iLinelen > 0 Then
                    GalveviaUsbPrint.Drawing.GdiGraphics.ExtTextOut(hdc, LeftMargin, CurLine, _
                    0, IntPtr.Zero, sArr(i), iLinelen + iAdjust, IntPtr.Zero)
                End If

                CurLine = CurLine + LineHeight
                ' A new page starts only when another line remains, so no blank trailing page is
                ' emitted.
                If CurLine >= iBottomMargin And i + 1 < iLineCount Then
                    GalveviaUsbPrint.Drawing.Printing.EndPage(hdc)
                    GalveviaUsbPrint.Drawing.Printing.StartPage(hdc)
                    CurLine = iTopMargin
                End If
            Next

        Finally
            ' Closes the current page and the document even if drawing throws.
            GalveviaUsbPrint.Drawing.Printing.EndPage(hdc)
            GalveviaUsbPrint.Drawing.Printing.EndDoc(hdc)

        End Try

    End Sub

End Class
End Namespace
