' Stand-in for the electrosurgical generator under test on the DUT link (ForceTriad shell, Force FX, CONMED frames); not the device itself.
''' <summary>
''' A console program on the far end of a pseudo-terminal pair whose near end the analyzer program
''' opens as "COM2": GeneratorStandIn PORT [VERSION]. It answers the DUT link's commands from
''' its own state and prints every command it receives ("&lt; ...") and every reply ("&gt; ...").
''' Its state is set on standard input: "version 3.60.1", "alarm 1" (remote alarm) or "alarm 0"
''' (normal).
''' </summary>
Module Generator

    ''' <summary>The prompt the ForceTriad shell ends each reply with.</summary>
    Const Prompt As String = "viper>"

    Private Version As String = "3.50.2"
    Private RemAlarm As String = "0"
    Private Shell As Boolean
    ''' <summary>Force FX settings as last set, by command (":FTM" mode, ":FTP" power ...).</summary>
    Private Settings As New Dictionary(Of String, String)
    Private Output As FileStream

    Sub Main(ByVal args() As String)
        If args.Length > 1 Then Version = args(1)
        Dim input As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Output = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        Dim control As New Threading.Thread(AddressOf ReadControl)
        control.IsBackground = True
        control.Start()
        Console.WriteLine("ready on " & args(0) & ", version " & Version)

        Dim line As String = ""
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit Do
            If b = &H22 And line = "" Then
                ReadFrame(input)
            ElseIf b = 10 Then
                Answer(line.TrimEnd(ChrW(13)))
                line = ""
            Else
                line = line & ChrW(b)
            End If
        Loop
    End Sub

    ''' <summary>Takes "version X" and "alarm 0/1" lines from standard input.</summary>
    Private Sub ReadControl()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Dim words() As String = Split(Trim(line), " ")
            If words(0) = "version" And words.Length > 1 Then Version = words(1)
            If words(0) = "alarm" And words.Length > 1 Then RemAlarm = words(1)
            Console.WriteLine("set " & Trim(line))
            line = Console.ReadLine()
        Loop
    End Sub

    ''' <summary>Answers one command line; "quit" leaves the shell unanswered.</summary>
    Private Sub Answer(ByVal cmd As String)
        If cmd = "" Then Exit Sub
        Console.WriteLine("< " & cmd)
        Dim reply As String = "unrecognized command"
        If cmd Like ":F[TGB][MP]#*" Then
            ' Force FX: :FTM0 .. :FBM2 set an output's mode, :FTP<W> :FGP<W> :FBP<W> its power;
            ' each is answered with the setting now held.
            Settings(Left(cmd, 4)) = Mid(cmd, 5)
            Send(Left(cmd, 4) & Settings(Left(cmd, 4)) & vbCrLf)
            Exit Sub
        End If
        If cmd = "viper" Then
            Shell = True
            reply = ""
        ElseIf Shell Then
            If cmd = "quit" Then
                Shell = False
                Exit Sub
            ElseIf cmd = "system.report.build" Then
                reply = Version
            ElseIf cmd = "read.remstatus" Then
                reply = RemAlarm
            ElseIf cmd.StartsWith("configure.") Or cmd.StartsWith("secure.script") Or cmd.StartsWith("debug.") Then
                reply = ""
            End If
        End If
        If reply <> "" Then reply = reply & vbCrLf
        If Shell Then reply = reply & Prompt
        Send(reply)
    End Sub

    ''' <summary>
    ''' A CONMED frame: after the 22 start byte, mode or setting byte, two value bytes and the
    ''' CRC-16 (polynomial 1021, start 0) of those three, high byte first; 23 62 stands for 22 and
    ''' 23 63 for 23. Frames are not answered.
    ''' </summary>
    Private Sub ReadFrame(ByVal input As FileStream)
        Dim frame(4) As Integer
        For i As Integer = 0 To 4
            frame(i) = input.ReadByte()
            If frame(i) = &H23 Then frame(i) = input.ReadByte() - &H40
        Next
        Dim crc As Integer = 0
        For i As Integer = 0 To 2
            For bit As Integer = 7 To 0 Step -1
                Dim top As Boolean = (crc And &H8000) <> 0
                crc = (crc << 1) And &HFFFF
                If top Xor ((frame(i) >> bit) And 1) = 1 Then crc = crc Xor &H1021
            Next
        Next
        Dim text As String = "CONMED"
        For i As Integer = 0 To 4
            text = text & " " & Hex(frame(i)).PadLeft(2, "0"c)
        Next
        If crc = frame(3) * 256 + frame(4) Then
            Console.WriteLine("< " & text)
        Else
            Console.WriteLine("< " & text & " (bad CRC)")
        End If
    End Sub

    Private Sub Send(ByVal text As String)
        Console.WriteLine("> " & Replace(text, vbCrLf, " "))
        Dim bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(text)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

End Module
