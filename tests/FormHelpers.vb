' Shared by the tests: the forms run on the test thread, so no two test classes may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormHelpers

    ' A control of the form by its name, as the designer names it.
    Public Function Ctl(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Lets the form handle its events until the condition holds.
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Now.AddSeconds(10)
        While Not condition()
            If Now > deadline Then Throw New TimeoutException("the form did not get there")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Clicks a button after showing the tab it stands on, as PerformClick needs.
    Public Sub Click(form As Form, name As String)
        Dim button = Ctl(Of Button)(form, name)
        Dim page = button.Parent
        While page IsNot Nothing AndAlso Not TypeOf page Is TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        button.PerformClick()
    End Sub

    Public Sub Put(image As Byte(), at As Integer, text As String)
        Global.System.Text.Encoding.ASCII.GetBytes(text).CopyTo(image, at)
    End Sub

    ' A settings image as a configured device holds it, in the layout that Form1.Receive.vb reads.
    Public Function Sample() As Byte()
        Dim image(511) As Byte
        Put(image, 0, "N0CALL") : image(7) = 10 : Put(image, 9, "12345")
        Dim network As Byte() = {192, 168, 1, 50, 255, 255, 255, 0, 192, 168, 1, 1, 0, &H1A, &H2B, &H3C, &H4D, &H5E,
                                 10, 1, 2, 3, 10, 1, 2, 4, 10, 1, 2, 5}
        network.CopyTo(image, 16)
        image(46) = 1 : image(48) = 1 : image(51) = 1 : image(53) = 1
        Put(image, 64, "m/50")
        ' Beacon block: intervals 900 and 1800, voltage, SSID, type, table, symbol, position, comment.
        image(128) = 3 : image(129) = 132 : image(130) = 7 : image(131) = 8 : image(133) = 1 : image(135) = 1
        Put(image, 136, "!/-") : Put(image, 144, "5213.45N") : Put(image, 160, "02101.23E") : Put(image, 176, "iGate")
        ' Weather block: intervals 600 and 1200, SSID, type, table, symbol, LCD, position, comment.
        image(256) = 2 : image(257) = 88 : image(258) = 4 : image(259) = 176 : image(263) = 13
        Put(image, 264, "!/_") : image(267) = 1 : Put(image, 272, "5012.34N") : Put(image, 288, "01955.67E")
        Put(image, 304, "WX station")
        ' PTT, data format, digipeater, alarm, paths with their hops, digipeater paths, passcode.
        image(384) = 2 : image(385) = 1 : image(386) = 1 : image(387) = 200 : image(388) = 1
        image(391) = 1 : image(392) = 3 : image(393) = 1 : image(395) = 1 : image(399) = 1
        Put(image, 400, "WIDE1") : Put(image, 406, "1") : Put(image, 407, "WIDE2") : Put(image, 413, "2")
        Put(image, 416, "WIDE2") : Put(image, 422, "1")
        Put(image, 432, "WIDE1") : Put(image, 439, "WIDE2")
        Put(image, 496, GatewayTest.Passcode)
        Return image
    End Function

End Module

' A Form1 shown as the program shows it, with the stand-in gateway on loopback holding Sample.
Public MustInherit Class GatewayTest
    Implements IDisposable

    Public Const Passcode As String = "12345678"
    Protected ReadOnly ImageFile As String = IO.Path.GetTempFileName()
    Protected ReadOnly Device As Gateway
    Protected ReadOnly Window As New Form1()
    ' The texts of the message boxes that the form has shown; each is closed as it opens.
    Protected ReadOnly Messages As New List(Of String)
    Protected SaveAs As String
    Private WithEvents closer As New Timer With {.Interval = 50}

    Protected Sub New()
        IO.File.WriteAllBytes(ImageFile, Sample())
        Device = New Gateway(ImageFile, Passcode, "c090s010g015t077r010p020h55b1013")
        Device.Start()
        Window.Show()
        closer.Start()
    End Sub

    Protected ReadOnly Property Winsock As AxMSWinsockLib.AxWinsock
        Get
            Return Ctl(Of AxMSWinsockLib.AxWinsock)(Window, "GW1000Wsk")
        End Get
    End Property

    Protected Function Text(name As String) As String
        Return Ctl(Of Control)(Window, name).Text
    End Function

    Protected Sub Connect(Optional pass As String = Passcode)
        Ctl(Of TextBox)(Window, "TBIP").Text = "127.0.0.1"
        Ctl(Of TextBox)(Window, "TBPass").Text = pass
        Click(Window, "ButConnect")
        WaitFor(Function() Ctl(Of Button)(Window, "ButWrite").Enabled OrElse Messages.Count > 0)
    End Sub

    ' The gateway has not restarted: it still answers a Read, and its image is as it was.
    Protected Sub AssertNothingWasWritten()
        Click(Window, "ButRead")
        WaitFor(Function() Text("TBGenCallsign") = "N0CALL")
        Assert.Equal(Sample(), IO.File.ReadAllBytes(ImageFile))
    End Sub

    ' Closes each message box, and answers a Save dialog with SaveAs, or Cancel where it is Nothing.
    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs) Handles closer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is Form1).ToList()
            Dim buttons = box.Controls.OfType(Of Button)()
            If buttons.Any(Function(b) b.Text = "Save") Then
                If SaveAs IsNot Nothing Then box.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = SaveAs
                buttons.First(Function(b) b.Text = If(SaveAs Is Nothing, "Cancel", "Save")).PerformClick()
            Else
                Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(message?.GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Stop()
        Winsock.Close()
        Window.Dispose()
        Device.Stop()
        IO.File.Delete(ImageFile)
    End Sub

End Class
