Public Class ReadTests
    Inherits GatewayTest

    <Fact>
    Public Sub ConnectReadsTheImageAndTheStatusIntoEveryTab()
        Connect()
        Assert.Equal("N0CALL", Text("TBGenCallsign"))
        Assert.Equal({"192", "50", "1A"}, {Text("TBGenIP1"), Text("TBGenIP4"), Text("TBGenIPMac2")})
        ' "5213.45N" splits into 52 degrees, 13 minutes, 45 in the third box, and hemisphere N.
        Assert.Equal({"52", "13", "45", "N"}, {Text("TBBeaconLatDeg"), Text("TBBeaconLatMin"), Text("TBBeaconLatSec"), Text("CBBeaconLat")})
        ' Bytes 128 and 129 are 3 and 132, and 3 × 256 + 132 = 900.
        Assert.Equal("900", Text("TBBeaconIS"))
        Assert.Equal("WX station", Text("TBWXComment"))
        Assert.Equal("WIDE1", Text("TBDigiPath1"))
        Assert.True(Ctl(Of CheckBox)(Window, "CheckBoxIgateRFIS").Checked)
        ' The device's status takes image bytes 34..37, which hold 10.1.2.3.
        Assert.Equal("10.1.2.3", Text("LabStatusNetServerVal"))
        ' Bytes 0 and 9 of Sample are set, so the device reports login state 5.
        Assert.Equal(Window.MESSAGE_LOGON_SUCCESS, Text("LabStatusNetStatVal2"))
        ' These come from the weather line the base class gives the device. s010 is 10 mph, about
        ' 4.47 m/s, shown as 4. t077 gives (77 − 32) × 5 / 9 = 25. r010 gives 10 × 0.254 = 2.54
        ' mm.
        Assert.Equal("010 mph / 4 m/s", Text("LabStatusWXWindSpdVal"))
        Assert.Equal("077 degF / 25 degC", Text("LabStatusWXTempVal"))
        Assert.Equal("010 (0.01 inch) / 2.54 mm", Text("LabStatusWXRain1hVal"))
        Assert.True(Ctl(Of Button)(Window, "ButRead").Enabled AndAlso Ctl(Of Button)(Window, "ButWrite").Enabled)
    End Sub

    <Fact>
    Public Sub AReplyInPartsIsReadWhole()
        ' The parts end inside the image and inside the status lines.
        Device.Segment = 260
        Connect()
        Assert.Equal({"N0CALL", "12.0V", ""}, {Text("TBGenCallsign"), Text("LabStatusVolVal"), Text("RTBMon")})
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AWrongPasscodeGivesAMessageAndFillsNothing()
        ' The device compares the 8 characters after #HELLO with its passcode and answers #ERRPA.
        Connect("87654321")
        Assert.Equal({Window.MESSAGE_WRONG_PASSCODE}, Messages)
        Assert.Equal("", Text("TBGenCallsign"))
        Assert.False(Ctl(Of Button)(Window, "ButWrite").Enabled)
    End Sub
End Class

Public Class WriteTests
    Inherits GatewayTest

    <Fact>
    Public Sub WriteStoresWhatWasReadWithTheChangesAndDisconnects()
        Connect()
        Ctl(Of TextBox)(Window, "TBGenCallsign").Text = "N1CALL"
        Ctl(Of TextBox)(Window, "TBBeaconIS").Text = "1000"
        Ctl(Of TextBox)(Window, "TBWXComment").Text = "WX"
        Dim expected = Sample()
        Put(expected, 0, "N1CALL")
        ' 1000 = 3 × 256 + 232.
        expected(128) = 3 : expected(129) = 232
        ' "WX station" fills bytes 304..313. Writing "WX" leaves 304 and 305 and zeroes the eight
        ' after them.
        Array.Clear(expected, 306, 8)
        Click(Window, "ButWrite")
        WaitFor(Function() Text("ButConnect") = "Connect")
        ' The button can read Connect before the device has stored the packet, so the test also
        ' waits for the file to change.
        WaitFor(Function() Not IO.File.ReadAllBytes(ImageFile).SequenceEqual(Sample()))
        Assert.Equal(expected, IO.File.ReadAllBytes(ImageFile))
        Assert.Equal({Window.MESSAGE_TNC_RESTART}, Messages)
    End Sub

    <Fact>
    Public Sub APositionWrittenWithoutItsHemisphereReadsBack()
        Connect()
        Ctl(Of ComboBox)(Window, "CBBeaconLon").Text = ""
        Click(Window, "ButWrite")
        WaitFor(Function() Text("ButConnect") = "Connect")
        WaitFor(Function() Not IO.File.ReadAllBytes(ImageFile).SequenceEqual(Sample()))
        Messages.Clear()
        Connect()
        Assert.Empty(Messages)
        ' "02101.23E" gives 021, 01 and 23, and the cleared hemisphere reads back empty without a
        ' message.
        Assert.Equal({"021", "01", "23", ""}, {Text("TBBeaconLonDeg"), Text("TBBeaconLonMin"), Text("TBBeaconLonSec"), Text("CBBeaconLon")})
    End Sub

    <Fact>
    Public Sub WriteSendsNothingWithoutAnIpOrWithALatitudeAbove90()
        Connect()
        Ctl(Of TextBox)(Window, "TBGenIP1").Text = ""
        Click(Window, "ButWrite")
        Ctl(Of TextBox)(Window, "TBGenIP1").Text = "192"
        Ctl(Of TextBox)(Window, "TBBeaconLatDeg").Text = "91"
        Click(Window, "ButWrite")
        ' One message for each click shows that both checks stopped the write before anything was
        ' sent.
        Assert.Equal({Window.MESSAGE_NET_INVIP, "err"}, Messages)
        AssertNothingWasWritten()
    End Sub
End Class

Public Class ResetTests
    Inherits GatewayTest

    <Fact>
    Public Sub FactoryResetBlanksTheImageButItsPasscode()
        Connect()
        Click(Window, "ButStatusReset")
        ' On #INSTALL the device rewrites the file, keeping only bytes 496..511, and closes the
        ' connection. The stub then leaves sckConnected.
        WaitFor(Function() Winsock.CtlState <> MSWinsockLib.StateConstants.sckConnected)
        Dim blank(511) As Byte
        Put(blank, 496, Passcode)
        Assert.Equal(blank, IO.File.ReadAllBytes(ImageFile))
    End Sub

    <Fact>
    Public Sub RestartKeepsTheImage()
        Connect()
        Click(Window, "ButStatusRestart")
        WaitFor(Function() Winsock.CtlState <> MSWinsockLib.StateConstants.sckConnected)
        ' #RESET closes the connection without touching the file.
        Assert.Equal(Sample(), IO.File.ReadAllBytes(ImageFile))
    End Sub
End Class
