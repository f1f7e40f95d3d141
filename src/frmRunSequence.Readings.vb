' Shows live readings from the connected instrument on a 320 by 240 form. Load lays out the panels
' and gives the zone images their captions from ReadingArray, using the ScreenSetting table to
' pick which reading each zone of screens 1 to 5 shows. Whenever the form gets focus or is
' activated, tmrRead is enabled, and each tick calls ReadData. ReadData waits for
' frmMain.ComoActive to clear, sends "Read:ALL?" through frmMain.BrirodorWrite, splits the
' comma-separated reply into DataBlock and hands it to ShowData. ShowData fills only the labels of
' the screen chosen by ScreenIndex, while UpdateGraph separately turns ReturnedData into a
' two-column table bound to CompactChart1.
Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

    Private Sub frmRunSequence_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Me.Activated
        tmrRead.Enabled = True
    End Sub

    Private Sub frmRunSequence_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sounds stay muted while the layout is built and are turned back on near the end of Load.
        frmMain.MuteSounds = True
        ' Screen 1 is the starting view. Of the measurement panels below, only pnlOneMeas is left
        ' with its visibility untouched.
        ScreenIndex = 1

        ' Each zone caption takes the reading name at the index stored in ScreenSetting(screen -
        ' 1, zone - 1), and screen N has N zones. ShowData reads DataBlock with the same indices,
        ' so each caption matches its value.
        imgS1Z1.TextDefault = ReadingArray(ScreenSetting(0, 0))

        imgS2Z1.TextDefault = ReadingArray(ScreenSetting(1, 0))
        imgS2Z2.TextDefault = ReadingArray(ScreenSetting(1, 1))

        imgS3Z1.TextDefault = ReadingArray(ScreenSetting(2, 0))
        imgS3Z2.TextDefault = ReadingArray(ScreenSetting(2, 1))
        imgS3Z3.TextDefault = ReadingArray(ScreenSetting(2, 2))

        imgS4Z1.TextDefault = ReadingArray(ScreenSetting(3, 0))
        imgS4Z2.TextDefault = ReadingArray(ScreenSetting(3, 1))
        imgS4Z3.TextDefault = ReadingArray(ScreenSetting(3, 2))
        imgS4Z4.TextDefault = ReadingArray(ScreenSetting(3, 3))

        imgS5Z1.TextDefault = ReadingArray(ScreenSetting(4, 0))
        imgS5Z2.TextDefault = ReadingArray(ScreenSetting(4, 1))
        imgS5Z3.TextDefault = ReadingArray(ScreenSetting(4, 2))
        imgS5Z4.TextDefault = ReadingArray(ScreenSetting(4, 3))
        imgS5Z5.TextDefault = ReadingArray(ScreenSetting(4, 4))

        Me.Width = 320
        Me.Height = 240
        ' Centres the panel on the form: for a panel 200 wide, Left = (320 - 200) / 2 = 60. The
        ' division yields a Double, which is rounded when assigned to the Integer property.
        pnlDutUpdate.Left = (Me.Width - pnlDutUpdate.Width) / 2
        pnlDutUpdate.Top = (Me.Height - pnlDutUpdate.Height) / 2

        ' Each step picture is placed at the top-left corner and hidden until it is needed.
        pctRfMeasure.Top = -1
        pctRfMeasure.Left = 1
        pctRfMeasure.Visible = False

        pctLeakage1a.Top = -1
        pctLeakage1a.Left = 1
        pctLeakage1a.Visible = False

        pctLeakage1B.Top = -1
        pctLeakage1B.Left = 1
        pctLeakage1B.Visible = False

        pctLeakage2.Top = -1
        pctLeakage2.Left = 1
        pctLeakage2.Visible = False

        pctLeakage3.Top = -1
        pctLeakage3.Left = 1
        pctLeakage3.Visible = False

        pctLeakage2NewLB.Top = -1
        pctLeakage2NewLB.Left = 1
        pctLeakage2NewLB.Visible = False

        pctLeakage3NewLB.Top = -1
        pctLeakage3NewLB.Left = 1
        pctLeakage3NewLB.Visible = False


        ' The one-zone to five-zone panels share one position and height, so one can replace
        ' another in place without shifting the layout.
        pnlOneMeas.Left = 0
        pnlOneMeas.Top = 25
        pnlOneMeas.Height = 163
        pnlTwoMeas.Left = 0
        pnlTwoMeas.Top = 25
        pnlTwoMeas.Height = 163
        pnlTwoMeas.Visible = False
        pnlThreeMeas.Left = 0
        pnlThreeMeas.Top = 25
        pnlThreeMeas.Height = 163
        pnlThreeMeas.Visible = False
        pnlFourMeas.Left = 0
        pnlFourMeas.Top = 25
        pnlFourMeas.Height = 163
        pnlFourMeas.Visible = False
        pnlFiveMeas.Left = 0
        pnlFiveMeas.Top = 25
        pnlFiveMeas.Height = 163
        pnlFiveMeas.Visible = False
        pnlAllMeas.Left = 0
        pnlAllMeas.Top = 30
        pnlAllMeas.Height = 158
        pnlAllMeas.Visible = False

        pnlAllMeasCont.Left = 0
        pnlAllMeasCont.Top = 30
        pnlAllMeasCont.Height = 158
        pnlAllMeasCont.Visible = False

        pnlStepRfMeasureInstructions.Left = 0
        pnlStepRfMeasureInstructions.Top = 0
        pnlStepLoadCurveInstructions.Left = 0
        pnlStepLoadCurveInstructions.Top = 0
        pnlNotes.Left = 0
        pnlNotes.Top = 0

        pnlMeasureMent.Left = 0
        pnlMeasureMent.Top = 0
        pnlMeasureMent.Visible = False
        pnlMeasureMentCont.Left = 0
        pnlMeasureMentCont.Top = 0
        pnlMeasureMent.Visible = False

        pnlComplete.Visible = False
        pnlComplete.Top = 0
        pnlComplete.Left = 0

        pnlPdfMenu.Visible = False
        pnlPdfMenu.Top = 0
        pnlPdfMenu.Left = 0

        pnlPrintProgress.Top = (Me.Height - pnlPrintProgress.Height) / 2
        pnlPrintProgress.Left = (Me.Width - pnlPrintProgress.Width) / 2
        pnlPrintProgress.Visible = False

        pnlCqmAutoRun.Top = 108
        pnlCqmAutoRun.Left = 0
        pnlCqmAutoRun.Visible = False

        imgSequenceMenu.TextDefault = "Autosequence" + Chr(13) + Chr(10) + "       Menu"
        HoldMode = False
        pnlRFPower.Left = 0
        pnlRFPower.Top = 16
        pnlInstruction.Left = 0
        pnlInstruction.Top = 16
        pnlCurveGraph.Left = 0
        pnlCurveGraph.Top = 16
        pnlCurveGraph.Height = pnlRFPower.Height
        pnlStepCQM.Left = 0
        pnlStepCQM.Top = 16
        pnlConfiguring.Left = (Me.Width - pnlConfiguring.Width) / 2
        ' Centres pnlConfiguring vertically within pnlRFPower rather than within the whole form.
        pnlConfiguring.Top = pnlRFPower.Top + (pnlRFPower.Height - pnlConfiguring.Height) / 2

        ' Items(0) needs each combo box to hold at least one item, or this line throws.
        ComboBox1.Text = ComboBox1.Items(0)
        ComboBox2.Text = ComboBox2.Items(0)

        lblBytesReceived.Text = ""
        lblBytesReceived.Visible = False
        DataGrid1.Top = 0
        ' Child controls are resized only when present, so a grid with fewer children does not
        ' raise an index error.
        If DataGrid1.Controls.Count > 1 Then
            DataGrid1.Controls(1).Width = 25
        End If
        If DataGrid1.Controls.Count > 0 Then
            DataGrid1.Controls(0).Height = 25
        End If

        ' Columns are added only here, and UpdateGraph only clears rows. UpdateGraph therefore
        ' depends on Load having run first, and adding the same column names a second time would
        ' throw a duplicate-name exception.
        dt.Columns.Add("Load", System.Type.GetType("System.String"))
        dt.Columns.Add("Power", System.Type.GetType("System.String"))

        pnlActivate.Top = 20
        pnlActivate.Left = 57
        pnlDeactivate.Top = 20
        pnlDeactivate.Left = 57
        pnlSetBRIRODOR.Top = 20
        pnlSetBRIRODOR.Left = 57
        pnlStartCurve.Top = 20
        pnlStartCurve.Left = 57
        pnlLoadCurveTriggerDelay.Left = 57
        pnlLoadCurveTriggerDelay.Top = 20
        pnlLoadConfig.Left = 1
        pnlLoadConfig.Top = 55
        pnlLoadConfig.Visible = False
        imgDisplayMode.TextDefault = "  Display" + Chr(13) + Chr(10) + "Parameters"
        frmMain.MuteSounds = False

        imgCqm.Top = 118
        imgCqm.Left = 112

        pnlAllowUserEdit.BorderStyle = System.Windows.Forms.BorderStyle.None
        pnlAllowUserEdit.Text = ""
    End Sub

    Sub ReadData()
        Dim n, k As Integer

        k = 0
        n = 0
        ' Busy-waits while another exchange holds the link. DoEvents keeps the UI processing
        ' messages, so other handlers can clear the flag.
        While frmMain.ComoActive
            Application.DoEvents()
        End While
        ReturnedData = frmMain.BrirodorWrite("Read:ALL?")
        ' ReturnedData stays in the shared field because UpdateGraph decodes the same reply.
        DataBlock = Split(ReturnedData, ",")
        ShowData()
    End Sub
    Sub ShowData()
        ' Fewer than 16 fields means an incomplete reply, so the labels keep their previous
        ' values. This guard covers indices 0 to 15, which case 6 reads.
        If UBound(DataBlock) < 15 Then
            Exit Sub
        End If

        ' A ScreenIndex outside 1 to 6 updates no label.
        Select Case ScreenIndex
            Case 1
                lblS1Z1.Text = DataBlock(ScreenSetting(0, 0))

            Case 2
                lblS2Z1.Text = DataBlock(ScreenSetting(1, 0))
                lblS2Z2.Text = DataBlock(ScreenSetting(1, 1))


            Case 3
                lblS3Z1.Text = DataBlock(ScreenSetting(2, 0))
                lblS3Z2.Text = DataBlock(ScreenSetting(2, 1))
                lblS3Z3.Text = DataBlock(ScreenSetting(2, 2))

            Case 4
                lblS4Z1.Text = DataBlock(ScreenSetting(3, 0))
                lblS4Z2.Text = DataBlock(ScreenSetting(3, 1))
                lblS4Z3.Text = DataBlock(ScreenSetting(3, 2))
                lblS4Z4.Text = DataBlock(ScreenSetting(3, 3))


            Case 5
                lblS5Z1.Text = DataBlock(ScreenSetting(4, 0))
                lblS5Z2.Text = DataBlock(ScreenSetting(4, 1))
                lblS5Z3.Text = DataBlock(ScreenSetting(4, 2))
                lblS5Z4.Text = DataBlock(ScreenSetting(4, 3))
                lblS5Z5.Text = DataBlock(ScreenSetting(4, 4))

            Case 6
                'All Measurement
                lblS6Z1.Text = DataBlock(0)
                lblS6Z2.Text = DataBlock(1)
                lblS6Z3.Text = DataBlock(2)
                lblS6Z4.Text = DataBlock(3)
                lblS6Z5.Text = DataBlock(4)
                lblS6Z6.Text = DataBlock(5)
                lblS6Z7.Text = DataBlock(6)
                lblS6Z8.Text = DataBlock(7)
                lblS6Z9.Text = DataBlock(8)

                lblS6Z10.Text = DataBlock(9)
                lblS6Z11.Text = DataBlock(10)
                lblS6Z12.Text = DataBlock(11)
                lblS6Z13.Text = DataBlock(12)
                lblS6Z14.Text = DataBlock(13)
                lblS6Z15.Text = DataBlock(14)
                lblS6Z16.Text = DataBlock(15)


                ' The continuation panel repeats only the first nine fields.
                lblS6Z1Cont.Text = DataBlock(0)
                lblS6Z2Cont.Text = DataBlock(1)
                lblS6Z3Cont.Text = DataBlock(2)
                lblS6Z4Cont.Text = DataBlock(3)
                lblS6Z5Cont.Text = DataBlock(4)
                lblS6Z6Cont.Text = DataBlock(5)
                lblS6Z7Cont.Text = DataBlock(6)
                lblS6Z8Cont.Text = DataBlock(7)
                lblS6Z9Cont.Text = DataBlock(8)

        End Select
    End Sub
    Private Sub UpdateGraph()
        ' There is one slot per sample. ReturnedData must hold at least 2 * NumSamples characters,
        ' because Mid$ returns an empty string past the end and Asc throws on it.
        Dim Data(NumSamples - 1) As Double
        Dim m, k As Integer
        Dim r As DataRow


        For m = 0 To UBound(Data)
            ' Each sample is two characters, high byte first: character codes 0 and 100 give 0 *
            ' 256 + 100 = 100, which becomes 10.0 after the scaling below.
            Data(m) = Asc(Mid$(ReturnedData, m * 2 + 1, 1)) * 256 + Asc(Mid$(ReturnedData, m * 2 + 2, 1))
            ' Values above 8191 are moved below zero by subtracting 65536. For example, codes 255
            ' and 156 give 65436, then -(65536 - 65436) = -100, which becomes -10.0 after the
            ' division by 10.
            If Data(m) > 8191 Then  'Negative Number
                Data(m) = -(65536 - Data(m))
            End If
            Data(m) = Data(m) / 10

        Next

        dt.Clear()
        CompactChart1.LineChart.MainAxis.FormatString = "{0}"
        CompactChart1.LineChart.PrimaryAxis.FormatString = "{0}"

        ' Rows are numbered from 1, so sample k - 1 is plotted at x = k. Both columns are String,
        ' so the numbers are stored as text.
        For k = 1 To UBound(Data) + 1
            r = dt.NewRow()
            r.Item(0) = k
            r.Item(1) = Data(k - 1)
            dt.Rows.Add(r)
        Next
        CompactChart1.DataSource = dt

        CompactChart1.LineChart.MainAxis.Minimum = 0
        ' The axis maximum is a sample count divided by SkipNum: with NumSamples 100 and SkipNum
        ' 2, the axis runs from 0 to 50.
        CompactChart1.LineChart.MainAxis.Maximum = NumSamples / SkipNum

        CompactChart1.LineChart.MainAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.WithDecadeSteps
        CompactChart1.LineChart.MainAxis.Unit = NumSamples + 1

    End Sub

    Private Sub tmrRead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRead.Tick
        ' Each tick runs one full query-and-display cycle, including the wait on
        ' frmMain.ComoActive.
        ReadData()
    End Sub


End Class
