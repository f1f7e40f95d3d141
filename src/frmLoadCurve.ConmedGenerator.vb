' Builds serial commands for the device under test and sends them over frmMain.comBRIRODOR.
' BuildCONMEDCommand puts a mode command from lookup tables in DutCommand(0) and empties slots 1
' to 4. ConfigureCONMEDGenerator then sends DutCommand(0), and SetCONMEDPowerLevel builds a framed
' power command with a checksum into DutCommand(1) and sends it. Both senders set the port to
' 19200 baud, write comma-separated hex bytes with a 100 ms pause after each x-separated group,
' and leave the port closed.
Imports Resco.Controls.CompactChart
Partial Public Class frmLoadCurve
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the table by model index and output index, then takes the entry at the mode index.
    ''' Outputs 0 and 3 share one table, 1 and 4 another, and 2 uses the third. A model index other
    ''' than 0 or 1 leaves DutCommand(0) unchanged.
    ''' </summary>
    Private Sub BuildCONMEDCommand()
        Dim TempVal() As String
        Dim First As Integer
        Dim Second As Integer
        Dim Third As Integer
        ReDim TempVal(2)

        Select Case cboBRIRODORModel.SelectedIndex
            Case 0 ' Conmed 5000
                Select Case cboDutOutput.SelectedIndex
                    Case 0, 3 ' Blend Cut or Cut
                        DutCommand(0) = CONMED5000ModeCommandCut(cboDutMode.SelectedIndex)
                    Case 1, 4  ' Blend Coag or Coag
                        DutCommand(0) = CONMED5000ModeCommandCoag(cboDutMode.SelectedIndex)
                    Case 2 ' Bipolar
                        DutCommand(0) = CONMED5000ModeCommandBipo(cboDutMode.SelectedIndex)
                End Select
            Case 1  ' Conmed 2450
                Select Case cboDutOutput.SelectedIndex
                    Case 0, 3 ' Blend Cut or Cut
                        DutCommand(0) = CONMED2450ModeCommandCut(cboDutMode.SelectedIndex)
                    Case 1, 4  ' Blend Coag or Coag
                        DutCommand(0) = CONMED2450ModeCommandCoag(cboDutMode.SelectedIndex)
                    Case 2 ' Bipolar
                        DutCommand(0) = CONMED2450ModeCommandBipo(cboDutMode.SelectedIndex)
                End Select
        End Select

        ' Emptying slots 1 to 4 leaves only the new mode command, so a power command from an
        ' earlier setup is not carried over.
        DutCommand(1) = "" ' Clear any existing command
        DutCommand(2) = "" ' Clear any existing command
        DutCommand(3) = "" ' Clear any existing command
        DutCommand(4) = "" ' Clear any existing command

    End Sub

    ''' <summary>
    ''' Needs DutCommand(0) filled by BuildCONMEDCommand; an empty string splits to one empty entry,
    ''' which Byte.Parse rejects before any byte is written.
    ''' </summary>
    Public Sub ConfigureCONMEDGenerator()
        Dim LoopCnt1 As Integer
        Dim LoopCnt2 As Integer
        Dim InputStr() As String
        Dim TempVal() As String
        Dim j
        Dim i

        ' The port is closed before its rate changes and reopened below.
        If frmMain.comBRIRODOR.BaudRate <> 19200 Then
            If frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Close()
            frmMain.comBRIRODOR.BaudRate = 19200
        End If

        If Not frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Open()

        InputStr = Split(DutCommand(0), "x")
        ' Parse out each byte from the input string
        For LoopCnt1 = 0 To UBound(InputStr)
            TempVal = Split(InputStr(LoopCnt1), ",")
            For LoopCnt2 = 0 To UBound(TempVal)
                j = Byte.Parse(TempVal(LoopCnt2), System.Globalization.NumberStyles.HexNumber)
                frmMain.comBRIRODOR.BaseStream.WriteByte(CByte(j))
            Next
            Threading.Thread.Sleep(100)
        Next

        frmMain.comBRIRODOR.Close()

    End Sub

    ' Sets DUT Current Output Level
    Private Sub SetCONMEDPowerLevel(ByVal Power As String)
        ' Frame layout is mode byte, power high byte, power low byte and two checksum bytes, then
        ' escaped, prefixed with 22 and stored in DutCommand(1).
        Dim RetData() As String
        Dim RetVal As String
        Dim InputStr() As String
        Dim TempVal() As String
        Dim TempStr As String
        Dim LoopCnt1 As Integer
        Dim LoopCnt2 As Integer
        Dim LoopCnt3 As Integer
        Dim j
        Dim i
        ReDim TempVal(2)

        If frmMain.comBRIRODOR.BaudRate <> 19200 Then
            If frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Close()
            frmMain.comBRIRODOR.BaudRate = 19200
        End If

        If Not frmMain.comBRIRODOR.IsOpen Then frmMain.comBRIRODOR.Open()

        ' Configure Output Mode
        Select Case TriggerConfig(2)
            ' Both TriggerConfig(2) branches map TriggerConfig(3) the same way: 01 for outputs 0
            ' and 3, 02 for 1 and 4, 03 for 2.
            Case 0 ' Blend Cut 
                Select Case TriggerConfig(3)
                    Case 0, 3 ' Blend Cut or Cut
                        TempVal(0) = "01"
                    Case 1, 4  ' Blend Coag or Coag
                        TempVal(0) = "02"
                    Case 2 ' Bipolar
                        TempVal(0) = "03"
                End Select

            Case 1 ' Coagulate
                Select Case TriggerConfig(3)
                    Case 0, 3 ' Blend Cut or Cut
                        TempVal(0) = "01"
                    Case 1, 4  ' Blend Coag or Coag
                        TempVal(0) = "02"
                    Case 2 ' Bipolar
                        TempVal(0) = "03"
                End Select
        End Select

        ' Power is split into high and low hex bytes, e.g. 100 gives 00,64, while 300 gives Hex
        ' 12C, padded to 012C, so 01,2C.
        If CDbl(Power) < 256 Then
            TempVal(1) = "00"
            TempVal(2) = Hex(Power)
        Else
            TempStr = "0" & Hex(Power)
            TempVal(1) = Microsoft.VisualBasic.Left(TempStr, 2)
            TempVal(2) = Microsoft.VisualBasic.Right(TempStr, 2)
        End If
        ' The first two and last two characters of GetCrc's result become the two checksum bytes.
        RetVal = frmMain.fAutoSeqScreen.GetCrc(TempVal)
        RetData = Split(Join(TempVal, ",") & "," & Microsoft.VisualBasic.Left(RetVal, 2) & "," & Microsoft.VisualBasic.Right(RetVal, 2), ",")
        ' Any data or checksum byte equal to 22 becomes 23,62, and any equal to 23 becomes 23,63.
        ' The 22 test runs first, and its result "23,62" is not "23", so no byte is escaped twice.
        If InStr(Join(TempVal, ",") & "," & Microsoft.VisualBasic.Left(RetVal, 2) & "," & Microsoft.VisualBasic.Right(RetVal, 2), "22") Or  _
           InStr(Join(TempVal, ",") & "," & Microsoft.VisualBasic.Left(RetVal, 2) & "," & Microsoft.VisualBasic.Right(RetVal, 2), "23") Then
            For LoopCnt3 = 0 To UBound(RetData)
                If RetData(LoopCnt3) = "22" Then RetData(LoopCnt3) = "23,62" 
                If RetData(LoopCnt3) = "23" Then RetData(LoopCnt3) = "23,63"
            Next
        End If
        ' Since the leading 22 is added after escaping, it is the only bare 22 in the frame.
        DutCommand(1) = "22," & Join(RetData, ",")

        ' With no x in the frame, it goes out as one group followed by one 100 ms pause.
        InputStr = Split(DutCommand(1), "x")
        ' Parse out each byte from the input string
        For LoopCnt1 = 0 To UBound(InputStr)
            TempVal = Split(InputStr(LoopCnt1), ",")
            For LoopCnt2 = 0 To UBound(TempVal)
                j = Byte.Parse(TempVal(LoopCnt2), System.Globalization.NumberStyles.HexNumber)
                frmMain.comBRIRODOR.BaseStream.WriteByte(CByte(j))
            Next
            Threading.Thread.Sleep(100)
        Next

        frmMain.comBRIRODOR.Close()

    End Sub

End Class
