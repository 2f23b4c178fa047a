' Builds the device's 512-byte settings image from the form's fields, wraps it in a "#HELLO"
' command with the 8-character password, and sends it over the GW1000Wsk Winsock connection. Four
' smaller handlers send one-line test commands over the same connection. ButWrite_Click fills the
' EEPROM array at fixed offsets and copies it into TX_BUF behind the header. Only then does it
' check that the socket is connected. EEPROM, TX_BUF, newPass and BWrite are set on each write,
' while curPass is only read. Any conversion or index error during the build lands in the Catch
' before SendData, so a failed build sends nothing.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates a few inputs, then writes every setting at a fixed byte offset in the order below.
    ''' Where two fields overlap, the one written later wins, so moving a block changes which bytes
    ''' survive. It exits with a message on a bad IP, passcode or coordinate, leaving EEPROM
    ''' half-built but sending nothing. The next click starts over with a fresh array.
    ''' </summary>
    Private Sub ButWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButWrite.Click


        Dim k As Integer
        Dim HexDump, Coordinate As String
        Dim a, b As Integer

        Try

            ' Only the four device-IP boxes are required; Val reads every other empty numeric box
            ' as 0.
            If (TBGenIP1.Text = "") Or (TBGenIP2.Text = "") Or (TBGenIP3.Text = "") Or (TBGenIP4.Text = "") Then

                MsgBox(MESSAGE_NET_INVIP)
                Exit Sub

            End If

            ' A new passcode is taken only with the current one right and the new one typed twice.
            newPass = curPass
            ' With the new-passcode box empty, the current-passcode box is not checked at all and
            ' the stored curPass is written back unchanged.
            If TBGenPassNew.Text <> "" Then
                If TBGenPassCurr.Text <> curPass Then
                    MsgBox(MESSAGE_CHANGE_PASSCODE_1)
                    Exit Sub
                End If
                If TBGenPassNew.Text <> TBGenPassAgn.Text Then
                    MsgBox(MESSAGE_CHANGE_PASSCODE_2)
                    Exit Sub
                End If
                newPass = TBGenPassNew.Text
            End If

            ReDim EEPROM(511)

            ' Starting from all zeros means every byte not written below goes out as 0. That
            ' covers offsets such as 6, 8, 50, 52, 132 and 134, and the unused tail of each text
            ' slot after a shorter string.
            For k = 0 To 511
                EEPROM(k) = 0
            Next

            k = 0
            a = TBGenCallsign.Text.Length

            ' The callsign fills bytes 0..5 only when it is 1 to 6 characters long; a longer or
            ' empty callsign leaves the slot zero with no message.
            If (a > 0) And (a <= 6) Then
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBGenCallsign.Text, b, 1))
                    k = k + 1

                Next
            End If

            k = 7
            ' Val reads the leading number and ignores the rest: "7abc" gives 7 and "" gives 0.
            ' Anything outside 0..255, such as "300", makes CByte throw, and the Catch ends the
            ' write before anything is sent.
            EEPROM(k) = CByte(Val(TBGenSSID.Text))

            a = TBGenPass.Text.Length

            If (a > 0) Then
                ' The passcode text starts at 9 with no length check. Only 7 characters fit in
                ' 9..15 before the IP address written next overwrites 16 onward.
                k = 9
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBGenPass.Text, b, 1))
                    k = k + 1

                Next
            End If

            ' The network block is contiguous: IP 16..19, mask 20..23, gateway 24..27, MAC 28..33,
            ' then three APRS-IS server addresses at 34..37, 38..41 and 42..45.
            k = 16
            EEPROM(k) = CByte(Val(TBGenIP1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIP2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIP3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIP4.Text))
            k = k + 1

            'Маска
            EEPROM(k) = CByte(Val(TBGenIPMask1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPMask2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPMask3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPMask4.Text))
            k = k + 1

            'Шлюз
            EEPROM(k) = CByte(Val(TBGenIPGW1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPGW2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPGW3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenIPGW4.Text))
            k = k + 1

            'Мак-адрес
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac1.Text))
            k = k + 1
            ' MAC octets are parsed as hex through the "&H" prefix: "1A" gives 26 and an empty box
            ' gives 0. A three-digit value such as "100" gives 256 and overflows CByte.
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac4.Text))
            k = k + 1
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac5.Text))
            k = k + 1
            EEPROM(k) = CByte(Val("&H" & TBGenIPMac6.Text))
            k = k + 1

            'IP APRS-IS1
            EEPROM(k) = CByte(Val(TBGenISIPA1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPA2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPA3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPA4.Text))
            k = k + 1

            'IP APRS-IS2
            EEPROM(k) = CByte(Val(TBGenISIPB1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPB2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPB3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPB4.Text))
            k = k + 1

            'IP APRS-IS3
            EEPROM(k) = CByte(Val(TBGenISIPC1.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPC2.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPC3.Text))
            k = k + 1
            EEPROM(k) = CByte(Val(TBGenISIPC4.Text))
            k = k + 1

            ' k is 46 here, the byte right after the third server address, so this flag's offset
            ' depends on the running count above.
            If CheckBoxIgateISRF.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If


            ' From here offsets are set directly instead of counted on; 53 is not next to 46.
            k = 53
            If CheckBoxIgateRFIS.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If


            k = 47
            ' If neither radio button is checked, byte 47 keeps its zero, the same value as
            ' polling.
            If RBGenISIPPolling.Checked = True Then EEPROM(k) = 0
            If RBGenISIPServerA.Checked = True Then EEPROM(k) = 1


            k = 48
            If CheckBoxGenISIPRestart.Checked = True Then EEPROM(k) = 1 Else EEPROM(k) = 0

            k = 49
            EEPROM(k) = 0

            'RFFilter
            'Приходящая пакеты в RF
            ' The filter text starts at 64 with no length limit. The beacon interval at 128 is
            ' written afterwards and replaces anything that reaches it.
            k = 64
            a = Len(TBGenFilter.Text)
            If a > 0 Then
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBGenFilter.Text, b, 1))
                    k = k + 1
                Next
            End If

            'Биконы
            'Интервал для IS
            k = 128
            a = Val(TBBeaconIS.Text)
            ' Intervals are stored as two bytes, high byte first: 600 gives Int(600/256) = 2, then
            ' 600 Mod 256 = 88. Val's Double is first rounded into the Integer a. Values above
            ' 65535 or below 0 give a byte CByte cannot hold, and the write aborts.
            EEPROM(k) = CByte(Int(a / 256))
            k = k + 1
            EEPROM(k) = CByte(a Mod 256)

            'Интервал для RF
            k = 130
            a = Val(TBBeaconRF.Text)
            EEPROM(k) = CByte(Int(a / 256))
            k = k + 1
            EEPROM(k) = CByte(a Mod 256)

            'Вкл откл напряжения
            k = 133
            If CheckBoxBeaconVoltage.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If

            'SSID биконов
            k = 135
            EEPROM(k) = CByte(Val(TBBeaconSSID.Text))

            'Тип объекта
            k = 136
            ' Asc takes only the first character and raises an error on an empty string.
            ' BeaconType1 and BeaconClust1 must therefore hold at least one character by now, or
            ' the write aborts.
            EEPROM(k) = Asc(BeaconType1)

            k = 137
            EEPROM(k) = Asc(BeaconClust1)

            'символ
            k = 138
            ' Only the first character of the symbol box is stored; an empty box aborts the write
            ' the same way.
            EEPROM(k) = Asc(TBBeaconSym.Text)

            'Координаты
            Coordinate = ""
            ' Only upper bounds are checked, so negative values and non-numeric text (Val gives 0)
            ' pass. A failure here exits with half the image built and nothing sent.
            If Val(TBBeaconLatDeg.Text) > 90 Then
                MsgBox("err")
                Exit Sub
            End If

            If Val(TBBeaconLatMin.Text) > 59 Then
                MsgBox("err")
                Exit Sub
            End If

            If Val(TBBeaconLatSec.Text) > 99 Then
                MsgBox("err")
                Exit Sub
            End If


            ' Each part is left-padded to two digits only when it is one character long. Longer
            ' text is copied as typed, so "005" adds three characters and shifts everything after
            ' it.
            If Len(TBBeaconLatDeg.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBBeaconLatDeg.Text
            Else
                Coordinate = Coordinate & TBBeaconLatDeg.Text
            End If


            If Len(TBBeaconLatMin.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBBeaconLatMin.Text
            Else
                Coordinate = Coordinate & TBBeaconLatMin.Text
            End If

            Coordinate = Coordinate & "."

            If Len(TBBeaconLatSec.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBBeaconLatSec.Text
            Else
                Coordinate = Coordinate & TBBeaconLatSec.Text
            End If

            ' The hemisphere text is appended as typed. With 5, 7, 3 and "N" the result is
            ' "0507.03N", written as 8 bytes at 144..151.
            Coordinate = Coordinate & CBBeaconLat.Text

            a = Len(Coordinate)
            k = 144
            For b = 1 To a
                EEPROM(k) = Asc(Mid(Coordinate, b, 1))
                k = k + 1
            Next

            '//Долгота
            Coordinate = ""


            ' Longitude uses the same upper-bound-only checks as latitude, with 180 as the degree
            ' limit.
            If Val(TBBeaconLonDeg.Text) > 180 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBBeaconLonMin.Text) > 59 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBBeaconLonSec.Text) > 99 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            ' Degrees are padded to three digits, and a box of 0 or more than 3 characters adds
            ' nothing. With 37, 36, 12 and "E" the string is "03736.12E", 9 bytes at 160..168.
            If Len(TBBeaconLonDeg.Text) = 1 Then Coordinate = Coordinate & "00" & TBBeaconLonDeg.Text
            If Len(TBBeaconLonDeg.Text) = 2 Then Coordinate = Coordinate & "0" & TBBeaconLonDeg.Text
            If Len(TBBeaconLonDeg.Text) = 3 Then Coordinate = Coordinate & TBBeaconLonDeg.Text


            If Len(TBBeaconLonMin.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBBeaconLonMin.Text
            Else : Coordinate = Coordinate & TBBeaconLonMin.Text

            End If

            Coordinate = Coordinate & "."

            If Len(TBBeaconLonSec.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBBeaconLonSec.Text
            Else

                Coordinate = Coordinate & TBBeaconLonSec.Text

            End If

            Coordinate = Coordinate & CBBeaconLon.Text
            a = Len(Coordinate)
            k = 160
            For b = 1 To a
                EEPROM(k) = Asc(Mid(Coordinate, b, 1))
                k = k + 1

            Next

            'Коментарий бикона
            a = Len(TBBeaconComment.Text)
            ' The comment slot starts at 176 with no length check. 80 characters reach 255, and
            ' anything longer runs into 256, which the weather-station interval written next
            ' overwrites.
            k = 176
            If (a > 0) Then
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBBeaconComment.Text, b, 1))
                    k = k + 1

                Next

            End If



            '/~~~~~~~~~~~~~~~Погодная станция~~~~~~~~~~~~~~~~~~~~~~~~~
            'Интервал для IS
            k = 256
            ' The weather-station block mirrors the beacon block from 256, with intervals at 256
            ' and 258 in the same high-byte-first form.
            a = Val(TBWXIS.Text)
            EEPROM(k) = CByte(Int(a / 256))
            k = k + 1
            EEPROM(k) = CByte(a Mod 256)

            'Интервал для RF
            k = 258
            a = Val(TBWXRF.Text)
            EEPROM(k) = CByte(Int(a / 256))
            k = k + 1
            EEPROM(k) = CByte(a Mod 256)

            k = 261
            If CheckBoxWXVoltage.Checked = True Then
                EEPROM(k) = 1
            Else

                EEPROM(k) = 0

            End If

            'Вкл откл LCD
            k = 267
            ' Byte 267 is written before 263..266, but each offset is set directly, so this order
            ' has no effect.
            If CheckBoxWXLCD.Checked = True Then
                EEPROM(k) = 1
            Else

                EEPROM(k) = 0

            End If

            'SSID биконов
            k = 263
            EEPROM(k) = CByte(Val(TBWXSSID.Text))

            'Тип объекта
            k = 264
            ' The same Asc rule as the beacon type applies: WXType1, WXClust1 and WXIcon1 must
            ' each be non-empty.
            EEPROM(k) = Asc(WXType1)
            k = 265
            EEPROM(k) = Asc(WXClust1)

            'символ
            k = 266
            EEPROM(k) = Asc(WXIcon1)


            'Координаты
            Coordinate = ""


            ' The weather-station coordinates use the same checks and padding as the beacon
            ' coordinates; latitude goes to 272 and longitude to 288.
            If Val(TBWXLatDeg.Text) > 90 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBWXLatMin.Text) > 59 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBWXLatSec.Text) > 99 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Len(TBWXLatDeg.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBWXLatDeg.Text
            Else
                Coordinate = Coordinate & TBWXLatDeg.Text
            End If

            If Len(TBWXLatMin.Text) = 1 Then

                Coordinate = Coordinate & "0" & TBWXLatMin.Text
            Else
                Coordinate = Coordinate & TBWXLatMin.Text

            End If

            Coordinate = Coordinate & "."

            If Len(TBWXLatSec.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBWXLatSec.Text
            Else
                Coordinate = Coordinate & TBWXLatSec.Text

            End If

            Coordinate = Coordinate & CBWXLat.Text

            a = Len(Coordinate)
            k = 272
            For b = 1 To a
                EEPROM(k) = Asc(Mid(Coordinate, b, 1))
                k = k + 1

            Next

            '//Долгота
            Coordinate = ""

            If Val(TBWXLonDeg.Text) > 180 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBWXLonMin.Text) > 59 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Val(TBWXLonSec.Text) > 99 Then
                MsgBox(MESSAGE_WRONG_COORNIATE)
                Exit Sub
            End If

            If Len(TBWXLonDeg.Text) = 1 Then Coordinate = Coordinate & "00" & TBWXLonDeg.Text
            If Len(TBWXLonDeg.Text) = 2 Then Coordinate = Coordinate & "0" & TBWXLonDeg.Text
            If Len(TBWXLonDeg.Text) = 3 Then Coordinate = Coordinate & TBWXLonDeg.Text

            If Len(TBWXLonMin.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBWXLonMin.Text
            Else
                Coordinate = Coordinate & TBWXLonMin.Text

            End If

            Coordinate = Coordinate & "."

            If Len(TBWXLonSec.Text) = 1 Then
                Coordinate = Coordinate & "0" & TBWXLonSec.Text
            Else
                Coordinate = Coordinate & TBWXLonSec.Text

            End If

            Coordinate = Coordinate & CBWXLon.Text
            a = Len(Coordinate)
            k = 288

            For b = 1 To a
                EEPROM(k) = Asc(Mid(Coordinate, b, 1))
                k = k + 1

            Next

            'Коментарий бикона
            a = Len(TBWXComment.Text)

            ' The weather-station comment starts at 304. Beyond 80 characters it reaches 384,
            ' which the PTT delay below overwrites.
            k = 304
            If (a > 0) Then
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBWXComment.Text, b, 1))
                    k = k + 1

                Next


            End If
            'Время задержки
            k = 384
            ' The list position is stored, not the item text, so reordering or inserting items in
            ' these combo boxes changes the value written.
            EEPROM(k) = CBGenPTTDelay.SelectedIndex

            'Пропусков треков
            k = 385
            EEPROM(k) = CBGenPTTSkip.SelectedIndex

            k = 386
            EEPROM(k) = CBGenRXEnd.SelectedIndex

            'Уровень сигнала

            k = 387
            ' PTTSignalLevel is taken as it stands; this method neither sets nor checks it.
            EEPROM(k) = PTTSignalLevel

            'Наши пути в кодировке

            If (TBDigiPath1.Text.Length > 0) And (TBDigiPath1.Text.Length <= 6) Then
                ' Digipeater paths use two 7-byte slots, 432..438 and 439..445, each holding up to
                ' 6 characters with the seventh byte left zero. A path of 7 or more characters is
                ' skipped silently.
                k = 432
                a = TBDigiPath1.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBDigiPath1.Text, b, 1))
                    k = k + 1

                Next

            End If

            If (TBDigiPath2.Text.Length > 0) And (TBDigiPath2.Text.Length <= 6) Then
                k = 439
                a = TBDigiPath2.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBDigiPath2.Text, b, 1))
                    k = k + 1

                Next

            End If


            'ШЛЮЗ
            'КЛЮЧ

            k = 391
            If CheckBoxDigiGW.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If

            'Время ожидания при передаче
            k = 392
            EEPROM(k) = CBDigiTXWait.SelectedIndex

            '//свобод
            k = 393
            If CheckBoxDigiTXFree.Checked = True Then

                EEPROM(k) = 1
            Else
                EEPROM(k) = 0

            End If


            '//счетчик
            k = 394
            If CheckBoxDigiSQLFree.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If

            '//Digi LCD
            '/Вкл откл LCD
            k = 395
            If CheckBoxDigiLCD.Checked = True Then
                EEPROM(k) = 1
            Else
                EEPROM(k) = 0
            End If


            'LCD LED
            k = 51
            If RBGenLCDOff.Checked = True Then EEPROM(k) = 0
            If RBGenLCDOn.Checked = True Then EEPROM(k) = 1

            '//Настройки серверов
            'NMEA/KISS
            k = 388
            ' If neither data-format button is checked, 388 keeps 0, the KISS value.
            If RBDataKISS.Checked = True Then
                EEPROM(k) = 0
            End If

            If RBDataNMEA.Checked = True Then
                EEPROM(k) = 1

            End If

            '//Сирена
            k = 399
            ' Likewise, with neither alarm button checked, 399 keeps 0, the off value.
            If RBAlarmOff.Checked = True Then
                EEPROM(k) = 0
            End If

            If RBAlarmOn.Checked = True Then
                EEPROM(k) = 1

            End If


            '//пути
            'Путь 1 биконов
            If TBBeaconPath1.Text.Length > 0 And TBBeaconPath1.Text.Length <= 6 Then
                ' Beacon and weather-station paths share one layout: 6 path characters, then a hop
                ' byte, at 400/406, 407/413, 416/422 and 423/429.
                k = 400
                a = TBBeaconPath1.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBBeaconPath1.Text, b, 1))
                    k = k + 1

                Next

            End If

            ' The hop byte is the character code of the first character typed, not its number, so
            ' "2" stores 50.
            If TBBeaconHop1.Text <> "" Then EEPROM(406) = Asc(TBBeaconHop1.Text)


            'Путь 2 биконов
            If TBBeaconPath2.Text.Length > 0 And TBBeaconPath2.Text.Length <= 6 Then
                k = 407
                a = TBBeaconPath2.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBBeaconPath2.Text, b, 1))
                    k = k + 1

                Next

            End If

            If TBBeaconHop2.Text <> "" Then EEPROM(413) = Asc(TBBeaconHop2.Text)

            'Путь 1 погодки

            If TBWXPath1.Text.Length > 0 And TBWXPath1.Text.Length <= 6 Then
                k = 416
                a = TBWXPath1.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBWXPath1.Text, b, 1))
                    k = k + 1

                Next

            End If

            If TBWXHop1.Text <> "" Then EEPROM(422) = Asc(TBWXHop1.Text)


            'Путь 2 погодки
            If TBWXPath2.Text.Length > 0 And TBWXPath2.Text.Length <= 6 Then
                k = 423
                a = TBWXPath2.Text.Length
                For b = 1 To a
                    EEPROM(k) = Asc(Mid(TBWXPath2.Text, b, 1))
                    k = k + 1

                Next

            End If

            If TBWXHop2.Text <> "" Then EEPROM(429) = Asc(TBWXHop2.Text)


            '//Сохраняем пароль

            k = 496
            ' newPass, the new passcode or else curPass, fills the last 16 bytes, 496..511. A longer
            ' value runs past index 511, and the Catch runs before anything is sent.
            For a = 1 To newPass.Length
                EEPROM(k) = Asc(Mid(newPass, a, 1))
                k = k + 1
            Next

            ' The buffer holds 526 bytes: 6 for "#HELLO", 8 for the password and 512 for the
            ' image.
            ReDim TX_BUF(525)

            '//Пароли
            For k = 0 To 5
                TX_BUF(k) = Asc(Mid("#HELLO", k + 1, 1))

            Next

            For k = 0 To 7
                ' Exactly 8 password characters are copied to 6..13, and extra ones are dropped. A
                ' shorter password makes Mid return an empty string, so Asc raises an error and
                ' the write stops in the Catch.
                TX_BUF(k + 6) = Asc(Mid(TBPass.Text, k + 1, 1))

            Next

            For k = 0 To 511
                ' The image is copied unchanged to 14..525, after the header and password.
                TX_BUF(k + 14) = EEPROM(k)

            Next


            HexDump = ""
            ' Each byte becomes two uppercase hex digits and a space, so 10 gives "0A ". A line
            ' break comes before every 16 bytes, with an extra one before every 128.
            For k = 0 To 511

                If (k Mod 16) = 0 Then HexDump = HexDump & vbCrLf

                If (k Mod 128) = 0 Then HexDump = HexDump & vbCrLf

                a = EEPROM(k)
                If a > 15 Then
                    HexDump = HexDump & Hex(a) & " "
                Else

                    HexDump = HexDump & "0" & Hex(a) & " "

                End If


            Next


            '//Копируем данные

            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' BWrite stays True from just before SendData until the restart message is
                ' dismissed; the socket is closed only after that.
                BWrite = True
                GW1000Wsk.SendData(TX_BUF)
                MsgBox(MESSAGE_TNC_RESTART)
                GW1000Wsk.Close()
                BWrite = False
                ' After closing, read and write stay disabled until the user connects again.
                ButConnect.Text = "Connect"
                ButRead.Enabled = False
                ButWrite.Enabled = False
                CLEAN()
            Else
                MsgBox(MESSAGE_NET_NA)
            End If


        Catch ex As Exception
            ' The stack trace, not the message, is shown for any failure from validation through
            ' sending.
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    '//Тест РЧ передатчика

    Private Sub ButBeaconRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBeaconRF.Click
        Try

            ' Only the control's state is checked; no reply is awaited or read here.
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' Command and password are sent as one string with no separator, e.g.
                ' "#GATE_RF_TEST12345678".
                GW1000Wsk.SendData("#GATE_RF_TEST" & TBPass.Text)
            Else
                MsgBox(MESSAGE_NET_NA)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButBeaconIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBeaconIS.Click
        Try
            ' This follows the same pattern as the RF test with the "#GATE_IS_TEST" command.
            ' TBPass.Text is appended as typed, with no length check.
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                GW1000Wsk.SendData("#GATE_IS_TEST" & TBPass.Text)


            Else
                MsgBox(MESSAGE_NET_NA)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButWXRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButWXRF.Click

        Try
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                ' The weather-station tests send "#WX_RF_TEST" and "#WX_IS_TEST" followed by the
                ' password, in the same form.
                GW1000Wsk.SendData("#WX_RF_TEST" & TBPass.Text)


            Else
                MsgBox(MESSAGE_NET_NA)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButWXIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButWXIS.Click
        Try
            If GW1000Wsk.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                GW1000Wsk.SendData("#WX_IS_TEST" & TBPass.Text)
            Else
                MsgBox(MESSAGE_NET_NA)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
