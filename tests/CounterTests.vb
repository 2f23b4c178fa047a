''' <summary>
''' Checks that the three character counters follow their text boxes when text is set in code, with
''' no gateway involved: "m/50" gives 4, "iGate on 2m" gives 11 and "WX" gives 2.
''' </summary>
Public Class CounterTests

    <Fact>
    Public Sub TypedTextShowsItsLengthInTheCounters()
        Using form As New Form1()
            form.Show()
            Ctl(Of TextBox)(form, "TBGenFilter").Text = "m/50"
            Ctl(Of TextBox)(form, "TBBeaconComment").Text = "iGate on 2m"
            Ctl(Of TextBox)(form, "TBWXComment").Text = "WX"
            Assert.Equal("4", Ctl(Of Label)(form, "LabGenCntVal").Text)
            Assert.Equal("11", Ctl(Of Label)(form, "LabBeaconCnt").Text)
            Assert.Equal("2", Ctl(Of Label)(form, "LabWXCnt").Text)
        End Using
    End Sub

End Class
