' Stand-in for O2S.Components.PDF4NET (a PDF library that cannot be had), with only the members the
' program uses. It hands on to PDFsharp 6.2.4: Letter pages in points, origin top-left, y downward;
' Helvetica is drawn with Liberation Sans (Arial on Windows).
Namespace O2S.Components.PDF4NET

    Public Class PDFDocument
        Private ReadOnly mDocument As New PdfSharp.Pdf.PdfDocument
        Private ReadOnly mPages As New List(Of PDFPage)

        Public Function AddPage() As PDFPage
            Dim p As New PDFPage(mDocument.AddPage())
            mPages.Add(p)
            Return p
        End Function

        Public Sub Save(ByVal fileName As String)
            For Each p As PDFPage In mPages
                p.Canvas.Close()
            Next
            mDocument.Save(fileName)
        End Sub
    End Class

    Public Class PDFPage
        Private ReadOnly mPage As PdfSharp.Pdf.PdfPage

        Friend Sub New(ByVal page As PdfSharp.Pdf.PdfPage)
            mPage = page
            mPage.Size = PdfSharp.PageSize.Letter
            Canvas = New Graphics.PDFGraphics(PdfSharp.Drawing.XGraphics.FromPdfPage(mPage))
        End Sub

        Public ReadOnly Property Width As Integer
            Get
                Return CInt(mPage.Width.Point)
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return CInt(mPage.Height.Point)
            End Get
        End Property

        Public ReadOnly Property Canvas As Graphics.PDFGraphics
    End Class

End Namespace

