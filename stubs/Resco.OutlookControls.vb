' Stand-in for Resco.Controls.OutlookControls (a Windows CE control library that cannot be had):
' ImageButton, InkBox and TouchDateTimePicker as plain working WinForms controls, with only the
' members the program uses.
Imports System.Drawing.Drawing2D

Namespace Resco.Controls.OutlookControls

    Public Enum FillDirection
        Vertical
        Horizontal
        DiagonalDownwards
        DiagonalRight
        DiagonalTLBR
        DownToUp
        ERight
        ForwardDiagonal
        FromLeft
        FromTopToBottom
        LeftInner
        LeftRight
        LeftToRight
        ToBottom
        ToRight
        Top
        TopBottom
        TopToBottom
        VerticalTopToBottom
    End Enum

    Public Class GradientColor
        Public ReadOnly StartColor As Color
        Public ReadOnly EndColor As Color
        Public ReadOnly Direction As FillDirection

        Public Sub New(ByVal c1 As Color, ByVal c2 As Color, ByVal d As FillDirection)
            StartColor = c1
            EndColor = c2
            Direction = d
        End Sub

        Friend Sub Fill(ByVal g As Graphics, ByVal r As Rectangle)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim mode As LinearGradientMode = LinearGradientMode.Vertical
            Select Case Direction
                Case FillDirection.Horizontal, FillDirection.ERight, FillDirection.FromLeft, FillDirection.LeftInner, FillDirection.LeftRight, FillDirection.LeftToRight, FillDirection.ToRight
                    mode = LinearGradientMode.Horizontal
                Case FillDirection.DiagonalDownwards, FillDirection.DiagonalRight, FillDirection.DiagonalTLBR, FillDirection.ForwardDiagonal
                    mode = LinearGradientMode.ForwardDiagonal
            End Select
            Using b As New LinearGradientBrush(r, StartColor, EndColor, mode)
                g.FillRectangle(b, r)
            End Using
        End Sub
    End Class

    Public Enum DateTimePickerFormat
        LongDate
        LongDateAlt
        Custom
    End Enum

    ''' <summary>A button that draws a gradient, an image and a (multi-line) text; toggle styles flip Checked before Click.</summary>
    Public Class ImageButton
        Inherits Control

        Public Enum ButtonType
            AlwaysFlat
            AlwaysRaised
            AutoSize
            Box
            Button
            ButtonLikeLabel
            CheckBox
            CheckBoxStyle
            CheckFrame
            ComboBoxButton
            Custom
            [Default]
            Flat
            FlatButton
            FlatButtonInflate
            FlatToggle
            FreeText
            Glass
            GlowingButton
            Gradient
            HotTrack
            Icon
            Image
            ImageAndText
            ImageNext
            Nice
            Normal
            NormalButton
            OnOffSwitch
            OneClick
            PictureButton
            PictureRegion
            Popup
            Pressed
            Push
            PushButton
            RadioButton
            Regular
            Resize
            RestoreSize
            RoundRect
            RoundedAll
            Shape
            Simple
            SingleClick
            SizeToImage
            SlideDoubleTextUp
            SlideTextDownImage
            Solid
            Square
            Standard
            StandardButton
            Tab
            Text
            TextFlat
            ThreeState
            ToggleButton
            ToggleCheck
            ToolBarButton
            Windows
        End Enum

        Private mChecked As Boolean
        Private mPressed As Boolean
        Private mTextDefault As String = ""

        Public Property AutoTransparent As Boolean
        Public Property BorderColor As Color = Color.Black
        Public Property BorderEnabled As Boolean = True
        Public Property ButtonStyle As ButtonType = ButtonType.Normal
        Public Property FocusedColor As Color
        Public Property GradientColors As GradientColor
        Public Property GradientColorsPressed As GradientColor
        Public Property ImageDefault As Image
        Public Property ImageLocation As Point
        Public Property ImagePressed As Image
        Public Property ImageVgaDefault As Image
        Public Property MaxStretchImageSize As Size
        Public Property PressedBackColor As Color
        Public Property PressedBorderColor As Color
        Public Property StretchImage As Boolean
        Public Property TextLocation As Point
        Public Property VistaButtonInflate As Size

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                mChecked = value
                Invalidate()
            End Set
        End Property

        Public Property TextDefault As String
            Get
                Return mTextDefault
            End Get
            Set(ByVal value As String)
                mTextDefault = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>The styles whose tap toggles Checked.</summary>
        Public ReadOnly Property IsToggle As Boolean
            Get
                Select Case ButtonStyle
                    Case ButtonType.HotTrack, ButtonType.OnOffSwitch, ButtonType.Box, ButtonType.ToolBarButton, ButtonType.ToggleCheck, ButtonType.CheckBoxStyle, ButtonType.FlatToggle, ButtonType.FlatButtonInflate, ButtonType.SlideTextDownImage, ButtonType.ButtonLikeLabel, ButtonType.GlowingButton, ButtonType.Nice, ButtonType.CheckBox, ButtonType.ToggleButton, ButtonType.Text
                        Return True
                End Select
                Return False
            End Get
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            mPressed = True
            If IsToggle Then mChecked = Not mChecked
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            mPressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>A tap: the toggle is flipped on MouseDown, so Click handlers see the new state; Click carries the MouseEventArgs.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If TypeOf e Is MouseEventArgs Then
                MyBase.OnClick(e)
            Else
                If IsToggle Then mChecked = Not mChecked
                MyBase.OnClick(New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
        End Sub

        ''' <summary>Taps the button as a touch would: MouseDown, MouseUp, then Click.</summary>
        Public Sub PerformClick()
            Dim args As New MouseEventArgs(MouseButtons.Left, 1, Width \ 2, Height \ 2, 0)
            OnMouseDown(args)
            OnMouseUp(args)
            OnClick(args)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As New Rectangle(0, 0, Width, Height)
            Dim down As Boolean = mPressed OrElse mChecked
            Dim grad As GradientColor = If(down AndAlso GradientColorsPressed IsNot Nothing, GradientColorsPressed, GradientColors)
            If grad IsNot Nothing Then
                grad.Fill(g, r)
            Else
                Using b As New SolidBrush(If(down, PressedBackColor, BackColor))
                    g.FillRectangle(b, r)
                End Using
            End If
            Dim img As Image = If(down AndAlso ImagePressed IsNot Nothing, ImagePressed, ImageDefault)
            If img IsNot Nothing Then
                If StretchImage Then
                    g.DrawImage(img, r)
                Else
                    g.DrawImage(img, ImageLocation.X, ImageLocation.Y, img.Width, img.Height)
                End If
            End If
            If mTextDefault <> "" Then
                Dim tr As New Rectangle(TextLocation.X, TextLocation.Y, Width - TextLocation.X, Height - TextLocation.Y)
                If TextLocation.IsEmpty Then tr = r
                Dim flags As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
                If Not TextLocation.IsEmpty Then flags = TextFormatFlags.WordBreak
                TextRenderer.DrawText(g, mTextDefault, Font, tr, If(Enabled, ForeColor, Color.Gray), flags)
            End If
            If BorderEnabled Then
                Using p As New Pen(If(down, PressedBorderColor, BorderColor))
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A surface to write on with the pen; Image is the ink drawn on a bitmap of ImageSize.</summary>
    Public Class InkBox
        Inherits Control

        Private mImage As Bitmap
        Private mLast As Point
        Private mDrawing As Boolean

        Public Property BorderStyle As BorderStyle
        Public Property ImageSize As Size
        Public Property PenWidth As Integer = 2
        ''' <summary>
        ''' ScrollBarHeight and ScrollBarWidth are only stored; this stub has no scrollbars, and ink
        ''' is drawn at control coordinates on the ImageSize bitmap.
        ''' </summary>
        Public Property ScrollBarHeight As Integer
        Public Property ScrollBarWidth As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        Private Function Canvas() As Bitmap
            If mImage Is Nothing Then
                Dim sz As Size = If(ImageSize.IsEmpty, Size, ImageSize)
                mImage = New Bitmap(Math.Max(1, sz.Width), Math.Max(1, sz.Height))
                Using g As Graphics = Graphics.FromImage(mImage)
                    g.Clear(BackColor)
                End Using
            End If
            Return mImage
        End Function

        Public Property Image As Image
            Get
                Return Canvas()
            End Get
            Set(ByVal value As Image)
                mImage = Nothing
                Dim bmp As Bitmap = Canvas()
                If value IsNot Nothing Then
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.DrawImage(value, 0, 0, value.Width, value.Height)
                    End Using
                End If
                Invalidate()
            End Set
        End Property

        Public Sub Clear()
            mImage = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            mDrawing = True
            mLast = e.Location
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            If mDrawing Then
                Using g As Graphics = Graphics.FromImage(Canvas()), p As New Pen(ForeColor, PenWidth)
                    g.DrawLine(p, mLast, e.Location)
                End Using
                mLast = e.Location
                Invalidate()
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            mDrawing = False
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            e.Graphics.DrawImage(Canvas(), 0, 0)
            If BorderStyle <> BorderStyle.None Then e.Graphics.DrawRectangle(Pens.Black, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

    ''' <summary>A date or time picker for touch: taps on the upper half step the value up, on the lower half down.</summary>
    Public Class TouchDateTimePicker
        Inherits Control

        Private mValue As Date = Date.Now

        Public Event CloseUp As EventHandler

        Public Property ActualItemForeColor As Color
        Public Property BackColorOfCalendar As Color
        Public Property BackColorVistaStyle As Boolean
        Public Property CustomFormat As String = ""
        Public Property DatePickerSize As Size
        Public Property DefaultTextColor As Color
        Public Property DropDownButtonWidth As Integer
        Public Property Format As DateTimePickerFormat
        Public Property InvertedTextColor As Color
        Public Property MinDate As Date = Date.MinValue
        Public Property MinuteInterval As Integer = 1
        Public Property ShowDropDown As Boolean
        Public Property ShowFocus As Boolean
        Public Property ShowNone As Boolean
        Public Property TimePickerSize As Size
        Public Property TodayText As String

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Value As Date
            Get
                Return mValue
            End Get
            Set(ByVal v As Date)
                mValue = If(v < MinDate, MinDate, v)
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property Shown As String
            Get
                Select Case Format
                    Case DateTimePickerFormat.Custom
                        Return mValue.ToString(If(CustomFormat = "", "g", CustomFormat))
                    Case Else
                        Return mValue.ToLongDateString()
                End Select
            End Get
        End Property

        ''' <summary>
        ''' No drop-down opens in this stub: each tap changes Value at once and raises CloseUp
        ''' straight away, whereas the library's picker opens a touch selector and raises CloseUp
        ''' when that selector closes.
        ''' </summary>
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim stepUp As Integer = If(e.Y < Height \ 2, 1, -1)
            If Format = DateTimePickerFormat.Custom AndAlso CustomFormat.Contains("m") Then
                Value = mValue.AddMinutes(stepUp * Math.Max(1, MinuteInterval))
            Else
                Value = mValue.AddDays(stepUp)
            End If
            RaiseEvent CloseUp(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            TextRenderer.DrawText(e.Graphics, Shown, Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
            e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

End Namespace
