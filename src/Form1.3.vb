Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The upper bound is 512, so the array holds 513 bytes with indexes 0 through 512. Code that
    ''' loops or copies over it must use EEPROM.Length or an inclusive bound of 512.
    ''' </summary>
    Public EEPROM(512) As Byte
    ''' <summary>
    ''' These texts are public instance fields, not constants. Each form holds its own copy, and any
    ''' code with a reference to the form can replace them.
    ''' </summary>
    Public MESSAGE_NET_NA As String = "Network is not available!"
    Public MESSAGE_TNC_RESTART As String = "GW-1000 is going to restart"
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

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates the controls that the WithEvents
    ''' fields below refer to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' ApplicationExit is a shared event, so each Form1 created attaches one more handler. The
        ' event also keeps that form reachable until the application ends.
        AddHandler Application.ApplicationExit, AddressOf OnApplicationExit
    End Sub
    Private Sub OnApplicationExit(sender As Object, e As EventArgs)
        Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Declared as Object, so every call on it is late-bound and checked only at run time.
    ''' </summary>
    Private Property ws As Object

End Class