Namespace O2S.Components.PDF4NET.Graphics.Fonts

    Public Enum PDFFontFace
        Helvetica
    End Enum

    Public Class PDFFont
        Public Property Bold As Boolean
        Public Property FontFace As PDFFontFace
        Public Property Size As Double = 10

        Shared Sub New()
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New FaceResolver
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal face As PDFFontFace, ByVal size As Double)
            FontFace = face
            Me.Size = size
        End Sub

        Friend Function ToXFont() As PdfSharp.Drawing.XFont
            Return New PdfSharp.Drawing.XFont(FontFace.ToString(), Size, If(Bold, PdfSharp.Drawing.XFontStyleEx.Bold, PdfSharp.Drawing.XFontStyleEx.Regular), New PdfSharp.Drawing.XPdfFontOptions(PdfSharp.Pdf.PdfFontEncoding.WinAnsi))
        End Function
    End Class

    ''' <summary>PDFsharp finds no system fonts on Linux: the faces come from these TrueType files.</summary>
    Friend Class FaceResolver
        Implements PdfSharp.Fonts.IFontResolver

        Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
            Return New PdfSharp.Fonts.FontResolverInfo(If(bold, "Bold", "Regular"))
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
            Dim windowsFont As String = If(faceName = "Bold", "arialbd.ttf", "arial.ttf")
            For Each f As String In New String() {"/usr/share/fonts/truetype/liberation/LiberationSans-" & faceName & ".ttf", _
                                                  IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), windowsFont)}
                If IO.File.Exists(f) Then Return IO.File.ReadAllBytes(f)
            Next
            Return Nothing
        End Function
    End Class

End Namespace

Namespace O2S.Components.PDF4NET.Graphics.Shapes

    Public Enum PDFClipText
        ClipNone
        None
        Word
        WordWrap
    End Enum

    Public Enum PDFKeepAspectRatio
        Always
    End Enum

    Public Class PDFImage
        Friend ReadOnly XImage As PdfSharp.Drawing.XImage

        Public Sub New(ByVal fileName As String)
            Using image As System.Drawing.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(fileName)))
                XImage = ToXImage(image)
            End Using
        End Sub

        Public Sub New(ByVal image As System.Drawing.Image)
            XImage = ToXImage(image)
        End Sub

        Private Shared Function ToXImage(ByVal image As System.Drawing.Image) As PdfSharp.Drawing.XImage
            Dim png As New IO.MemoryStream
            image.Save(png, System.Drawing.Imaging.ImageFormat.Png)
            png.Position = 0
            Return PdfSharp.Drawing.XImage.FromStream(png)
        End Function

        Public ReadOnly Property Width As Integer
            Get
                Return XImage.PixelWidth
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return XImage.PixelHeight
            End Get
        End Property
    End Class

    Public Class PDFTextFormatOptions
        Public Property Align As PDFTextAlign
        Public Property ClipText As PDFClipText
        Public Property LineSpacing As Double = 1
    End Class

End Namespace

Namespace O2S.Components.PDF4NET.Graphics

    Public Enum PDFContentMirroring
        None
    End Enum

    Public Enum PDFTextAlign
        TopLeft
        TopRight
        MiddleLeft
        MiddleRight
    End Enum

    Public Class PDFRgbColor
        Friend ReadOnly XColor As PdfSharp.Drawing.XColor

        Public Sub New(ByVal c As System.Drawing.Color)
            XColor = PdfSharp.Drawing.XColor.FromArgb(c.A, c.R, c.G, c.B)
        End Sub
    End Class

    Public Class PDFBrush
        Friend ReadOnly XBrush As PdfSharp.Drawing.XSolidBrush

        Public Sub New(ByVal c As PDFRgbColor)
            XBrush = New PdfSharp.Drawing.XSolidBrush(c.XColor)
        End Sub
    End Class

    Public Class PDFPen
        Friend ReadOnly XPen As PdfSharp.Drawing.XPen

        Public Sub New(ByVal c As PDFRgbColor, ByVal width As Double)
            XPen = New PdfSharp.Drawing.XPen(c.XColor, width)
        End Sub
    End Class

    ''' <summary>A page's drawing surface; angles are degrees clockwise about (x, y).</summary>
    Public Class PDFGraphics
        Private mGraphics As PdfSharp.Drawing.XGraphics

        Friend Sub New(ByVal graphics As PdfSharp.Drawing.XGraphics)
            mGraphics = graphics
        End Sub

        Friend Sub Close()
            If mGraphics IsNot Nothing Then mGraphics.Dispose()
            mGraphics = Nothing
        End Sub

        Public Sub DrawImage(ByVal image As Shapes.PDFImage, ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal height As Double, ByVal angle As Double, ByVal keepAspectRatio As Shapes.PDFKeepAspectRatio, ByVal mirroring As PDFContentMirroring)
            ' Always: the image is scaled to fit the box and centred in it.
            Dim scale As Double = Math.Min(width / image.Width, height / image.Height)
            Dim state As PdfSharp.Drawing.XGraphicsState = mGraphics.Save()
            If angle <> 0 Then mGraphics.RotateAtTransform(angle, New PdfSharp.Drawing.XPoint(x, y))
            mGraphics.DrawImage(image.XImage, x + (width - image.Width * scale) / 2, y + (height - image.Height * scale) / 2, image.Width * scale, image.Height * scale)
            mGraphics.Restore(state)
        End Sub

        Public Sub DrawLine(ByVal pen As PDFPen, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
            mGraphics.DrawLine(pen.XPen, x1, y1, x2, y2)
        End Sub

        ''' <summary>Draws text with its top (Top*) or middle (Middle*) left or right end at (x, y).</summary>
        Public Sub DrawText(ByVal text As String, ByVal font As Fonts.PDFFont, ByVal pen As PDFPen, ByVal brush As PDFBrush, ByVal x As Double, ByVal y As Double, ByVal angle As Double, ByVal align As PDFTextAlign)
            Dim formats As PdfSharp.Drawing.XStringFormat() = {PdfSharp.Drawing.XStringFormats.TopLeft, PdfSharp.Drawing.XStringFormats.TopRight, _
                                                              PdfSharp.Drawing.XStringFormats.CenterLeft, PdfSharp.Drawing.XStringFormats.CenterRight}
            Dim state As PdfSharp.Drawing.XGraphicsState = mGraphics.Save()
            If angle <> 0 Then mGraphics.RotateAtTransform(angle, New PdfSharp.Drawing.XPoint(x, y))
            ' The pen is not used here or in DrawTextBox, so text is only filled with the brush.
            ' The library also strokes the glyph outlines when a pen is given.
            mGraphics.DrawString(text, font.ToXFont(), brush.XBrush, x, y, formats(align))
            mGraphics.Restore(state)
        End Sub

        ''' <summary>
        ''' Draws text in the box, line by line (CR LF breaks lines); Word and WordWrap also break lines
        ''' between words where they would pass the box's width. Middle* centres the lines in its height.
        ''' </summary>
        Public Sub DrawTextBox(ByVal text As String, ByVal font As Fonts.PDFFont, ByVal pen As PDFPen, ByVal brush As PDFBrush, ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal height As Double, ByVal options As Shapes.PDFTextFormatOptions)
            Dim xFont As PdfSharp.Drawing.XFont = font.ToXFont()
            Dim lines As New List(Of String)
            For Each line As String In Split(Replace(text, vbCr, ""), vbLf)
                If options.ClipText = Shapes.PDFClipText.Word Or options.ClipText = Shapes.PDFClipText.WordWrap Then
                    Dim current As String = Nothing
                    For Each word As String In Split(line, " ")
                        If current IsNot Nothing AndAlso mGraphics.MeasureString(current & " " & word, xFont).Width > width Then
                            lines.Add(current)
                            current = word
                        Else
                            current = If(current Is Nothing, word, current & " " & word)
                        End If
                    Next
                    lines.Add(current)
                Else
                    lines.Add(line)
                End If
            Next
            Dim lineHeight As Double = xFont.GetHeight() * options.LineSpacing
            If options.Align = PDFTextAlign.MiddleLeft Or options.Align = PDFTextAlign.MiddleRight Then y += (height - lines.Count * lineHeight) / 2
            Dim right As Boolean = (options.Align = PDFTextAlign.TopRight Or options.Align = PDFTextAlign.MiddleRight)
            For i As Integer = 0 To lines.Count - 1
                mGraphics.DrawString(lines(i), xFont, brush.XBrush, If(right, x + width, x), y + i * lineHeight, If(right, PdfSharp.Drawing.XStringFormats.TopRight, PdfSharp.Drawing.XStringFormats.TopLeft))
            Next
        End Sub
    End Class

End Namespace
