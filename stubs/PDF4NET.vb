' Stand-in for O2S.Components.PDF4NET (a PDF library that cannot be had), with only the members the
' program uses.
Namespace O2S.Components.PDF4NET

    Public Class PDFDocument
        Private ReadOnly mPages As New List(Of PDFPage)

        Public Function AddPage() As PDFPage
            Dim p As New PDFPage
            mPages.Add(p)
            Return p
        End Function

        Public Sub Save(ByVal fileName As String)
        End Sub
    End Class

    Public Class PDFPage
        Public Property Width As Integer = 612
        Public Property Height As Integer = 792
        Public ReadOnly Property Canvas As New Graphics.PDFGraphics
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

        Public Sub New()
        End Sub

        Public Sub New(ByVal face As PDFFontFace, ByVal size As Double)
            FontFace = face
            Me.Size = size
        End Sub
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
        Public ReadOnly Property Width As Integer
        Public ReadOnly Property Height As Integer

        Public Sub New(ByVal fileName As String)
        End Sub

        Public Sub New(ByVal image As System.Drawing.Image)
            Width = image.Width
            Height = image.Height
        End Sub
    End Class

    Public Class PDFTextFormatOptions
        Public Property Align As PDFTextAlign
        Public Property ClipText As PDFClipText
        Public Property LineSpacing As Double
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
        Public ReadOnly Property Color As System.Drawing.Color

        Public Sub New(ByVal c As System.Drawing.Color)
            Color = c
        End Sub
    End Class

    Public Class PDFBrush
        Public ReadOnly Property Color As PDFRgbColor

        Public Sub New(ByVal c As PDFRgbColor)
            Color = c
        End Sub
    End Class

    Public Class PDFPen
        Public ReadOnly Property Color As PDFRgbColor
        Public ReadOnly Property Width As Double

        Public Sub New(ByVal c As PDFRgbColor, ByVal width As Double)
            Color = c
            Me.Width = width
        End Sub
    End Class

    Public Class PDFGraphics
        Public Sub DrawImage(ByVal image As Shapes.PDFImage, ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal height As Double, ByVal angle As Double, ByVal keepAspectRatio As Shapes.PDFKeepAspectRatio, ByVal mirroring As PDFContentMirroring)
        End Sub

        Public Sub DrawLine(ByVal pen As PDFPen, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        End Sub

        Public Sub DrawText(ByVal text As String, ByVal font As Fonts.PDFFont, ByVal pen As PDFPen, ByVal brush As PDFBrush, ByVal x As Double, ByVal y As Double, ByVal angle As Double, ByVal align As PDFTextAlign)
        End Sub

        Public Sub DrawTextBox(ByVal text As String, ByVal font As Fonts.PDFFont, ByVal pen As PDFPen, ByVal brush As PDFBrush, ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal height As Double, ByVal options As Shapes.PDFTextFormatOptions)
        End Sub
    End Class

End Namespace
