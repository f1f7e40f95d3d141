' Stand-in for Resco.Controls.NumericUpDown (a Windows CE control that cannot be had): a number box
' with minus and plus buttons, with only the members the program uses.
Namespace Resco.Controls.NumericUpDown

    Public Enum AdornmentType
        LeftArrow
        Plus
        Triangle
        VariantCross
    End Enum

    Public Enum RescoBorderStyle
        Fixed3D
        Flat
        Left
        None
        Raised3D
        Square
    End Enum

    Public Enum UpDownAlignment
        Far
        Right
    End Enum

    Public Enum UpDownStyle
        [Default]
        Horizontal
        ResourcesGraphics
    End Enum

    Public Enum VisualStyle
        Office2003Blue
        Vista
        VistaImage
    End Enum

    Public Class UpDownButton
        Public Property AdornmentSize As Integer
        Public Property AdornmentType As AdornmentType
        Public Property BackColor As Color = SystemColors.Control
        Public Property BorderStyle As RescoBorderStyle
        Public Property GradientColors As Resco.Controls.DetailView.GradientColor
        Public Property ImageDefault As Image
        Public Property ImagePressed As Image
        ''' <summary>
        ''' RepeatDelay, RepeatIncreaseRate and RepeatRate are only stored: in this stub, holding a
        ''' button steps the value once, unlike the library, which keeps stepping while the button
        ''' is held.
        ''' </summary>
        Public Property RepeatDelay As Integer
        Public Property RepeatIncreaseRate As Integer
        Public Property RepeatRate As Integer
        Public Property Visible As Boolean = True
        Public Property VisualStyle As VisualStyle
    End Class

    ''' <summary>A number between Minimum and Maximum; the left button steps it down, the right one up.</summary>
    Public Class NumericUpDown
        Inherits Control

        Private mValue As Decimal
        Private mMinimum As Decimal
        Private mMaximum As Decimal = 100

        Public Event ValueChanged As EventHandler

        Public Property BorderStyle As BorderStyle
        Public ReadOnly Property MinusButton As New UpDownButton
        Public ReadOnly Property PlusButton As New UpDownButton
        Public Property TextAlign As HorizontalAlignment
        Public Property UpDownAlign As UpDownAlignment
        Public Property UpDownStyle As UpDownStyle
        Public Property UpDownWidth As Integer = 20

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Minimum As Decimal
            Get
                Return mMinimum
            End Get
            Set(ByVal v As Decimal)
                mMinimum = v
                If mMaximum < v Then mMaximum = v
                Value = mValue
            End Set
        End Property

        Public Property Maximum As Decimal
            Get
                Return mMaximum
            End Get
            Set(ByVal v As Decimal)
                mMaximum = v
                If mMinimum > v Then mMinimum = v
                Value = mValue
            End Set
        End Property

        ''' <summary>A value outside Minimum..Maximum is held at the nearer end.</summary>
        Public Property Value As Decimal
            Get
                Return mValue
            End Get
            Set(ByVal v As Decimal)
                v = Math.Max(mMinimum, Math.Min(mMaximum, v))
                If v = mValue Then Return
                mValue = v
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.X < UpDownWidth AndAlso MinusButton.Visible Then
                Value = mValue - 1
            ElseIf e.X >= Width - UpDownWidth AndAlso PlusButton.Visible Then
                Value = mValue + 1
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim w As Integer = UpDownWidth
            Using mb As New SolidBrush(MinusButton.BackColor), pb As New SolidBrush(PlusButton.BackColor)
                If MinusButton.Visible Then g.FillRectangle(mb, 0, 0, w, Height)
                If PlusButton.Visible Then g.FillRectangle(pb, Width - w, 0, w, Height)
            End Using
            If MinusButton.Visible Then TextRenderer.DrawText(g, "-", Font, New Rectangle(0, 0, w, Height), ForeColor)
            If PlusButton.Visible Then TextRenderer.DrawText(g, "+", Font, New Rectangle(Width - w, 0, w, Height), ForeColor)
            TextRenderer.DrawText(g, mValue.ToString(), Font, New Rectangle(w, 0, Width - 2 * w, Height), ForeColor)
            g.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

End Namespace
