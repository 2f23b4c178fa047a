Public Class ConnectTests
    Inherits GatewayTest

    <Fact>
    Public Sub ConnectWhereNothingListensGivesAMessageAndTheConnectStateBack()
        ' With the device stopped, nothing listens on port 60000, so the stub raises its Error
        ' event and Connect's wait ends on the first message.
        Device.Stop()
        Connect()
        Assert.Single(Messages)
        Assert.Equal("Connect", Text("ButConnect"))
        Assert.Equal(Cursors.Default, Window.Cursor)
        Assert.Equal(MSWinsockLib.StateConstants.sckClosed, Winsock.CtlState)
    End Sub

    <Fact>
    Public Sub DisconnectClosesTheConnectionAndDisablesReadAndWrite()
        Connect()
        Click(Window, "ButConnect")
        Assert.Equal("Connect", Text("ButConnect"))
        Assert.False(Ctl(Of Button)(Window, "ButRead").Enabled OrElse Ctl(Of Button)(Window, "ButWrite").Enabled)
        Assert.Equal(MSWinsockLib.StateConstants.sckClosed, Winsock.CtlState)
    End Sub

    <Fact>
    Public Sub CommandsWithoutAConnectionSayTheNetworkIsNotAvailable()
        For Each button In {"ButBeaconRF", "ButWXIS", "ButStatusReset", "ButStatusRestart"}
            Click(Window, button)
        Next
        ' Each of the four clicks gives exactly one message, all with the same text.
        Assert.Equal(Enumerable.Repeat(Window.MESSAGE_NET_NA, 4), Messages)
    End Sub

    <Fact>
    Public Sub ANewWindowShowsTheAddressOfTheLastConnect()
        Ctl(Of TextBox)(Window, "TBIP").Text = "localhost"
        Click(Window, "ButConnect")
        ' A second Form1 shows the address the first one connected to, so that address outlives
        ' the form instance.
        Using restarted As New Form1()
            restarted.Show()
            Assert.Equal("localhost", Ctl(Of TextBox)(restarted, "TBIP").Text)
        End Using
    End Sub
End Class
