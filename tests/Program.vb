''' <summary>
''' The running program as the tests see it: the main screen's default instance (the one every
''' screen calls frmMain), started once, and the message pump the screens' timers and dialogs need.
''' </summary>
Public Module Program

    ''' <summary>The program's main screen, started as Sub Main starts it (shown, its Load run).</summary>
    Public Function Main() As frmMain
        Dim f As frmMain = Global.MILATRO.My.MyProject.Forms.frmMain
        If Not f.Visible Then
            f.Show()
            Pump(100)
        End If
        ' A screen that just handed back to main leaves the debounce running, and main ignores taps
        ' until it has run out.
        Do While f.tmrDebounce.Enabled
            Pump(20)
        Loop
        Return f
    End Function

    ''' <summary>Runs the message loop for a while, so timers tick and screens paint.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>
    ''' Runs answer on the first visible form of type T that opens within the next seconds: the way
    ''' a test answers a modal dialog that the code under test is about to show.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T), Optional ByVal seconds As Integer = 10)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each f As Form In Application.OpenForms
                                      If TypeOf f Is T AndAlso f.Visible Then
                                          poll.Stop()
                                          answer(DirectCast(f, T))
                                          Return
                                      End If
                                  Next
                                  If Date.Now > until Then poll.Stop()
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Answers the next number pad that opens with value and Enter, as the user types it.</summary>
    Public Sub NumPad(ByVal value As String)
        WhenShown(Of frmNumpadDialog)(Sub(pad)
                                          pad.txtNumPad.Text = value
                                          pad.imgNumPadEnter.PerformClick()
                                      End Sub)
    End Sub

    ''' <summary>Taps a button whose handler asks for a number, and enters value on the number pad.</summary>
    Public Sub Enter(ByVal button As Resco.Controls.OutlookControls.ImageButton, ByVal value As String)
        NumPad(value)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Whether label paints its text as the screen shows it: drawn into a picture, some pixel is nearer
    ''' its text colour than its background (Mono draws no line that does not fit whole).
    ''' </summary>
    Public Function Drawn(ByVal label As Label) As Boolean
        Dim away As Func(Of Drawing.Color, Drawing.Color, Integer) = Function(a, b) Math.Abs(CInt(a.R) - b.R) + Math.Abs(CInt(a.G) - b.G) + Math.Abs(CInt(a.B) - b.B)
        Using picture As New Drawing.Bitmap(label.Width, label.Height)
            label.DrawToBitmap(picture, New Drawing.Rectangle(Drawing.Point.Empty, label.Size))
            For x As Integer = 0 To picture.Width - 1
                For y As Integer = 0 To picture.Height - 1
                    If away(picture.GetPixel(x, y), label.ForeColor) < away(picture.GetPixel(x, y), label.BackColor) Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>
    ''' Taps the middle of control on the display as a finger does: a real pointer click (xdotool) that
    ''' reaches whatever window is in front there, with the focus changes a tap makes. A window just
    ''' shown is let come up first, and the next tap waits out the double-click time.
    ''' </summary>
    Public Sub Tap(ByVal control As Control)
        Pump(100)
        Dim p As Drawing.Point = control.PointToScreen(New Drawing.Point(control.Width \ 2, control.Height \ 2))
        Dim click As Process = Process.Start("xdotool", String.Format("mousemove {0} {1} click 1", p.X, p.Y))
        Do Until click.HasExited
            Pump(20)
        Loop
        Pump(SystemInformation.DoubleClickTime)
    End Sub

End Module
