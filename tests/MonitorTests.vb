''' <summary>
''' Tests the monitor tab. The test buttons make the device send a position report built from
''' Sample, and the form appends it to RTBMon. Send waits for DataArrival events that the handler
''' counts in arrivals, so each answer is in before the checks run.
''' </summary>
Public Class MonitorTests
    Inherits GatewayTest

    Private arrivals As Integer

    Private Sub Send(button As String)
        Dim before = arrivals
        Click(Window, button)
        WaitFor(Function() arrivals > before)
    End Sub

    Private Sub ConnectCounting()
        Connect()
        AddHandler Winsock.DataArrival, Sub(sender, e) arrivals += 1
    End Sub

    <Fact>
    Public Sub TestAnswersShowAndServerDataHidesOnRequest()
        ConnectCounting()
        Send("ButBeaconRF")
        ' The SSID is byte 135 = 1. The paths are WIDE1-1 and WIDE2-2 from bytes 400 and 407, and
        ' the symbol "-" is byte 138.
        Assert.Contains("N0CALL-1>APRS,WIDE1-1,WIDE2-2:!5213.45N/02101.23E-iGate", Text("RTBMon"))
        Ctl(Of CheckBox)(Window, "CheckBoxMonData").Checked = True
        Send("ButBeaconIS")
        ' Answers to the IS tests start with "# ", and with CheckBoxMonData checked the form
        ' leaves them out of the log.
        Assert.DoesNotContain("# ", Text("RTBMon"))
        Ctl(Of CheckBox)(Window, "CheckBoxMonData").Checked = False
        Send("ButBeaconIS")
        Assert.Contains("  # N0CALL-1>APRS,WIDE1-1,WIDE2-2:!5213.45N/02101.23E-iGate", Text("RTBMon"))
    End Sub

    <Fact>
    Public Sub WeatherIsTestReachesTheGatewayAndShowsItsAnswer()
        ConnectCounting()
        Send("ButWXIS")
        ' The SSID is byte 263 = 13. There is only one path, because byte 423 is zero. The symbol
        ' "_" is byte 266.
        Assert.Contains("  # N0CALL-13>APRS,WIDE2-1:!5012.34N/01955.67E_WX station", Text("RTBMon"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheLog()
        Ctl(Of RichTextBox)(Window, "RTBMon").AppendText("N0CALL>APRS:>traffic")
        Click(Window, "ButMonClear")
        Assert.Equal("", Text("RTBMon"))
    End Sub

    <Fact>
    Public Sub SaveLogWritesTheLogAndCancelWritesNothing()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Ctl(Of RichTextBox)(Window, "RTBMon").AppendText("first line" & vbLf & "second line")
        Click(Window, "ButMonSave")
        ' SaveAs is still Nothing, so the closer presses Cancel on the first dialog.
        Assert.False(IO.File.Exists(file))
        SaveAs = file
        Click(Window, "ButMonSave")
        Assert.Equal("first line" & vbLf & "second line", IO.File.ReadAllText(file))
        IO.File.Delete(file)
    End Sub
End Class
