''' <summary>
''' The shared dialogs as their callers use them: the file dialog (fLoadSave) under the CQM list's
''' save and open, the numeric pad, the keypad behind the DUT boxes and the signature pad.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Root of the program's folders, written the way the program writes paths. The tests build
    ''' their Configuration, Data and Users file paths from it and delete those files again.
    ''' </summary>
    Private Const Root As String = "\Hard Disk\BRIRODOR-2400"

    ''' <summary>Answers the next keypad: taps the keys of text (lower case, digits), then Enter.</summary>
    Private Shared Sub KeypadTypes(ByVal text As String)
        ' The answer is registered before the caller opens the keypad, so it has to be set up
        ' ahead of the tap that shows the pad.
        Program.WhenShown(Of frmKeypadDialog)(
            Sub(k)
                For Each ch As Char In text
                    ' Only the lower-case panel is searched, so a character with no key face there
                    ' is skipped without being typed.
                    For Each key As Control In k.pnlLowerCase.Controls
                        Dim b = TryCast(key, Resco.Controls.OutlookControls.ImageButton)
                        ' Exit For stops at the first button whose face equals the character. For
                        ' "bench5" that taps b, e, n, c, h and 5 once each.
                        If b IsNot Nothing AndAlso b.TextDefault = ch Then b.PerformClick() : Exit For
                    Next
                Next
                ' Enter closes the pad, and the text lands in the box whose tap opened it, as the
                ' later file-name asserts show.
                k.imgNumPadEnter.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Answers the next file dialog; whatever the answer leaves open is cancelled.</summary>
    Private Shared Sub FileDialogAnswers(ByVal answer As Action(Of frmLoadSave))
        Program.WhenShown(Of frmLoadSave)(
            Sub(d)
                ' DialogResult is reset first, so a result left from an earlier showing of the
                ' same form cannot be mistaken for this answer's own.
                d.DialogResult = DialogResult.None
                Try
                    answer(d)
                Finally
                    ' The Finally also runs when the answer throws. A dialog that the answer
                    ' closed with neither OK nor Cancel is cancelled here, so the caller's modal
                    ' call returns instead of hanging.
                    If d.Visible AndAlso d.DialogResult = DialogResult.None Then d.imgCancel.PerformClick()
                End Try
            End Sub)
    End Sub

    ''' <summary>How often the keypad opens while act runs; a keypad that opens a second time is cancelled.</summary>
    Private Shared Function KeypadShowings(ByVal act As Action) As Integer
        ' The instance the program itself keeps is watched, so showings of that same keypad are
        ' counted.
        Dim pad As frmKeypadDialog = Program.Main().fKeyPad
        Dim shown As Integer
        Dim count As EventHandler = Sub()
                                        ' VisibleChanged also fires when the pad hides, and only
                                        ' the change to visible counts as a showing.
                                        If Not pad.Visible Then Exit Sub
                                        shown += 1
                                        ' On the second showing, an answer that cancels a keypad
                                        ' is registered, so the test can finish and report 2
                                        ' rather than block on an open pad.
                                        If shown = 2 Then Program.WhenShown(Of frmKeypadDialog)(Sub(k) k.imgNumPadCancel.PerformClick())
                                    End Sub
        AddHandler pad.VisibleChanged, count
        ' Everything act shows, including any modal dialogs it opens, happens inside this call, so
        ' all of its keypad showings are counted.
        act()
        RemoveHandler pad.VisibleChanged, count
        Return shown
    End Function

    <Fact>
    Public Sub CqmListSavedInAFolderIsListedAndOpensAgain()
        Dim m = Program.Main()
        Dim cqm = m.fCqmScreen
        cqm.Show()
        Program.Pump(100)
        Dim folder As String = Root & "\Configuration\dialogs"
        ' The folder is emptied first, so the listing checked later holds only the file this test
        ' saves.
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        IO.Directory.CreateDirectory(folder)
        cqm.lstCQMList.Items.Clear()
        ' Two entries whose order the reopened list must keep.
        cqm.lstCQMList.Items.AddRange(New Object() {"10", "150"})

        ' Save: into the subfolder, the name typed on the keypad, without its extension; the box and
        ' OK tapped.
        FileDialogAnswers(Sub(d)
                              ' Selecting an entry with a leading backslash enters that folder.
                              ' The dialog starts in Configuration, so the save lands in
                              ' Root\Configuration\dialogs.
                              d.lstFiles.SelectedItem = "\dialogs"
                              ' The keypad answer is registered before the name box is tapped,
                              ' because the tap on the box is what opens the keypad.
                              KeypadTypes("bench5")
                              Program.Tap(d.txtFileName)
                              Program.Tap(d.imgOK)
                          End Sub)
        ' Exactly one keypad showing: the save sequence must not open a second pad after the name
        ' is typed.
        Assert.Equal(1, KeypadShowings(Sub() cqm.imgCqmSaveList.PerformClick()))
        ' The typed "bench5" comes back with the folder path and the .cqm extension added.
        Assert.Equal(folder & "\bench5.cqm", m.fLoadSave.FullFilename)
        Assert.True(IO.File.Exists(folder & "\bench5.cqm"))
        ' After the save, the shared dialog is back in open mode, so the load below gets an open
        ' dialog without any reset here.
        Assert.False(m.fLoadSave.SaveMode)

        ' Open: up to the root, down again, the file picked from the list.
        cqm.lstCQMList.Items.Clear()
        Dim listed As New List(Of String)
        FileDialogAnswers(Sub(d)
                              ' Each folder selection reloads lstFiles with that folder's
                              ' contents, which is why the items are copied only after the last
                              ' one.
                              d.imgUp.PerformClick()
                              d.lstFiles.SelectedItem = "\Configuration"
                              d.lstFiles.SelectedItem = "\dialogs"
                              ' The items are copied before the file is picked, to check that the
                              ' folder lists just the saved file.
                              listed.AddRange(d.lstFiles.Items.Cast(Of String))
                              d.lstFiles.SelectedItem = "bench5.cqm"
                              d.imgOK.PerformClick()
                          End Sub)
        cqm.imgCqmLoadList.PerformClick()
        Assert.Equal({"bench5.cqm"}, listed.ToArray())
        Assert.Equal({"10", "150"}, cqm.lstCQMList.Items.Cast(Of String).ToArray())
        ' The label shows the file's name without its folder or extension.
        Assert.Equal("bench5", cqm.lblCQMFilename.Text)
        IO.Directory.Delete(folder, True)
        cqm.Hide()
    End Sub

    <Fact>
    Public Sub CancelOpensNoFile()
        Dim m = Program.Main()
        Dim cqm = m.fCqmScreen
        Dim file As String = Root & "\Configuration\dialogcancel.cqm"
        ' A real, readable list holding 77, so a load that ignored Cancel would replace the list
        ' and be caught.
        IO.File.WriteAllLines(file, {"BRIRODOR-2400 CQM List", "77"})
        cqm.lstCQMList.Items.Clear()
        cqm.lstCQMList.Items.Add("42")

        FileDialogAnswers(Sub(d)
                              d.lstFiles.SelectedItem = "dialogcancel.cqm"
                              d.imgCancel.PerformClick()
                          End Sub)
        cqm.imgCqmLoadList.PerformClick()
        ' Cancel leaves FullFilename empty, so the caller has no file to read and the list keeps
        ' 42.
        Assert.Equal("", m.fLoadSave.FullFilename)
        Assert.Equal({"42"}, cqm.lstCQMList.Items.Cast(Of String).ToArray())
        IO.File.Delete(file)
    End Sub

    ''' <summary>
    ''' The results save (frmRunSequence.SaveResults.vb): FilterType 3 shows its own combo, whose
    ''' choice gives the extension; after closing, the dialog is back in open mode with no filter.
    ''' </summary>
    <Fact>
    Public Sub FilterComboGivesTheExtensionAndResetsOnClose()
        Dim m = Program.Main()
        Dim d = m.fLoadSave
        ' The dialog is prepared by hand as a save with FilterType 3, starting in \Data under
        ' Root, before it is shown directly.
        d.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        d.FileType = ".pdf"
        d.SaveMode = True
        d.lblPath.Text = "\Data"
        d.StartPath = "\Data"
        d.RootPath = Root
        d.LastPath = d.StartPath
        d.FilterType = 3
        ' Index 0 is the results combo's starting choice. The answer below switches it to index 1.
        d.cboPdfResultsFilter.SelectedIndex = 0
        ' The file list is filled for the start folder before the dialog is shown.
        d.UpdateFileList()
        Dim shown As String = ""
        FileDialogAnswers(Sub(f)
                              ' Concatenating the three Visible flags gives one string, for
                              ' example False & True & False = "FalseTrueFalse", so one assert
                              ' checks that only the results combo shows.
                              shown = f.cboPdfFilter.Visible & f.cboPdfResultsFilter.Visible & f.cboSeqFilter.Visible
                              ' Index 1 of the results combo sets the extension. The assert below
                              ' shows it gives .tst, replacing the .pdf FileType set before
                              ' showing.
                              f.cboPdfResultsFilter.SelectedIndex = 1
                              KeypadTypes("run5")
                              Program.Tap(f.txtFileName)
                              f.imgOK.PerformClick()
                          End Sub)
        ' ShowDialog blocks until the answer taps OK, so the asserts after it see the dialog's
        ' state after closing.
        Assert.Equal(DialogResult.OK, d.ShowDialog())
        d.Hide()
        Assert.Equal("FalseTrueFalse", shown)
        Assert.Equal(Root & "\Data\run5.tst", d.FullFilename)
        ' Closing resets FilterType to 0 and SaveMode to False, so the next caller gets a plain
        ' open dialog.
        Assert.Equal(0, d.FilterType)
        Assert.False(d.SaveMode)
    End Sub

    ''' <summary>The access code (password mode) and then a CQM load: the second pad starts empty, in clear.</summary>
    <Fact>
    Public Sub NumpadStartsEmptyEachShowing()
        Dim m = Program.Main()
        Dim first As String = "", second As String = ""
        Program.WhenShown(Of frmNumpadDialog)(Sub(p)
                                                  p.imgNumPad9.PerformClick()
                                                  p.imgNumPad8.PerformClick()
                                                  ' The text plus a star when the box masks its input,
                                                  ' so 98 typed in password mode gives "98*".
                                                  first = p.txtNumPad.Text & If(p.txtNumPad.PasswordChar = "*"c, "*", "")
                                                  p.imgNumPadEnter.PerformClick()
                                              End Sub)
        ' The Maintenance tap asks for the access code, which is shown in password mode.
        m.fToolsScreen.imgMaintenance.PerformClick()
        Program.WhenShown(Of frmNumpadDialog)(Sub(p)
                                                  ' Captured before any key is tapped, to see whether
                                                  ' the earlier 98 or the mask carried over to this
                                                  ' showing.
                                                  second = p.txtNumPad.Text & If(p.txtNumPad.PasswordChar = "*"c, "*", "")
                                                  p.imgNumPadCancel.PerformClick()
                                              End Sub)
        m.fCqmScreen.imgCqmAddLoad.PerformClick()
        Assert.Equal("98*", first)
        Assert.Equal("", second)
    End Sub

    ''' <summary>A lone decimal point on the pad (the averaging window shows that key): Enter keeps the old value.</summary>
    <Fact>
    Public Sub NumpadLonePointKeepsTheValue()
        Dim m = Program.Main()
        Program.Tap(m.imgTools)
        Dim tools As frmTools = m.fToolsScreen
        ' The averaging window's value before the pad opens. A lone point must leave it unchanged.
        Dim before As String = tools.imgAvgWindow.TextDefault
        Dim thrown As Exception = Nothing
        Program.WhenShown(Of frmNumpadDialog)(Sub(p)
                                                  p.imgNumPadDp.PerformClick()
                                                  Try
                                                      ' An exception from Enter is caught and the pad
                                                      ' cancelled, so the Null assert reports it instead
                                                      ' of leaving a modal pad open.
                                                      p.imgNumPadEnter.PerformClick()
                                                  Catch ex As Exception
                                                      thrown = ex
                                                      p.DialogResult = DialogResult.Cancel
                                                  End Try
                                              End Sub)
        tools.imgAvgWindow.PerformClick()
        ' SaveNeeded is cleared before hiding, so no pending save is carried into later tests.
        tools.SaveNeeded = False
        tools.Hide()
        Assert.Null(thrown)
        Assert.Equal(before, tools.imgAvgWindow.TextDefault)
    End Sub

    ''' <summary>A tapped DUT box opens the keypad once and takes its text, and a tap on Done ends the entry.</summary>
    <Fact>
    Public Sub DutBoxTakesOneKeypadEntry()
        Dim m = Program.Main()
        ' Cleared so the assert sees only what the keypad typed.
        m.fDutInfo.txtDutManuf.Text = ""
        Program.WhenShown(Of frmDutInfo)(Sub(dut)
                                             dut.DialogResult = DialogResult.None
                                             KeypadTypes("acme")
                                             Program.Tap(dut.txtDutManuf)
                                             Program.Tap(dut.imgDone)
                                             ' A tap on Done lost to a keypad that opened again: the screen is let go.
                                             If dut.DialogResult = DialogResult.None Then dut.DialogResult = DialogResult.Cancel
                                         End Sub)
        Dim done As DialogResult
        ' ShowDialog runs inside act, so the count covers every keypad the DUT screen opens until
        ' it closes.
        Assert.Equal(1, KeypadShowings(Sub() done = m.fDutInfo.ShowDialog()))
        m.fDutInfo.Hide()
        ' OK means Done closed the screen, not the fallback Cancel set inside the answer.
        Assert.Equal(DialogResult.OK, done)
        Assert.Equal("acme", m.fDutInfo.txtDutManuf.Text)
    End Sub

    ''' <summary>
    ''' A DUT box typed on the keypad with Shift (one capital, then lower case again) and Caps Lock
    ''' (capitals until it is tapped again): each key tapped where it sits on the pad.
    ''' </summary>
    <Fact>
    Public Sub KeypadShiftGivesOneCapitalAndCapsLockCapitalsUntilReleased()
        Dim m = Program.Main()
        m.fDutInfo.txtDutIdNumber.Text = ""
        Program.WhenShown(Of frmDutInfo)(Sub(dut)
                                             Program.WhenShown(Of frmKeypadDialog)(
                                                 Sub(k)
                                                     ' Finds the key whose face equals the character on
                                                     ' the lower-case panel. First throws if no key has
                                                     ' that face, which fails the test.
                                                     Dim key As Func(Of String, Control) = Function(ch) k.pnlLowerCase.Controls.Cast(Of Control)().First(Function(c) TryCast(c, Resco.Controls.OutlookControls.ImageButton)?.TextDefault = ch)
                                                     ' The keys are looked up before any tap, so the same
                                                     ' controls are tapped whatever case the pad shows.
                                                     ' Shift then g gives G; e, n, 7 stay plain; Caps
                                                     ' Lock then a, b gives AB; Caps Lock again then c
                                                     ' gives c, hence "Gen7ABc".
                                                     For Each c As Control In {k.imgShift, key("g"), key("e"), key("n"), key("7"), k.imgCapsLock, key("a"), key("b"), k.imgCapsLock, key("c")}
                                                         Tap(c)
                                                     Next
                                                     k.imgNumPadEnter.PerformClick()
                                                 End Sub)
                                             Program.Tap(dut.txtDutIdNumber)
                                             ' Done is clicked after the keypad's Enter has
                                             ' returned the text to the box.
                                             dut.imgDone.PerformClick()
                                         End Sub)
        m.fDutInfo.ShowDialog()
        m.fDutInfo.Hide()
        Assert.Equal("Gen7ABc", m.fDutInfo.txtDutIdNumber.Text)
    End Sub

    ''' <summary>A pen stroke through the InkBox's own mouse handling.</summary>
    Private Shared Sub Stroke(ByVal ink As Control, ByVal y As Integer)
        ' Control's protected OnMouseDown, OnMouseMove and OnMouseUp are invoked by reflection, so
        ' the InkBox's own overrides run as they would for a pen, with the left button held at row
        ' y.
        Dim raise = Sub(name As String, x As Integer) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ink, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        raise("OnMouseDown", 20)
        ' A straight stroke from x 20 to 280 in 20-pixel steps, which passes x 150 where Inked
        ' samples.
        For x As Integer = 20 To 280 Step 20
            raise("OnMouseMove", x)
        Next
        raise("OnMouseUp", 280)
    End Sub

    Private Shared Function Inked(ByVal img As Drawing.Image, ByVal y As Integer) As Boolean
        ' Samples one pixel at x 150 on row y, and a pixel darker than 0.5 brightness counts as
        ' ink. The image must be a Bitmap for the cast to succeed.
        Return CType(img, Drawing.Bitmap).GetPixel(150, y).GetBrightness() < 0.5
    End Function

    <Fact>
    Public Sub SignatureSavedAndLoadedBack()
        Dim m = Program.Main()
        Dim file As String = Root & "\Users\dialogsig.jpg"
        ' Removed first, so the existence assert reflects this run's save.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim drawn, cleared As Boolean
        Program.WhenShown(Of frmSignature)(Sub(s)
                                               ' Row 60 is stroked and row 120 is left blank, as
                                               ' the contrast for the last two asserts.
                                               Stroke(s.InkBox1, 60)
                                               drawn = Inked(s.InkBox1.Image, 60)
                                               ' Each file dialog answer is registered just before
                                               ' the tap that shows it: first the save with the
                                               ' typed name, then the open that picks the saved
                                               ' jpg.
                                               FileDialogAnswers(Sub(d)
                                                                     KeypadTypes("dialogsig")
                                                                     Program.Tap(d.txtFileName)
                                                                     d.imgOK.PerformClick()
                                                                 End Sub)
                                               s.imgSave.PerformClick()
                                               ' Clear must blank the drawing, so the ink found
                                               ' after Load can only come from the file.
                                               s.imgClear.PerformClick()
                                               cleared = Not Inked(s.InkBox1.Image, 60)
                                               FileDialogAnswers(Sub(d)
                                                                     d.lstFiles.SelectedItem = "dialogsig.jpg"
                                                                     d.imgOK.PerformClick()
                                                                 End Sub)
                                               s.imgLoad.PerformClick()
                                               ' cmdMain closes the signature screen with OK, as
                                               ' the assert on ShowDialog requires.
                                               s.cmdMain.PerformClick()
                                           End Sub)
        Assert.Equal(DialogResult.OK, m.fSignature.ShowDialog())
        m.fSignature.Hide()
        Assert.True(drawn)
        Assert.True(cleared)
        Assert.True(IO.File.Exists(file))
        ' After loading, ink on row 60 and none on row 120 shows the stroke itself came back from
        ' the file, not a filled image.
        Assert.True(Inked(m.fSignature.InkBox1.Image, 60))
        Assert.False(Inked(m.fSignature.InkBox1.Image, 120))
        IO.File.Delete(file)
    End Sub

End Class
