Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the settings image from a "#HELLO" reply. The receive handler fills indices 0 to 511
    ''' from RX(6) onward, so the upper bound of 512 leaves one extra element.
    ''' </summary>
    Public EEPROM(512) As Byte
    ''' <summary>
    ''' Shown by the Read, reset and restart handlers when the socket is not connected, and nothing
    ''' is sent.
    ''' </summary>
    Public MESSAGE_NET_NA As String = "Network is not available!"
    Public MESSAGE_TNC_RESTART As String = "GW-1000 is going to restart"
    ''' <summary>
    ''' Shown when the fourth status line reads "5". Any other value shows the failure text.
    ''' </summary>
    Public MESSAGE_LOGON_SUCCESS As String = "Server is connected, login successful"
    Public MESSAGE_LOGON_FAILURE As String = "Server is connected, but login fail"
    Public MESSAGE_NET_INVIP As String = "Invalid IP address!"
    Public MESSAGE_WRONG_COORNIATE As String = "Invalid coordinates!"
    Public MESSAGE_WRONG_NUM As String = "Invalide numbers!"
    Public MESSAGE_ONLY_NUMBER As String = "Please input numbers only!"
    Public MESSAGE_WRONG_PASSCODE As String = "Invalid GW-1000 passcode!"
    Public MESSAGE_CHANGE_PASSCODE_1 As String = "Current passcode is incorrect!"
    Public MESSAGE_CHANGE_PASSCODE_2 As String = "New passcode is not same!"

    Public BWrite As Boolean = False

    Public Sub New()
        InitializeComponent()
        AddHandler Application.ApplicationExit, AddressOf OnApplicationExit
    End Sub
    Private Sub OnApplicationExit(sender As Object, e As EventArgs)
        Try
        Catch
        End Try
    End Sub

    Private Property ws As Object

End Class
