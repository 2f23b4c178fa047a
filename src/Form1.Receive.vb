' Handles the replies that arrive on the GW1000Wsk socket, and the buttons of the monitor tab.
' Arriving bytes are collected in the shared RX array, and RxPending carries across arrivals so
' that a partial "#HELLO" reply waits for the rest. A complete "#HELLO" reply is split into the
' shared EEPROM image and STATUS/STATUS_TXT, then decoded field by field into the settings
' controls and status labels, after which the read and write buttons are enabled. Any other
' traffic is written into RTBMon, which the clear, save and tab-click handlers act on.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each arrival is treated as one complete reply, except that a "#HELLO" reply is gathered
    ''' over as many arrivals as it takes. A reply is sorted by its first six characters:
    ''' "#HELLO" carries the settings dump plus status, "#ERRPA" a rejected passcode, and anything
    ''' else is monitor traffic. Any exception while parsing ends in the single message box in the
    ''' Catch.
    ''' </summary>
    Private Sub GW1000Wsk_DataArrival(ByVal sender As System.Object, ByVal e As AxMSWinsockLib.DMSWinsockControlEvents_DataArrivalEvent) Handles GW1000Wsk.DataArrival
        Dim ByteHi, LineStart As Integer
        Dim FindWord, DegreesMinutes As String
        Dim NewWord As String
        Try
            Dim i As Integer
            Dim RxDataCount As Integer
            Dim Adr As Integer
            Dim SDegree, SMinute, SSecond As String

            ' The default cursor comes back on every arrival, before any parsing, so it is
            ' restored even when a partial reply exits early or parsing fails.
            Me.Cursor = Cursors.Default
            SDegree = "0"
            SMinute = "0"
            SSecond = "0"

            'utworzenie tablicy RX jeszcze raz i wypelnienie jej odebranymi danymi
            ' A "#HELLO" reply may come in several arrivals: while RxPending, RX holds its start
            ' (all but the last element) and this arrival is added after it.
            RxDataCount = GW1000Wsk.BytesReceived
            ' A VB bound is the highest index, so RxDataCount - 1 gives exactly RxDataCount bytes.
            ' A zero count gives bound -1, which is an empty array.
            Dim RxPart(RxDataCount - 1) As Byte
            GW1000Wsk.GetData(RxPart)
            ' RX is always sized one past its data, so UBound(RX) is the count already held and so
            ' the next free index. For example, a first arrival of 300 bytes gives RX(300), with
            ' data in 0..299. A second arrival of 400 bytes then starts at 300, and RX becomes
            ' RX(700) with data in 0..699.
            Adr = If(RxPending, UBound(RX), 0)
            RxDataCount += Adr
            ' Preserve keeps the held start of a pending reply. Otherwise a fresh, zeroed array
            ' replaces whatever the last reply left behind.
            If RxPending Then ReDim Preserve RX(RxDataCount) Else ReDim RX(RxDataCount)
            RxPart.CopyTo(RX, Adr)

            'ODBIOR POCZATKU ODPOWIEDZI
            NewWord = ""
            ' The header is read from the start of RX, so a continuation arrival is still seen as
            ' "#HELLO" and goes back into that branch. If fewer than five bytes are held, RX has
            ' no index 5, and the read raises into the Catch.
            For i = 0 To 5
                NewWord = NewWord + Chr(RX(i))
            Next i

            If NewWord = "#HELLO" Then
                ' A "#HELLO" packet holds 6 header bytes, then 512 EEPROM bytes at RX(6)..RX(517),
                ' then status text from RX(518): six lines, so it is whole at the sixth CRLF.
                RxPending = RxDataCount < 518 OrElse UBound(Split(System.Text.Encoding.ASCII.GetString(RX, 518, RxDataCount - 518), vbCrLf)) < 6
                ' Leaving here keeps RX and RxPending as they are, and the next arrival is
                ' appended after them.
                If RxPending Then Exit Sub
                Adr = 6

                'wczytanie eprom
                For i = 0 To 511
                    EEPROM(i) = RX(Adr)
                    Adr += 1
                Next i

                'zczytanie do statusTXT reszty tablicy rx
                RxDataCount -= 518
                ' Example: a reply of 600 bytes leaves 82 status bytes. STATUS gets bound 82, one
                ' spare element past the data, which matches how RX is sized.
                ReDim STATUS(RxDataCount)
                STATUS_TXT = ""
                Adr = 518
                For i = 0 To RxDataCount - 1
                    STATUS(i) = RX(Adr)
                    Adr += 1
                    ' Each byte becomes one character through Chr, so the status text is read byte
                    ' for byte rather than as a decoded encoding.
                    STATUS_TXT += Chr(STATUS(i))
                Next i

                'zapisanie do pol do wpisania
                Adr = &H10
                TBGenIP1.Text = EEPROM(Adr)
                Adr += 1
                TBGenIP2.Text = EEPROM(Adr)
                Adr += 1
                TBGenIP3.Text = EEPROM(Adr)
                Adr += 1
                TBGenIP4.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPMask1.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPMask2.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPMask3.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPMask4.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPGW1.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPGW2.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPGW3.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPGW4.Text = EEPROM(Adr)
                Adr += 1
                TBGenIPMac1.Text = Hex(EEPROM(Adr))
                Adr += 1
                TBGenIPMac2.Text = Hex(EEPROM(Adr))
                Adr += 1
                TBGenIPMac3.Text = Hex(EEPROM(Adr))
                Adr += 1
                TBGenIPMac4.Text = Hex(EEPROM(Adr))
                Adr += 1
                TBGenIPMac5.Text = Hex(EEPROM(Adr))
                Adr += 1
                TBGenIPMac6.Text = Hex(EEPROM(Adr))

                ' The callsign takes up to seven bytes from 0x00 and stops at the first zero byte.
                ' The characters are appended to the box's current text rather than replacing it,
                ' as are the other text fields read this way below.
                For Adr = 0 To 6
                    If EEPROM(Adr) = 0 Then Exit For
                    TBGenCallsign.Text = TBGenCallsign.Text + Chr(EEPROM(Adr))
                Next Adr

                ' The SSID at 0x07 shows as a decimal number. The passcode takes up to seven
                ' characters from 0x09, and byte 0x08 is not read here.
                Adr = 7
                TBGenSSID.Text = EEPROM(Adr)
                For Adr = &H9 To &HF
                    If EEPROM(Adr) = 0 Then Exit For
                    TBGenPass.Text = TBGenPass.Text + Chr(EEPROM(Adr))
                Next Adr

                ' This flag and each later one like it treat any non-zero byte as on.
                Adr = &H2E
                If EEPROM(Adr) = 0 Then
                    CheckBoxIgateISRF.Checked = False
                Else
                    CheckBoxIgateISRF.Checked = True
                End If

                Adr = &H35
                If EEPROM(Adr) = 0 Then
                    CheckBoxIgateRFIS.Checked = False
                Else
                    CheckBoxIgateRFIS.Checked = True
                End If

                ' The KISS/NMEA buttons are set again from 0x184 further down. That later choice
                ' wins whenever 0x184 holds 0 or 1.
                Adr = &H36
                If EEPROM(Adr) = 0 Then
                    RBDataKISS.Checked = True
                Else
                    RBDataNMEA.Checked = True
                End If

                ' The filter text runs up to 63 characters, from 0x40 through 0x7E, and ends at
                ' the first zero byte.
                For Adr = &H40 To &H7E
                    If EEPROM(Adr) = 0 Then Exit For
                    TBGenFilter.Text = TBGenFilter.Text + Chr(EEPROM(Adr))
                Next Adr

                ' Three server addresses, A, B and C, lie back to back at 0x22..0x2D, with one
                ' decimal byte per octet.
                Adr = &H22
                TBGenISIPA1.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPA2.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPA3.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPA4.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPB1.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPB2.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPB3.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPB4.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPC1.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPC2.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPC3.Text = EEPROM(Adr)
                Adr += 1
                TBGenISIPC4.Text = EEPROM(Adr)

                ' A zero byte selects polling, and any other value selects server A.
                Adr = &H2F
                If EEPROM(Adr) = 0 Then
                    RBGenISIPPolling.Select()
                Else
                    RBGenISIPServerA.Select()
                End If

                Adr = &H30
                If EEPROM(Adr) = 0 Then
                    CheckBoxGenISIPRestart.Checked = False
                Else
                    CheckBoxGenISIPRestart.Checked = True
                End If

                Adr = &H87
                TBBeaconSSID.Text = EEPROM(Adr)

                Adr = &H80
                ' Each interval is two bytes with the high byte first. For example, bytes 1 and 44
                ' give 1 * 256 + 44 = 300.
                TBBeaconIS.Text = EEPROM(Adr) * 256 + EEPROM(Adr + 1)
                TBBeaconRF.Text = EEPROM(Adr + 2) * 256 + EEPROM(Adr + 3)

                Adr = &H85
                If EEPROM(Adr) = 0 Then
                    CheckBoxBeaconVoltage.Checked = False
                Else
                    CheckBoxBeaconVoltage.Checked = True
                End If

                Adr = &H88
                ' The type, cluster and icon are each one character. They are kept in form fields,
                ' and only the icon is also shown in a box.
                BeaconType1 = Chr(EEPROM(Adr))

                Adr = &H89
                BeaconClust1 = Chr(EEPROM(Adr))

                Adr = &H8A
                BeaconIcon1 = Chr(EEPROM(Adr))
                TBBeaconSym.Text = BeaconIcon1

                FindWord = ""
                ' Latitude is stored as text like "5213.45N". "5213" splits into degree "52" and
                ' minute "13", and "45N" gives the two-digit second "45" and hemisphere "N". A
                ' three-digit prefix gives a one-digit degree. With no dot, or a dot first, the
                ' parts keep their "0" defaults, which are set again before each later position.
                For Adr = &H90 To &H98
                    If EEPROM(Adr) = 0 Then Exit For
                    FindWord = FindWord + Chr(EEPROM(Adr))
                Next Adr
                Adr = InStr(FindWord, ".")
                If Adr > 1 Then
                    DegreesMinutes = Mid(FindWord, 1, Adr - 1)
                    NewWord = Mid(FindWord, Adr + 1)
                    ' At least two characters must follow the dot. Fewer raises into the Catch,
                    ' and the later fields stay unfilled. With no third, the hemisphere is blank.
                    SSecond = NewWord.Substring(0, 2)
                    If DegreesMinutes.Length > 3 Then
                        SDegree = DegreesMinutes.Substring(0, 2)
                        SMinute = DegreesMinutes.Substring(2)
                    Else
                        If DegreesMinutes.Length > 2 Then
                            SDegree = DegreesMinutes.Substring(0, 1)
                            SMinute = DegreesMinutes.Substring(1)
                        End If
                    End If
                    CBBeaconLat.Text = Mid(NewWord, 3, 1)
                End If
                TBBeaconLatDeg.Text = SDegree
                TBBeaconLatMin.Text = SMinute
                TBBeaconLatSec.Text = SSecond

                SDegree = "0"
                SMinute = "0"
                SSecond = "0"
                FindWord = ""
                ' Longitude has up to ten characters and up to three degree digits. For example,
                ' "01712.34E" gives degree "017", minute "12", second "34" and hemisphere "E". A
                ' four-character prefix gives two degree digits, and a three-character prefix
                ' gives one.
                For Adr = &HA0 To &HA9
                    If EEPROM(Adr) = 0 Then Exit For
                    FindWord = FindWord + Chr(EEPROM(Adr))
                Next Adr
                Adr = InStr(FindWord, ".")
                If Adr > 1 Then
                    DegreesMinutes = Mid(FindWord, 1, Adr - 1)
                    NewWord = Mid(FindWord, Adr + 1)
                    SSecond = NewWord.Substring(0, 2)
                    If DegreesMinutes.Length > 4 Then
                        SDegree = DegreesMinutes.Substring(0, 3)
                        SMinute = DegreesMinutes.Substring(3)
                    Else
                        If DegreesMinutes.Length > 3 Then
                            SDegree = DegreesMinutes.Substring(0, 2)
                            SMinute = DegreesMinutes.Substring(2)
                        Else
                            If DegreesMinutes.Length > 2 Then
                                SDegree = DegreesMinutes.Substring(0, 1)
                                SMinute = DegreesMinutes.Substring(1)
                            End If
                        End If
                    End If
                    CBBeaconLon.Text = Mid(NewWord, 3, 1)
                End If
                TBBeaconLonDeg.Text = SDegree
                TBBeaconLonMin.Text = SMinute
                TBBeaconLonSec.Text = SSecond

                For Adr = &HB0 To &HE7
                    If EEPROM(Adr) = 0 Then Exit For
                    TBBeaconComment.Text = TBBeaconComment.Text + Chr(EEPROM(Adr))
                Next Adr

                Adr = &H107
                TBWXSSID.Text = EEPROM(Adr)

                ' The weather block follows the beacon layout: two-byte intervals with the high
                ' byte first at 0x100..0x103, voltage at 0x105 and SSID at 0x107.
                Adr = &H100
                TBWXIS.Text = EEPROM(Adr) * 256 + EEPROM(Adr + 1)
                TBWXRF.Text = EEPROM(Adr + 2) * 256 + EEPROM(Adr + 3)

                Adr = &H105
                If EEPROM(Adr) = 0 Then
                    CheckBoxWXVoltage.Checked = False
                Else
                    CheckBoxWXVoltage.Checked = True
                End If

                Adr = &H10B
                If EEPROM(Adr) = 0 Then
                    CheckBoxWXLCD.Checked = False
                Else
                    CheckBoxWXLCD.Checked = True
                End If

                Adr = &H108
                ' The weather type, cluster and icon characters go only into form fields, and no
                ' control shows them here.
                WXType1 = Chr(EEPROM(Adr))

                SDegree = "0"
                SMinute = "0"
                SSecond = "0"
                FindWord = ""
                ' The weather latitude at 0x110 follows the same splitting rules as the beacon
                ' latitude.
                For Adr = &H110 To &H118
                    If EEPROM(Adr) = 0 Then Exit For
                    FindWord = FindWord + Chr(EEPROM(Adr))
                Next Adr
                Adr = InStr(FindWord, ".")
                If Adr > 1 Then
                    DegreesMinutes = Mid(FindWord, 1, Adr - 1)
                    NewWord = Mid(FindWord, Adr + 1)
                    SSecond = NewWord.Substring(0, 2)
                    If DegreesMinutes.Length > 3 Then
                        SDegree = DegreesMinutes.Substring(0, 2)
                        SMinute = DegreesMinutes.Substring(2)
                    Else
                        If DegreesMinutes.Length > 2 Then
                            SDegree = DegreesMinutes.Substring(0, 1)
                            SMinute = DegreesMinutes.Substring(1)
                        End If
                    End If
                    CBWXLat.Text = Mid(NewWord, 3, 1)
                End If
                TBWXLatDeg.Text = SDegree
                TBWXLatMin.Text = SMinute
                TBWXLatSec.Text = SSecond

                Adr = &H109
                WXClust1 = Chr(EEPROM(Adr))

                SDegree = "0"
                SMinute = "0"
                SSecond = "0"
                FindWord = ""
                ' The weather longitude at 0x120 follows the same rules as the beacon longitude,
                ' including up to three degree digits.
                For Adr = &H120 To &H129
                    If EEPROM(Adr) = 0 Then Exit For
                    FindWord = FindWord + Chr(EEPROM(Adr))
                Next Adr
                Adr = InStr(FindWord, ".")
                If Adr > 1 Then
                    DegreesMinutes = Mid(FindWord, 1, Adr - 1)
                    NewWord = Mid(FindWord, Adr + 1)
                    SSecond = NewWord.Substring(0, 2)
                    If DegreesMinutes.Length > 4 Then
                        SDegree = DegreesMinutes.Substring(0, 3)
                        SMinute = DegreesMinutes.Substring(3)
                    Else
                        If DegreesMinutes.Length > 3 Then
                            SDegree = DegreesMinutes.Substring(0, 2)
                            SMinute = DegreesMinutes.Substring(2)
                        Else
                            If DegreesMinutes.Length > 2 Then
                                SDegree = DegreesMinutes.Substring(0, 1)
                                SMinute = DegreesMinutes.Substring(1)
                            End If
                        End If
                    End If
                    CBWXLon.Text = Mid(NewWord, 3, 1)
                End If
                TBWXLonDeg.Text = SDegree
                TBWXLonMin.Text = SMinute
                TBWXLonSec.Text = SSecond

                Adr = &H10A
                WXIcon1 = Chr(EEPROM(Adr))

                For Adr = &H130 To &H14F
                    If EEPROM(Adr) = 0 Then Exit For
                    TBWXComment.Text = TBWXComment.Text + Chr(EEPROM(Adr))
                Next Adr

                Adr = &H180
                ' The byte is used directly as a list index. A value outside the combo box's items
                ' throws ArgumentOutOfRangeException into the Catch, and the fields after it stay
                ' unfilled.
                CBGenPTTDelay.SelectedIndex = EEPROM(Adr)
                Adr = &H181
                CBGenPTTSkip.SelectedIndex = EEPROM(Adr)
                Adr = &H182
                CBGenRXEnd.SelectedIndex = EEPROM(Adr)

                Adr = &H183
                ' The PTT level is kept only in a form field, and no control shows it in this
                ' handler.
                PTTSignalLevel = EEPROM(Adr)

                ' Each digipeater path holds up to six characters, at 0x1B0..0x1B5 and
                ' 0x1B7..0x1BC, and ends at a zero byte.
                For Adr = &H1B0 To &H1B5
                    If EEPROM(Adr) = 0 Then Exit For
                    TBDigiPath1.Text = TBDigiPath1.Text + Chr(EEPROM(Adr))
                Next Adr

                For Adr = &H1B7 To &H1BC
                    If EEPROM(Adr) = 0 Then Exit For
                    TBDigiPath2.Text = TBDigiPath2.Text + Chr(EEPROM(Adr))
                Next Adr

                Adr = &H187
                If EEPROM(Adr) = 0 Then
                    CheckBoxDigiGW.Checked = False
                Else
                    CheckBoxDigiGW.Checked = True
                End If

                Adr = &H188
                CBDigiTXWait.SelectedIndex = EEPROM(Adr)

                Adr = &H189
                If EEPROM(Adr) = 0 Then
                    CheckBoxDigiTXFree.Checked = False
                Else
                    CheckBoxDigiTXFree.Checked = True
                End If

                Adr = &H18A
                If EEPROM(Adr) = 0 Then
                    CheckBoxDigiSQLFree.Checked = False
                Else
                    CheckBoxDigiSQLFree.Checked = True
                End If

                Adr = &H18B
                If EEPROM(Adr) = 0 Then
                    CheckBoxDigiLCD.Checked = False
                Else
                    CheckBoxDigiLCD.Checked = True
                End If

                'zaznaczenie RB czy włączony LCD
                Adr = &H33
                ' Only 0 and 1 are handled. Any other value leaves both buttons as they were, and
                ' the same holds for the two Select Case blocks below.
                Select Case EEPROM(Adr)
                    Case 0
                        RBGenLCDOff.Checked = True
                    Case 1
                        RBGenLCDOn.Checked = True
                End Select

                'zaznaczenie RB Kiss czy Nmea
                Adr = &H184
                Select Case EEPROM(Adr)
                    Case 0
                        RBDataKISS.Checked = True
                    Case 1
                        RBDataNMEA.Checked = True
                End Select

                'zaznaczenie RB czy włączony alarm
                Adr = &H18F
                Select Case EEPROM(Adr)
                    Case 0
                        RBAlarmOff.Checked = True
                    Case 1
                        RBAlarmOn.Checked = True
                End Select

                'beacon path
                For Adr = &H190 To &H195
                    If EEPROM(Adr) = 0 Then Exit For
                    TBBeaconPath1.Text = TBBeaconPath1.Text + Chr(EEPROM(Adr))
                Next Adr
                ' The hop character is read even when the path name ended early, so a zero byte
                ' shows as Chr(0).
                TBBeaconHop1.Text = Chr(EEPROM(&H196))

                For Adr = &H197 To &H19C
                    If EEPROM(Adr) = 0 Then Exit For
                    TBBeaconPath2.Text = TBBeaconPath2.Text + Chr(EEPROM(Adr))
                Next Adr
                TBBeaconHop2.Text = Chr(EEPROM(&H19D))

                'wx path
                For Adr = &H1A0 To &H1A5
                    If EEPROM(Adr) = 0 Then Exit For
                    TBWXPath1.Text = TBWXPath1.Text + Chr(EEPROM(Adr))
                Next Adr
                TBWXHop1.Text = Chr(EEPROM(&H1A6))

                For Adr = &H1A7 To &H1AC
                    If EEPROM(Adr) = 0 Then Exit For
                    TBWXPath2.Text = TBWXPath2.Text + Chr(EEPROM(Adr))
                Next Adr
                TBWXHop2.Text = Chr(EEPROM(&H1AD))

                'ZCZYTANIE STATUSU STATUS_TXT

                'wersja firmy
                LineStart = 1
                ' The status text is CRLF-terminated lines in a fixed order: firmware, server,
                ' port, login state, weather, voltage. A missing CRLF makes InStr return 0, so Mid
                ' gets a negative length and raises. LineStart = Adr + 2 skips the CR and LF.
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                LabStatusFWVal.Text = Mid(STATUS_TXT, LineStart, Adr - LineStart)

                'porty sieciowe
                LineStart = Adr + 2
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                LabStatusNetServerVal.Text = Mid(STATUS_TXT, LineStart, Adr - LineStart)

                LineStart = Adr + 2
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                LabStatusNetPortVal.Text = Mid(STATUS_TXT, LineStart, Adr - LineStart)

                'status zalogowania do serwera
                LineStart = Adr + 2
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                LabStatusNetStatVal1.Text = Mid(STATUS_TXT, LineStart, Adr - LineStart)
                FindWord = LabStatusNetStatVal1.Text
                ' Only the exact text "5" counts as logged on, and any other login value shows the
                ' failure message.
                If FindWord = "5" Then
                    LabStatusNetStatVal2.Text = MESSAGE_LOGON_SUCCESS
                Else
                    LabStatusNetStatVal2.Text = MESSAGE_LOGON_FAILURE
                End If

                'pogodynka
                LineStart = Adr + 2
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                ' The weather line is read by position, with character 1 skipped. Direction is at
                ' 2-4, speed at 6-8, gust at 10-12, temperature at 14-16, 1-hour rain at 18-20,
                ' 24-hour rain at 22-24, humidity at 26-27 and pressure at 29-32. "..." in the
                ' direction field means no data, and every label then shows dashes.
                WX_TXT = Mid(STATUS_TXT, LineStart, Adr - LineStart)
                FindWord = Mid(WX_TXT, 2, 3)
                If FindWord = "..." Then
                    LabStatusWXWindSpdVal.Text = " - - "
                    LabStatusWXWindGstVal.Text = " - - "
                    LabStatusWXRain1hVal.Text = " - - "
                    LabStatusWXRain24hVal.Text = " - - "
                    LabStatusWXPresVal.Text = " - - "
                    LabStatusWXHumVal.Text = " - - "
                    LabStatusWXTempVal.Text = " - - "
                    LabStatusWXWindDirVal.Text = " - - "
                Else
                    LabStatusWXWindDirVal.Text = Mid(WX_TXT, 2, 3) + " °"

                    FindWord = Mid(WX_TXT, 6, 3)
                    ' Miles per hour are converted to metres per second and truncated. For
                    ' example, "010" gives 10 * 1.61 * 1000 / 3600 = 4.47, which shows as 4.
                    LabStatusWXWindSpdVal.Text = FindWord & " mph / " & Int(Val(FindWord) * 1.61 * 1000 / 3600) & " m/s"

                    FindWord = Mid(WX_TXT, 10, 3)
                    LabStatusWXWindGstVal.Text = FindWord & " mph / " & Int(Val(FindWord) * 1.61 * 1000 / 3600) & " m/s"

                    FindWord = Mid(WX_TXT, 14, 3)
                    ' Int rounds down, not toward zero. "068" gives (68 - 32) / 1.8 = 20, but
                    ' "020" gives -6.67, which shows as -7.
                    LabStatusWXTempVal.Text = FindWord & " degF / " & Int((Val(FindWord) - 32) / 1.8) & " degC"

                    FindWord = Mid(WX_TXT, 18, 3)
                    ' The rain count is in hundredths of an inch and is not rounded. For example,
                    ' "012" gives 12 * 0.254 = 3.048 mm.
                    LabStatusWXRain1hVal.Text = FindWord & " (0.01 inch) / " & Val(FindWord) * 0.254 & " mm"

                    FindWord = Mid(WX_TXT, 22, 3)
                    LabStatusWXRain24hVal.Text = FindWord & " (0.01 inch) / " & Val(FindWord) * 0.254 & " mm"

                    LabStatusWXHumVal.Text = Mid(WX_TXT, 26, 2) + " %"
                    ' The pressure digits are shown as received, with no conversion.
                    LabStatusWXPresVal.Text = Mid(WX_TXT, 29, 4) + " Pa"
                End If

                'napięcie
                LineStart = Adr + 2
                Adr = InStr(LineStart, STATUS_TXT, vbCrLf)
                ' The voltage is the sixth line. It is shown as raw text, and its CRLF is the one
                ' the pending check waited for.
                LabStatusVolVal.Text = Mid(STATUS_TXT, LineStart, Adr - LineStart)

                ' In this handler, the passcode is recorded and the read and write buttons are
                ' enabled only after a full "#HELLO" reply has been decoded.
                curPass = TBPass.Text
                ButRead.Enabled = True
                ButWrite.Enabled = True
            ElseIf NewWord = "#ERRPA" Then
                'errpa
                MsgBox(MESSAGE_WRONG_PASSCODE)
            Else
                ' The whole arrival becomes text through Chr, one character per byte. RxDataCount
                ' here is only this arrival's size, because monitor traffic never sets RxPending.
                NewWord = ""
                For i = 0 To RxDataCount - 1
                    NewWord = NewWord + Chr(RX(i))
                Next i
                ' A reply under 20 characters gets a timestamp, with Now converted to text in the
                ' current culture's date format. It is appended without moving the caret.
                If Len(NewWord) < 20 Then
                    RTBMon.AppendText(Now + "  ")
                    RTBMon.AppendText(NewWord)
                Else
                    ' Long lines beginning "# " are hidden while CheckBoxMonData is checked. Other
                    ' long text is appended with no timestamp.
                    If Mid(NewWord, 1, 2) = "# " Then
                        If Not CheckBoxMonData.Checked Then
                            RTBMon.AppendText(Now + "  ")
                            RTBMon.AppendText(NewWord)
                            ' Putting the caret at the end and focusing the box scrolls the newest
                            ' text into view.
                            RTBMon.SelectionStart = RTBMon.Text.Length
                            RTBMon.SelectionLength = 0
                            RTBMon.Focus()
                        End If
                    Else
                        RTBMon.AppendText(NewWord)
                        RTBMon.SelectionStart = RTBMon.Text.Length
                        RTBMon.SelectionLength = 0
                        RTBMon.Focus()
                    End If

                End If
            End If

        Catch ex As Exception
            ' Any failure lands here, whether a short packet, a missing status CRLF or a bad list
            ' index. Controls filled before the failing step keep their new values.
            MsgBox("Parameter is incorrect, please rewrite in" + vbCrLf + " Address: 0x" & Hex(ByteHi))
        End Try

    End Sub

    Private Sub ButMonClear_Click(sender As Object, e As EventArgs) Handles ButMonClear.Click
        ' This clears only the on-screen log. A file saved earlier is untouched.
        RTBMon.Clear()
    End Sub

    Private Sub ButMonSave_Click(sender As Object, e As EventArgs) Handles ButMonSave.Click
        ' The log is written as plain text; Cancel writes nothing.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' WriteAllText replaces any existing file of that name rather than appending to it.
            IO.File.WriteAllText(SaveFileDialog1.FileName, RTBMon.Text)
        End If
    End Sub

    Private Sub TabPageMon_Click(sender As Object, e As EventArgs) Handles TabPageMon.Click
        ' As on arrival, the newest traffic scrolls into view.
        RTBMon.SelectionStart = RTBMon.Text.Length
        RTBMon.SelectionLength = 0
        RTBMon.Focus()
    End Sub

End Class
