' Prints an autosequence report page by page and drives the step-type, CQM and DUT setup panels of
' the sequence editor, and loads a saved results file back into the run form. Printing shares
' form-level state: PrintGraphics, hdcPrinter, yOffset, PageNumber and the page metrics.
' CheckPageBreak and ResizeString both call PrintNewPage when text reaches the bottom margin, and
' PrintNewPage replaces PrintGraphics and resets yOffset. The DUT combos form a chain: choosing an
' output refills the mode list, and a mode change maps the DUT mode to BRIRODOR mode and type
' combo indexes, by table for manufacturer 0 and by fixed offsets for manufacturer 1.
Imports System.IO

Partial Public Class frmAutoSequence
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts a continuation page once the print cursor passes the page height less BottomMargin
    ''' inches, with cxyInch converting inches to device units. For example, with cxyInch 600 and
    ''' cyPhysPage 6600, the default 0.5 gives a limit of 6600 - 300 = 6300.
    ''' </summary>
    Private Sub CheckPageBreak(Optional ByVal CurrentStep As Integer = 0, Optional ByVal BottomMargin As Single = 0.5!)
        If yOffset > (cyPhysPage - BottomMargin * cxyInch) Then
            PrintNewPage(True, CurrentStep)
        End If
    End Sub

    ''' <summary>
    ''' Closes the current printer page and opens the next one on hdcPrinter. The old Graphics is
    ''' disposed and a new one is created from the same device context, so any Graphics a caller
    ''' held before this call must not be used afterwards.
    ''' </summary>
    Private Sub PrintNewPage(Optional ByVal ContinueStep As Boolean = False, Optional ByVal CurrentStepNumber As Integer = 0)
        '======================================================
        'NOTES:
        'This routine prints the header on the page and starts a new page
        '======================================================
        If PrintGraphics IsNot Nothing Then PrintGraphics.Dispose()
        GalveviaUsbPrint.Drawing.Printing.EndPage(hdcPrinter)
        GalveviaUsbPrint.Drawing.Printing.StartPage(hdcPrinter)
        ' PageNumber is shared state, so page numbers keep counting across every call for the life
        ' of the print job.
        PageNumber = PageNumber + 1
        ' Every page starts its header at the top offset cyOff, so callers continue drawing below
        ' whatever height this routine leaves in yOffset.
        yOffset = cyOff
        PrintGraphics = Graphics.FromHdc(hdcPrinter)
        Dim PrintFontSize As Single = 0
        ' Font sizes are in device units scaled from cxyInch, so the header stays the same
        ' physical size at any printer resolution.
        PrintFontSize = 10 * cxyInch / 95
        Dim PrintFont As Font = New Font("Arial", PrintFontSize, FontStyle.Bold)
        Dim CurrentBrush As SolidBrush = New SolidBrush(Color.Black)

        Dim InputString As String = ""
        Dim s As StringFormat = New StringFormat
        s.Alignment = StringAlignment.Far
        InputString = "Autosequence: "
        PrintGraphics.DrawString(InputString, PrintFont, CurrentBrush, cxOff, yOffset)
        PrintFont = New Font("Arial", PrintFontSize, FontStyle.Regular)
        InputString = Me.lblSequenceName.Text
        ' The sequence name starts 1.06 inches to the right of the bold label, so the two pieces
        ' read as one line.
        PrintGraphics.DrawString(InputString, PrintFont, CurrentBrush, cxOff + 1.06 * cxyInch, yOffset)

        PrintFont = New Font("Arial", PrintFontSize, FontStyle.Bold)
        InputString = "Page " & PageNumber
        ' With StringAlignment.Far the x value is where the text ends, so the page number lines up
        ' against cxPhysPage - 2 * cxOff.
        PrintGraphics.DrawString(InputString, PrintFont, CurrentBrush, cxPhysPage - cxOff * 2, yOffset, s)
        yOffset = yOffset + PrintFontSize * 1.5

        PrintFontSize = 12 * cxyInch / 95
        yOffset = yOffset + PrintFontSize * 1.5
        PrintFont = New Font("Arial", PrintFontSize, FontStyle.Bold)
        InputString = "Test Details:"
        ' On a continuation page the zero-based step index is shown one-based. Because & binds
        ' more loosely than +, index 3 prints as "Step 4 Continued".
        If ContinueStep = True Then
            InputString = InputString & " Step " & CurrentStepNumber + 1 & " Continued"
        End If
        PrintGraphics.DrawString(InputString, PrintFont, CurrentBrush, cxOff, yOffset)

        yOffset = yOffset + PrintFontSize * 1.5

        ' The rule line has a gap of 0.5625 times the 12 point font size above and below it, and
        ' yOffset is left under the lower gap for the caller.
        yOffset = yOffset + PrintFontSize * 0.75 * 0.75
        PrintGraphics.DrawLine(New Pen(Color.Black, 1 * cxyInch / 95), cxOff, yOffset, cxPhysPage - 2 * cxOff, yOffset) ' draw line
        yOffset = yOffset + PrintFontSize * 0.75 * 0.75
    End Sub

    ''' <summary>
    ''' Word-wraps InputString to MaxWidth less cxOff and returns the wrapped text still to be
    ''' drawn. If the text reaches the bottom margin partway through, the part gathered so far is
    ''' drawn at Xlocation and the current yOffset, a continuation page headed with StepNumber is
    ''' started, and wrapping goes on from the top of the new page. The caller draws only the
    ''' returned remainder.
    ''' </summary>
    Private Function ResizeString(ByVal InputString As String, ByVal MaxWidth As Integer, ByVal PrintFont As Font, Optional ByVal Xlocation As Integer = 0, Optional ByVal StepNumber As Integer = 0) As String
        Dim TempString As String = ""
        Dim CheckString As String = ""
        Dim words() As String
        Dim TextExtent As SizeF
        ' A space is put before each CRLF so that splitting on spaces keeps the line break
        ' attached to the start of the next word.
        InputString = Replace(InputString, vbCrLf, " " & vbCrLf)
        CheckString = ""
        words = Split(InputString, " ")
        Dim i As Integer
        Dim PrintRDB As Boolean = False
        For i = 0 To UBound(words)
            CheckString = CheckString & words(i) & " "

            ' The measured string holds everything gathered so far plus the new word, so its
            ' height is that of the whole block at the current cursor.
            TextExtent = PrintGraphics.MeasureString(CheckString, PrintFont)
            If TextExtent.Height + yOffset > (cyPhysPage - 0.5 * cxyInch) Then
                'start a new page
                PrintGraphics.DrawString(TempString, PrintFont, New SolidBrush(Color.Black), Xlocation, yOffset)
                PrintNewPage(True, StepNumber)
                TempString = ""
                CheckString = ""
                ' After the reset an empty string is measured, so the width test below places the
                ' first word on the new page without a line break.
                TextExtent = PrintGraphics.MeasureString(CheckString, PrintFont)
            End If
            ' When the accumulated text would be wider than the limit, a CRLF is put before the
            ' word so that it starts a new line.
            If TextExtent.Width > (MaxWidth - cxOff) Then
                TempString = TempString & vbCrLf & words(i) & " "
            Else
                TempString = TempString & words(i) & " "
            End If
            CheckString = TempString
        Next
        ResizeString = TempString
    End Function

    ''' <summary>
    ''' Instruction steps hide both the step setup and DUT setup buttons. CQM steps keep step setup
    ''' but hide DUT setup, and RF measure and load curve steps show both.
    ''' </summary>
    Private Sub optStepInstruction_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optStepTypeCqm.CheckedChanged, optStepRfMeasure.CheckedChanged, optStepLoadCurve.CheckedChanged, optStepInstruction.CheckedChanged
        frmMain.sndOptSelect.Play()
        imgStepSetup.Visible = Not optStepInstruction.Checked
        imgDutSetup.Visible = Not optStepInstruction.Checked
        If optStepTypeCqm.Checked Then
            imgDutSetup.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picking a step type replaces the step being edited with the default template for that type.
    ''' This happens only while the step config panel is open and a list row is selected.
    ''' </summary>
    Private Sub optStepInstruction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optStepTypeCqm.Click, optStepRfMeasure.Click, optStepLoadCurve.Click, optStepInstruction.Click
        Dim CurrentStepNumber As Integer = Me.AdvancedList1.ActiveRowIndex
        If pnlStepConfig.Visible = False Then
            Exit Sub
        End If
        If CurrentStepNumber = -1 Then
            Exit Sub
        End If

        ' The radio button's Tag is the index into DefaultSequence, and each template holds its
        ' fields joined by Chr(1).
        SequenceStep = Split(DefaultSequence(CInt(CType(sender, RadioButton).Tag)), Chr(1))
        ' MuteSounds is set for the whole of SetupStepEdit and cleared after it, so sounds raised
        ' by the control changes it makes are not played.
        frmMain.MuteSounds = True
        SetupStepEdit()
        frmMain.MuteSounds = False
    End Sub

    Private Sub imgStepSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgStepSetup.Click
        frmMain.sndKeyClick.Play()
        ' Only the panel for the checked step type is shown, and the tolerance panel appears only
        ' with the RF measure panel.
        pnlToleranceSelect.Visible = optStepRfMeasure.Checked
        pnlStepRfMeasure.Visible = optStepRfMeasure.Checked
        pnlStepLoadCurve.Visible = optStepLoadCurve.Checked
        pnlStepCqm.Visible = optStepTypeCqm.Checked
        Me.imgStepSetup.Visible = False
        Me.imgDutSetup.Visible = False
        Me.imgEditBack.Visible = True
    End Sub

    ''' <summary>
    ''' Shared by the setup CQM button and the auto single CQM button. The button's Tag becomes the
    ''' number pad caption, and entries are limited to 500.
    ''' </summary>
    Private Sub imgCqm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCqm.Click, imgCqmAutoSingleCqm.Click
        frmMain.sndKeyClick.Play()
        frmMain.fNumPad.lblNumPad.Text = CStr(CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag)
        frmMain.fNumPad.SettingLimit = 500
        Me.Focus()
        If frmMain.fNumPad.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' An entered value replaces the text on the button that was clicked, and it is stored
            ' in LastCQM so that the Open toggle can bring it back.
            CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault = frmMain.fNumPad.txtNumPad.Text
            If CType(sender, Resco.Controls.OutlookControls.ImageButton).Name = imgCqm.Name Then
                LastCQM = imgCqm.TextDefault
                ' A numeric value and "Open" cannot both apply, so the Open toggle that matches
                ' the clicked button is cleared.
                If imgCqmSetupOpen.Checked = True Then
                    imgCqmSetupOpen.Checked = False
                End If
            Else
                LastCQM = imgCqmAutoSingleCqm.TextDefault
                If imgCqmAutoSingleOpen.Checked = True Then
                    imgCqmAutoSingleOpen.Checked = False
                End If
            End If

        End If
        ' The number pad is hidden whether the dialog was accepted or cancelled.
        frmMain.fNumPad.Hide()
    End Sub

    ''' <summary>
    ''' Checking Open saves the current value in LastCQM and shows "Open", and unchecking restores
    ''' it. LastCQM is also used by the auto single CQM toggle and the number pad handler, so the
    ''' value restored is the one stored last by any of them.
    ''' </summary>
    Private Sub imgCqmSetupOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCqmSetupOpen.Click
        frmMain.sndKeyClick.Play()
        If imgCqmSetupOpen.Checked = True Then
            LastCQM = imgCqm.TextDefault
            imgCqm.TextDefault = "Open"
        Else
            imgCqm.TextDefault = LastCQM
        End If
    End Sub

    ''' <summary>
    ''' One back handler serves every sub-panel. It hides all of them and then restores the setup
    ''' buttons using the same step-type rules as the step type change handler.
    ''' </summary>
    Private Sub imgStepRfMeasureBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgStepRfMeasureBack.Click, imgStepCqmBack.Click, imgStepLoadCurveBack.Click, imgStepDutBack.Click, imgEditBack.Click
        HideOptions()
        frmMain.sndKeyClick.Play()
        pnlStepRfMeasure.Visible = False
        pnlStepLoadCurve.Visible = False
        pnlStepCqm.Visible = False
        pnlToleranceSelect.Visible = False
        pnlDutSetup.Visible = False
        imgStepSetup.Visible = Not optStepInstruction.Checked
        imgDutSetup.Visible = Not optStepInstruction.Checked
        If optStepTypeCqm.Checked Then
            imgDutSetup.Visible = False
        End If
        Me.imgEditBack.Visible = False
    End Sub

    Private Sub chkAllowEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAllowEdit.Click, chkAllowLoadModify.Click, chkAllowOperatorPassFail.Click, chkAutoCapture.Click, chkAutoAdvance.Click, chkCqmAutoAdvance.Click, chkCqmAutoCapture.Click
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub imgDutSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDutSetup.Click
        frmMain.sndKeyClick.Play()
        pnlDutSetup.Visible = True
        imgStepSetup.Visible = False
        imgDutSetup.Visible = False
        Me.imgEditBack.Visible = True
    End Sub

    ''' <summary>
    ''' Starts an empty sequence. AutoSequence is resized to a single element and every step editing
    ''' button is shown and enabled.
    ''' </summary>
    Private Sub imgMenuNewSequence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgMenuNewSequence.Click
        frmMain.sndKeyClick.Play()
        Me.pnlMenu.Visible = False
        Me.AdvancedList1.DataRows.Clear()
        ReDim AutoSequence(0)
        Me.lblSequenceName.Text = ""
        Me.imgEditStep.Visible = True
        Me.imgDeleteStep.Visible = True
        Me.imgInsertStep.Visible = True
        Me.imgCopyStep.Visible = True
        Me.imgSaveSequence.Visible = True
        Me.imgSaveSequence.Enabled = True
        Me.imgEditStep.Enabled = True
        Me.imgDeleteStep.Enabled = True
        Me.imgInsertStep.Enabled = True
        Me.imgCopyStep.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks for a .tst results file under \Data within the fixed root and loads it. A cancelled
    ''' dialog leaves FileName empty, so nothing is loaded.
    ''' </summary>
    Private Sub imgMenuLoadResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgMenuLoadResults.Click
        frmMain.sndKeyClick.Play()
        Dim FileName As String = ""
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Open"
        frmMain.fLoadSave.FileType = ".tst"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()

        If frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileName = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        Me.Show()
        If FileName = "" Then
            Exit Sub
        End If

        LoadDataFromFile(FileName)
    End Sub

    ''' <summary>
    ''' Reads a results file written as text lines followed by a binary signature image. The text
    ''' holds a header, an optional "Versions:" line, a count N, then N+1 result lines and N+1 step
    ''' lines, then five DUT lines, and last the byte offset where the image starts. Any exception
    ''' in the load shows one generic error message.
    ''' </summary>
    Public Sub LoadDataFromFile(ByVal SaveFilename As String)
        Try

            ' The sequence name is the text between the last backslash and the last dot. For
            ' example, "\Data\run1.tst" has its backslash at 6 and its dot at 11, which gives
            ' Mid(…, 7, 4) = "run1".
            Me.lblSequenceName.Text = Mid(SaveFilename, InStrRev(SaveFilename, "\") + 1, InStrRev(SaveFilename, ".") - (InStrRev(SaveFilename, "\") + 1)) ' remove the path and extension

            Using sr As StreamReader = New StreamReader(SaveFilename)
                Dim SeekValue As String = ""
                Dim inputstring As String = ""

                'read data in text file
                inputstring = ""
                inputstring = sr.ReadLine()
                ' A file whose first line is not this exact header is rejected, and leaving the
                ' Using block closes the reader.
                If Not inputstring = "BRIRODOR-2400 AutoSequence Results" Then
                    GalveviaMessageBox.GalveviaMsgbox("Could not open the autosequence file", MsgBoxStyle.OkOnly, "Error Opening File")
                    Exit Sub
                End If
                ' check for version info
                Dim VersionInfo() As String
                Dim VersionString As String
                VersionString = sr.ReadLine
                ' Older files have no version line, and the line just read is then the test count.
                ' Otherwise fields 5 and 6 of the comma list are the calibration due date and test
                ' date, provided there are at least seven fields.
                If InStr(VersionString, "Versions: ", CompareMethod.Text) < 1 Then
                    inputstring = VersionString
                Else
                    VersionInfo = Split(VersionString, ",")
                    If UBound(VersionInfo) >= 6 Then
                        frmMain.fRunSequence.CalDueDate = VersionInfo(5)
                        frmMain.fRunSequence.TestDate = VersionInfo(6)
                    Else
                        frmMain.fRunSequence.CalDueDate = ""
                        frmMain.fRunSequence.TestDate = ""
                    End If
                    'get the number of tests run in this file
                    inputstring = sr.ReadLine
                End If
                ' The count is the upper bound, so a count of 4 gives five result entries and five
                ' step entries, indexes 0 to 4.
                ReDim frmMain.fRunSequence.AutoSequenceResults(CInt(inputstring))
                ReDim AutoSequence(CInt(inputstring))

                Dim LineSplitToken As String = Chr(2)
                'get the results of the tests
                For i As Integer = 0 To UBound(frmMain.fRunSequence.AutoSequenceResults)
                    inputstring = sr.ReadLine
                    ' In VB, comparing a string with Nothing also matches the empty string, so
                    ' blank lines and the end of the stream both leave that array entry unset.
                    If Not inputstring = Nothing Then
                        ' Multi-line entries were stored on one line with Chr(2) in place of each
                        ' line break, and this puts the CRLFs back.
                        frmMain.fRunSequence.AutoSequenceResults(i) = Replace(inputstring, LineSplitToken, vbCrLf)
                    End If
                Next

                For i As Integer = 0 To UBound(frmMain.fRunSequence.AutoSequenceResults)
                    inputstring = sr.ReadLine
                    If Not inputstring = Nothing Then
                        AutoSequence(i) = Replace(inputstring, LineSplitToken, vbCrLf)
                    End If
                Next

                'get the dut info
                frmMain.fDutInfo.txtDutIdNumber.Text = sr.ReadLine
                frmMain.fDutInfo.txtDutManuf.Text = sr.ReadLine
                frmMain.fDutInfo.txtDutModel.Text = sr.ReadLine
                frmMain.fDutInfo.txtDutSerialNum.Text = sr.ReadLine
                frmMain.fDutInfo.txtDutTestedBy.Text = sr.ReadLine

                'get the start bit of the signature
                SeekValue = sr.ReadLine()
                ' The text reader is closed before the file is opened again as a FileStream. The
                ' last text line gives the byte offset where the signature image starts.
                sr.Close()

                Dim fsStream As FileStream
                Dim bReader As System.IO.BinaryReader
                Dim WholeBytes() As Byte

                fsStream = New FileStream(SaveFilename, FileMode.Open, FileAccess.Read)

                fsStream.Seek(CLng(SeekValue), SeekOrigin.Begin)
                bReader = New System.IO.BinaryReader(fsStream)
                ' Everything from the offset to the end of the file is read as the image bytes,
                ' and it is decoded from a MemoryStream.
                WholeBytes = bReader.ReadBytes(fsStream.Length - SeekValue)
                Dim img As Image = New Bitmap(New IO.MemoryStream(WholeBytes))

                ' The signature form and the DUT info form each get their own Bitmap copy of the
                ' decoded image.
                frmMain.fSignature.InkBox1.Image = New Bitmap(img)
                frmMain.fDutInfo.pctDutSignature.Image = New Bitmap(img)

                bReader.Close()
                fsStream.Close()
                ' The results are shown in the run form with its exit button hidden.
                frmMain.fRunSequence.Show()
                frmMain.fRunSequence.imgSequenceDoneExit.Visible = False
                frmMain.fRunSequence.ShowTestResults()
            End Using
        Catch ex As Exception
            GalveviaMessageBox.GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try

    End Sub

    ''' <summary>
    ''' Tolerance types 0 and 3 use the equal-tolerance panel and recompute it from the
    ''' expected-units Tag. Type 3 also hides two labels, and any other type hides the panel.
    ''' </summary>
    Private Sub cboToleranceType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboToleranceType.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        If cboToleranceType.SelectedIndex = 0 Then
            pnlToleranceEqual.Visible = True
            Me.Label40.Visible = True
            Me.Label54.Visible = True
            UpdateBrirodorTolerance(CInt(imgBrirodorExpectedUnits.Tag))
        ElseIf cboToleranceType.SelectedIndex = 3 Then
            pnlToleranceEqual.Visible = True
            Me.Label40.Visible = False
            Me.Label54.Visible = False
            UpdateBrirodorTolerance(CInt(imgBrirodorExpectedUnits.Tag))
        Else
            pnlToleranceEqual.Visible = False
        End If
    End Sub

    Private Sub imgHelpRs232_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgHelpRs232.Click
        frmMain.sndKeyClick.Play()
        ' The shared message box gets a vertical scrollbar for this long text only and is set back
        ' to none afterwards, so later messages are not affected.
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.Vertical
        GalveviaMessageBox.GalveviaMsgbox("These are strings used to set the power/mode on the DUT." & vbCrLf & _
                       "Put each command on a separate line." & vbCrLf & _
                       "Use %P to represent the power value to be sent." & vbCrLf & _
                       "For example, :FTP%P would actually send :FTP100 if the power setting were 100 Watts." _
                       , MsgBoxStyle.OkOnly, "Power Set Command")
        GalveviaMessageBox.txtMessage.ScrollBars = ScrollBars.None
    End Sub

    ''' <summary>
    ''' The baud rate, command text and its help button are shown only while RS-232 control of the
    ''' DUT is enabled.
    ''' </summary>
    Private Sub chkDutEnableRs232_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDutEnableRs232.CheckStateChanged
        frmMain.sndOptSelect.Play()
        Me.lblDutBaudRate.Visible = chkDutEnableRs232.Checked
        Me.lblDutCommand.Visible = chkDutEnableRs232.Checked
        Me.cboDutBaudRate.Visible = chkDutEnableRs232.Checked
        Me.txtDutCommand.Visible = chkDutEnableRs232.Checked
        Me.imgHelpRs232.Visible = chkDutEnableRs232.Checked
        Me.imgStepDutBack.Focus()
    End Sub

    ''' <summary>
    ''' Refills the DUT mode list for the chosen output. The table is picked by the manufacturer and
    ''' model indexes, and each entry is a comma-separated list of mode names.
    ''' </summary>
    Private Sub cboDutOutput_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboDutOutput.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        Me.imgStepDutBack.Focus()
        ' load the available modes
        Me.cboDutMode.Items.Clear()
        ' If the manufacturer or model index matches no table, the list gets two entries, "0" and
        ' "0".
        Dim DutTextOutputValues() As String = New String() {"0", "0"}
        Select Case Me.cboBRIRODORMan.SelectedIndex
            Case 0
                Select Case Me.cboBRIRODORModel.SelectedIndex
                    Case 0
                        DutTextOutputValues = Split(DutForceFxOutputMode(Me.cboDutOutput.SelectedIndex), ",")
                    Case 1
                        DutTextOutputValues = Split(DutTriadOutputMode(Me.cboDutOutput.SelectedIndex), ",")
                End Select
            Case 1
                Select Case Me.cboBRIRODORModel.SelectedIndex
                    Case 0
                        DutTextOutputValues = Split(DutCONMEDSys5000OutputMode(Me.cboDutOutput.SelectedIndex), ",")
                    Case 1
                        DutTextOutputValues = Split(DutCONMEDSys2450OutputMode(Me.cboDutOutput.SelectedIndex), ",")
                End Select
        End Select
        For tempIndex As Integer = 0 To UBound(DutTextOutputValues)
            Me.cboDutMode.Items.Add(DutTextOutputValues(tempIndex))
        Next
        ' After Clear the index is -1, so setting 0 raises the mode change handlers and the BRIRODOR
        ' mode mapping runs.
        Me.cboDutMode.SelectedIndex = 0
        UpdateDUToutputDisplay()

    End Sub

    ''' <summary>
    ''' For manufacturer index 1, the BRIRODOR mode index is the DUT mode index plus a fixed offset for
    ''' each output. For example, Sys5000 lap mode 2 gives 2 + 17 = 19. Manufacturer 0 is mapped in
    ''' UpdateDUToutputDisplay instead.
    ''' </summary>
    Private Sub cboDutMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDutBaudRate.SelectedIndexChanged, cboDutMode.SelectedIndexChanged, cboDutFootSwitch.SelectedIndexChanged, cboCqmBaudRate.SelectedIndexChanged, cboInputMode.SelectedIndexChanged, cboInputFilter.SelectedIndexChanged, cboInputRange.SelectedIndexChanged
        ' This handler also runs for the baud rate, foot switch, CQM baud and input combos, so a
        ' change to any of them runs the table mapping and the offset mapping again. Manufacturer
        ' 0 is handled entirely in UpdateDUToutputDisplay, which is why its case is empty here.
        frmMain.sndOptSelect.Play()
        UpdateDUToutputDisplay()
        Select Case cboBRIRODORMan.SelectedIndex
            Case 0
            Case 1
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0 'sys5000
                        Select Case cboDutOutput.SelectedIndex
                            Case 0 ' ind
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 9
                                'sys5000 brirodor offset is 9
                            Case 1 ' lap
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 17
                                'sys5000 brirodor offset is 17
                            Case 2 '3db
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 22
                                'sys5000 brirodor offset is 22
                            Case 3 ' low ind
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 9
                                'sys5000 brirodor offset is 9
                            Case 4 ' low lap
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 17
                                'sys5000 brirodor offset is 17
                        End Select
                    Case 1 'sys2450
                        Select Case cboDutOutput.SelectedIndex
                            Case 0 ' ind
                                ' On Sys2450 induction outputs, DUT mode 1 always maps to BRIRODOR
                                ' mode 24, and any mode index other than 0 or 1 leaves the
                                ' BRIRODOR mode unchanged.
                                Select Case Me.cboDutMode.SelectedIndex
                                    Case 0 ' ind
                                        Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 9
                                        'sys2450 brirodor ind offset is 9
                                    Case 1 ' defibrillator
                                        Me.cboBrirodorMode.SelectedIndex = 24
                                        ' sys2450 brirodor defibrillator offset is 24
                                End Select
                            Case 1 ' lap
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 18
                                'sys2450 brirodor offset is 18
                            Case 2 '3db
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 22
                                'sys2450 brirodor offset is 22
                            Case 3 ' low ind
                                Select Case Me.cboDutMode.SelectedIndex
                                    Case 0 ' ind
                                        Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 9
                                        'sys2450 brirodor ind offset is 9
                                    Case 1 ' defibrillator
                                        Me.cboBrirodorMode.SelectedIndex = 24
                                        ' sys2450 brirodor defibrillator offset is 24
                                End Select
                            Case 4 ' low lap
                                Me.cboBrirodorMode.SelectedIndex = Me.cboDutMode.SelectedIndex + 18
                                'sys2450 brirodor offset is 18
                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Only manufacturer index 0 uses these tables. Each entry, indexed by output and mode, is a
    ''' "mode,type" pair of combo indexes, so "3,1" selects BRIRODOR mode 3 and type 1.
    ''' </summary>
    Private Sub UpdateDUToutputDisplay()
        ' For any other manufacturer, BRIRODOR mode and type are left as they are.
        If cboBRIRODORMan.SelectedIndex = 0 Then
            Dim DutBrirodorValue() As String
            DutBrirodorValue = New String() {"0", "0"}

            If cboBRIRODORModel.SelectedIndex = 0 Then ' force
                DutBrirodorValue = Split(ForceFxSettings(cboDutOutput.SelectedIndex, cboDutMode.SelectedIndex), ",")
            Else ' triad
                DutBrirodorValue = Split(ForceTriadSettings(cboDutOutput.SelectedIndex, cboDutMode.SelectedIndex), ",")
            End If
            ' These values are combo indexes, and setting them raises the change events of those
            ' combos.
            cboBrirodorMode.SelectedIndex = CInt(DutBrirodorValue(0))
            cboBrirodorType.SelectedIndex = CInt(DutBrirodorValue(1))
        End If
    End Sub

    Private Sub cboDutBaudRate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDutBaudRate.SelectedIndexChanged, cboDutFootSwitch.SelectedIndexChanged, cboInputMode.SelectedIndexChanged, cboInputFilter.SelectedIndexChanged, cboInputRange.SelectedIndexChanged, cboCqmBaudRate.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
    End Sub

    Private Sub cboDutSetup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDutSetup.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        ' Index 0 is manual setup with BRIRODOR mode and type editable. Any other index locks them and
        ' fills them from the model tables.
        If Me.cboDutSetup.SelectedIndex = 0 Then
            Me.pnlDutSetupManual.Visible = True
            Me.pnlDutSetupModel.Visible = False
            Me.cboBrirodorMode.Enabled = True
            Me.cboBrirodorType.Enabled = True
        Else
            Me.pnlDutSetupManual.Visible = False
            Me.pnlDutSetupModel.Visible = True
            Me.cboBrirodorMode.Enabled = False
            Me.cboBrirodorType.Enabled = False
            UpdateDUToutputDisplay()
        End If
        ' Focus goes to the DUT back button, as in the other DUT setup handlers.
        Me.imgStepDutBack.Focus()
    End Sub

    Private Sub imgDutSetupHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDutSetupHelp.Click
        frmMain.sndKeyClick.Play()
        GalveviaMessageBox.GalveviaMsgbox("The 2400 knows how to control some BRIRODOR generators." & vbCrLf & "Other generators can be triggered by the 2400 but must be configured manually.", MsgBoxStyle.OkOnly, "DUT Setup")
    End Sub

    ''' <summary>
    ''' Auto-advance and auto-capture are shown only in auto CQM mode. Choosing manual also unchecks
    ''' them, so a manual step never keeps them set.
    ''' </summary>
    Private Sub optCqmManual_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCqmManual.CheckedChanged, optCqmAuto.CheckedChanged
        frmMain.sndOptSelect.Play()
        pnlCqmAuto.Visible = optCqmAuto.Checked
        pnlCqmManual.Visible = optCqmManual.Checked
        Me.chkCqmAutoAdvance.Visible = optCqmAuto.Checked
        Me.chkCqmAutoCapture.Visible = optCqmAuto.Checked

        If optCqmManual.Checked Then
            chkCqmAutoCapture.Checked = False
            chkCqmAutoAdvance.Checked = False
        End If
    End Sub

    Private Sub imgCqmAutoStepNum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCqmAutoStepNum.Click

    End Sub

    ''' <summary>
    ''' Works like the setup Open toggle, but for the auto single CQM button, and shares LastCQM
    ''' with it.
    ''' </summary>
    Private Sub imgCqmAutoSingleOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgCqmAutoSingleOpen.Click
        frmMain.sndKeyClick.Play()
        If imgCqmAutoSingleOpen.Checked = True Then
            LastCQM = imgCqmAutoSingleCqm.TextDefault
            imgCqmAutoSingleCqm.TextDefault = "Open"
        Else
            imgCqmAutoSingleCqm.TextDefault = LastCQM
        End If
    End Sub

    ''' <summary>
    ''' These alarm and display option buttons only play the selection sound here.
    ''' </summary>
    Private Sub optCqmAutoListAlarm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCqmAutoSingleAlarm.Click, optCqmAutoStepAlarm.Click, optCqmAutoStepOhms.Click, optCqmAutoStepNum.Click, optCqmAutoStepNormal.Click, optCqmAutoListAlarm.Click, optCqmAutoListNormal.Click, optCqmAutoSingleNormal.Click
        frmMain.sndOptSelect.Play()
    End Sub

End Class
