' Resets the form's device-status labels, settings fields and stored beacon and WX selections,
' then starts an exchange with the gateway by sending "#HELLO" plus the password box text over the
' GW1000Wsk socket. The exchange starts from the Read button when the socket is already connected,
' and from the connect event. Both clear the screen first, so values shown afterwards can only
' come from the new exchange. Any exception, including one raised while clearing, is shown in a
' message box and stops the hello from being sent.
Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Status labels get the " - - " placeholder, text boxes are emptied, and check boxes and radio
    ''' buttons are unchecked. The beacon and WX cluster, type and icon strings are set to empty.
    ''' Both handlers below call this before sending the hello.
    ''' </summary>
    Sub CLEAN()
        LabStatusFWVal.Text = " - - "
        LabStatusVolVal.Text = " - - "
        LabStatusNetServerVal.Text = " - - "
        LabStatusNetPortVal.Text = " - - "
        LabStatusNetStatVal1.Text = " - - "
        LabStatusNetStatVal2.Text = " - - "
        LabStatusWXWindDirVal.Text = " - - "
        LabStatusWXWindSpdVal.Text = " - - "
        LabStatusWXWindGstVal.Text = " - - "
        LabStatusWXRain1hVal.Text = " - - "
        LabStatusWXRain24hVal.Text = " - - "
        LabStatusWXPresVal.Text = " - - "
        LabStatusWXHumVal.Text = " - - "
        LabStatusWXTempVal.Text = " - - "
        ' The rest of a reply that was cut off is not joined to the next one.
        RxPending = False

        TBBeaconLatMin.Clear()
        TBBeaconLatSec.Clear()
        TBBeaconLonMin.Clear()
        TBBeaconLonSec.Clear()
        TBWXLatMin.Clear()
        TBWXLatSec.Clear()
        TBWXLonMin.Clear()
        TBWXLonSec.Clear()

        TBGenIP1.Clear()
        TBGenIP2.Clear()
        TBGenIP3.Clear()
        TBGenIP4.Clear()
        TBGenIPMask1.Clear()
        TBGenIPMask2.Clear()
        TBGenIPMask3.Clear()
        TBGenIPMask4.Clear()
        TBGenIPGW1.Clear()
        TBGenIPGW2.Clear()
        TBGenIPGW3.Clear()
        TBGenIPGW4.Clear()
        TBGenIPMac1.Clear()
        TBGenIPMac2.Clear()
        TBGenIPMac3.Clear()
        TBGenIPMac4.Clear()
        TBGenIPMac5.Clear()
        TBGenIPMac6.Clear()

        TBGenCallsign.Clear()
        TBGenSSID.Clear()
        TBGenPass.Clear()
        TBGenFilter.Clear()

        TBGenISIPA1.Clear()
        TBGenISIPA2.Clear()
        TBGenISIPA3.Clear()
        TBGenISIPA4.Clear()
        TBGenISIPB1.Clear()
        TBGenISIPB2.Clear()
        TBGenISIPB3.Clear()
        TBGenISIPB4.Clear()
        TBGenISIPC1.Clear()
        TBGenISIPC2.Clear()
        TBGenISIPC3.Clear()
        TBGenISIPC4.Clear()

        TBGenPassCurr.Clear()
        TBGenPassNew.Clear()
        TBGenPassAgn.Clear()

        CheckBoxIgateISRF.Checked = False
        RBGenISIPServerA.Checked = False
        RBGenISIPPolling.Checked = False
        CheckBoxGenISIPRestart.Checked = False
        CheckBoxIgateRFIS.Checked = False

        TBBeaconSSID.Clear()
        TBBeaconIS.Clear()
        TBBeaconRF.Clear()
        TBBeaconLatDeg.Clear()
        TBBeaconLonDeg.Clear()
        BeaconClust1 = ""
        BeaconClust2 = ""
        BeaconType1 = ""
        BeaconType2 = ""
        BeaconIcon1 = ""
        BeaconIcon2 = ""
        TBBeaconComment.Clear()
        CheckBoxBeaconVoltage.Checked = False
        ' The count labels are reset to "0" rather than the placeholder, so they always show a
        ' number.
        LabBeaconCnt.Text = "0"

        TBWXLonDeg.Clear()
        TBWXLatDeg.Clear()
        TBWXRF.Clear()
        TBWXIS.Clear()
        TBWXComment.Clear()
        TBWXSSID.Clear()
        WXClust1 = ""
        WXClust2 = ""
        WXType1 = ""
        WXType2 = ""
        WXIcon1 = ""
        WXIcon2 = ""
        CheckBoxWXVoltage.Checked = False
        LabWXCnt.Text = "0"

        TBDigiPath1.Text = ""
        TBDigiPath2.Text = ""
        CheckBoxDigiGW.Checked = False
        CheckBoxDigiTXFree.Checked = False
        CheckBoxDigiSQLFree.Checked = False
        CheckBoxWXLCD.Checked = False
        CheckBoxDigiLCD.Checked = False

        ' Unchecking both buttons of a pair leaves neither option selected until new values are
        ' set.
        RBGenLCDOff.Checked = False
        RBGenLCDOn.Checked = False
        RBDataKISS.Checked = False
        RBDataNMEA.Checked = False

        RBDataKISS.Checked = False
        RBDataNMEA.Checked = False

        TBBeaconPath1.Text = ""
        TBBeaconPath2.Text = ""
        TBBeaconHop1.Text = ""
        TBBeaconHop2.Text = ""
        TBWXPath1.Text = ""
        TBWXPath2.Text = ""
        TBWXHop1.Text = ""
        TBWXHop2.Text = ""

        ' Index 0 selects the first entry of each path list; on an empty list this throws, and the
        ' calling handler catches and reports it.
        CBBeaconPath1.SelectedIndex = 0
        CBBeaconPath2.SelectedIndex = 0
        CBWXPath1.SelectedIndex = 0
        CBWXPath2.SelectedIndex = 0
        CBDigiPath1.SelectedIndex = 0
        CBDigiPath2.SelectedIndex = 0

    End Sub

    Private Sub ButRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRead.Click
        Try
            CLEAN() 'Zero all on the screen

            ' A send is only attempted on a connected socket; otherwise the user gets the network
            ' message and nothing is sent.
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' The wait cursor is set before sending and is not set back in this method.
                Cursor = Cursors.WaitCursor
                GW1000Wsk.SendData("#HELLO" & TBPass.Text) 'send Hello to get fiorst response. There will be a data response event in thej winsock control

            Else
                MsgBox(MESSAGE_NET_NA) 'Raise Network Not Supported Message
            End If

        Catch ex As Exception
            MsgBox(ex.Message)  'Display App and OS error messages - probably a corrupt port or no GW connected
        End Try
    End Sub

    Private Sub GW1000Wsk_ConnectEvent( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles GW1000Wsk.ConnectEvent

        Try


            CLEAN()

            ' The socket state is checked again before sending; if it is not connected, the user
            ' is told and the cursor is returned to default.
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ButConnect.Text = "Disconnect" 'amend button text to "Disconnect"
                ' This is the same hello as the Read button sends, so a new connection starts the
                ' exchange without a click.
                GW1000Wsk.SendData("#HELLO" & TBPass.Text)
            Else
                MsgBox(MESSAGE_NET_NA)
                Cursor = Cursors.Default
            End If



        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
