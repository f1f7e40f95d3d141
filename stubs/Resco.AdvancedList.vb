' Stand-in for Resco.Controls.AdvancedList (a Windows CE list control that cannot be had): a working
' list that draws its rows through their templates, with only the members the program uses.
Imports System.Collections.ObjectModel

Namespace Resco.Controls.AdvancedList

    Public Enum FillDirection
        Vertical
        Horizontal
        TopToBottom
    End Enum

    Public Enum Alignment
        MiddleCenter
        TopCenter
    End Enum

    Public Enum BorderType
        Flat
        LeftRight
        Sunken3D
    End Enum

    Public Enum SelectionMode
        FullRow
    End Enum

    Public Class GradientColor
        Public ReadOnly StartColor As Color
        Public ReadOnly EndColor As Color

        ''' <summary>
        ''' Only the first and last colours are kept; the two middle colours and the fill direction
        ''' are ignored in this stub, whereas the library's four-colour gradient uses them.
        ''' </summary>
        Public Sub New(ByVal c1 As Color, ByVal c2 As Color, ByVal c3 As Color, ByVal c4 As Color, ByVal d As FillDirection)
            StartColor = c1
            EndColor = c4
        End Sub
    End Class

    Public Class CellSource
        Public Property ColumnIndex As Integer = -1
    End Class

    Public Class TextCell
        Public Property Alignment As Alignment
        Public Property BackColor As Color = Color.Transparent
        ''' <summary>
        ''' Border is stored but never drawn in this stub.
        ''' </summary>
        Public Property Border As BorderType
        Public ReadOnly Property CellSource As New CellSource
        Public Property ForeColor As Color = Color.Black
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextFont As Font
    End Class

    Public Class CellTemplateCollection
        Inherits Collection(Of TextCell)
    End Class

    Public Class RowTemplate
        Public Property BackColor As Color = Color.White
        Public Property ForeColor As Color = Color.Black
        Public Property GradientBackColor As GradientColor
        Public Property Height As Integer = 16
        Public Property Name As String
        Public ReadOnly Property CellTemplates As New CellTemplateCollection
    End Class

    Public Class TemplateCollection
        Inherits Collection(Of RowTemplate)
    End Class

    Public Class Row
        Friend Owner As RowCollection
        Public Property TemplateIndex As Integer
        Public Property SelectedTemplateIndex As Integer
        Private mStringData As String() = New String() {}

        ''' <summary>The row's texts: a row keeps its own copy of the array it is given.</summary>
        Public Property StringData As String()
            Get
                Return mStringData
            End Get
            Set(ByVal value As String())
                mStringData = CType(value?.Clone(), String())
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(ByVal templateIndex As Integer, ByVal selectedTemplateIndex As Integer, ByVal data As String())
            Me.TemplateIndex = templateIndex
            Me.SelectedTemplateIndex = selectedTemplateIndex
            StringData = data
        End Sub

        Public Sub New(ByVal templateIndex As Integer, ByVal selectedTemplateIndex As Integer, ByVal a As Integer, ByVal b As Integer, ByVal data As String())
            Me.New(templateIndex, selectedTemplateIndex, data)
        End Sub

        ''' <summary>Removes the row from its list.</summary>
        Public Sub Delete()
            If Owner IsNot Nothing Then Owner.Remove(Me)
        End Sub
    End Class

    Public Class RowCollection
        Inherits Collection(Of Row)
        Private ReadOnly mList As AdvancedList

        Friend Sub New(ByVal list As AdvancedList)
            mList = list
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Row)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            If index <= mList.mActive AndAlso mList.mActive >= 0 AndAlso Count > 1 Then mList.mActive += 1
            mList.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If mList.mActive >= Count Then mList.mActive = Count - 1
            mList.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mList.mActive = -1
            mList.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Row)
            item.Owner = Me
            MyBase.SetItem(index, item)
            mList.Invalidate()
        End Sub
    End Class

    Public Class HeaderRow
        Inherits Row
        Public Sub New(ByVal templateIndex As Integer, ByVal data As String())
            MyBase.New(templateIndex, templateIndex, data)
        End Sub
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly RowIndex As Integer
        Public Sub New(ByVal index As Integer)
            RowIndex = index
        End Sub
    End Class

    Public Delegate Sub RowEventHandler(ByVal sender As Object, ByVal e As RowEventArgs)

    ''' <summary>A scrolling list of rows, each drawn by its template (the selected template for the active row).</summary>
    Public Class AdvancedList
        Inherits Control

        Friend mActive As Integer = -1
        Private mTop As Integer
        Private mHeader As HeaderRow

        Public Event ActiveRowChanged As EventHandler
        Public Event RowSelect As RowEventHandler

        ''' <summary>
        ''' AutoScroll, ScrollbarOverlap, ScrollbarWidth, TouchSensitivity, SelectionMode, the
        ''' list's own GradientBackColor, TemplateIndex and SelectedTemplateIndex are only stored
        ''' and never read in this stub, so no scrollbar is drawn and touch sensitivity has no
        ''' effect, whereas the library's list draws a scrollbar and acts on these settings.
        ''' </summary>
        Public Property AutoScroll As Boolean
        Public Property BorderStyle As BorderStyle
        Public Property GradientBackColor As GradientColor
        Public Property GridLines As Boolean
        Public Property ScrollbarOverlap As Boolean
        Public Property ScrollbarWidth As Integer
        Public Property SelectedTemplateIndex As Integer
        Public Property SelectionMode As SelectionMode
        Public Property ShowHeader As Boolean
        Public Property TemplateIndex As Integer
        Public Property TouchSensitivity As Integer
        Public ReadOnly Property DataRows As RowCollection
        Public ReadOnly Property Templates As New TemplateCollection

        Public Sub New()
            DataRows = New RowCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property HeaderRow As HeaderRow
            Get
                Return mHeader
            End Get
            Set(ByVal value As HeaderRow)
                mHeader = value
                Invalidate()
            End Set
        End Property

        Public Property ActiveRowIndex As Integer
            Get
                Return mActive
            End Get
            Set(ByVal value As Integer)
                mActive = value
                EnsureVisible()
                Invalidate()
                RaiseEvent ActiveRowChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Always the row at ActiveRowIndex; setting it activates that row.</summary>
        Public Property SelectedRow As Row
            Get
                If mActive < 0 OrElse mActive >= DataRows.Count Then Return Nothing
                Return DataRows(mActive)
            End Get
            Set(ByVal value As Row)
                ActiveRowIndex = If(value Is Nothing, -1, DataRows.IndexOf(value))
            End Set
        End Property

        Public Sub SetScrollPos(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
            mTop = Math.Max(0, Math.Min(b, DataRows.Count - 1))
            Invalidate()
        End Sub

        Private Function RowHeight(ByVal r As Row, ByVal active As Boolean) As Integer
            Dim t As RowTemplate = TemplateOf(r, active)
            Return If(t Is Nothing, 16, Math.Max(1, t.Height))
        End Function

        Private Function TemplateOf(ByVal r As Row, ByVal active As Boolean) As RowTemplate
            Dim i As Integer = If(active, r.SelectedTemplateIndex, r.TemplateIndex)
            If i >= 0 AndAlso i < Templates.Count Then Return Templates(i)
            Return Nothing
        End Function

        Private Function HeaderHeight() As Integer
            If Not ShowHeader OrElse mHeader Is Nothing Then Return 0
            Return RowHeight(mHeader, False)
        End Function

        Private Sub EnsureVisible()
            If mActive < 0 Then Return
            If mActive < mTop Then mTop = mActive
            Dim h As Integer = HeaderHeight()
            Dim i As Integer
            Do
                h = HeaderHeight()
                For i = mTop To mActive
                    h += RowHeight(DataRows(i), i = mActive)
                Next
                If h <= Height OrElse mTop >= mActive Then Exit Do
                mTop += 1
            Loop
        End Sub

        ''' <summary>The index of the row under a point, or -1.</summary>
        Public Function RowAt(ByVal y As Integer) As Integer
            Dim top As Integer = HeaderHeight()
            For i As Integer = mTop To DataRows.Count - 1
                Dim h As Integer = RowHeight(DataRows(i), i = mActive)
                If y >= top AndAlso y < top + h Then Return i
                top += h
            Next
            Return -1
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim i As Integer = RowAt(e.Y)
            If i >= 0 Then
                ActiveRowIndex = i
                RaiseEvent RowSelect(Me, New RowEventArgs(i))
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            SetScrollPos(0, mTop - Math.Sign(e.Delta), 0)
            MyBase.OnMouseWheel(e)
        End Sub

        Private Sub DrawRow(ByVal g As Graphics, ByVal r As Row, ByVal t As RowTemplate, ByVal top As Integer, ByVal h As Integer)
            If t Is Nothing Then Return
            ' A gradient back colour is painted as its start colour alone, with no gradient,
            ' unlike the library, which fills the row with the gradient.
            Dim back As Color = If(t.GradientBackColor IsNot Nothing, t.GradientBackColor.StartColor, t.BackColor)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, 0, top, Width, h)
            End Using
            Dim data As String() = If(r.StringData, New String() {})
            For k As Integer = 0 To t.CellTemplates.Count - 1
                Dim c As TextCell = t.CellTemplates(k)
                Dim col As Integer = If(c.CellSource.ColumnIndex >= 0, c.CellSource.ColumnIndex, k)
                Dim cw As Integer = If(c.Size.Width < 0, Width - c.Location.X, c.Size.Width)
                Dim ch As Integer = If(c.Size.Height <= 0, h, c.Size.Height)
                Dim rect As New Rectangle(c.Location.X, top + c.Location.Y, cw, ch)
                If c.BackColor.A > 0 Then
                    Using b As New SolidBrush(c.BackColor)
                        g.FillRectangle(b, rect)
                    End Using
                End If
                If col < data.Length AndAlso data(col) IsNot Nothing Then
                    Dim flags As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
                    If c.Alignment = Alignment.MiddleCenter Then flags = flags Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
                    If c.Alignment = Alignment.TopCenter Then flags = flags Or TextFormatFlags.HorizontalCenter
                    TextRenderer.DrawText(g, data(col), If(c.TextFont, Font), rect, If(c.ForeColor.IsEmpty, t.ForeColor, c.ForeColor), flags)
                End If
            Next
            If GridLines Then g.DrawLine(Pens.Gray, 0, top + h - 1, Width, top + h - 1)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim top As Integer = 0
            If ShowHeader AndAlso mHeader IsNot Nothing Then
                Dim h As Integer = HeaderHeight()
                DrawRow(g, mHeader, TemplateOf(mHeader, False), 0, h)
                top = h
            End If
            For i As Integer = Math.Max(0, mTop) To DataRows.Count - 1
                If top > Height Then Exit For
                Dim r As Row = DataRows(i)
                Dim h As Integer = RowHeight(r, i = mActive)
                DrawRow(g, r, TemplateOf(r, i = mActive), top, h)
                top += h
            Next
            If BorderStyle <> BorderStyle.None Then g.DrawRectangle(Pens.Black, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

End Namespace
