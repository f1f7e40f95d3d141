' Saves load curve results to comma-separated .crv files, reads them back into the chart and grid,
' and keeps the device selection combo boxes in step. Saving and loading both set up the shared
' frmMain.fLoadSave dialog (start path, root, file type) before showing it, and an empty
' FullFilename is treated as a cancel. LoadDataFromFile rebuilds the shared table dt and the
' chart's series from the file's header row, so each data column and its series carry the same
' name, then switches the form to the graph view. The selection handlers cascade: a manufacturer
' fills the models, a model fills the outputs and modes, and an output refills the modes.
Imports System.IO

Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    'This subroutine writes the Curve data to a file
    Private Sub imgSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSave.Click
        Dim FilenameCurve As String
        Dim rowdata As String
        Dim i As Integer
        Dim j As Integer
        frmMain.sndKeyClick.Play()
        ' FilenameCurve starts empty so that a cancelled dialog leaves it empty and the check
        ' below returns without writing anything.
        FilenameCurve = ""
        'set default path and prepare file select form for saving new file
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".crv"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            FilenameCurve = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        Show()

        If FilenameCurve = "" Then
            Exit Sub
        End If
        ' An existing file is overwritten only after the user answers Yes; No returns before the
        ' file is opened.
        If File.Exists(FilenameCurve) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If


        Using sw As StreamWriter = New StreamWriter(FilenameCurve)

            rowdata = ""
            ' The layout written here is the one LoadDataFromFile expects: this exact title line,
            ' a Versions line, a header line of column names, then one comma-separated line per
            ' data row.
            sw.WriteLine("BRIRODOR-2400 Load Curve Data")

            ' The fields are firmware, software, OS version, serial number and calibration due
            ' date. The loader only checks for the "Versions: " text and skips the line, so none
            ' of these values are read back.
            sw.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," & frmMain.fToolsScreen.lblSoftware.Text & "," & frmMain.fToolsScreen.lblOsVersion.Text & "," & frmMain.lblSerialNumber.Text & "," & frmMain.lblCalDueDate.Text)
            ' Each name is followed by a comma and the last one is trimmed off below, e.g. columns
            ' Load and Power give "Load,Power," and then "Load,Power".
            For i = 0 To dt.Columns.Count - 1
                rowdata = rowdata & dt.Columns(i).ColumnName & ","
            Next


            rowdata = Strings.Left(rowdata, Len(rowdata) - 1)

            sw.WriteLine(rowdata)

            For i = 0 To dt.Rows.Count - 1

                rowdata = ""
                For j = 0 To dt.Columns.Count - 1
                    ' Cell values are taken through DataGrid1 by row i and column j, not from dt,
                    ' and are trimmed of their trailing comma in the same way as the header.
                    rowdata = rowdata & DataGrid1.Item(i, j) & ","
                Next
                rowdata = Strings.Left(rowdata, Len(rowdata) - 1)
                sw.WriteLine(rowdata)


            Next
            sw.Close()
        End Using
    End Sub

    'This subroutine lets the user select a data file and loads it
    Private Sub imgLoadFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoadFile.Click
        Dim LoadFileName As String
        frmMain.sndKeyClick.Play()
        LoadFileName = ""
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select File to Load"
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.FileType = ".crv"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.UpdateFileList()
        If frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadFileName = frmMain.fLoadSave.FullFilename
        End If
        frmMain.fLoadSave.Hide()
        frmMain.fLoadSave.lblPath.Text = "\Configuration"

        If LoadFileName = "" Then
            Exit Sub
        Else
            LoadDataFromFile(LoadFileName)
        End If
    End Sub

    'This subroutine loads data from the selected file
    Public Sub LoadDataFromFile(ByVal LoadFileName As String)
        ' Takes the text between the last "\" and the last ".", e.g. "\Data\run1.crv" has "\" at
        ' position 6 and "." at 11, so Mid starts at 7 for 4 characters and gives "run1".
        lblFileName.Text = "Filename: " & Mid(LoadFileName, InStrRev(LoadFileName, "\", -1) + 1, InStrRev(LoadFileName, ".", -1) - (InStrRev(LoadFileName, "\", -1) + 1))
        lblFileName.Visible = True
        ' Any exception in the block below, such as non-numeric text or a file with no data rows,
        ' ends in the generic message. By then the columns, series and rows may already have been
        ' replaced.
        Try


            Using sr As StreamReader = New StreamReader(LoadFileName)
                Dim rowdata, line As String
                Dim rowdata2() As String = {""}
                Dim arrColumns() As String
                Dim i As Integer
                Dim j As Integer
                Dim newRow As DataRow
                line = sr.ReadLine()
                ' The title must match exactly. If it doesn't, the method returns before the table
                ' or chart is touched.
                If line <> "BRIRODOR-2400 Load Curve Data" Then
                    GalveviaMsgbox("Error Reading File", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                rowdata = sr.ReadLine()
                ' The Versions line is optional: when present, the header is on the third line,
                ' otherwise the second line is the header. The text compare makes the match
                ' case-insensitive.
                If InStr(rowdata, "Versions: ", CompareMethod.Text) >= 1 Then
                    line = sr.ReadLine()
                Else
                    line = rowdata
                End If
                rowdata2 = Split(line, ",")
                ' The first two series and columns are kept and renamed from the first two header
                ' fields. Everything past them is removed, and each further field adds a red line
                ' series and a column with the same name, e.g. "Load,Power,Current" gives three
                ' columns and three series.
                Do While chtPowerCurve.Series.Count > 2
                    chtPowerCurve.Series.Remove(chtPowerCurve.Series.Item(2))
                Loop
                Do While dt.Columns.Count > 2
                    dt.Columns.Remove(dt.Columns(2))
                Loop

                For i = 0 To UBound(rowdata2)
                    If i < 2 Then
                        dt.Columns(i).ColumnName = rowdata2(i)
                        CType(chtPowerCurve.Series(i), Resco.Controls.CompactChart.SeriesByColumn).ColumnName = rowdata2(i)
                    Else
                        Dim SeriesToAdd As New Resco.Controls.CompactChart.SeriesByColumn
                        SeriesToAdd.Color = Color.Red
                        SeriesToAdd.DisplayType = Resco.Controls.CompactChart.SeriesDisplay.Line
                        dt.Columns.Add(rowdata2(i), Type.GetType("System.String"))
                        SeriesToAdd.ColumnName = rowdata2(i)
                        chtPowerCurve.Series.Add(SeriesToAdd)
                    End If
                Next

                ' Old rows are cleared only after the column layout has been rebuilt for the new
                ' file.
                dt.Clear()

                chtPowerCurve.LineChart.MainAxis.FormatString = "{0}"
                chtPowerCurve.LineChart.PrimaryAxis.FormatString = "{0}"
                ' Reading stops when ReadLine returns Nothing at end of file. Blank lines are
                ' skipped because VB treats an empty string as equal to vbNullString. Each field
                ' goes through CType to Decimal, so non-numeric text, or more fields than columns,
                ' throws into the Catch.
                Do
                    line = sr.ReadLine()
                    If line <> vbNullString Then
                        newRow = dt.NewRow()

                        arrColumns = Split(line, ",")
                        For j = 0 To UBound(arrColumns)
                            newRow(j) = CType(arrColumns(j), Decimal)

                        Next
                        dt.Rows.Add(newRow)
                    End If

                Loop While (line Is Nothing) = False

                sr.Close()


                chtPowerCurve.DataSource = dt


                ' The main axis runs from the first row's first value to the last row's first
                ' value, so it spans all the data only when the file lists them in ascending
                ' order. The unit is a fifth of that range, e.g. 0 to 100 gives 20.
                chtPowerCurve.LineChart.MainAxis.Minimum = dt.Rows(0).Item(0)
                chtPowerCurve.LineChart.MainAxis.Maximum = dt.Rows(dt.Rows.Count - 1).Item(0)
                chtPowerCurve.LineChart.PrimaryAxis.AxisComputation = Resco.Controls.CompactChart.AxisComputation.Automatic
                chtPowerCurve.LineChart.MainAxis.Unit = (chtPowerCurve.LineChart.MainAxis.Maximum - chtPowerCurve.LineChart.MainAxis.Minimum) / 5
                chtPowerCurve.LineChart.PrimaryAxis.CrossingValue = 0
                chtPowerCurve.LineChart.MainAxis.CrossingValue = 0

                pnlCurveGraph.Visible = True
                pnlCurveConfig.Visible = False
                pnlCurveMenu.Visible = False
                ' The form is left as after a finished run: AbortTest is cleared and the abort
                ' button reads "Close", which imgAbort_MouseDown uses to close instead of abort.
                AbortTest = False
                imgAbort.TextDefault = "Close"
                imgSave.Visible = True
                imgView.Visible = True
                imgView.Checked = False
                txtResponse.Visible = False
                ' The grid gets 51 pixels per column plus 23, or plus 48 when there are more than
                ' 9 rows, capped at 295. For example, 3 columns and 12 rows give 201. Setting Left
                ' to 320 minus the width right-aligns it.
                If dt.Rows.Count > 9 Then
                    DataGrid1.Width = dt.Columns.Count * 51 + 48
                Else
                    DataGrid1.Width = dt.Columns.Count * 51 + 23
                End If
                If DataGrid1.Width > 295 Then
                    DataGrid1.Width = 295
                End If
                DataGrid1.Top = 0
                DataGrid1.Left = 320 - DataGrid1.Width
                DataGrid1.DataSource = dt
                ' The grid starts hidden and the view button unchecked, so the two agree until
                ' imgView_MouseDown changes them.
                DataGrid1.Visible = False
                imgView.Checked = False
            End Using

        Catch ex As Exception
            GalveviaMsgbox("The file could not be read:", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub
    Private Sub cboBRIRODORMan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBRIRODORMan.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        cmdMain.Focus()
        cboBRIRODORModel.Items.Clear()
        ' Manufacturer index 0 lists one model and index 1 lists two, so the model index read by
        ' the other handlers depends on this list order.
        Select Case cboBRIRODORMan.SelectedIndex
            Case 0
                cboBRIRODORModel.Items.Add("Force FX")
            Case 1  'CONMED
                cboBRIRODORModel.Items.Add("System 5000")
                cboBRIRODORModel.Items.Add("System 2450")
        End Select
        ' Setting the index fires cboBRIRODORModel_SelectedIndexChanged, which refills the output and
        ' mode lists.
        cboBRIRODORModel.SelectedIndex = 0


    End Sub

    Private Sub cboBRIRODORModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBRIRODORModel.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        cmdMain.Focus()
        Dim i As Integer
        cboDutOutput.Items.Clear()
        cboDutMode.Items.Clear()
        Dim strOutputList() As String
        Dim strOutputModeList() As String
        ' Both lists start as two "0" strings, converted from the Integer literals, and keep them
        ' whenever no Case below assigns that list.
        strOutputModeList = {0, 0}
        strOutputList = {0, 0}
        Select Case cboBRIRODORMan.SelectedIndex
            Case 0
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0  'Force FX

                        'load Cut mode outputs into output combox list

                        strOutputList = DutForceFxOutputList
                        ' Each output's modes are stored as one comma-separated string, and
                        ' element 0 belongs to the first output, the one selected by default.
                        strOutputModeList = Split(DutForceFxOutputMode(0), ",")

                    Case 1  'Triad
                        strOutputList = DutTriadOutputList
                        strOutputModeList = Split(DutTriadOutputMode(0), ",")
                End Select
            Case 1  'CONMED
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0  'System 5000
                        strOutputList = DutCONMEDSys5000OutputList
                        strOutputModeList = Split(DutCONMEDSys5000OutputMode(0), ",")
                    Case 1  'System 2450
                        strOutputList = DutCONMEDSys2450OutputList

                End Select


        End Select
        For i = 0 To UBound(strOutputList)
            cboDutOutput.Items.Add(strOutputList(i))
        Next
        For i = 0 To UBound(strOutputModeList)
            cboDutMode.Items.Add(strOutputModeList(i))
        Next

        ' Because the lists were just cleared, setting index 0 fires
        ' cboDutOutput_SelectedIndexChanged, which rebuilds the mode list for that output.
        cboDutOutput.SelectedIndex = 0
        cboDutMode.SelectedIndex = 0
    End Sub

    Private Sub cboDutOutput_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDutOutput.SelectedIndexChanged
        frmMain.sndOptSelect.Play()
        cmdMain.Focus()
        cboDutMode.Items.Clear()
        Dim i As Integer
        Dim strOutputModeList() As String
        strOutputModeList = {0, 0}
        Select Case cboBRIRODORMan.SelectedIndex
            Case 0
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0  'Force FX
                        ' The mode string is chosen by the selected output's index, so the order
                        ' of the output list must match the order of the mode array.
                        strOutputModeList = Split(DutForceFxOutputMode(cboDutOutput.SelectedIndex), ",")

                    Case 1  'Triad
                        strOutputModeList = Split(DutTriadOutputMode(cboDutOutput.SelectedIndex), ",")
                End Select
            Case 1  'CONMED
                Select Case cboBRIRODORModel.SelectedIndex
                    Case 0  'System 5000
                        strOutputModeList = Split(DutCONMEDSys5000OutputMode(cboDutOutput.SelectedIndex), ",")
                    Case 1  'System 2450
                        strOutputModeList = Split(DutCONMEDSys2450OutputMode(cboDutOutput.SelectedIndex), ",")

                End Select

        End Select
        For i = 0 To UBound(strOutputModeList)
            cboDutMode.Items.Add(strOutputModeList(i))
        Next

        cboDutMode.SelectedIndex = 0
        ' The Watts/Amps choice is shown only for manufacturer 0, model 1 and an output index
        ' above 4. In every other case Watts is checked before the options are hidden, so a hidden
        ' control never leaves Amps selected.
        If cboBRIRODORMan.SelectedIndex = 0 And cboBRIRODORModel.SelectedIndex = 1 And cboDutOutput.SelectedIndex > 4 Then
            optPowerWatts.Visible = True
            optPowerAmps.Visible = True
        Else
            optPowerWatts.Checked = True
            optPowerWatts.Visible = False
            optPowerAmps.Visible = False
        End If


    End Sub

    Private Sub imgView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgView.MouseDown
        frmMain.sndKeyClick.Play()
        ' The grid's visibility follows the view button's checked state.
        DataGrid1.Visible = imgView.Checked


    End Sub

    ''' <summary>
    ''' During a run the button aborts it (the run stops at its next check); once the run is over it
    ''' reads "Close" and closes the graph, as the Main button does.
    ''' </summary>
    Private Sub imgAbort_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgAbort.MouseDown
        ' The caption text is the state flag: LoadDataFromFile sets "Close", so changing that
        ' wording here or there breaks the switch between closing and aborting.
        If imgAbort.TextDefault = "Close" Then
            cmdMain_Click(sender, e)
        Else
            frmMain.sndKeyClick.Play()
            AbortTest = True
        End If
    End Sub

End Class
