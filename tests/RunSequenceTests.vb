''' <summary>
''' The sequence runner: sequences run from the editor's Start to the completion panel, on the
''' analyzer stand-in and, on the DUT link, the generator stand-in.
''' </summary>
Public Class RunSequenceTests
    Implements IClassFixture(Of RunSequenceTests.Generator)

    ''' <summary>
    ''' Path the results are saved to and read back from; Save deletes it before each save, and View
    ''' picks it in the file list by its name alone, RunSequenceTests.tst.
    ''' </summary>
    Private Const Saved As String = "\Hard Disk\BRIRODOR-2400\Data\RunSequenceTests.tst"

    ''' <summary>The generator under test on the DUT link (every step opens it), one for all the runner's tests.</summary>
    Public Class Generator
        Inherits DutLink
    End Class

    ''' <summary>
    ''' The shared generator link, kept so a test can check which commands reached the generator, as
    ''' Link.Has does after the CQM sweep.
    ''' </summary>
    Private ReadOnly Link As DutLink

    ''' <summary>
    ''' xUnit builds one Generator for the whole class and hands that same instance to every test's
    ''' new class instance, so the link stays open from test to test.
    ''' </summary>
    Public Sub New(ByVal generator As Generator)
        Link = generator
    End Sub

    ' Steps as the editor stores them (30 fields, Chr(1) between them; "0" where not given).
    Private Shared Function Record(ByVal ParamArray fields() As String) As String
        ' Always thirty fields, indexes 0 to 29, whatever number of fields is passed.
        Dim f(29) As String
        For i As Integer = 0 To 29
            ' A field left out or passed as Nothing becomes "0": Record("0", "Connect the DUT",
            ' "Plug ...") gives fields 0 to 2 as passed and fields 3 to 29 as "0", before field 23
            ' is set below.
            f(i) = If(i <= UBound(fields) AndAlso fields(i) IsNot Nothing, fields(i), "0")
        Next
        ' Field 23's default is four Chr(3) separators, five empty items, the same shape CqmSweep
        ' fills with its five Chr(3)-joined commands.
        f(23) = If(UBound(fields) >= 23 AndAlso fields(23) IsNot Nothing, fields(23), Chr(3) & Chr(3) & Chr(3) & Chr(3))
        ' Thirty fields joined give 29 Chr(1) characters; the step builders below split on Chr(1),
        ' change single fields and join again.
        Return Join(f, Chr(1))
    End Function

    ''' <summary>
    ''' A type 0 step with only a title and text; nothing grades it but the operator's Pass or Fail
    ''' tick.
    ''' </summary>
    Private Shared Function Instruction() As String
        Return Record("0", "Connect the DUT", "Plug the generator into the analyzer.")
    End Function

    ' RF power at 200 ohms internal, keyed by the analyzer's foot switch output 0; Watts RMS
    ' (reading 2) expected 40 W +-10% in a legacy seven-item field 16; auto-capture, auto-advance.
    Private Shared Function RfPower(Optional ByVal options As String = "1,1", Optional ByVal expected As String = "40") As String
        ' Fields 0 to 10 are given here; field 4, 200, is the load the runner later shows as "200
        ' Ohms".
        Dim rf() As String = Split(Record("1", "Monopolar power", "Key the monopolar output.", "0", "200", "0", "0", "0", "2", "1", "1"), Chr(1))
        ' Fields 11 to 15 all get the same five-item value.
        For i As Integer = 11 To 15
            rf(i) = "2,1,0,3,7"
        Next
        ' Only item 3 varies: the default gives "1,0,40,40,2,10,10", and RfPower("0,0", "50")
        ' gives "1,0,40,50,2,10,10", against which the RF test's 40 W reading fails.
        rf(16) = "1,0,40," & expected & ",2,10,10"
        ' Item 0 of field 20 is 1 here; the operator-triggered test sets it to 0. Field 25 takes
        ' the options, the default "1,1" or "0,0", which turns auto-capture and auto-advance off.
        rf(20) = "1,0,0,0,0" : rf(24) = "0,0" : rf(25) = options
        Return Join(rf, Chr(1))
    End Function

    ' A load curve over the loads 100 and 200 ohms at 40 W: the operator sets the generator, the
    ' analyzer's foot switch output keys it.
    Private Shared Function Curve() As String
        ' The load list "100,200" in field 9 and 40 in field 11 give the single "40 W" prompt and
        ' the two rows, for 100 and 200 ohms, that the first test expects.
        Dim c() As String = Split(Record("2", "Cut curve", "Set the generator as asked.", "1", "100", "200", "0", "100", "1", "100,200", "0", "40"), Chr(1))
        c(20) = "1,0,0,0,0" : c(24) = "2,0,1"
        Return Join(c, Chr(1))
    End Function

    ' An automatic CQM sweep from 10 to 55 ohms by 10, stopping when the ForceTriad's remote
    ' detector alarms (field 12; the list's field 14 says the opposite), passing from 45 to 60.
    Private Shared Function CqmSweep() As String
        ' Field 5 is "2" here, where the manual CQM tests pass "0" for a manual step; fields 16
        ' and 17 hold the 45 to 60 passing range.
        Dim q() As String = Split(Record("3", "REM sweep", "Connect the REM cable.", "10", "0", "2", "0", "10", "55", "0", "10", "4", "1", "10,20", "0", "0", "45", "60"), Chr(1))
        q(20) = "2,0,1" : q(22) = "115200" : q(25) = "1,1"
        ' Five commands in field 23, separated by Chr(3) in the shape Record gives by default; the
        ' first test checks that "read.remstatus" reached the generator.
        q(23) = Join(New String() {"configure.rem.enable", "read.remstatus", "1", "0", "quit"}, Chr(3))
        Return Join(q, Chr(1))
    End Function

    ''' <summary>
    ''' Opens the editor from the main screen with these steps and taps Start, answering the DUT
    ''' information as the operator would; returns the runner.
    ''' </summary>
    Private Shared Function Start(ByVal ParamArray steps() As String) As frmRunSequence
        ' Program.Main waits out main's debounce, so the tap on imgAutoSequence below is not
        ' ignored.
        Dim main As frmMain = Program.Main()
        main.imgAutoSequence.PerformClick()
        ' Lets the editor come up before its fields are written.
        Program.Pump(50)
        Dim editor As frmAutoSequence = main.fAutoSeqScreen
        ' The steps go straight into the editor's sequence, one Record string each, without the
        ' editing screens.
        editor.AutoSequence = steps
        editor.lblSequenceName.Text = "RunSequenceTests"
        ' The list gets exactly one row whatever number of steps is passed; Finish clears it
        ' again.
        editor.AdvancedList1.DataRows.Clear()
        editor.AdvancedList1.DataRows.Add(New Resco.Controls.AdvancedList.Row(0, 0, New String() {"01"}))
        ' Armed before the tap: the DUT dialog opens inside imgStartAutoSequence's click, which
        ' does not return until the dialog closes, and only the polling timer can fill it in
        ' meanwhile.
        AnswerDutInfo()
        editor.imgStartAutoSequence.PerformClick()
        Program.Pump(50)
        ' Fails here, not later, if Start never reached the runner, for example when the DUT
        ' dialog was not answered.
        Assert.True(main.fRunSequence.Visible)
        Return main.fRunSequence
    End Function

    ''' <summary>Answers the DUT information dialog that is about to open, as the operator fills it in.</summary>
    Private Shared Sub AnswerDutInfo()
        ' WhenShown stops polling after its default 10 seconds if no DUT dialog opens; "S/N 42"
        ' and "Tester" are looked for again by the save tests.
        Program.WhenShown(Of frmDutInfo)(Sub(d)
                                             d.txtDutIdNumber.Text = "ESU-7"
                                             d.txtDutManuf.Text = "Stand-in"
                                             d.txtDutModel.Text = "Generator"
                                             d.txtDutSerialNum.Text = "S/N 42"
                                             d.txtDutTestedBy.Text = "Tester"
                                             ' Done closes the dialog, which lets the Start tap
                                             ' return.
                                             d.imgDone.PerformClick()
                                         End Sub)
    End Sub

    ''' <summary>Leaves the program as the tests found it: runner and editor hidden, main shown, the DUT port closed.</summary>
    Private Shared Sub Finish()
        ' The same default main screen every test uses, so anything left here carries into the
        ' next test.
        Dim main As frmMain = Program.Main()
        ' The completion panel is hidden as well, so the next test's checks of pnlComplete start
        ' from False.
        main.fRunSequence.pnlComplete.Visible = False
        main.fRunSequence.Hide()
        main.fAutoSeqScreen.AdvancedList1.DataRows.Clear()
        main.fAutoSeqScreen.Hide()
        If main.comBRIRODOR.IsOpen Then main.comBRIRODOR.Close()
        ' The DUT port goes back to 9600 baud whatever the last step set.
        main.comBRIRODOR.BaudRate = 9600
        main.ViperMode = False
        main.ViperEnabled = False
        ' The foot switch command with 0 is sent in every case, also after tests that never keyed
        ' the generator.
        main.BrirodorWrite("syst:foot 0")
        main.Show()
    End Sub

    ''' <summary>
    ''' Answers every message box shown while it lives (Yes, else OK) and keeps their texts.
    ''' </summary>
    Private Class Boxes
        Implements IDisposable
        ''' <summary>
        ''' Message texts in the order the boxes appeared; tests read them with Assert.Single, Last
        ''' or Empty, or join them into a failure message.
        ''' </summary>
        Public ReadOnly Texts As New List(Of String)
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread, also inside a modal loop, which is how a
        ''' box opened by a click is answered before that click returns.
        ''' </summary>
        Private ReadOnly Poll As New Timer With {.Interval = 50}

        Public Sub New()
            ' The default instance the screens show, fetched once and checked on each tick.
            Dim box As GalveviaMessageBox = Global.MILATRO.My.MyProject.Forms.GalveviaMessageBox
            AddHandler Poll.Tick, Sub()
                                      If Not box.Visible Then Exit Sub
                                      Texts.Add(box.txtMessage.Text)
                                      ' A yes/no box gets Yes, so abort confirmations go through;
                                      ' any other box gets OK through DialogResult, which closes a
                                      ' modal form.
                                      If box.imgYes.Visible Then box.imgYes.PerformClick() Else box.DialogResult = DialogResult.OK
                                  End Sub
            Poll.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Once stopped, boxes shown after the Using block are left for the next test's Boxes
            ' to answer.
            Poll.Stop()
            Poll.Dispose()
        End Sub
    End Class

    ''' <summary>The pass flag (field 0) of each step's result.</summary>
    Private Shared Function Flags(ByVal runner As frmRunSequence) As String()
        ' Each result is one Chr(1)-joined record; a step not yet graded has "" in field 0, as the
        ' abort and navigation tests show.
        Return Array.ConvertAll(runner.AutoSequenceResults, Function(r) Split(r, Chr(1))(0))
    End Function

    <Fact>
    Public Sub ASequenceOfEachStepTypeRunsToItsCompletionPanel()
        Using boxes As New Boxes()
            Try
                ' One step of each type, so SequenceStep runs from 0 to 3.
                Dim runner As frmRunSequence = Start(Instruction(), RfPower(), Curve(), CqmSweep())
                ' Instruction: the operator passes it.
                Assert.True(runner.pnlInstruction.Visible)
                ' Pass then Next records "True" for the instruction and moves to step 1.
                runner.chkStepPass.PerformClick()
                runner.imgNextStep.PerformClick()
                ' RF: captured by itself, graded by the limits, and on to the next step.
                Assert.True(runner.pnlRFPower.Visible)
                ' Auto-capture and auto-advance move the RF step on without a tap; on timeout the
                ' message lists any boxes shown.
                Assert.True(DutLink.WaitFor(Function() runner.SequenceStep = 2, 15), Join(boxes.Texts.ToArray(), vbLf))
                ' Load curve: started by the operator, who sets the power when asked.
                Assert.True(runner.pnlCurveGraph.Visible)
                Dim asked As New List(Of String)
                ' Armed before the tap on imgStartCurve, whose click does not return until the
                ' curve ends, so only this timer can answer the power prompts in between.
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
                ' One power, one prompt: "40 W" exactly once although the curve visits two loads.
                Assert.Equal(New String() {"40 W"}, asked.ToArray())
                ' Field 2 is the header, then one row per load in order, load and watts.
                Dim rows() As String = Split(runner.AutoSequenceResults(2), Chr(1))
                Assert.Equal("Load,40W", rows(2))
                Assert.Equal("100,35.56", rows(3))
                Assert.Equal("200,40.00", rows(4))
                Assert.True(runner.imgView.Visible)
                ' Failing the curve makes the sequence "Autosequence Failed" although the other
                ' three steps pass.
                runner.chkStepFail.PerformClick()
                runner.imgNextStep.PerformClick()
                ' CQM: the sweep runs by itself up to its last load, 55 ohms (no alarm), passes and ends the sequence.
                Assert.True(DutLink.WaitFor(Function() runner.pnlComplete.Visible, 30), Join(boxes.Texts.ToArray(), vbLf))
                ' In step order: instruction, RF, curve, CQM.
                Assert.Equal(New String() {"True", "True", "False", "True"}, Flags(runner))
                Assert.Equal("55", Split(runner.AutoSequenceResults(3), Chr(1))(2))
                Assert.Equal("Autosequence Failed", runner.lblSequenceResults.Text)
                Assert.True(Link.Has("< read.remstatus"))
            Finally
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnAbortedLoadCurveKeepsNoReadingsAndRunsAgain()
        Using boxes As New Boxes()
            Try
                ' A single curve step, so result 0 is the curve's.
                Dim runner As frmRunSequence = Start(Curve())
                runner.optStepShowMeter.PerformClick()
                ' Asked to set the power, the operator aborts the curve instead.
                Dim tap As New Timer With {.Interval = 100}
                ' The timer stops itself at the first prompt, so Abort is tapped once; Boxes
                ' answers its confirmation Yes.
                AddHandler tap.Tick, Sub()
                                         If runner.pnlSetBRIRODOR.Visible Then
                                             tap.Stop()
                                             runner.imgAbortSequence.PerformClick()
                                         End If
                                     End Sub
                tap.Start()
                runner.imgStartCurve.PerformClick()
                ' Exactly one box, the confirmation.
                Assert.Equal("This will abort the Load Curve, are you sure?", Assert.Single(boxes.Texts))
                ' After the abort the runner is back at the start panel with no prompt left.
                Assert.True(runner.pnlStartCurve.Visible And Not runner.pnlSetBRIRODOR.Visible)
                ' The aborted curve keeps no grade: field 0 is still "".
                Assert.Equal("", Flags(runner)(0))

                Dim answer As New Timer With {.Interval = 100}
                ' Unlike the abort timer, this one keeps answering every prompt, so the rerun goes
                ' through both loads.
                AddHandler answer.Tick, Sub() If runner.pnlSetBRIRODOR.Visible Then runner.imgContinue.PerformClick()
                answer.Start()
                runner.imgStartCurve.PerformClick()
                answer.Stop()
                ' The same 200-ohm row as the full run in the first test.
                Assert.Equal("200,40.00", Split(runner.AutoSequenceResults(0), Chr(1))(4))
            Finally
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ASteppedCurveStepEndsAtItsLastLoadAndPower()
        Using boxes As New Boxes()
            Try
                ' Loads 100 to 350 by 100 ohms, powers 20 to 45 by 10 W; the operator sets each power.
                Dim c() As String = Split(Record("2", "Stepped curve", "", "0", "100", "350", "0", "100", "0", "", "1", "0", "20", "45", "0", "10"), Chr(1))
                c(20) = "1,0,0,0,0" : c(24) = "2,0,1"
                Dim runner As frmRunSequence = Start(Join(c, Chr(1)))
                Dim planned As String = ""
                Dim tap As New Timer With {.Interval = 100}
                AddHandler tap.Tick, Sub()
                                         If runner.pnlSetBRIRODOR.Visible Then
                                             tap.Stop()
                                             ' Taken at the first prompt, when the plan is already
                                             ' in the result; Chr(1) becomes "|" so the expected
                                             ' tail reads as one string.
                                             planned = Replace(runner.AutoSequenceResults(0), Chr(1), "|")
                                             ' Aborting ends imgStartCurve's click without running
                                             ' the whole curve.
                                             runner.imgAbortSequence.PerformClick()
                                         End If
                                     End Sub
                tap.Start()
                runner.imgStartCurve.PerformClick()
                ' The header already lists all four powers and the rows all four loads before any
                ' reading.
                Assert.EndsWith("|Load,20W,30W,40W,45W|100|200|300|350", planned)
            Finally
                Finish()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Taps Save Results on the completion panel and answers the file dialog as the operator: the
    ''' results filter (1) or PDF (0), the name RunSequenceTests, OK (in \Data, where it opens).
    ''' </summary>
    Private Shared Sub Save(ByVal runner As frmRunSequence, ByVal fileName As String, ByVal filter As Integer)
        ' Removes a file from an earlier test, so what is checked next was written by this save;
        ' File.Delete does nothing when the file is missing.
        File.Delete(fileName)
        ' Armed before the tap because the dialog opens while imgSequenceSave's click is still
        ' running.
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                              d.cboPdfResultsFilter.SelectedIndex = filter
                                              d.txtFileName.Text = "RunSequenceTests"
                                              d.imgOK.PerformClick()
                                          End Sub)
        runner.imgSequenceSave.PerformClick()
    End Sub

    ''' <summary>Opens the saved results from the editor's menu (View Saved Results), picking the file.</summary>
    Private Shared Sub View()
        Program.WhenShown(Of frmLoadSave)(Sub(d)
                                              ' Only the file name, since the dialog lists the
                                              ' folder it opens in.
                                              d.lstFiles.SelectedItem = Path.GetFileName(Saved)
                                              d.imgOK.PerformClick()
                                          End Sub)
        ' The editor's menu works while the runner is shown; the load fills the runner with the
        ' saved results.
        Program.Main().fAutoSeqScreen.imgMenuLoadResults.PerformClick()
    End Sub

    ''' <summary>Runs a one-step sequence (an instruction, passed) to its completion panel.</summary>
    Private Shared Function Completed() As frmRunSequence
        Dim runner As frmRunSequence = Start(Instruction())
        runner.chkStepPass.PerformClick()
        runner.imgNextStep.PerformClick()
        Assert.True(runner.pnlComplete.Visible)
        ' Checks the result label is really painted, not only that its text is set.
        Assert.True(Program.Drawn(runner.lblSequenceResults))
        Return runner
    End Function

    <Fact>
    Public Sub SavedResultsLoadBackWithTheirNotesDutInfoAndSignature()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                Dim runner As frmRunSequence = Start(Instruction())
                ' imgAttach opens the notes panel for the current step.
                runner.imgAttach.PerformClick()
                Assert.True(runner.pnlNotes.Visible)
                runner.txtStepNotes.Text = "Cable worn"
                ' Clear empties the notes, so only the second text is kept.
                runner.imgNotesClear.PerformClick()
                runner.txtStepNotes.Text = "Cable" & vbLf & "replaced"
                runner.imgNotesDone.PerformClick()
                Assert.False(runner.pnlNotes.Visible)
                runner.chkStepPass.PerformClick()
                runner.imgNextStep.PerformClick()
                Assert.Equal("Autosequence Passed", runner.lblSequenceResults.Text)
                ' A 10 by 10 black square from 5,5 covers pixel 10,10, checked after loading, and
                ' leaves 30,30 outside.
                Using g As Drawing.Graphics = Drawing.Graphics.FromImage(main.fSignature.InkBox1.Image)
                    g.FillRectangle(Drawing.Brushes.Black, 5, 5, 10, 10)
                End Using
                ' The results filter, so View can load the file back.
                Save(runner, Saved, 1)
                Dim results() As String = runner.AutoSequenceResults
                ' The notes follow the pass flag as field 1, with vbLf as typed.
                Assert.Equal("True" & Chr(1) & "Cable" & vbLf & "replaced", results(0))

                ' Results, serial number and signature are wiped so each value asserted after View
                ' can only come from the file.
                runner.AutoSequenceResults = New String() {Chr(1)}
                main.fDutInfo.txtDutSerialNum.Text = ""
                main.fSignature.InkBox1.Image = Nothing
                View()
                Assert.Equal(Array.Empty(Of String)(), boxes.Texts.ToArray())
                ' Loaded back, the vbLf in the notes is vbCrLf.
                Assert.Equal({"True" & Chr(1) & "Cable" & vbCrLf & "replaced"}, runner.AutoSequenceResults)
                Assert.Equal("S/N 42", main.fDutInfo.txtDutSerialNum.Text)
                Dim signature As Drawing.Bitmap = main.fDutInfo.pctDutSignature.Image
                Assert.Equal(Drawing.Color.Black.ToArgb(), signature.GetPixel(10, 10).ToArgb())
                Assert.NotEqual(Drawing.Color.Black.ToArgb(), signature.GetPixel(30, 30).ToArgb())
                ' After View the runner shows the loaded results on its completion panel, without
                ' the done-exit button.
                Assert.True(runner.Visible And runner.pnlComplete.Visible And Not runner.imgSequenceDoneExit.Visible)
            Finally
                ' Clearing the ink image here keeps the drawing from being saved by a later test.
                main.fSignature.InkBox1.Image = Nothing
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheSignatureIsFoundWhenItsOffsetHasOneDigitMoreThanTheText()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                Dim runner As frmRunSequence = Completed()
                ' A first save only to measure where the text part ends.
                Save(runner, Saved, 1)
                ' The text before the offset line ends with the tester's name.
                Dim text As Integer = System.Text.Encoding.ASCII.GetString(File.ReadAllBytes(Saved)).IndexOf("Tester" & vbCrLf) + 8
                ' Longer notes make that text 9998 bytes: its offset, 10005, has five digits.
                runner.AutoSequenceResults(0) = "True" & Chr(1) & New String("n"c, 9998 - text)
                Using g As Drawing.Graphics = Drawing.Graphics.FromImage(main.fSignature.InkBox1.Image)
                    ' The whole image is black, so pixel 10,10 reads black only if the signature
                    ' is found.
                    g.Clear(Drawing.Color.Black)
                End Using
                Save(runner, Saved, 1)
                main.fSignature.InkBox1.Image = Nothing
                View()
                ' No box shown means the load found the signature without an error message.
                Assert.Equal(Array.Empty(Of String)(), boxes.Texts.ToArray())
                Assert.Equal(Drawing.Color.Black.ToArgb(), DirectCast(main.fDutInfo.pctDutSignature.Image, Drawing.Bitmap).GetPixel(10, 10).ToArgb())
            Finally
                main.fSignature.InkBox1.Image = Nothing
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PreviousAndNextKeepEachStepsResultAndAbortReturnsToTheEditor()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                ' Three ungraded instruction steps.
                Dim runner As frmRunSequence = Start(Instruction(), Instruction(), Instruction())
                ' Next before grading is refused with a box, and the step stays at 0.
                runner.imgNextStep.PerformClick()
                Assert.Equal(0, runner.SequenceStep)
                Assert.Equal("You must determine whether this step has passed or failed before proceeding.", Assert.Single(boxes.Texts))
                runner.chkStepPass.PerformClick()
                runner.imgNextStep.PerformClick()
                Assert.Equal(1, runner.SequenceStep)
                ' The new step starts with neither box ticked.
                Assert.False(runner.chkStepPass.Checked Or runner.chkStepFail.Checked)
                runner.chkStepPass.PerformClick()
                runner.chkStepFail.PerformClick()
                ' Pass and Fail exclude each other: ticking Fail clears Pass.
                Assert.False(runner.chkStepPass.Checked)
                Program.Pump(600)
                runner.imgPrevious.PerformClick()
                Assert.Equal(0, runner.SequenceStep)
                ' Going back shows step 0's Pass kept.
                Assert.True(runner.chkStepPass.Checked)
                Program.Pump(600)
                runner.imgNextStep.PerformClick()
                ' Going forward again shows step 1's Fail, the later of its two ticks.
                Assert.True(runner.chkStepFail.Checked)
                ' The third step was never reached, so its flag is "".
                Assert.Equal(New String() {"True", "False", ""}, Flags(runner))
                Program.Pump(600)
                runner.imgAbortSequence.PerformClick()
                ' Last, since the first box was the grading reminder.
                Assert.Equal("All progress will be lost, Are you sure?", boxes.Texts.Last())
                Assert.False(runner.Visible)
                Assert.True(main.fAutoSeqScreen.Visible)
            Finally
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheCompletionPanelSavesAPdfStartsTheNextDutAndReturnsToTheMenu()
        Dim main As frmMain = Program.Main()
        Dim pdf As String = "\Hard Disk\BRIRODOR-2400\Data\RunSequenceTests.pdf"
        Using boxes As New Boxes()
            Try
                Dim runner As frmRunSequence = Completed()
                Save(runner, pdf, 0)
                ' Choosing PDF opens a menu; the file is checked only after the summary is picked.
                Assert.True(runner.pnlPdfMenu.Visible)
                runner.imgSequencePdfSummary.PerformClick()
                Assert.False(runner.pnlPdfMenu.Visible)
                ' "%PDF" is the header every PDF file starts with.
                Assert.StartsWith("%PDF", File.ReadAllText(pdf))

                ' Next DUT asks for DUT information again, so the answer is armed before the tap.
                AnswerDutInfo()
                runner.imgSequenceNext.PerformClick()
                Assert.False(runner.pnlComplete.Visible)
                ' The run starts again at step 0, ungraded, with the abort button reading Abort.
                Assert.Equal(0, runner.SequenceStep)
                Assert.Equal(New String() {""}, Flags(runner))
                Assert.Equal("Abort", runner.imgAbortSequence.TextDefault)
                runner.chkStepFail.PerformClick()
                runner.imgNextStep.PerformClick()
                Assert.Equal("Autosequence Failed", runner.lblSequenceResults.Text)
                Assert.True(Program.Drawn(runner.lblSequenceResults))

                ' Menu hides the runner and shows the editor with its menu panel open.
                runner.imgSequenceMenu.PerformClick()
                Assert.False(runner.Visible)
                Assert.True(main.fAutoSeqScreen.Visible And main.fAutoSeqScreen.pnlMenu.Visible)
                Assert.Empty(boxes.Texts)
            Finally
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AManualCqmStepOpensAndClosesTheCircuit()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                ' The operator may edit the load (field 4) of a manual step (field 5 = 0) at 100 ohms.
                Dim runner As frmRunSequence = Start(Record("3", "REM alarm", "Check the alarm.", "100", "1", "0"))
                Assert.True(runner.pnlStepCQM.Visible And runner.pnlAllowUserEdit.Visible)
                ' The analyzer answers ten times the ohms shown: 100 ohms reads "1000".
                Assert.Equal("1000", main.BrirodorWrite("conf:load:val?"))
                ' The first tap opens the circuit; the load button shows "Open" and the status
                ' contains " OPEN".
                runner.imgOpenCqm.PerformClick()
                Assert.Equal("Open", runner.imgCqm.TextDefault)
                Assert.Contains(" OPEN", main.BrirodorWrite("Status?"))
                ' The second tap closes it again and the button shows the load, 100.
                runner.imgOpenCqm.PerformClick()
                Assert.Equal("100", runner.imgCqm.TextDefault)
                runner.imgOhmsUp.PerformClick()
                ' Up adds whatever step size imgOhmsChange shows; with 5 the button reads 105 and
                ' the analyzer 1050.
                Assert.Equal(CStr(100 + CDec(runner.imgOhmsChange.TextDefault)), runner.imgCqm.TextDefault)
                Assert.Equal(CStr((100 + CDec(runner.imgOhmsChange.TextDefault)) * 10), main.BrirodorWrite("conf:load:val?"))
                runner.chkStepPass.PerformClick()
                runner.imgNextStep.PerformClick()
                Assert.Equal(New String() {"True"}, Flags(runner))
                Assert.Empty(boxes.Texts)
            Finally
                ' Closes the circuit even when an assert failed while it was open.
                main.BrirodorWrite("conf:copen no")
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnOhmsStepKeyedWhileOpenKeepsTheLoadToCloseOn()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                Dim runner As frmRunSequence = Start(Record("3", "REM alarm", "Check the alarm.", "100", "1", "0"))
                ' Opened first, so the changes below happen while the circuit is open.
                runner.imgOpenCqm.PerformClick()
                Assert.Equal("Open", runner.imgCqm.TextDefault)
                ' Enter arms the number pad answer before the tap, because the pad opens during
                ' it; the step size becomes 5.
                Enter(runner.imgOhmsChange, "5")
                ' Setting the step size leaves the circuit open.
                Assert.True(runner.imgOpenCqm.Checked)
                runner.imgOhmsUp.PerformClick()
                ' Up while open still moves the load, 100 + 5 = 105, and shows it.
                Assert.Equal("105", runner.imgCqm.TextDefault)
                Assert.Equal("1050", main.BrirodorWrite("conf:load:val?"))
                Assert.Empty(boxes.Texts)
            Finally
                main.BrirodorWrite("conf:copen no")
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnRfStepShowsItsSetupAndGradesItsCaptureByTheLimits()
        Dim main As frmMain = Program.Main()
        Using boxes As New Boxes()
            Try
                ' Expected 50 W +-10%: the 40 W read fails. No auto-capture, no operator grading.
                Dim runner As frmRunSequence = Start(RfPower("0,0", "50"))
                Assert.True(runner.pnlStepRfMeasureInstructions.Visible)
                runner.optStepShowMeter.PerformClick()
                Assert.False(runner.pnlStepRfMeasureInstructions.Visible)
                ' Field 4's 200 shown as the test load.
                Assert.Equal("Test Load:" & vbCrLf & "200 Ohms", runner.imgLoad.TextDefault)
                ' The status shows the analyzer set to its internal load.
                Assert.StartsWith("POWER LOAD INT", main.BrirodorWrite("Status?"))
                runner.imgShowConnection.PerformClick()
                Assert.True(runner.pctRfMeasure.Visible)
                ' A tap on the picture (PictureBox has no PerformClick).
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(runner.pctRfMeasure, New Object() {EventArgs.Empty})
                Assert.False(runner.pctRfMeasure.Visible)
                runner.imgLoad.PerformClick()
                Assert.True(runner.pnlLoadConfig.Visible)
                ' imgLoad toggles the panel: the second tap hides it.
                runner.imgLoad.PerformClick()
                Assert.False(runner.pnlLoadConfig.Visible)
                runner.chkStepPass.PerformClick()
                ' Tapping Pass does not tick it on this step.
                Assert.False(runner.chkStepPass.Checked)

                runner.imgCapture.PerformClick()
                ' Capture grades the step: Fail ticked, Pass not.
                Assert.True(runner.chkStepFail.Checked And Not runner.chkStepPass.Checked)
                Dim fields() As String = Split(runner.AutoSequenceResults(0), Chr(1))
                Assert.Equal("False", fields(0))
                ' The captured reading sits at 2 + 2, reading 2 counted from field 2.
                Assert.Equal("40.00", fields(2 + 2))
                Assert.StartsWith("0.0,", main.BrirodorWrite("Read:ALL?"))
                Assert.Empty(boxes.Texts)
            Finally
                Finish()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnOperatorTriggeredRfStepCapturesWhatThePedalKeys()
        Using boxes As New Boxes()
            Try
                ' Operator trigger (field 20 item 0 = 0): the step reads on while the operator keys the
                ' generator with its own pedal (the file "pedal", as the README says); Capture keeps it.
                Dim rf() As String = Split(RfPower("0,0"), Chr(1))
                rf(20) = "0,0,0,0,0"
                Dim runner As frmRunSequence = Start(Join(rf, Chr(1)))
                runner.optStepShowMeter.PerformClick()
                ' While the file exists the step reads on, here for a second of message loop,
                ' before Capture.
                File.WriteAllText("pedal", "")
                Program.Pump(1000)
                runner.imgCapture.PerformClick()
                ' Deleted right after capture, and again in Finally if an assert fails first.
                File.Delete("pedal")
                Dim fields() As String = Split(runner.AutoSequenceResults(0), Chr(1))
                ' 40 W is within 40 W plus or minus 10%, so the step passes.
                Assert.Equal({"True", "40.00"}, {fields(0), fields(2 + 2)})
                Assert.Empty(boxes.Texts)
            Finally
                File.Delete("pedal")
                Finish()
            End Try
        End Using
    End Sub

End Class
