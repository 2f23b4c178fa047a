' Opens and closes a link to a device through a Winsock control on port 60000, with one button
' whose caption picks the action. Every failure path puts the form back in its disconnected state:
' it shows "Connect", restores the default cursor and disables Read and Write. Three text boxes
' show live character counts, and two status buttons send text commands only while the socket
' reports connected.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub ButConnect_Click(sender As Object, e As EventArgs) Handles ButConnect.Click
        ' error handler

        Try
            ' The caption stands for the link state: "Connect" starts a connection, and any other
            ' caption closes it.
            If ButConnect.Text = "Connect" Then
                ' Clicking again while already connected does nothing, so an open socket is never
                ' reconnected.
                If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then Exit Sub

                GW1000Wsk.RemoteHost = TBIP.Text
                GW1000Wsk.RemotePort = 60000
                GW1000Wsk.Connect()
                ' The address is saved when the connect starts, before anyone knows it will
                ' succeed, and Form1_Shown restores it.
                My.Settings.IP = TBIP.Text
                CLEAN()
                ' GW1000Wsk_Error resets this wait cursor if the connect fails.
                Me.Cursor = Cursors.WaitCursor
            Else
                GW1000Wsk.Close()
                ButConnect.Text = "Connect"
                ButRead.Enabled = False
                ButWrite.Enabled = False
                CLEAN()
            End If
        Catch ex As Exception
            ' Exceptions lead to the same reset as GW1000Wsk_Error.
            MsgBox(ex.Message)
            GW1000Wsk.Close()
            ButConnect.Text = "Connect"
            Me.Cursor = Cursors.Default
            ButRead.Enabled = False
            ButWrite.Enabled = False
        End Try

    End Sub

    Private Sub GW1000Wsk_Error(sender As Object, e As AxMSWinsockLib.DMSWinsockControlEvents_ErrorEvent) Handles GW1000Wsk.Error
        ' A failed connect or a broken connection puts the form back in its disconnected state.
        MsgBox(e.description)
        GW1000Wsk.Close()
        ButConnect.Text = "Connect"
        Me.Cursor = Cursors.Default
        ButRead.Enabled = False
        ButWrite.Enabled = False
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The address saved at the last Connect.
        TBIP.Text = My.Settings.IP
    End Sub


    Private Sub TBGenFilter_TextChanged(sender As Object, e As EventArgs) Handles TBGenFilter.TextChanged
        ' The label shows the length, so "ABC" shows 3.
        LabGenCntVal.Text = Len(TBGenFilter.Text)
    End Sub

    Private Sub TBBeaconComment_TextChanged(sender As Object, e As EventArgs) Handles TBBeaconComment.TextChanged
        LabBeaconCnt.Text = Len(TBBeaconComment.Text)
    End Sub

    Private Sub TBWXComment_TextChanged(sender As Object, e As EventArgs) Handles TBWXComment.TextChanged
        LabWXCnt.Text = Len(TBWXComment.Text)
    End Sub


    Private Sub ButStatusReset_Click(sender As Object, e As EventArgs) Handles ButStatusReset.Click
        Try
            CLEAN()
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                GW1000Wsk.SendData("#INSTALL")
            Else
                MsgBox(MESSAGE_NET_NA)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButStatusRestart_Click(sender As Object, e As EventArgs) Handles ButStatusRestart.Click
        Try
            ' CLEAN runs before the connection check, so it also runs when nothing is sent.
            CLEAN()
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                GW1000Wsk.SendData("#RESET")
            Else
                MsgBox(MESSAGE_NET_NA)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
