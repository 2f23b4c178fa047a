' Stand-in for the Winsock ActiveX control that the form hosts as GW1000Wsk: there is no COM here.
' Only the members the form calls, in the namespaces it names, over real TCP (System.Net.Sockets).
' Connect and receiving run asynchronously; every event is raised on the thread of the form.
Imports System.Net.Sockets

Namespace MSWinsockLib
    ''' <summary>
    ''' The real control also has the states sckOpen, sckListening, sckConnectionPending,
    ''' sckResolvingHost and sckHostResolved (1 to 5), which this stub neither declares nor ever
    ''' takes.
    ''' </summary>
    Public Enum StateConstants
        sckClosed = 0
        sckConnecting = 6
        sckConnected = 7
        sckClosing = 8
        sckError = 9
    End Enum
End Namespace

Namespace AxMSWinsockLib
    Public Class DMSWinsockControlEvents_DataArrivalEvent
        Public bytesTotal As Integer
        Public Sub New(bytesTotal As Integer)
            Me.bytesTotal = bytesTotal
        End Sub
    End Class

    ''' <summary>
    ''' The real control's error event also carries scode, source, help file, help context and
    ''' cancelDisplay; this stub passes only number and description.
    ''' </summary>
    Public Class DMSWinsockControlEvents_ErrorEvent
        Public number As Integer
        Public description As String
        Public Sub New(number As Integer, description As String)
            Me.number = number
            Me.description = description
        End Sub
    End Class

    Public Class AxWinsock
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event ConnectEvent(sender As Object, e As EventArgs)
        Public Event DataArrival(sender As Object, e As DMSWinsockControlEvents_DataArrivalEvent)
        Public Event [Error](sender As Object, e As DMSWinsockControlEvents_ErrorEvent)

        Public Property RemoteHost As String
        Public Property RemotePort As Integer
        Public Property OcxState As AxHost.State

        Private client As TcpClient
        Private state As MSWinsockLib.StateConstants = MSWinsockLib.StateConstants.sckClosed
        ' One entry a block received, handed out by GetData in the order of the DataArrival events.
        Private ReadOnly blocks As New Queue(Of Byte())

        Public ReadOnly Property CtlState As MSWinsockLib.StateConstants
            Get
                Return state
            End Get
        End Property

        ''' <summary>
        ''' Gives only the length of the oldest queued block, where the real control counts all data
        ''' waiting in its buffer.
        ''' </summary>
        Public ReadOnly Property BytesReceived As Integer
            Get
                Return If(blocks.Count = 0, 0, blocks.Peek().Length)
            End Get
        End Property

        ''' <summary>
        ''' Takes no arguments, unlike the real Connect, which also accepts an optional host and
        ''' port.
        ''' </summary>
        Public Sub Connect()
            If Not IsHandleCreated Then CreateHandle()
            Close()
            Dim c As New TcpClient()
            client = c
            state = MSWinsockLib.StateConstants.sckConnecting
            c.BeginConnect(RemoteHost, RemotePort, Sub(ar) Connected(c, ar), Nothing)
        End Sub

        Public Sub Close()
            If client IsNot Nothing Then client.Close()
            client = Nothing
            blocks.Clear()
            state = MSWinsockLib.StateConstants.sckClosed
        End Sub

        ' A String goes out as single-byte characters, a Byte() as it is.
        Public Sub SendData(data As Object)
            If state <> MSWinsockLib.StateConstants.sckConnected Then
                Throw New InvalidOperationException("Wrong protocol or connection state for the requested transaction or request")
            End If
            Dim bytes As Byte()
            If TypeOf data Is String Then
                bytes = Array.ConvertAll(CStr(data).ToCharArray(), Function(ch) CByte(AscW(ch) And &HFF))
            Else
                bytes = CType(data, Byte())
            End If
            client.GetStream().Write(bytes, 0, bytes.Length)
        End Sub

        ' Copies the oldest block received into the form's array, as far as it reaches.
        Public Sub GetData(data As Byte())
            If blocks.Count = 0 Then Exit Sub
            Dim block As Byte() = blocks.Dequeue()
            Array.Copy(block, data, Math.Min(block.Length, data.Length))
        End Sub

        Private Sub Connected(c As TcpClient, ar As IAsyncResult)
            Try
                c.EndConnect(ar)
            Catch ex As Exception
                Failed(c, ex)
                Exit Sub
            End Try
            OnFormThread(c, Sub()
                                state = MSWinsockLib.StateConstants.sckConnected
                                RaiseEvent ConnectEvent(Me, EventArgs.Empty)
                            End Sub)
            Receive(c, New Byte(4095) {})
        End Sub

        Private Sub Receive(c As TcpClient, buffer As Byte())
            Try
                c.GetStream().BeginRead(buffer, 0, buffer.Length, Sub(ar) Received(c, buffer, ar), Nothing)
            Catch ex As Exception
                Failed(c, ex)
            End Try
        End Sub

        Private Sub Received(c As TcpClient, buffer As Byte(), ar As IAsyncResult)
            Dim n As Integer
            Try
                n = c.GetStream().EndRead(ar)
            Catch ex As Exception
                Failed(c, ex)
                Exit Sub
            End Try
            ' On a remote close this stub only sets sckClosing; the real control also raises its
            ' Close event.
            If n = 0 Then
                ' The other side has closed the connection.
                OnFormThread(c, Sub() state = MSWinsockLib.StateConstants.sckClosing)
                Exit Sub
            End If
            Dim block(n - 1) As Byte
            Array.Copy(buffer, block, n)
            OnFormThread(c, Sub()
                                blocks.Enqueue(block)
                                RaiseEvent DataArrival(Me, New DMSWinsockControlEvents_DataArrivalEvent(n))
                            End Sub)
            Receive(c, buffer)
        End Sub

        Private Sub Failed(c As TcpClient, ex As Exception)
            Dim socketError = TryCast(ex.GetBaseException(), SocketException)
            Dim number As Integer = If(socketError Is Nothing, 0, socketError.ErrorCode)
            OnFormThread(c, Sub()
                                state = MSWinsockLib.StateConstants.sckError
                                RaiseEvent [Error](Me, New DMSWinsockControlEvents_ErrorEvent(number, ex.Message))
                            End Sub)
        End Sub

        ' Runs the action on the form's thread, unless the connection it belongs to has been closed.
        Private Sub OnFormThread(c As TcpClient, action As Action)
            If Not IsHandleCreated Then Exit Sub
            BeginInvoke(Sub() If c Is client Then action())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
