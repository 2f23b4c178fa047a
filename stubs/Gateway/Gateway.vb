' Stand-in for the gateway device, so that the configuration tool's jobs can run here. It listens on
' 127.0.0.1, port 60000, keeps the 512-byte settings image in a file and answers what the tool sends.
' Start: Gateway IMAGEFILE PASSCODE [WEATHER] [VOLTAGE]. A new image file starts as zeros with the
' passcode at bytes 496..503; WEATHER is the fixed-width weather status line.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class Gateway
    Public Const NoWeather As String = "c...s...g...t...r...p...h..b...."
    Public Const PlainVoltage As String = "12.0V"
    Private Shared ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
    Private Shared ReadOnly Tests As String() = {"#GATE_RF_TEST", "#GATE_IS_TEST", "#WX_RF_TEST", "#WX_IS_TEST"}

    Private ReadOnly imageFile As String
    Private ReadOnly weather As String
    Private ReadOnly voltage As String
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 60000)
    ' Where a test sets it, each answer goes out in pieces of this many bytes, a moment apart.
    Public Property Segment As Integer

    Public Sub New(imageFile As String, passcode As String, Optional weather As String = NoWeather, Optional voltage As String = PlainVoltage)
        Me.imageFile = imageFile
        Me.weather = weather
        Me.voltage = voltage
        If Not File.Exists(imageFile) Then
            Dim image(511) As Byte
            Latin1.GetBytes(passcode, 0, Math.Min(passcode.Length, 8), image, 496)
            File.WriteAllBytes(imageFile, image)
        End If
    End Sub

    Public Shared Sub Main(args As String())
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Gateway IMAGEFILE PASSCODE [WEATHER] [VOLTAGE]")
            Environment.Exit(2)
        End If
        Dim device As New Gateway(args(0), args(1), If(args.Length > 2, args(2), NoWeather), If(args.Length > 3, args(3), PlainVoltage))
        device.Start()
        Console.WriteLine("gateway stand-in listening on 127.0.0.1:60000")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Accept()
        Try
            Do
                Dim client = listener.AcceptTcpClient()
                Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                serving.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim buffer(4095) As Byte
            Dim packet = ""
            Try
                Do
                    Dim n = stream.Read(buffer, 0, buffer.Length)
                    If n = 0 Then Exit Do
                    packet &= Latin1.GetString(buffer, 0, n)
                    ' A greeting is at most 14 bytes, a write packet 526: wait for the rest of one.
                    If packet.StartsWith("#HELLO") AndAlso packet.Length > 14 AndAlso packet.Length < 526 Then Continue Do
                    Dim answer = Reply(packet)
                    packet = ""
                    If answer Is Nothing Then Exit Do
                    Dim bytes = Latin1.GetBytes(answer)
                    Dim size = If(Segment = 0, Math.Max(bytes.Length, 1), Segment)
                    For at = 0 To bytes.Length - 1 Step size
                        If at > 0 Then Thread.Sleep(100)
                        stream.Write(bytes, at, Math.Min(size, bytes.Length - at))
                    Next
                Loop
            Catch ex As IOException
                ' The tool has gone.
            End Try
        End Using
    End Sub

    ' The answer to one packet: Nothing where the device restarts and closes the connection.
    Private Function Reply(packet As String) As String
        SyncLock listener
            Dim image = File.ReadAllBytes(imageFile)
            Dim passcode = Field(image, 496, 16)
            If packet.StartsWith("#HELLO") AndAlso packet.Length = 526 Then
                If packet.Substring(6, 8) <> passcode Then Return "#ERRPA"
                File.WriteAllBytes(imageFile, Latin1.GetBytes(packet.Substring(14)))
                Return Nothing
            ElseIf packet.StartsWith("#HELLO") Then
                If packet.Substring(6) <> passcode Then Return "#ERRPA"
                Return "#HELLO" & Latin1.GetString(image) & Status(image)
            ElseIf packet = "#INSTALL" Then
                Dim blank(511) As Byte
                Array.Copy(image, 496, blank, 496, 16)
                File.WriteAllBytes(imageFile, blank)
                Return Nothing
            ElseIf packet = "#RESET" Then
                Return Nothing
            End If
            For Each test In Tests
                If packet.StartsWith(test) Then
                    If packet.Substring(test.Length) <> passcode Then Return "#ERRPA"
                    ' What the server sends starts with "# "; the RF tests' reports do not.
                    Return If(test.Contains("_IS_"), "# ", "") & Report(image, If(test.StartsWith("#WX"), &H100, &H80)) & vbCrLf
                End If
            Next
            Return ""
        End SyncLock
    End Function

    ' Firmware, APRS-IS server A, port, login state (5: callsign and APRS-IS passcode set), weather, voltage.
    Private Function Status(image As Byte()) As String
        Dim login = If(image(0) <> 0 AndAlso image(9) <> 0, "5", "0")
        Dim server = String.Join(".", image.Skip(34).Take(4))
        Return String.Join(vbCrLf, {"1.0", server, "14580", login, weather, voltage}) & vbCrLf
    End Function

    ' The position report of the beacon block (0x80) or the weather block (0x100), with its paths.
    Private Function Report(image As Byte(), block As Integer) As String
        Dim ssid = image(block + 7)
        Dim line = Field(image, 0, 7) & If(ssid = 0, "", "-" & ssid) & ">APRS"
        Dim paths = If(block = &H80, &H190, &H1A0)
        For Each p In {paths, paths + 7}
            If image(p) <> 0 Then line &= "," & Field(image, p, 6) & If(image(p + 6) = 0, "", "-" & Chr(image(p + 6)))
        Next
        Return line & ":!" & Field(image, block + &H10, 9) & "/" & Field(image, block + &H20, 10) &
            Field(image, block + &HA, 1) & Field(image, block + &H30, If(block = &H80, 56, 32))
    End Function

    ' Text of up to length bytes from start, ending at the first zero.
    Private Shared Function Field(image As Byte(), start As Integer, length As Integer) As String
        Dim count = 0
        While count < length AndAlso image(start + count) <> 0
            count += 1
        End While
        Return Latin1.GetString(image, start, count)
    End Function
End Class
