''' <summary>
''' Tests changing the gateway passcode from the General tab. After a write with the current
''' passcode and two equal new ones, the device stores the new passcode at image bytes 496..503. The
''' old passcode then gives the wrong-passcode message and the new one reads the image.
''' </summary>
Public Class PasscodeTests
    Inherits GatewayTest

    Private Sub TypePasscodes(current As String, [new] As String, again As String)
        Ctl(Of TextBox)(Window, "TBGenPassCurr").Text = current
        Ctl(Of TextBox)(Window, "TBGenPassNew").Text = [new]
        Ctl(Of TextBox)(Window, "TBGenPassAgn").Text = again
    End Sub

    <Fact>
    Public Sub WriteAppliesTheNewPasscode()
        Connect()
        TypePasscodes(Passcode, "87654321", "87654321")
        Click(Window, "ButWrite")
        WaitFor(Function() Text("ButConnect") = "Connect")
        Messages.Clear()
        Connect()
        Assert.Equal({Window.MESSAGE_WRONG_PASSCODE}, Messages)
        Click(Window, "ButConnect")
        Messages.Clear()
        Connect("87654321")
        Assert.Equal("N0CALL", Text("TBGenCallsign"))
    End Sub

    <Fact>
    Public Sub AWrongCurrentPasscodeOrAMismatchedNewOneSendsNothing()
        Connect()
        TypePasscodes("00000000", "87654321", "87654321")
        Click(Window, "ButWrite")
        TypePasscodes(Passcode, "87654321", "87654322")
        Click(Window, "ButWrite")
        ' The two checks each show their own message, and because nothing was sent, the image
        ' stays as Sample.
        Assert.Equal({Window.MESSAGE_CHANGE_PASSCODE_1, Window.MESSAGE_CHANGE_PASSCODE_2}, Messages)
        AssertNothingWasWritten()
    End Sub
End Class
