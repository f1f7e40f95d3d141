''' <summary>The analyzer link: frmMain's exchanges with the measuring board on hHc12.</summary>
Public Class AnalyzerTests

    ''' <summary>
    ''' Read:ALL? fields are parsed with the invariant culture, so a machine whose decimal separator
    ''' is a comma still accepts "12.5".
    ''' </summary>
    Private Shared ReadOnly Invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    <Fact>
    Public Sub ASettingIsReadBackInShortAndLongForms()
        Dim f As frmMain = Program.Main()
        ' The current values are read before anything changes, and they are written back before
        ' the asserts, so a failing assertion still leaves the board as it was found.
        Dim minTemp As String = f.BrirodorWrite("syst:mint?")
        Dim backLight As String = f.BrirodorWrite("syst:back?")
        f.BrirodorWrite("syst:mint 31")
        f.BrirodorWrite("system:backlight 40")
        ' The long form "system:backlight" and the upper-case "SYST:MINT?" must reach the same
        ' settings as the short lower-case forms.
        Dim readMinTemp As String = f.BrirodorWrite("SYST:MINT?")
        Dim readBackLight As String = f.BrirodorWrite("syst:back?")
        f.BrirodorWrite("syst:mint " & minTemp)
        f.BrirodorWrite("syst:back " & backLight)
        Assert.Equal("31", readMinTemp)
        Assert.Equal("40", readBackLight)
        Assert.False(f.ComoActive)
    End Sub

    <Fact>
    Public Sub ReadAllFollowsTheLoadAndTheFootSwitch()
        Dim f As frmMain = Program.Main()
        ' conf:load:val? answers in tenths of an ohm while SetLoadValue and "conf:load:val" take
        ' ohms, so the restore divides by 10: a reply of "500" goes back as 50.
        Dim load As String = f.BrirodorWrite("conf:load:val?")
        f.SetLoadValue("200")
        ' This reading is taken before "syst:foot 1", so no power is applied yet.
        Dim idle() As String = Split(f.BrirodorWrite("Read:ALL?"), ",")
        f.BrirodorWrite("syst:foot 1")
        Dim at200() As String = Split(f.BrirodorWrite("Read:ALL?"), ",")
        f.SetLoadValue("50")
        Dim at50() As String = Split(f.BrirodorWrite("Read:ALL?"), ",")
        f.BrirodorWrite("syst:foot 0")
        f.SetLoadValue(CStr(Val(load) / 10))

        For Each reading() As String In New String()() {idle, at200, at50}
            ' Each reply must be exactly 16 comma-separated fields, and each field must parse as a
            ' number.
            Assert.Equal(16, reading.Length)
            For Each field As String In reading
                Assert.True(Double.TryParse(field, Globalization.NumberStyles.Float, Invariant, Nothing), field)
            Next
        Next
        ' Unkeyed, the readings say "no power applied" (frmPower.LeakageAndLoadConfig.vb's guard).
        Assert.True(Val(idle(0)) <= 2.5 AndAlso Val(idle(1)) <= 25)
        ' Once keyed, the third field must be above zero.
        Assert.True(Val(at200(2)) > 0)
        ' Fields 0 and 1 are compared as voltage and current: 50 ohms should draw more current
        ' than 200 ohms and have less voltage across it.
        Assert.True(Val(at50(1)) > Val(at200(1)), "a smaller load draws more current")
        Assert.True(Val(at50(0)) < Val(at200(0)), "and has less voltage across it")
    End Sub

    <Fact>
    Public Sub ReadBufferKeepsEveryByteOfTheWaveform()
        Dim f As frmMain = Program.Main()
        Dim load As String = f.BrirodorWrite("conf:load:val?")
        f.BrirodorWrite("conf:load:val 2000")
        f.BrirodorWrite("syst:foot 1")
        ' 512 bytes hold 256 two-byte samples; the load is raised to 2000 ohms and the foot switch
        ' keyed first.
        Dim data As String = f.ReadBuffer("Read:section 1,1?", 512, True)
        f.BrirodorWrite("syst:foot 0")
        f.BrirodorWrite("conf:load:val " & Val(load) / 10)

        ' A length of exactly 512 shows that no byte was lost, whatever its value.
        Assert.Equal(512, Len(data))
        Dim negative As Integer = 0
        For i As Integer = 0 To 255
            ' Decoded as frmPower.MeasurementAndGraph.vb does: a negative sample's high byte is 0xE0 or more.
            Dim sample As Integer = Asc(Mid(data, i * 2 + 1, 1)) * 256 + Asc(Mid(data, i * 2 + 2, 1))
            ' Above 8191 the value is taken as 16-bit two's complement: 65535 becomes
            ' -(65536-65535) = -1.
            If sample > 8191 Then sample = -(65536 - sample) : negative += 1
            Assert.InRange(sample, -8191, 8191)
        Next
        ' At least one negative sample is needed, so the sign branch above is exercised.
        Assert.True(negative > 0)
    End Sub

    <Fact>
    Public Sub InImpedanceModeTheLoadIsInterpolatedFromTheTable()
        Dim f As frmMain = Program.Main()
        Dim load As String = f.BrirodorWrite("conf:load:val?")
        ' Mode and table are saved so that they can be put back before the asserts.
        Dim mode As Boolean = f.LoadImpedanceMode
        Dim table() As String = f.LoadImpedanceTable
        f.LoadImpedanceMode = True
        ' The rows are not in order, so these results hold only if the lookup finds the bracketing
        ' pair whatever the order.
        f.LoadImpedanceTable = New String() {"200,250", "0,0", "100,120"}
        f.SetLoadValue("185")
        Dim between As String = f.BrirodorWrite("conf:load:val?")
        f.SetLoadValue("380")
        Dim beyond As String = f.BrirodorWrite("conf:load:val?")
        f.LoadImpedanceMode = mode
        f.LoadImpedanceTable = table
        f.SetLoadValue(CStr(Val(load) / 10))

        ' 185 lies halfway between 120 and 250, so it maps halfway between 100 and 200: 150 ohms,
        ' read back as 1500 tenths. 380 lies 130 past 250 and follows the last segment's slope of
        ' 100/130 to 300 ohms, which is 3000.
        Assert.Equal("1500", between)
        Assert.Equal("3000", beyond)
    End Sub

    <Fact>
    Public Sub StartUpShowsWhatTheBoardReports()
        Dim f As frmMain = Program.Main()
        Dim firmware As String = f.BrirodorWrite("syst:ver?")
        ' The software label must show the version of the assembly that contains frmMain.
        Dim software As String = GetType(frmMain).Assembly.GetName.Version.ToString
        Assert.Equal(firmware, f.lblFirmware.Text)
        Assert.Equal(firmware, f.fToolsScreen.lblFirmware.Text)
        Assert.Equal(software, f.lblSoftware.Text)
        Assert.Equal(software, f.fToolsScreen.lblSoftware.Text)
        Assert.Equal("6.0.0", f.lblOsVersion.Text)
        Assert.Equal("6.0.0", f.fToolsScreen.lblOsVersion.Text)
        Assert.Equal(f.BrirodorWrite("cal:set_serial_number?"), f.lblSerialNumber.Text)
        ' The board gives the calibration date with commas, and the labels show it with slashes:
        ' "1,2,3" becomes "1/2/3".
        Dim calDate As String = Replace(f.BrirodorWrite("cal:set_caldate?"), ",", "/")
        Assert.Equal(calDate, f.lblCalDueDate.Text)
        Assert.Equal("Cal Due: " & calDate, f.lblCalDue.Text)
    End Sub

End Class
