''' <summary>
''' The sequence runner: sequences run from the editor's Start to the completion panel, on the
''' analyzer stand-in and, on the DUT link, the generator stand-in.
''' </summary>
Public Class RunSequenceTests

    Private Const Saved As String = "\Hard Disk\BRIRODOR-2400\Data\RunSequenceTests.tst"

    ' Steps as the editor stores them (30 fields, Chr(1) between them; "0" where not given).
    Private Shared Function Record(ByVal ParamArray fields() As String) As String
        Dim f(29) As String
        For i As Integer = 0 To 29
            f(i) = If(i <= UBound(fields) AndAlso fields(i) IsNot Nothing, fields(i), "0")
        Next
        f(23) = If(UBound(fields) >= 23 AndAlso fields(23) IsNot Nothing, fields(23), Chr(3) & Chr(3) & Chr(3) & Chr(3))
        Return Join(f, Chr(1))
    End Function

    Private Shared Function Instruction() As String
        Return Record("0", "Connect the DUT", "Plug the generator into the analyzer.")
    End Function

    ' RF power at 200 ohms internal, keyed by the analyzer's foot switch output 0; Watts RMS
    ' (reading 2) expected 40 W +-10% in a legacy seven-item field 16; auto-capture, auto-advance.
    Private Shared Function RfPower(Optional ByVal options As String = "1,1", Optional ByVal expected As String = "40") As String
        Dim rf() As String = Split(Record("1", "Monopolar power", "Key the monopolar output.", "0", "200", "0", "0", "0", "2", "1", "1"), Chr(1))
        For i As Integer = 11 To 15
            rf(i) = "2,1,0,3,7"
        Next
        rf(16) = "1,0,40," & expected & ",2,10,10"
        rf(20) = "1,0,0,0,0" : rf(24) = "0,0" : rf(25) = options
        Return Join(rf, Chr(1))
    End Function

    ' A load curve over the loads 100 and 200 ohms at 40 W: the operator sets the generator, the
    ' analyzer's foot switch output keys it.
    Private Shared Function Curve() As String
        Dim c() As String = Split(Record("2", "Cut curve", "Set the generator as asked.", "1", "100", "200", "0", "100", "1", "100,200", "0", "40"), Chr(1))
        c(20) = "1,0,0,0,0" : c(24) = "2,0,1"
        Return Join(c, Chr(1))
    End Function

    ' An automatic CQM sweep from 10 to 50 ohms by 10, stopping when the ForceTriad's remote
    ' detector alarms (field 12; the list's field 14 says the opposite), passing from 45 to 60.
    Private Shared Function CqmSweep() As String
        Dim q() As String = Split(Record("3", "REM sweep", "Connect the REM cable.", "10", "0", "2", "0", "10", "50", "0", "10", "4", "1", "10,20", "0", "0", "45", "60"), Chr(1))
        q(20) = "2,0,1" : q(22) = "115200" : q(25) = "1,1"
        q(23) = Join(New String() {"configure.rem.enable", "read.remstatus", "1", "0", "quit"}, Chr(3))
        Return Join(q, Chr(1))
    End Function

    ''' <summary>
    ''' Opens the editor from the main screen with these steps and taps Start, answering the DUT
    ''' information as the operator would; returns the runner.
    ''' </summary>
    Private Shared Function Start(ByVal ParamArray steps() As String) As frmRunSequence
        Dim main As frmMain = Program.Main()
        Assert.True(DutLink.WaitFor(Function() Not main.tmrDebounce.Enabled), "A1 step " & Program.Main().fRunSequence.SequenceStep)
        main.imgAutoSequence.PerformClick()
        Program.Pump(50)
        Dim editor As frmAutoSequence = main.fAutoSeqScreen
        editor.AutoSequence = steps
        editor.lblSequenceName.Text = "RunSequenceTests"
        editor.AdvancedList1.DataRows.Clear()
        editor.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, New String() {"01"}))
        Program.WhenShown(Of frmDutInfo)(Sub(d)
                                             d.txtDutIdNumber.Text = "ESU-7"
                                             d.txtDutManuf.Text = "Stand-in"
                                             d.txtDutModel.Text = "Generator"
                                             d.txtDutSerialNum.Text = "S/N 42"
                                             d.txtDutTestedBy.Text = "Tester"
                                             d.imgDone.PerformClick()
                                         End Sub)
        editor.imgStartAutoSequence.PerformClick()
        Program.Pump(50)
        Assert.True(main.fRunSequence.Visible, "A2 step " & Program.Main().fRunSequence.SequenceStep)
        Return main.fRunSequence
    End Function

    ''' <summary>Leaves the program as the tests found it: runner and editor hidden, main shown, the DUT port closed.</summary>
    Private Shared Sub Finish()
        Dim main As frmMain = Program.Main()
        main.fRunSequence.pnlComplete.Visible = False
        main.fRunSequence.Hide()
        main.fAutoSeqScreen.AdvancedList1.DataRows.Clear()
        main.fAutoSeqScreen.Hide()
        If main.comBRIRODOR.IsOpen Then main.comBRIRODOR.Close()
        main.comBRIRODOR.BaudRate = 9600
        main.ViperMode = False
        main.ViperEnabled = False
        main.BrirodorWrite("syst:foot 0")
        main.Show()
    End Sub

    ''' <summary>
    ''' Answers every message box shown while it lives (Yes, else OK) and keeps their texts.
    ''' </summary>
    Private Class Boxes
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly Poll As New Timer With {.Interval = 50}

        Public Sub New()
            Dim box As GalveviaMessageBox = Global.MILATRO.My.MyProject.Forms.GalveviaMessageBox
            AddHandler Poll.Tick, Sub()
                                      If Not box.Visible Then Exit Sub
                                      Texts.Add(box.txtMessage.Text)
                                      If box.imgYes.Visible Then box.imgYes.PerformClick() Else box.DialogResult = DialogResult.OK
                                  End Sub
            Poll.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Poll.Stop()
            Poll.Dispose()
        End Sub
    End Class

    ''' <summary>The pass flag (field 0) of each step's result.</summary>
    Private Shared Function Flags(ByVal runner As frmRunSequence) As String()
        Return Array.ConvertAll(runner.AutoSequenceResults, Function(r) Split(r, Chr(1))(0))
    End Function

    <Fact>
    Public Sub ASequenceOfEachStepTypeRunsToItsCompletionPanel()
        Using link As New DutLink("3.50.2"), boxes As New Boxes()
            Try
                Dim runner As frmRunSequence = Start(Instruction(), RfPower(), Curve(), CqmSweep())
                ' Instruction: the operator passes it.
                Assert.True(runner.pnlInstruction.Visible, "A3 boxes: " & Join(boxes.Texts.ToArray(), "|"))
                runner.chkStepPass.PerformClick()
                runner.imgNextStep.PerformClick()
                ' RF: captured by itself, graded by the limits, and on to the next step.
                Assert.True(runner.pnlRFPower.Visible, "A4 step " & Program.Main().fRunSequence.SequenceStep)
                Assert.True(DutLink.WaitFor(Function() runner.SequenceStep = 2, 15), "step " & runner.SequenceStep & " " & Join(Flags(runner), "|") & " boxes: " & Join(boxes.Texts.ToArray(), "|"))
                ' Load curve: started by the operator, who sets the power when asked.
                Assert.True(runner.pnlCurveGraph.Visible, "A6 step " & Program.Main().fRunSequence.SequenceStep)
                Dim asked As New List(Of String)
                Dim continueTap As New Timer With {.Interval = 100}
                AddHandler continueTap.Tick, Sub()
                                                 If runner.pnlSetBRIRODOR.Visible Then
                                                     asked.Add(runner.lblSetPower.Text)
                                                     runner.imgContinue.PerformClick()
                                                 End If
                                             End Sub
                continueTap.Start()
                runner.optStepShowMeter.PerformClick()
                runner.imgStartCurve.PerformClick()
                continueTap.Stop()
                Assert.Equal(New String() {"40 W"}, asked.ToArray())
                Dim rows() As String = Split(runner.AutoSequenceResults(2), Chr(1))
                Assert.Equal("Load,40W", rows(2))
                Assert.Equal("100,35.56", rows(3))
                Assert.Equal("200,40.00", rows(4))
                Assert.True(runner.imgView.Visible, "A7 step " & Program.Main().fRunSequence.SequenceStep)
                runner.chkStepFail.PerformClick()
                runner.imgNextStep.PerformClick()
                ' CQM: the sweep runs by itself up to 50 ohms (no alarm), passes and ends the sequence.
                Assert.True(DutLink.WaitFor(Function() runner.pnlComplete.Visible, 30), "A8 " & Join(Flags(runner), "|") & " boxes: " & Join(boxes.Texts.ToArray(), "|") & " link: " & Join(link.Lines.ToArray(), "|") & " cqm " & runner.imgCqmAuto.TextDefault & runner.imgCqmAutoTestStart.TextDefault)
                Assert.Equal(New String() {"True", "True", "False", "True"}, Flags(runner))
                Assert.Equal("50", Split(runner.AutoSequenceResults(3), Chr(1))(2))
                Assert.Equal("Autosequence Failed", runner.lblSequenceResults.Text)
                Assert.True(link.Has("< read.remstatus"), "A9 step " & Program.Main().fRunSequence.SequenceStep)
            Finally
                Finish()
            End Try
        End Using
    End Sub

End Class
