Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButRead = New System.Windows.Forms.Button()
        Me.ButWrite = New System.Windows.Forms.Button()
        Me.ButStatusReset = New System.Windows.Forms.Button()
        Me.TBIP = New System.Windows.Forms.TextBox()
        Me.LabelIP = New System.Windows.Forms.Label()
        Me.TabPageIgate = New System.Windows.Forms.TabPage()
        Me.CheckBoxIgateRFIS = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgateISRF = New System.Windows.Forms.CheckBox()
        Me.TabPageMon = New System.Windows.Forms.TabPage()
        Me.ButMonSave = New System.Windows.Forms.Button()
        Me.CheckBoxMonData = New System.Windows.Forms.CheckBox()
        Me.ButMonClear = New System.Windows.Forms.Button()
        Me.RTBMon = New System.Windows.Forms.RichTextBox()
        Me.TabPageDigi = New System.Windows.Forms.TabPage()
        Me.CheckBoxDigiSQLFree = New System.Windows.Forms.CheckBox()
        Me.GBDigiLCD = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDigiLCD = New System.Windows.Forms.CheckBox()
        Me.GBDigi = New System.Windows.Forms.GroupBox()
        Me.LabDigiPath2 = New System.Windows.Forms.Label()
        Me.LabDigiPath1 = New System.Windows.Forms.Label()
        Me.TBDigiPath2 = New System.Windows.Forms.TextBox()
        Me.CBDigiPath2 = New System.Windows.Forms.ComboBox()
        Me.TBDigiPath1 = New System.Windows.Forms.TextBox()
        Me.CBDigiPath1 = New System.Windows.Forms.ComboBox()
        Me.CBDigiTXWait = New System.Windows.Forms.ComboBox()
        Me.LabelDigiTXWait = New System.Windows.Forms.Label()
        Me.CheckBoxDigiTXFree = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDigiGW = New System.Windows.Forms.CheckBox()
        Me.TabPageBeacon = New System.Windows.Forms.TabPage()
        Me.GBBeacon = New System.Windows.Forms.GroupBox()
        Me.LabelBeaconSymCom = New System.Windows.Forms.Label()
        Me.TBBeaconSym = New System.Windows.Forms.TextBox()
        Me.LabelBeaconSym = New System.Windows.Forms.Label()
        Me.TBBeaconHop2 = New System.Windows.Forms.TextBox()
        Me.LabelBeaconHop2 = New System.Windows.Forms.Label()
        Me.TBBeaconPath2 = New System.Windows.Forms.TextBox()
        Me.CBBeaconPath2 = New System.Windows.Forms.ComboBox()
        Me.LabelBeaconPath2 = New System.Windows.Forms.Label()
        Me.TBBeaconHop1 = New System.Windows.Forms.TextBox()
        Me.LabelBeaconHop1 = New System.Windows.Forms.Label()
        Me.TBBeaconPath1 = New System.Windows.Forms.TextBox()
        Me.CBBeaconLon = New System.Windows.Forms.ComboBox()
        Me.TBBeaconLonSec = New System.Windows.Forms.TextBox()
        Me.TBBeaconLonMin = New System.Windows.Forms.TextBox()
        Me.CBBeaconLat = New System.Windows.Forms.ComboBox()
        Me.TBBeaconLatSec = New System.Windows.Forms.TextBox()
        Me.TBBeaconLatMin = New System.Windows.Forms.TextBox()
        Me.ButBeaconRF = New System.Windows.Forms.Button()
        Me.LabBeaconCnt = New System.Windows.Forms.Label()
        Me.CheckBoxBeaconVoltage = New System.Windows.Forms.CheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.ButBeaconIS = New System.Windows.Forms.Button()
        Me.TBBeaconLonDeg = New System.Windows.Forms.TextBox()
        Me.LabelBeaconLon = New System.Windows.Forms.Label()
        Me.CBBeaconPath1 = New System.Windows.Forms.ComboBox()
        Me.TBBeaconLatDeg = New System.Windows.Forms.TextBox()
        Me.LabelBeaconLat = New System.Windows.Forms.Label()
        Me.LabelBeaconPath1 = New System.Windows.Forms.Label()
        Me.TBBeaconRF = New System.Windows.Forms.TextBox()
        Me.TBBeaconIS = New System.Windows.Forms.TextBox()
        Me.LabelBeaconRF = New System.Windows.Forms.Label()
        Me.LabelBeaconIS = New System.Windows.Forms.Label()
        Me.TBBeaconComment = New System.Windows.Forms.TextBox()
        Me.LabelBeaconSSID = New System.Windows.Forms.Label()
        Me.LabelBeaconComment = New System.Windows.Forms.Label()
        Me.TBBeaconSSID = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPageGeneral = New System.Windows.Forms.TabPage()
        Me.GBGenAlarm = New System.Windows.Forms.GroupBox()
        Me.RBAlarmOn = New System.Windows.Forms.RadioButton()
        Me.RBAlarmOff = New System.Windows.Forms.RadioButton()
        Me.GBDataFormat = New System.Windows.Forms.GroupBox()
        Me.RBDataNMEA = New System.Windows.Forms.RadioButton()
        Me.RBDataKISS = New System.Windows.Forms.RadioButton()
        Me.GBGenPass = New System.Windows.Forms.GroupBox()
        Me.TBGenPassAgn = New System.Windows.Forms.TextBox()
        Me.TBGenPassCurr = New System.Windows.Forms.TextBox()
        Me.LabelGenPassAgn = New System.Windows.Forms.Label()
        Me.LabelGenPassCurr = New System.Windows.Forms.Label()
        Me.TBGenPassNew = New System.Windows.Forms.TextBox()
        Me.LabelGenPassNew = New System.Windows.Forms.Label()
        Me.GBGenLCD = New System.Windows.Forms.GroupBox()
        Me.RBGenLCDOn = New System.Windows.Forms.RadioButton()
        Me.RBGenLCDOff = New System.Windows.Forms.RadioButton()
        Me.GBGenPTT = New System.Windows.Forms.GroupBox()
        Me.CBGenRXEnd = New System.Windows.Forms.ComboBox()
        Me.LabelGenRXEnd = New System.Windows.Forms.Label()
        Me.CBGenPTTSkip = New System.Windows.Forms.ComboBox()
        Me.LabelGenPTTSkip = New System.Windows.Forms.Label()
        Me.CBGenPTTDelay = New System.Windows.Forms.ComboBox()
        Me.LabelGenPTTDelay = New System.Windows.Forms.Label()
        Me.GBGenISIP = New System.Windows.Forms.GroupBox()
        Me.TBGenISIPC4 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPC3 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPC2 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPC1 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPB4 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPB3 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPB2 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPB1 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPA4 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPA3 = New System.Windows.Forms.TextBox()
        Me.TBGenISIPA1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxGenISIPRestart = New System.Windows.Forms.CheckBox()
        Me.RBGenISIPServerA = New System.Windows.Forms.RadioButton()
        Me.RBGenISIPPolling = New System.Windows.Forms.RadioButton()
        Me.LabelGenISIPC = New System.Windows.Forms.Label()
        Me.LabelGenISIPB = New System.Windows.Forms.Label()
        Me.TBGenISIPA2 = New System.Windows.Forms.TextBox()
        Me.LabelGenISIPA = New System.Windows.Forms.Label()
        Me.GBGenNet = New System.Windows.Forms.GroupBox()
        Me.TBGenIPMac6 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMac5 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMac4 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMac1 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMac2 = New System.Windows.Forms.TextBox()
        Me.TBGenIPGW4 = New System.Windows.Forms.TextBox()
        Me.TBGenIPGW3 = New System.Windows.Forms.TextBox()
        Me.TBGenIPGW2 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMask4 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMask3 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMask2 = New System.Windows.Forms.TextBox()
        Me.TBGenIP4 = New System.Windows.Forms.TextBox()
        Me.TBGenIP3 = New System.Windows.Forms.TextBox()
        Me.TBGenIP2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TBGenIPMac3 = New System.Windows.Forms.TextBox()
        Me.TBGenIPGW1 = New System.Windows.Forms.TextBox()
        Me.TBGenIPMask1 = New System.Windows.Forms.TextBox()
        Me.TBGenIP1 = New System.Windows.Forms.TextBox()
        Me.GBGenISLogin = New System.Windows.Forms.GroupBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.LabGenCntVal = New System.Windows.Forms.Label()
        Me.LabelGenFilter = New System.Windows.Forms.Label()
        Me.TBGenFilter = New System.Windows.Forms.TextBox()
        Me.TBGenPass = New System.Windows.Forms.TextBox()
        Me.TBGenSSID = New System.Windows.Forms.TextBox()
        Me.TBGenCallsign = New System.Windows.Forms.TextBox()
        Me.LabelGenPass = New System.Windows.Forms.Label()
        Me.LabelGenSSID = New System.Windows.Forms.Label()
        Me.LabelGenCallsign = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageStatus = New System.Windows.Forms.TabPage()
        Me.GBStatusRes = New System.Windows.Forms.GroupBox()
        Me.ButStatusRestart = New System.Windows.Forms.Button()
        Me.GBStatusNet = New System.Windows.Forms.GroupBox()
        Me.LabStatusNetStatVal2 = New System.Windows.Forms.Label()
        Me.LabStatusNetServerVal = New System.Windows.Forms.Label()
        Me.LabStatusNetPortVal = New System.Windows.Forms.Label()
        Me.LabStatusNetStatVal1 = New System.Windows.Forms.Label()
        Me.LabelStatusNetStat = New System.Windows.Forms.Label()
        Me.LabelStatusNetPort = New System.Windows.Forms.Label()
        Me.LabelStatusNetServer = New System.Windows.Forms.Label()
        Me.GBStatusWX = New System.Windows.Forms.GroupBox()
        Me.LabStatusWXRain24hVal = New System.Windows.Forms.Label()
        Me.LabStatusWXRain1hVal = New System.Windows.Forms.Label()
        Me.LabStatusWXWindGstVal = New System.Windows.Forms.Label()
        Me.LabStatusWXWindSpdVal = New System.Windows.Forms.Label()
        Me.LabStatusWXWindDirVal = New System.Windows.Forms.Label()
        Me.LabelStatusWXPres = New System.Windows.Forms.Label()
        Me.LabelStatusWXRain24h = New System.Windows.Forms.Label()
        Me.LabelStatusWXRain1h = New System.Windows.Forms.Label()
        Me.LabelStatusWXWindGst = New System.Windows.Forms.Label()
        Me.LabelStatusWXWindSpd = New System.Windows.Forms.Label()
        Me.LabStatusWXTempVal = New System.Windows.Forms.Label()
        Me.LabStatusWXHumVal = New System.Windows.Forms.Label()
        Me.LabStatusWXPresVal = New System.Windows.Forms.Label()
        Me.LabelStatusWXWindDir = New System.Windows.Forms.Label()
        Me.LabelStatusWXHum = New System.Windows.Forms.Label()
        Me.LabelStatusWXTemp = New System.Windows.Forms.Label()
        Me.GBStatusUnit = New System.Windows.Forms.GroupBox()
        Me.LabStatusVolVal = New System.Windows.Forms.Label()
        Me.LabStatusFWVal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelStatusFW = New System.Windows.Forms.Label()
        Me.LabelStatusVoltage = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TabPageWX = New System.Windows.Forms.TabPage()
        Me.GBWX = New System.Windows.Forms.GroupBox()
        Me.TBWXHop2 = New System.Windows.Forms.TextBox()
        Me.LabelWXHop2 = New System.Windows.Forms.Label()
        Me.TBWXPath2 = New System.Windows.Forms.TextBox()
        Me.CBWXPath2 = New System.Windows.Forms.ComboBox()
        Me.LabelWXPath2 = New System.Windows.Forms.Label()
        Me.TBWXHop1 = New System.Windows.Forms.TextBox()
        Me.LabelWXHop1 = New System.Windows.Forms.Label()
        Me.TBWXPath1 = New System.Windows.Forms.TextBox()
        Me.CBWXPath1 = New System.Windows.Forms.ComboBox()
        Me.LabelWXPath1 = New System.Windows.Forms.Label()
        Me.CBWXLat = New System.Windows.Forms.ComboBox()
        Me.TBWXLatSec = New System.Windows.Forms.TextBox()
        Me.TBWXLatMin = New System.Windows.Forms.TextBox()
        Me.CheckBoxWXLCD = New System.Windows.Forms.CheckBox()
        Me.ButWXRF = New System.Windows.Forms.Button()
        Me.LabWXCnt = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ButWXIS = New System.Windows.Forms.Button()
        Me.TBWXLatDeg = New System.Windows.Forms.TextBox()
        Me.LabelWXLat = New System.Windows.Forms.Label()
        Me.TBWXRF = New System.Windows.Forms.TextBox()
        Me.TBWXIS = New System.Windows.Forms.TextBox()
        Me.LabelWXRF = New System.Windows.Forms.Label()
        Me.LabelWXIS = New System.Windows.Forms.Label()
        Me.TBWXComment = New System.Windows.Forms.TextBox()
        Me.CheckBoxWXVoltage = New System.Windows.Forms.CheckBox()
        Me.LabelWXSSID = New System.Windows.Forms.Label()
        Me.LabelWXComment = New System.Windows.Forms.Label()
        Me.TBWXSSID = New System.Windows.Forms.TextBox()
        Me.TBWXLonSec = New System.Windows.Forms.TextBox()
        Me.TBWXLonMin = New System.Windows.Forms.TextBox()
        Me.CBWXLon = New System.Windows.Forms.ComboBox()
        Me.LabelWXLon = New System.Windows.Forms.Label()
        Me.TBWXLonDeg = New System.Windows.Forms.TextBox()
        Me.ButConnect = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelPass = New System.Windows.Forms.Label()
        Me.TBPass = New System.Windows.Forms.TextBox()
        Me.GW1000Wsk = New AxMSWinsockLib.AxWinsock()
        Me.TabPageIgate.SuspendLayout()
        Me.TabPageMon.SuspendLayout()
        Me.TabPageDigi.SuspendLayout()
        Me.GBDigiLCD.SuspendLayout()
        Me.GBDigi.SuspendLayout()
        Me.TabPageBeacon.SuspendLayout()
        Me.GBBeacon.SuspendLayout()
        Me.TabPageGeneral.SuspendLayout()
        Me.GBGenAlarm.SuspendLayout()
        Me.GBDataFormat.SuspendLayout()
        Me.GBGenPass.SuspendLayout()
        Me.GBGenLCD.SuspendLayout()
        Me.GBGenPTT.SuspendLayout()
        Me.GBGenISIP.SuspendLayout()
        Me.GBGenNet.SuspendLayout()
        Me.GBGenISLogin.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageStatus.SuspendLayout()
        Me.GBStatusRes.SuspendLayout()
        Me.GBStatusNet.SuspendLayout()
        Me.GBStatusWX.SuspendLayout()
        Me.GBStatusUnit.SuspendLayout()
        Me.TabPageWX.SuspendLayout()
        Me.GBWX.SuspendLayout()
        CType(Me.GW1000Wsk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButRead
        '
        Me.ButRead.Enabled = False
        Me.ButRead.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButRead.Location = New System.Drawing.Point(544, 9)
        Me.ButRead.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButRead.Name = "ButRead"
        Me.ButRead.Size = New System.Drawing.Size(87, 29)
        Me.ButRead.TabIndex = 14
        Me.ButRead.Text = "Read"
        Me.ButRead.UseVisualStyleBackColor = True
        '
        'ButWrite
        '
        Me.ButWrite.Enabled = False
        Me.ButWrite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButWrite.Location = New System.Drawing.Point(638, 8)
        Me.ButWrite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButWrite.Name = "ButWrite"
        Me.ButWrite.Size = New System.Drawing.Size(87, 29)
        Me.ButWrite.TabIndex = 15
        Me.ButWrite.Text = "Write"
        Me.ButWrite.UseVisualStyleBackColor = True
        '
        'ButStatusReset
        '
        Me.ButStatusReset.Location = New System.Drawing.Point(15, 30)
        Me.ButStatusReset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButStatusReset.Name = "ButStatusReset"
        Me.ButStatusReset.Size = New System.Drawing.Size(111, 29)
        Me.ButStatusReset.TabIndex = 17
        Me.ButStatusReset.Text = "Factory Reset"
        Me.ButStatusReset.UseVisualStyleBackColor = True
        '
        'TBIP
        '
        Me.TBIP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBIP.Location = New System.Drawing.Point(106, 10)
        Me.TBIP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBIP.MaxLength = 15
        Me.TBIP.Name = "TBIP"
        Me.TBIP.Size = New System.Drawing.Size(121, 21)
        Me.TBIP.TabIndex = 25
        '
        'LabelIP
        '
        Me.LabelIP.AutoSize = True
        Me.LabelIP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIP.Location = New System.Drawing.Point(15, 14)
        Me.LabelIP.Name = "LabelIP"
        Me.LabelIP.Size = New System.Drawing.Size(76, 15)
        Me.LabelIP.TabIndex = 26
        Me.LabelIP.Text = "GW-1000 IP:"
        '
        'TabPageIgate
        '
        Me.TabPageIgate.Controls.Add(Me.CheckBoxIgateRFIS)
        Me.TabPageIgate.Controls.Add(Me.CheckBoxIgateISRF)
        Me.TabPageIgate.Location = New System.Drawing.Point(4, 24)
        Me.TabPageIgate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageIgate.Name = "TabPageIgate"
        Me.TabPageIgate.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageIgate.Size = New System.Drawing.Size(889, 628)
        Me.TabPageIgate.TabIndex = 4
        Me.TabPageIgate.Text = "iGate"
        Me.TabPageIgate.UseVisualStyleBackColor = True
        '
        'CheckBoxIgateRFIS
        '
        Me.CheckBoxIgateRFIS.AutoSize = True
        Me.CheckBoxIgateRFIS.Location = New System.Drawing.Point(35, 35)
        Me.CheckBoxIgateRFIS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxIgateRFIS.Name = "CheckBoxIgateRFIS"
        Me.CheckBoxIgateRFIS.Size = New System.Drawing.Size(57, 19)
        Me.CheckBoxIgateRFIS.TabIndex = 23
        Me.CheckBoxIgateRFIS.Text = "RF-IS"
        Me.CheckBoxIgateRFIS.UseVisualStyleBackColor = True
        '
        'CheckBoxIgateISRF
        '
        Me.CheckBoxIgateISRF.AutoSize = True
        Me.CheckBoxIgateISRF.Location = New System.Drawing.Point(35, 85)
        Me.CheckBoxIgateISRF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxIgateISRF.Name = "CheckBoxIgateISRF"
        Me.CheckBoxIgateISRF.Size = New System.Drawing.Size(63, 19)
        Me.CheckBoxIgateISRF.TabIndex = 22
        Me.CheckBoxIgateISRF.Text = "IS - RF"
        Me.CheckBoxIgateISRF.UseVisualStyleBackColor = True
        '
        'TabPageMon
        '
        Me.TabPageMon.Controls.Add(Me.ButMonSave)
        Me.TabPageMon.Controls.Add(Me.CheckBoxMonData)
        Me.TabPageMon.Controls.Add(Me.ButMonClear)
        Me.TabPageMon.Controls.Add(Me.RTBMon)
        Me.TabPageMon.Location = New System.Drawing.Point(4, 24)
        Me.TabPageMon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageMon.Name = "TabPageMon"
        Me.TabPageMon.Size = New System.Drawing.Size(889, 628)
        Me.TabPageMon.TabIndex = 3
        Me.TabPageMon.Text = "Monitor"
        Me.TabPageMon.UseVisualStyleBackColor = True
        '
        'ButMonSave
        '
        Me.ButMonSave.Location = New System.Drawing.Point(619, 518)
        Me.ButMonSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButMonSave.Name = "ButMonSave"
        Me.ButMonSave.Size = New System.Drawing.Size(87, 29)
        Me.ButMonSave.TabIndex = 3
        Me.ButMonSave.Text = "Save log"
        Me.ButMonSave.UseVisualStyleBackColor = True
        '
        'CheckBoxMonData
        '
        Me.CheckBoxMonData.AutoSize = True
        Me.CheckBoxMonData.Location = New System.Drawing.Point(6, 521)
        Me.CheckBoxMonData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxMonData.Name = "CheckBoxMonData"
        Me.CheckBoxMonData.Size = New System.Drawing.Size(160, 19)
        Me.CheckBoxMonData.TabIndex = 2
        Me.CheckBoxMonData.Text = "Don't display server data"
        Me.CheckBoxMonData.UseVisualStyleBackColor = True
        '
        'ButMonClear
        '
        Me.ButMonClear.Location = New System.Drawing.Point(758, 518)
        Me.ButMonClear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButMonClear.Name = "ButMonClear"
        Me.ButMonClear.Size = New System.Drawing.Size(87, 29)
        Me.ButMonClear.TabIndex = 1
        Me.ButMonClear.Text = "Clear"
        Me.ButMonClear.UseVisualStyleBackColor = True
        '
        'RTBMon
        '
        Me.RTBMon.Location = New System.Drawing.Point(6, 4)
        Me.RTBMon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RTBMon.Name = "RTBMon"
        Me.RTBMon.ReadOnly = True
        Me.RTBMon.Size = New System.Drawing.Size(875, 500)
        Me.RTBMon.TabIndex = 0
        Me.RTBMon.Text = ""
        '
        'TabPageDigi
        '
        Me.TabPageDigi.Controls.Add(Me.CheckBoxDigiSQLFree)
        Me.TabPageDigi.Controls.Add(Me.GBDigiLCD)
        Me.TabPageDigi.Controls.Add(Me.GBDigi)
        Me.TabPageDigi.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDigi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageDigi.Name = "TabPageDigi"
        Me.TabPageDigi.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageDigi.Size = New System.Drawing.Size(889, 628)
        Me.TabPageDigi.TabIndex = 2
        Me.TabPageDigi.Text = "DigiPeater"
        Me.TabPageDigi.UseVisualStyleBackColor = True
        '
        'CheckBoxDigiSQLFree
        '
        Me.CheckBoxDigiSQLFree.AutoSize = True
        Me.CheckBoxDigiSQLFree.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxDigiSQLFree.Location = New System.Drawing.Point(688, 372)
        Me.CheckBoxDigiSQLFree.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDigiSQLFree.Name = "CheckBoxDigiSQLFree"
        Me.CheckBoxDigiSQLFree.Size = New System.Drawing.Size(137, 19)
        Me.CheckBoxDigiSQLFree.TabIndex = 5
        Me.CheckBoxDigiSQLFree.Text = "SQL free (hardware)"
        Me.CheckBoxDigiSQLFree.UseVisualStyleBackColor = True
        Me.CheckBoxDigiSQLFree.Visible = False
        '
        'GBDigiLCD
        '
        Me.GBDigiLCD.Controls.Add(Me.CheckBoxDigiLCD)
        Me.GBDigiLCD.Location = New System.Drawing.Point(7, 231)
        Me.GBDigiLCD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBDigiLCD.Name = "GBDigiLCD"
        Me.GBDigiLCD.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBDigiLCD.Size = New System.Drawing.Size(310, 80)
        Me.GBDigiLCD.TabIndex = 25
        Me.GBDigiLCD.TabStop = False
        Me.GBDigiLCD.Text = "LCD Display"
        '
        'CheckBoxDigiLCD
        '
        Me.CheckBoxDigiLCD.AutoSize = True
        Me.CheckBoxDigiLCD.Location = New System.Drawing.Point(10, 36)
        Me.CheckBoxDigiLCD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDigiLCD.Name = "CheckBoxDigiLCD"
        Me.CheckBoxDigiLCD.Size = New System.Drawing.Size(177, 19)
        Me.CheckBoxDigiLCD.TabIndex = 34
        Me.CheckBoxDigiLCD.Text = "Display Relay Data On LCD"
        Me.CheckBoxDigiLCD.UseVisualStyleBackColor = True
        '
        'GBDigi
        '
        Me.GBDigi.Controls.Add(Me.LabDigiPath2)
        Me.GBDigi.Controls.Add(Me.LabDigiPath1)
        Me.GBDigi.Controls.Add(Me.TBDigiPath2)
        Me.GBDigi.Controls.Add(Me.CBDigiPath2)
        Me.GBDigi.Controls.Add(Me.TBDigiPath1)
        Me.GBDigi.Controls.Add(Me.CBDigiPath1)
        Me.GBDigi.Controls.Add(Me.CBDigiTXWait)
        Me.GBDigi.Controls.Add(Me.LabelDigiTXWait)
        Me.GBDigi.Controls.Add(Me.CheckBoxDigiTXFree)
        Me.GBDigi.Controls.Add(Me.CheckBoxDigiGW)
        Me.GBDigi.Location = New System.Drawing.Point(7, 29)
        Me.GBDigi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBDigi.Name = "GBDigi"
        Me.GBDigi.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBDigi.Size = New System.Drawing.Size(399, 179)
        Me.GBDigi.TabIndex = 3
        Me.GBDigi.TabStop = False
        Me.GBDigi.Text = "DigiPeater"
        '
        'LabDigiPath2
        '
        Me.LabDigiPath2.AutoSize = True
        Me.LabDigiPath2.Location = New System.Drawing.Point(7, 58)
        Me.LabDigiPath2.Name = "LabDigiPath2"
        Me.LabDigiPath2.Size = New System.Drawing.Size(76, 15)
        Me.LabDigiPath2.TabIndex = 39
        Me.LabDigiPath2.Text = "Relay Path 2"
        '
        'LabDigiPath1
        '
        Me.LabDigiPath1.AutoSize = True
        Me.LabDigiPath1.Location = New System.Drawing.Point(7, 25)
        Me.LabDigiPath1.Name = "LabDigiPath1"
        Me.LabDigiPath1.Size = New System.Drawing.Size(76, 15)
        Me.LabDigiPath1.TabIndex = 38
        Me.LabDigiPath1.Text = "Relay Path 1"
        '
        'TBDigiPath2
        '
        Me.TBDigiPath2.Location = New System.Drawing.Point(231, 55)
        Me.TBDigiPath2.MaxLength = 6
        Me.TBDigiPath2.Name = "TBDigiPath2"
        Me.TBDigiPath2.Size = New System.Drawing.Size(100, 21)
        Me.TBDigiPath2.TabIndex = 37
        '
        'CBDigiPath2
        '
        Me.CBDigiPath2.FormattingEnabled = True
        Me.CBDigiPath2.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBDigiPath2.Location = New System.Drawing.Point(131, 55)
        Me.CBDigiPath2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBDigiPath2.Name = "CBDigiPath2"
        Me.CBDigiPath2.Size = New System.Drawing.Size(94, 23)
        Me.CBDigiPath2.TabIndex = 36
        '
        'TBDigiPath1
        '
        Me.TBDigiPath1.Location = New System.Drawing.Point(231, 22)
        Me.TBDigiPath1.MaxLength = 6
        Me.TBDigiPath1.Name = "TBDigiPath1"
        Me.TBDigiPath1.Size = New System.Drawing.Size(100, 21)
        Me.TBDigiPath1.TabIndex = 35
        '
        'CBDigiPath1
        '
        Me.CBDigiPath1.FormattingEnabled = True
        Me.CBDigiPath1.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBDigiPath1.Location = New System.Drawing.Point(131, 22)
        Me.CBDigiPath1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBDigiPath1.Name = "CBDigiPath1"
        Me.CBDigiPath1.Size = New System.Drawing.Size(94, 23)
        Me.CBDigiPath1.TabIndex = 34
        '
        'CBDigiTXWait
        '
        Me.CBDigiTXWait.FormattingEnabled = True
        Me.CBDigiTXWait.Items.AddRange(New Object() {"0", "250ms", "500ms", "750ms", "1000ms"})
        Me.CBDigiTXWait.Location = New System.Drawing.Point(131, 148)
        Me.CBDigiTXWait.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBDigiTXWait.Name = "CBDigiTXWait"
        Me.CBDigiTXWait.Size = New System.Drawing.Size(83, 23)
        Me.CBDigiTXWait.TabIndex = 4
        '
        'LabelDigiTXWait
        '
        Me.LabelDigiTXWait.AutoSize = True
        Me.LabelDigiTXWait.Location = New System.Drawing.Point(7, 152)
        Me.LabelDigiTXWait.Name = "LabelDigiTXWait"
        Me.LabelDigiTXWait.Size = New System.Drawing.Size(80, 15)
        Me.LabelDigiTXWait.TabIndex = 4
        Me.LabelDigiTXWait.Text = "TX Wait (ms.)"
        '
        'CheckBoxDigiTXFree
        '
        Me.CheckBoxDigiTXFree.AutoSize = True
        Me.CheckBoxDigiTXFree.Location = New System.Drawing.Point(176, 97)
        Me.CheckBoxDigiTXFree.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDigiTXFree.Name = "CheckBoxDigiTXFree"
        Me.CheckBoxDigiTXFree.Size = New System.Drawing.Size(127, 19)
        Me.CheckBoxDigiTXFree.TabIndex = 3
        Me.CheckBoxDigiTXFree.Text = "TX If Channel Free"
        Me.CheckBoxDigiTXFree.UseVisualStyleBackColor = True
        '
        'CheckBoxDigiGW
        '
        Me.CheckBoxDigiGW.AutoSize = True
        Me.CheckBoxDigiGW.Location = New System.Drawing.Point(10, 97)
        Me.CheckBoxDigiGW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDigiGW.Name = "CheckBoxDigiGW"
        Me.CheckBoxDigiGW.Size = New System.Drawing.Size(144, 19)
        Me.CheckBoxDigiGW.TabIndex = 2
        Me.CheckBoxDigiGW.Text = "Insert Gateway Name"
        Me.CheckBoxDigiGW.UseVisualStyleBackColor = True
        '
        'TabPageBeacon
        '
        Me.TabPageBeacon.Controls.Add(Me.GBBeacon)
        Me.TabPageBeacon.Location = New System.Drawing.Point(4, 24)
        Me.TabPageBeacon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageBeacon.Name = "TabPageBeacon"
        Me.TabPageBeacon.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageBeacon.Size = New System.Drawing.Size(889, 628)
        Me.TabPageBeacon.TabIndex = 1
        Me.TabPageBeacon.Text = "Beacon"
        Me.TabPageBeacon.UseVisualStyleBackColor = True
        '
        'GBBeacon
        '
        Me.GBBeacon.Controls.Add(Me.LabelBeaconSymCom)
        Me.GBBeacon.Controls.Add(Me.TBBeaconSym)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconSym)
        Me.GBBeacon.Controls.Add(Me.TBBeaconHop2)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconHop2)
        Me.GBBeacon.Controls.Add(Me.TBBeaconPath2)
        Me.GBBeacon.Controls.Add(Me.CBBeaconPath2)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconPath2)
        Me.GBBeacon.Controls.Add(Me.TBBeaconHop1)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconHop1)
        Me.GBBeacon.Controls.Add(Me.TBBeaconPath1)
        Me.GBBeacon.Controls.Add(Me.CBBeaconLon)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLonSec)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLonMin)
        Me.GBBeacon.Controls.Add(Me.CBBeaconLat)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLatSec)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLatMin)
        Me.GBBeacon.Controls.Add(Me.ButBeaconRF)
        Me.GBBeacon.Controls.Add(Me.LabBeaconCnt)
        Me.GBBeacon.Controls.Add(Me.CheckBoxBeaconVoltage)
        Me.GBBeacon.Controls.Add(Me.Label82)
        Me.GBBeacon.Controls.Add(Me.ButBeaconIS)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLonDeg)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconLon)
        Me.GBBeacon.Controls.Add(Me.CBBeaconPath1)
        Me.GBBeacon.Controls.Add(Me.TBBeaconLatDeg)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconLat)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconPath1)
        Me.GBBeacon.Controls.Add(Me.TBBeaconRF)
        Me.GBBeacon.Controls.Add(Me.TBBeaconIS)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconRF)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconIS)
        Me.GBBeacon.Controls.Add(Me.TBBeaconComment)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconSSID)
        Me.GBBeacon.Controls.Add(Me.LabelBeaconComment)
        Me.GBBeacon.Controls.Add(Me.TBBeaconSSID)
        Me.GBBeacon.Controls.Add(Me.Label13)
        Me.GBBeacon.Controls.Add(Me.Label12)
        Me.GBBeacon.Location = New System.Drawing.Point(7, 19)
        Me.GBBeacon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBBeacon.Name = "GBBeacon"
        Me.GBBeacon.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBBeacon.Size = New System.Drawing.Size(744, 250)
        Me.GBBeacon.TabIndex = 23
        Me.GBBeacon.TabStop = False
        Me.GBBeacon.Text = "Gateway Beacon. Timing: 0-65535 sec., 0=no sending"
        '
        'LabelBeaconSymCom
        '
        Me.LabelBeaconSymCom.AutoSize = True
        Me.LabelBeaconSymCom.Location = New System.Drawing.Point(516, 72)
        Me.LabelBeaconSymCom.Name = "LabelBeaconSymCom"
        Me.LabelBeaconSymCom.Size = New System.Drawing.Size(156, 15)
        Me.LabelBeaconSymCom.TabIndex = 43
        Me.LabelBeaconSymCom.Text = "(Only primary symbol table)"
        '
        'TBBeaconSym
        '
        Me.TBBeaconSym.Location = New System.Drawing.Point(464, 68)
        Me.TBBeaconSym.MaxLength = 1
        Me.TBBeaconSym.Name = "TBBeaconSym"
        Me.TBBeaconSym.Size = New System.Drawing.Size(26, 21)
        Me.TBBeaconSym.TabIndex = 42
        '
        'LabelBeaconSym
        '
        Me.LabelBeaconSym.AutoSize = True
        Me.LabelBeaconSym.Location = New System.Drawing.Point(410, 71)
        Me.LabelBeaconSym.Name = "LabelBeaconSym"
        Me.LabelBeaconSym.Size = New System.Drawing.Size(48, 15)
        Me.LabelBeaconSym.TabIndex = 41
        Me.LabelBeaconSym.Text = "Symbol"
        '
        'TBBeaconHop2
        '
        Me.TBBeaconHop2.Location = New System.Drawing.Point(359, 103)
        Me.TBBeaconHop2.MaxLength = 1
        Me.TBBeaconHop2.Name = "TBBeaconHop2"
        Me.TBBeaconHop2.Size = New System.Drawing.Size(26, 21)
        Me.TBBeaconHop2.TabIndex = 40
        '
        'LabelBeaconHop2
        '
        Me.LabelBeaconHop2.AutoSize = True
        Me.LabelBeaconHop2.Location = New System.Drawing.Point(322, 106)
        Me.LabelBeaconHop2.Name = "LabelBeaconHop2"
        Me.LabelBeaconHop2.Size = New System.Drawing.Size(30, 15)
        Me.LabelBeaconHop2.TabIndex = 39
        Me.LabelBeaconHop2.Text = "Hop"
        '
        'TBBeaconPath2
        '
        Me.TBBeaconPath2.Location = New System.Drawing.Point(203, 106)
        Me.TBBeaconPath2.MaxLength = 6
        Me.TBBeaconPath2.Name = "TBBeaconPath2"
        Me.TBBeaconPath2.Size = New System.Drawing.Size(100, 21)
        Me.TBBeaconPath2.TabIndex = 38
        '
        'CBBeaconPath2
        '
        Me.CBBeaconPath2.FormattingEnabled = True
        Me.CBBeaconPath2.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBBeaconPath2.Location = New System.Drawing.Point(101, 106)
        Me.CBBeaconPath2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBBeaconPath2.Name = "CBBeaconPath2"
        Me.CBBeaconPath2.Size = New System.Drawing.Size(94, 23)
        Me.CBBeaconPath2.TabIndex = 37
        '
        'LabelBeaconPath2
        '
        Me.LabelBeaconPath2.AutoSize = True
        Me.LabelBeaconPath2.Location = New System.Drawing.Point(22, 109)
        Me.LabelBeaconPath2.Name = "LabelBeaconPath2"
        Me.LabelBeaconPath2.Size = New System.Drawing.Size(45, 15)
        Me.LabelBeaconPath2.TabIndex = 36
        Me.LabelBeaconPath2.Text = "Path 2."
        '
        'TBBeaconHop1
        '
        Me.TBBeaconHop1.Location = New System.Drawing.Point(359, 68)
        Me.TBBeaconHop1.MaxLength = 1
        Me.TBBeaconHop1.Name = "TBBeaconHop1"
        Me.TBBeaconHop1.Size = New System.Drawing.Size(26, 21)
        Me.TBBeaconHop1.TabIndex = 35
        '
        'LabelBeaconHop1
        '
        Me.LabelBeaconHop1.AutoSize = True
        Me.LabelBeaconHop1.Location = New System.Drawing.Point(322, 68)
        Me.LabelBeaconHop1.Name = "LabelBeaconHop1"
        Me.LabelBeaconHop1.Size = New System.Drawing.Size(30, 15)
        Me.LabelBeaconHop1.TabIndex = 34
        Me.LabelBeaconHop1.Text = "Hop"
        '
        'TBBeaconPath1
        '
        Me.TBBeaconPath1.Location = New System.Drawing.Point(201, 68)
        Me.TBBeaconPath1.MaxLength = 6
        Me.TBBeaconPath1.Name = "TBBeaconPath1"
        Me.TBBeaconPath1.Size = New System.Drawing.Size(100, 21)
        Me.TBBeaconPath1.TabIndex = 33
        '
        'CBBeaconLon
        '
        Me.CBBeaconLon.FormattingEnabled = True
        Me.CBBeaconLon.Items.AddRange(New Object() {"E", "W"})
        Me.CBBeaconLon.Location = New System.Drawing.Point(257, 179)
        Me.CBBeaconLon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBBeaconLon.Name = "CBBeaconLon"
        Me.CBBeaconLon.Size = New System.Drawing.Size(51, 23)
        Me.CBBeaconLon.TabIndex = 11
        '
        'TBBeaconLonSec
        '
        Me.TBBeaconLonSec.Location = New System.Drawing.Point(202, 179)
        Me.TBBeaconLonSec.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLonSec.MaxLength = 2
        Me.TBBeaconLonSec.Name = "TBBeaconLonSec"
        Me.TBBeaconLonSec.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLonSec.TabIndex = 10
        '
        'TBBeaconLonMin
        '
        Me.TBBeaconLonMin.Location = New System.Drawing.Point(150, 179)
        Me.TBBeaconLonMin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLonMin.MaxLength = 2
        Me.TBBeaconLonMin.Name = "TBBeaconLonMin"
        Me.TBBeaconLonMin.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLonMin.TabIndex = 9
        '
        'CBBeaconLat
        '
        Me.CBBeaconLat.FormattingEnabled = True
        Me.CBBeaconLat.Items.AddRange(New Object() {"N", "S"})
        Me.CBBeaconLat.Location = New System.Drawing.Point(257, 148)
        Me.CBBeaconLat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBBeaconLat.Name = "CBBeaconLat"
        Me.CBBeaconLat.Size = New System.Drawing.Size(51, 23)
        Me.CBBeaconLat.TabIndex = 7
        '
        'TBBeaconLatSec
        '
        Me.TBBeaconLatSec.Location = New System.Drawing.Point(202, 148)
        Me.TBBeaconLatSec.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLatSec.MaxLength = 2
        Me.TBBeaconLatSec.Name = "TBBeaconLatSec"
        Me.TBBeaconLatSec.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLatSec.TabIndex = 6
        '
        'TBBeaconLatMin
        '
        Me.TBBeaconLatMin.Location = New System.Drawing.Point(150, 148)
        Me.TBBeaconLatMin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLatMin.MaxLength = 2
        Me.TBBeaconLatMin.Name = "TBBeaconLatMin"
        Me.TBBeaconLatMin.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLatMin.TabIndex = 5
        '
        'ButBeaconRF
        '
        Me.ButBeaconRF.Location = New System.Drawing.Point(556, 106)
        Me.ButBeaconRF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButBeaconRF.Name = "ButBeaconRF"
        Me.ButBeaconRF.Size = New System.Drawing.Size(87, 29)
        Me.ButBeaconRF.TabIndex = 32
        Me.ButBeaconRF.Text = "RF Test"
        Me.ButBeaconRF.UseVisualStyleBackColor = True
        '
        'LabBeaconCnt
        '
        Me.LabBeaconCnt.AutoSize = True
        Me.LabBeaconCnt.Location = New System.Drawing.Point(516, 210)
        Me.LabBeaconCnt.Name = "LabBeaconCnt"
        Me.LabBeaconCnt.Size = New System.Drawing.Size(14, 15)
        Me.LabBeaconCnt.TabIndex = 28
        Me.LabBeaconCnt.Text = "0"
        '
        'CheckBoxBeaconVoltage
        '
        Me.CheckBoxBeaconVoltage.AutoSize = True
        Me.CheckBoxBeaconVoltage.Location = New System.Drawing.Point(556, 31)
        Me.CheckBoxBeaconVoltage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxBeaconVoltage.Name = "CheckBoxBeaconVoltage"
        Me.CheckBoxBeaconVoltage.Size = New System.Drawing.Size(105, 19)
        Me.CheckBoxBeaconVoltage.TabIndex = 20
        Me.CheckBoxBeaconVoltage.Text = "Report voltage"
        Me.CheckBoxBeaconVoltage.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(561, 210)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(92, 15)
        Me.Label82.TabIndex = 26
        Me.Label82.Text = "< 32 characters"
        '
        'ButBeaconIS
        '
        Me.ButBeaconIS.Location = New System.Drawing.Point(556, 142)
        Me.ButBeaconIS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButBeaconIS.Name = "ButBeaconIS"
        Me.ButBeaconIS.Size = New System.Drawing.Size(87, 29)
        Me.ButBeaconIS.TabIndex = 24
        Me.ButBeaconIS.Text = "IS Test"
        Me.ButBeaconIS.UseVisualStyleBackColor = True
        '
        'TBBeaconLonDeg
        '
        Me.TBBeaconLonDeg.Location = New System.Drawing.Point(100, 179)
        Me.TBBeaconLonDeg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLonDeg.MaxLength = 3
        Me.TBBeaconLonDeg.Name = "TBBeaconLonDeg"
        Me.TBBeaconLonDeg.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLonDeg.TabIndex = 8
        '
        'LabelBeaconLon
        '
        Me.LabelBeaconLon.AutoSize = True
        Me.LabelBeaconLon.Location = New System.Drawing.Point(21, 179)
        Me.LabelBeaconLon.Name = "LabelBeaconLon"
        Me.LabelBeaconLon.Size = New System.Drawing.Size(62, 15)
        Me.LabelBeaconLon.TabIndex = 22
        Me.LabelBeaconLon.Text = "Longitude"
        '
        'CBBeaconPath1
        '
        Me.CBBeaconPath1.FormattingEnabled = True
        Me.CBBeaconPath1.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBBeaconPath1.Location = New System.Drawing.Point(101, 68)
        Me.CBBeaconPath1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBBeaconPath1.Name = "CBBeaconPath1"
        Me.CBBeaconPath1.Size = New System.Drawing.Size(94, 23)
        Me.CBBeaconPath1.TabIndex = 3
        '
        'TBBeaconLatDeg
        '
        Me.TBBeaconLatDeg.Location = New System.Drawing.Point(100, 148)
        Me.TBBeaconLatDeg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconLatDeg.MaxLength = 2
        Me.TBBeaconLatDeg.Name = "TBBeaconLatDeg"
        Me.TBBeaconLatDeg.Size = New System.Drawing.Size(46, 21)
        Me.TBBeaconLatDeg.TabIndex = 4
        '
        'LabelBeaconLat
        '
        Me.LabelBeaconLat.AutoSize = True
        Me.LabelBeaconLat.Location = New System.Drawing.Point(21, 148)
        Me.LabelBeaconLat.Name = "LabelBeaconLat"
        Me.LabelBeaconLat.Size = New System.Drawing.Size(51, 15)
        Me.LabelBeaconLat.TabIndex = 17
        Me.LabelBeaconLat.Text = "Latitude"
        '
        'LabelBeaconPath1
        '
        Me.LabelBeaconPath1.AutoSize = True
        Me.LabelBeaconPath1.Location = New System.Drawing.Point(22, 68)
        Me.LabelBeaconPath1.Name = "LabelBeaconPath1"
        Me.LabelBeaconPath1.Size = New System.Drawing.Size(45, 15)
        Me.LabelBeaconPath1.TabIndex = 7
        Me.LabelBeaconPath1.Text = "Path 1."
        '
        'TBBeaconRF
        '
        Me.TBBeaconRF.Location = New System.Drawing.Point(413, 28)
        Me.TBBeaconRF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconRF.MaxLength = 5
        Me.TBBeaconRF.Name = "TBBeaconRF"
        Me.TBBeaconRF.Size = New System.Drawing.Size(58, 21)
        Me.TBBeaconRF.TabIndex = 2
        '
        'TBBeaconIS
        '
        Me.TBBeaconIS.Location = New System.Drawing.Point(245, 28)
        Me.TBBeaconIS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconIS.MaxLength = 5
        Me.TBBeaconIS.Name = "TBBeaconIS"
        Me.TBBeaconIS.Size = New System.Drawing.Size(58, 21)
        Me.TBBeaconIS.TabIndex = 1
        '
        'LabelBeaconRF
        '
        Me.LabelBeaconRF.AutoSize = True
        Me.LabelBeaconRF.Location = New System.Drawing.Point(321, 31)
        Me.LabelBeaconRF.Name = "LabelBeaconRF"
        Me.LabelBeaconRF.Size = New System.Drawing.Size(63, 15)
        Me.LabelBeaconRF.TabIndex = 3
        Me.LabelBeaconRF.Text = "RF Report"
        '
        'LabelBeaconIS
        '
        Me.LabelBeaconIS.AutoSize = True
        Me.LabelBeaconIS.Location = New System.Drawing.Point(166, 31)
        Me.LabelBeaconIS.Name = "LabelBeaconIS"
        Me.LabelBeaconIS.Size = New System.Drawing.Size(58, 15)
        Me.LabelBeaconIS.TabIndex = 2
        Me.LabelBeaconIS.Text = "IS Report"
        '
        'TBBeaconComment
        '
        Me.TBBeaconComment.Location = New System.Drawing.Point(100, 210)
        Me.TBBeaconComment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconComment.MaxLength = 32
        Me.TBBeaconComment.Name = "TBBeaconComment"
        Me.TBBeaconComment.Size = New System.Drawing.Size(399, 21)
        Me.TBBeaconComment.TabIndex = 12
        '
        'LabelBeaconSSID
        '
        Me.LabelBeaconSSID.AutoSize = True
        Me.LabelBeaconSSID.Location = New System.Drawing.Point(21, 31)
        Me.LabelBeaconSSID.Name = "LabelBeaconSSID"
        Me.LabelBeaconSSID.Size = New System.Drawing.Size(35, 15)
        Me.LabelBeaconSSID.TabIndex = 1
        Me.LabelBeaconSSID.Text = "SSID"
        '
        'LabelBeaconComment
        '
        Me.LabelBeaconComment.AutoSize = True
        Me.LabelBeaconComment.Location = New System.Drawing.Point(21, 210)
        Me.LabelBeaconComment.Name = "LabelBeaconComment"
        Me.LabelBeaconComment.Size = New System.Drawing.Size(62, 15)
        Me.LabelBeaconComment.TabIndex = 12
        Me.LabelBeaconComment.Text = "Comment"
        '
        'TBBeaconSSID
        '
        Me.TBBeaconSSID.Location = New System.Drawing.Point(100, 29)
        Me.TBBeaconSSID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBBeaconSSID.MaxLength = 2
        Me.TBBeaconSSID.Name = "TBBeaconSSID"
        Me.TBBeaconSSID.Size = New System.Drawing.Size(42, 21)
        Me.TBBeaconSSID.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(308, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 15)
        Me.Label13.TabIndex = 10
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(202, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 15)
        Me.Label12.TabIndex = 11
        Me.Label12.Visible = False
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.Controls.Add(Me.GBGenAlarm)
        Me.TabPageGeneral.Controls.Add(Me.GBDataFormat)
        Me.TabPageGeneral.Controls.Add(Me.GBGenPass)
        Me.TabPageGeneral.Controls.Add(Me.GBGenLCD)
        Me.TabPageGeneral.Controls.Add(Me.GBGenPTT)
        Me.TabPageGeneral.Controls.Add(Me.GBGenISIP)
        Me.TabPageGeneral.Controls.Add(Me.GBGenNet)
        Me.TabPageGeneral.Controls.Add(Me.GBGenISLogin)
        Me.TabPageGeneral.Location = New System.Drawing.Point(4, 24)
        Me.TabPageGeneral.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageGeneral.Size = New System.Drawing.Size(889, 628)
        Me.TabPageGeneral.TabIndex = 0
        Me.TabPageGeneral.Text = "General"
        Me.TabPageGeneral.UseVisualStyleBackColor = True
        '
        'GBGenAlarm
        '
        Me.GBGenAlarm.Controls.Add(Me.RBAlarmOn)
        Me.GBGenAlarm.Controls.Add(Me.RBAlarmOff)
        Me.GBGenAlarm.Location = New System.Drawing.Point(7, 549)
        Me.GBGenAlarm.Name = "GBGenAlarm"
        Me.GBGenAlarm.Size = New System.Drawing.Size(160, 50)
        Me.GBGenAlarm.TabIndex = 21
        Me.GBGenAlarm.TabStop = False
        Me.GBGenAlarm.Text = "Alarm Beep"
        '
        'RBAlarmOn
        '
        Me.RBAlarmOn.AutoSize = True
        Me.RBAlarmOn.Location = New System.Drawing.Point(91, 20)
        Me.RBAlarmOn.Name = "RBAlarmOn"
        Me.RBAlarmOn.Size = New System.Drawing.Size(43, 19)
        Me.RBAlarmOn.TabIndex = 22
        Me.RBAlarmOn.TabStop = True
        Me.RBAlarmOn.Text = "ON"
        Me.RBAlarmOn.UseVisualStyleBackColor = True
        '
        'RBAlarmOff
        '
        Me.RBAlarmOff.AutoSize = True
        Me.RBAlarmOff.Location = New System.Drawing.Point(9, 20)
        Me.RBAlarmOff.Name = "RBAlarmOff"
        Me.RBAlarmOff.Size = New System.Drawing.Size(48, 19)
        Me.RBAlarmOff.TabIndex = 22
        Me.RBAlarmOff.TabStop = True
        Me.RBAlarmOff.Text = "OFF"
        Me.RBAlarmOff.UseVisualStyleBackColor = True
        '
        'GBDataFormat
        '
        Me.GBDataFormat.Controls.Add(Me.RBDataNMEA)
        Me.GBDataFormat.Controls.Add(Me.RBDataKISS)
        Me.GBDataFormat.Location = New System.Drawing.Point(198, 483)
        Me.GBDataFormat.Name = "GBDataFormat"
        Me.GBDataFormat.Size = New System.Drawing.Size(160, 50)
        Me.GBDataFormat.TabIndex = 20
        Me.GBDataFormat.TabStop = False
        Me.GBDataFormat.Text = "Data Output Format"
        '
        'RBDataNMEA
        '
        Me.RBDataNMEA.AutoSize = True
        Me.RBDataNMEA.Location = New System.Drawing.Point(92, 20)
        Me.RBDataNMEA.Name = "RBDataNMEA"
        Me.RBDataNMEA.Size = New System.Drawing.Size(58, 19)
        Me.RBDataNMEA.TabIndex = 1
        Me.RBDataNMEA.TabStop = True
        Me.RBDataNMEA.Text = "NMEA"
        Me.RBDataNMEA.UseVisualStyleBackColor = True
        '
        'RBDataKISS
        '
        Me.RBDataKISS.AutoSize = True
        Me.RBDataKISS.Location = New System.Drawing.Point(8, 20)
        Me.RBDataKISS.Name = "RBDataKISS"
        Me.RBDataKISS.Size = New System.Drawing.Size(52, 19)
        Me.RBDataKISS.TabIndex = 0
        Me.RBDataKISS.TabStop = True
        Me.RBDataKISS.Text = "KISS"
        Me.RBDataKISS.UseVisualStyleBackColor = True
        '
        'GBGenPass
        '
        Me.GBGenPass.Controls.Add(Me.TBGenPassAgn)
        Me.GBGenPass.Controls.Add(Me.TBGenPassCurr)
        Me.GBGenPass.Controls.Add(Me.LabelGenPassAgn)
        Me.GBGenPass.Controls.Add(Me.LabelGenPassCurr)
        Me.GBGenPass.Controls.Add(Me.TBGenPassNew)
        Me.GBGenPass.Controls.Add(Me.LabelGenPassNew)
        Me.GBGenPass.Location = New System.Drawing.Point(432, 372)
        Me.GBGenPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenPass.Name = "GBGenPass"
        Me.GBGenPass.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenPass.Size = New System.Drawing.Size(320, 141)
        Me.GBGenPass.TabIndex = 19
        Me.GBGenPass.TabStop = False
        Me.GBGenPass.Text = "Change Passcode"
        '
        'TBGenPassAgn
        '
        Me.TBGenPassAgn.Location = New System.Drawing.Point(180, 95)
        Me.TBGenPassAgn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenPassAgn.MaxLength = 8
        Me.TBGenPassAgn.Name = "TBGenPassAgn"
        Me.TBGenPassAgn.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TBGenPassAgn.Size = New System.Drawing.Size(69, 21)
        Me.TBGenPassAgn.TabIndex = 38
        '
        'TBGenPassCurr
        '
        Me.TBGenPassCurr.Location = New System.Drawing.Point(180, 29)
        Me.TBGenPassCurr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenPassCurr.MaxLength = 8
        Me.TBGenPassCurr.Name = "TBGenPassCurr"
        Me.TBGenPassCurr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TBGenPassCurr.Size = New System.Drawing.Size(69, 21)
        Me.TBGenPassCurr.TabIndex = 36
        '
        'LabelGenPassAgn
        '
        Me.LabelGenPassAgn.AutoSize = True
        Me.LabelGenPassAgn.Location = New System.Drawing.Point(12, 95)
        Me.LabelGenPassAgn.Name = "LabelGenPassAgn"
        Me.LabelGenPassAgn.Size = New System.Drawing.Size(44, 15)
        Me.LabelGenPassAgn.TabIndex = 2
        Me.LabelGenPassAgn.Text = "Again: "
        '
        'LabelGenPassCurr
        '
        Me.LabelGenPassCurr.AutoSize = True
        Me.LabelGenPassCurr.Location = New System.Drawing.Point(12, 32)
        Me.LabelGenPassCurr.Name = "LabelGenPassCurr"
        Me.LabelGenPassCurr.Size = New System.Drawing.Size(110, 15)
        Me.LabelGenPassCurr.TabIndex = 0
        Me.LabelGenPassCurr.Text = "Current Passcode:"
        '
        'TBGenPassNew
        '
        Me.TBGenPassNew.Location = New System.Drawing.Point(180, 62)
        Me.TBGenPassNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenPassNew.MaxLength = 8
        Me.TBGenPassNew.Name = "TBGenPassNew"
        Me.TBGenPassNew.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TBGenPassNew.Size = New System.Drawing.Size(69, 21)
        Me.TBGenPassNew.TabIndex = 37
        '
        'LabelGenPassNew
        '
        Me.LabelGenPassNew.AutoSize = True
        Me.LabelGenPassNew.Location = New System.Drawing.Point(12, 62)
        Me.LabelGenPassNew.Name = "LabelGenPassNew"
        Me.LabelGenPassNew.Size = New System.Drawing.Size(94, 15)
        Me.LabelGenPassNew.TabIndex = 1
        Me.LabelGenPassNew.Text = "New Passcode:"
        '
        'GBGenLCD
        '
        Me.GBGenLCD.Controls.Add(Me.RBGenLCDOn)
        Me.GBGenLCD.Controls.Add(Me.RBGenLCDOff)
        Me.GBGenLCD.Location = New System.Drawing.Point(6, 483)
        Me.GBGenLCD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenLCD.Name = "GBGenLCD"
        Me.GBGenLCD.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenLCD.Size = New System.Drawing.Size(160, 50)
        Me.GBGenLCD.TabIndex = 8
        Me.GBGenLCD.TabStop = False
        Me.GBGenLCD.Text = " L C D  "
        '
        'RBGenLCDOn
        '
        Me.RBGenLCDOn.AutoSize = True
        Me.RBGenLCDOn.Location = New System.Drawing.Point(92, 16)
        Me.RBGenLCDOn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RBGenLCDOn.Name = "RBGenLCDOn"
        Me.RBGenLCDOn.Size = New System.Drawing.Size(43, 19)
        Me.RBGenLCDOn.TabIndex = 35
        Me.RBGenLCDOn.TabStop = True
        Me.RBGenLCDOn.Text = "ON"
        Me.RBGenLCDOn.UseVisualStyleBackColor = True
        '
        'RBGenLCDOff
        '
        Me.RBGenLCDOff.AutoSize = True
        Me.RBGenLCDOff.Location = New System.Drawing.Point(10, 16)
        Me.RBGenLCDOff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RBGenLCDOff.Name = "RBGenLCDOff"
        Me.RBGenLCDOff.Size = New System.Drawing.Size(48, 19)
        Me.RBGenLCDOff.TabIndex = 34
        Me.RBGenLCDOff.TabStop = True
        Me.RBGenLCDOff.Text = "OFF"
        Me.RBGenLCDOff.UseVisualStyleBackColor = True
        '
        'GBGenPTT
        '
        Me.GBGenPTT.Controls.Add(Me.CBGenRXEnd)
        Me.GBGenPTT.Controls.Add(Me.LabelGenRXEnd)
        Me.GBGenPTT.Controls.Add(Me.CBGenPTTSkip)
        Me.GBGenPTT.Controls.Add(Me.LabelGenPTTSkip)
        Me.GBGenPTT.Controls.Add(Me.CBGenPTTDelay)
        Me.GBGenPTT.Controls.Add(Me.LabelGenPTTDelay)
        Me.GBGenPTT.Location = New System.Drawing.Point(6, 372)
        Me.GBGenPTT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenPTT.Name = "GBGenPTT"
        Me.GBGenPTT.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenPTT.Size = New System.Drawing.Size(404, 103)
        Me.GBGenPTT.TabIndex = 2
        Me.GBGenPTT.TabStop = False
        Me.GBGenPTT.Text = "Radio PTT (ms.)"
        '
        'CBGenRXEnd
        '
        Me.CBGenRXEnd.FormattingEnabled = True
        Me.CBGenRXEnd.Items.AddRange(New Object() {"10ms", "20ms"})
        Me.CBGenRXEnd.Location = New System.Drawing.Point(79, 65)
        Me.CBGenRXEnd.Name = "CBGenRXEnd"
        Me.CBGenRXEnd.Size = New System.Drawing.Size(82, 23)
        Me.CBGenRXEnd.TabIndex = 35
        '
        'LabelGenRXEnd
        '
        Me.LabelGenRXEnd.AutoSize = True
        Me.LabelGenRXEnd.Location = New System.Drawing.Point(8, 68)
        Me.LabelGenRXEnd.Name = "LabelGenRXEnd"
        Me.LabelGenRXEnd.Size = New System.Drawing.Size(48, 15)
        Me.LabelGenRXEnd.TabIndex = 34
        Me.LabelGenRXEnd.Text = "RX End"
        '
        'CBGenPTTSkip
        '
        Me.CBGenPTTSkip.FormattingEnabled = True
        Me.CBGenPTTSkip.Items.AddRange(New Object() {"0", "250ms", "500ms", "750ms", "1000ms"})
        Me.CBGenPTTSkip.Location = New System.Drawing.Point(250, 29)
        Me.CBGenPTTSkip.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBGenPTTSkip.Name = "CBGenPTTSkip"
        Me.CBGenPTTSkip.Size = New System.Drawing.Size(88, 23)
        Me.CBGenPTTSkip.TabIndex = 33
        '
        'LabelGenPTTSkip
        '
        Me.LabelGenPTTSkip.AutoSize = True
        Me.LabelGenPTTSkip.Location = New System.Drawing.Point(187, 32)
        Me.LabelGenPTTSkip.Name = "LabelGenPTTSkip"
        Me.LabelGenPTTSkip.Size = New System.Drawing.Size(48, 15)
        Me.LabelGenPTTSkip.TabIndex = 2
        Me.LabelGenPTTSkip.Text = "TX Skip"
        '
        'CBGenPTTDelay
        '
        Me.CBGenPTTDelay.FormattingEnabled = True
        Me.CBGenPTTDelay.Items.AddRange(New Object() {"250ms", "500ms", "750ms", "1000ms", "1250ms", "1500ms"})
        Me.CBGenPTTDelay.Location = New System.Drawing.Point(79, 29)
        Me.CBGenPTTDelay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBGenPTTDelay.Name = "CBGenPTTDelay"
        Me.CBGenPTTDelay.Size = New System.Drawing.Size(82, 23)
        Me.CBGenPTTDelay.TabIndex = 32
        '
        'LabelGenPTTDelay
        '
        Me.LabelGenPTTDelay.AutoSize = True
        Me.LabelGenPTTDelay.Location = New System.Drawing.Point(8, 32)
        Me.LabelGenPTTDelay.Name = "LabelGenPTTDelay"
        Me.LabelGenPTTDelay.Size = New System.Drawing.Size(55, 15)
        Me.LabelGenPTTDelay.TabIndex = 0
        Me.LabelGenPTTDelay.Text = "TX Delay"
        '
        'GBGenISIP
        '
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPC4)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPC3)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPC2)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPC1)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPB4)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPB3)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPB2)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPB1)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPA4)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPA3)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPA1)
        Me.GBGenISIP.Controls.Add(Me.CheckBoxGenISIPRestart)
        Me.GBGenISIP.Controls.Add(Me.RBGenISIPServerA)
        Me.GBGenISIP.Controls.Add(Me.RBGenISIPPolling)
        Me.GBGenISIP.Controls.Add(Me.LabelGenISIPC)
        Me.GBGenISIP.Controls.Add(Me.LabelGenISIPB)
        Me.GBGenISIP.Controls.Add(Me.TBGenISIPA2)
        Me.GBGenISIP.Controls.Add(Me.LabelGenISIPA)
        Me.GBGenISIP.Location = New System.Drawing.Point(7, 251)
        Me.GBGenISIP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenISIP.Name = "GBGenISIP"
        Me.GBGenISIP.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenISIP.Size = New System.Drawing.Size(744, 114)
        Me.GBGenISIP.TabIndex = 15
        Me.GBGenISIP.TabStop = False
        Me.GBGenISIP.Text = "APRS server IP (Port: 14580)"
        '
        'TBGenISIPC4
        '
        Me.TBGenISIPC4.Location = New System.Drawing.Point(667, 30)
        Me.TBGenISIPC4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPC4.MaxLength = 3
        Me.TBGenISIPC4.Name = "TBGenISIPC4"
        Me.TBGenISIPC4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPC4.TabIndex = 28
        '
        'TBGenISIPC3
        '
        Me.TBGenISIPC3.Location = New System.Drawing.Point(625, 30)
        Me.TBGenISIPC3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPC3.MaxLength = 3
        Me.TBGenISIPC3.Name = "TBGenISIPC3"
        Me.TBGenISIPC3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPC3.TabIndex = 27
        '
        'TBGenISIPC2
        '
        Me.TBGenISIPC2.Location = New System.Drawing.Point(583, 30)
        Me.TBGenISIPC2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPC2.MaxLength = 3
        Me.TBGenISIPC2.Name = "TBGenISIPC2"
        Me.TBGenISIPC2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPC2.TabIndex = 26
        '
        'TBGenISIPC1
        '
        Me.TBGenISIPC1.Location = New System.Drawing.Point(541, 30)
        Me.TBGenISIPC1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPC1.MaxLength = 3
        Me.TBGenISIPC1.Name = "TBGenISIPC1"
        Me.TBGenISIPC1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPC1.TabIndex = 25
        '
        'TBGenISIPB4
        '
        Me.TBGenISIPB4.Location = New System.Drawing.Point(440, 30)
        Me.TBGenISIPB4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPB4.MaxLength = 3
        Me.TBGenISIPB4.Name = "TBGenISIPB4"
        Me.TBGenISIPB4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPB4.TabIndex = 24
        '
        'TBGenISIPB3
        '
        Me.TBGenISIPB3.Location = New System.Drawing.Point(398, 30)
        Me.TBGenISIPB3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPB3.MaxLength = 3
        Me.TBGenISIPB3.Name = "TBGenISIPB3"
        Me.TBGenISIPB3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPB3.TabIndex = 23
        '
        'TBGenISIPB2
        '
        Me.TBGenISIPB2.Location = New System.Drawing.Point(356, 30)
        Me.TBGenISIPB2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPB2.MaxLength = 3
        Me.TBGenISIPB2.Name = "TBGenISIPB2"
        Me.TBGenISIPB2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPB2.TabIndex = 22
        '
        'TBGenISIPB1
        '
        Me.TBGenISIPB1.Location = New System.Drawing.Point(314, 30)
        Me.TBGenISIPB1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPB1.MaxLength = 3
        Me.TBGenISIPB1.Name = "TBGenISIPB1"
        Me.TBGenISIPB1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPB1.TabIndex = 21
        '
        'TBGenISIPA4
        '
        Me.TBGenISIPA4.Location = New System.Drawing.Point(189, 30)
        Me.TBGenISIPA4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPA4.MaxLength = 3
        Me.TBGenISIPA4.Name = "TBGenISIPA4"
        Me.TBGenISIPA4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPA4.TabIndex = 20
        '
        'TBGenISIPA3
        '
        Me.TBGenISIPA3.Location = New System.Drawing.Point(147, 30)
        Me.TBGenISIPA3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPA3.MaxLength = 3
        Me.TBGenISIPA3.Name = "TBGenISIPA3"
        Me.TBGenISIPA3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPA3.TabIndex = 19
        '
        'TBGenISIPA1
        '
        Me.TBGenISIPA1.Location = New System.Drawing.Point(64, 30)
        Me.TBGenISIPA1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPA1.MaxLength = 3
        Me.TBGenISIPA1.Name = "TBGenISIPA1"
        Me.TBGenISIPA1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPA1.TabIndex = 17
        '
        'CheckBoxGenISIPRestart
        '
        Me.CheckBoxGenISIPRestart.AutoSize = True
        Me.CheckBoxGenISIPRestart.Location = New System.Drawing.Point(342, 78)
        Me.CheckBoxGenISIPRestart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGenISIPRestart.Name = "CheckBoxGenISIPRestart"
        Me.CheckBoxGenISIPRestart.Size = New System.Drawing.Size(237, 19)
        Me.CheckBoxGenISIPRestart.TabIndex = 31
        Me.CheckBoxGenISIPRestart.Text = "Restart after connection overtime twice"
        Me.CheckBoxGenISIPRestart.UseVisualStyleBackColor = True
        '
        'RBGenISIPServerA
        '
        Me.RBGenISIPServerA.AutoSize = True
        Me.RBGenISIPServerA.Location = New System.Drawing.Point(125, 76)
        Me.RBGenISIPServerA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RBGenISIPServerA.Name = "RBGenISIPServerA"
        Me.RBGenISIPServerA.Size = New System.Drawing.Size(134, 19)
        Me.RBGenISIPServerA.TabIndex = 30
        Me.RBGenISIPServerA.TabStop = True
        Me.RBGenISIPServerA.Text = "Always use Server A"
        Me.RBGenISIPServerA.UseVisualStyleBackColor = True
        '
        'RBGenISIPPolling
        '
        Me.RBGenISIPPolling.AutoSize = True
        Me.RBGenISIPPolling.Location = New System.Drawing.Point(22, 76)
        Me.RBGenISIPPolling.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RBGenISIPPolling.Name = "RBGenISIPPolling"
        Me.RBGenISIPPolling.Size = New System.Drawing.Size(63, 19)
        Me.RBGenISIPPolling.TabIndex = 29
        Me.RBGenISIPPolling.TabStop = True
        Me.RBGenISIPPolling.Text = "Polling"
        Me.RBGenISIPPolling.UseVisualStyleBackColor = True
        '
        'LabelGenISIPC
        '
        Me.LabelGenISIPC.AutoSize = True
        Me.LabelGenISIPC.Location = New System.Drawing.Point(521, 35)
        Me.LabelGenISIPC.Name = "LabelGenISIPC"
        Me.LabelGenISIPC.Size = New System.Drawing.Size(16, 15)
        Me.LabelGenISIPC.TabIndex = 5
        Me.LabelGenISIPC.Text = "C"
        '
        'LabelGenISIPB
        '
        Me.LabelGenISIPB.AutoSize = True
        Me.LabelGenISIPB.Location = New System.Drawing.Point(287, 35)
        Me.LabelGenISIPB.Name = "LabelGenISIPB"
        Me.LabelGenISIPB.Size = New System.Drawing.Size(15, 15)
        Me.LabelGenISIPB.TabIndex = 4
        Me.LabelGenISIPB.Text = "B"
        '
        'TBGenISIPA2
        '
        Me.TBGenISIPA2.Location = New System.Drawing.Point(105, 30)
        Me.TBGenISIPA2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenISIPA2.MaxLength = 3
        Me.TBGenISIPA2.Name = "TBGenISIPA2"
        Me.TBGenISIPA2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenISIPA2.TabIndex = 18
        '
        'LabelGenISIPA
        '
        Me.LabelGenISIPA.AutoSize = True
        Me.LabelGenISIPA.Location = New System.Drawing.Point(19, 35)
        Me.LabelGenISIPA.Name = "LabelGenISIPA"
        Me.LabelGenISIPA.Size = New System.Drawing.Size(14, 15)
        Me.LabelGenISIPA.TabIndex = 0
        Me.LabelGenISIPA.Text = "A"
        '
        'GBGenNet
        '
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac6)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac5)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac4)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac1)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac2)
        Me.GBGenNet.Controls.Add(Me.TBGenIPGW4)
        Me.GBGenNet.Controls.Add(Me.TBGenIPGW3)
        Me.GBGenNet.Controls.Add(Me.TBGenIPGW2)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMask4)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMask3)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMask2)
        Me.GBGenNet.Controls.Add(Me.TBGenIP4)
        Me.GBGenNet.Controls.Add(Me.TBGenIP3)
        Me.GBGenNet.Controls.Add(Me.TBGenIP2)
        Me.GBGenNet.Controls.Add(Me.Label32)
        Me.GBGenNet.Controls.Add(Me.Label31)
        Me.GBGenNet.Controls.Add(Me.Label30)
        Me.GBGenNet.Controls.Add(Me.Label29)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMac3)
        Me.GBGenNet.Controls.Add(Me.TBGenIPGW1)
        Me.GBGenNet.Controls.Add(Me.TBGenIPMask1)
        Me.GBGenNet.Controls.Add(Me.TBGenIP1)
        Me.GBGenNet.Location = New System.Drawing.Point(7, 8)
        Me.GBGenNet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenNet.Name = "GBGenNet"
        Me.GBGenNet.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenNet.Size = New System.Drawing.Size(743, 115)
        Me.GBGenNet.TabIndex = 14
        Me.GBGenNet.TabStop = False
        Me.GBGenNet.Text = "Network IP"
        '
        'TBGenIPMac6
        '
        Me.TBGenIPMac6.Location = New System.Drawing.Point(524, 70)
        Me.TBGenIPMac6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac6.MaxLength = 2
        Me.TBGenIPMac6.Name = "TBGenIPMac6"
        Me.TBGenIPMac6.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac6.TabIndex = 12
        Me.TBGenIPMac6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMac5
        '
        Me.TBGenIPMac5.Location = New System.Drawing.Point(482, 70)
        Me.TBGenIPMac5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac5.MaxLength = 2
        Me.TBGenIPMac5.Name = "TBGenIPMac5"
        Me.TBGenIPMac5.ReadOnly = True
        Me.TBGenIPMac5.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac5.TabIndex = 21
        Me.TBGenIPMac5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMac4
        '
        Me.TBGenIPMac4.Location = New System.Drawing.Point(440, 70)
        Me.TBGenIPMac4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac4.MaxLength = 2
        Me.TBGenIPMac4.Name = "TBGenIPMac4"
        Me.TBGenIPMac4.ReadOnly = True
        Me.TBGenIPMac4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac4.TabIndex = 20
        Me.TBGenIPMac4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMac1
        '
        Me.TBGenIPMac1.Location = New System.Drawing.Point(314, 70)
        Me.TBGenIPMac1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac1.MaxLength = 2
        Me.TBGenIPMac1.Name = "TBGenIPMac1"
        Me.TBGenIPMac1.ReadOnly = True
        Me.TBGenIPMac1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac1.TabIndex = 18
        Me.TBGenIPMac1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMac2
        '
        Me.TBGenIPMac2.Location = New System.Drawing.Point(356, 70)
        Me.TBGenIPMac2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac2.MaxLength = 2
        Me.TBGenIPMac2.Name = "TBGenIPMac2"
        Me.TBGenIPMac2.ReadOnly = True
        Me.TBGenIPMac2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac2.TabIndex = 17
        Me.TBGenIPMac2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPGW4
        '
        Me.TBGenIPGW4.Location = New System.Drawing.Point(189, 70)
        Me.TBGenIPGW4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPGW4.MaxLength = 3
        Me.TBGenIPGW4.Name = "TBGenIPGW4"
        Me.TBGenIPGW4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPGW4.TabIndex = 11
        Me.TBGenIPGW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPGW3
        '
        Me.TBGenIPGW3.Location = New System.Drawing.Point(147, 70)
        Me.TBGenIPGW3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPGW3.MaxLength = 3
        Me.TBGenIPGW3.Name = "TBGenIPGW3"
        Me.TBGenIPGW3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPGW3.TabIndex = 10
        Me.TBGenIPGW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPGW2
        '
        Me.TBGenIPGW2.Location = New System.Drawing.Point(105, 70)
        Me.TBGenIPGW2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPGW2.MaxLength = 3
        Me.TBGenIPGW2.Name = "TBGenIPGW2"
        Me.TBGenIPGW2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPGW2.TabIndex = 9
        Me.TBGenIPGW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMask4
        '
        Me.TBGenIPMask4.Location = New System.Drawing.Point(440, 25)
        Me.TBGenIPMask4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMask4.MaxLength = 3
        Me.TBGenIPMask4.Name = "TBGenIPMask4"
        Me.TBGenIPMask4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMask4.TabIndex = 7
        Me.TBGenIPMask4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMask3
        '
        Me.TBGenIPMask3.Location = New System.Drawing.Point(398, 25)
        Me.TBGenIPMask3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMask3.MaxLength = 3
        Me.TBGenIPMask3.Name = "TBGenIPMask3"
        Me.TBGenIPMask3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMask3.TabIndex = 6
        Me.TBGenIPMask3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMask2
        '
        Me.TBGenIPMask2.Location = New System.Drawing.Point(356, 25)
        Me.TBGenIPMask2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMask2.MaxLength = 3
        Me.TBGenIPMask2.Name = "TBGenIPMask2"
        Me.TBGenIPMask2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMask2.TabIndex = 5
        Me.TBGenIPMask2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIP4
        '
        Me.TBGenIP4.Location = New System.Drawing.Point(189, 25)
        Me.TBGenIP4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIP4.MaxLength = 3
        Me.TBGenIP4.Name = "TBGenIP4"
        Me.TBGenIP4.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIP4.TabIndex = 3
        Me.TBGenIP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIP3
        '
        Me.TBGenIP3.Location = New System.Drawing.Point(147, 25)
        Me.TBGenIP3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIP3.MaxLength = 3
        Me.TBGenIP3.Name = "TBGenIP3"
        Me.TBGenIP3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIP3.TabIndex = 2
        Me.TBGenIP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIP2
        '
        Me.TBGenIP2.Location = New System.Drawing.Point(105, 25)
        Me.TBGenIP2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIP2.MaxLength = 3
        Me.TBGenIP2.Name = "TBGenIP2"
        Me.TBGenIP2.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIP2.TabIndex = 1
        Me.TBGenIP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(266, 75)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 15)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "MAC"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 75)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 15)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Router"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(266, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 15)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Mask"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 15)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "IP"
        '
        'TBGenIPMac3
        '
        Me.TBGenIPMac3.Location = New System.Drawing.Point(398, 70)
        Me.TBGenIPMac3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMac3.MaxLength = 2
        Me.TBGenIPMac3.Name = "TBGenIPMac3"
        Me.TBGenIPMac3.ReadOnly = True
        Me.TBGenIPMac3.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMac3.TabIndex = 3
        Me.TBGenIPMac3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPGW1
        '
        Me.TBGenIPGW1.Location = New System.Drawing.Point(64, 70)
        Me.TBGenIPGW1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPGW1.MaxLength = 3
        Me.TBGenIPGW1.Name = "TBGenIPGW1"
        Me.TBGenIPGW1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPGW1.TabIndex = 8
        Me.TBGenIPGW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIPMask1
        '
        Me.TBGenIPMask1.Location = New System.Drawing.Point(314, 25)
        Me.TBGenIPMask1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIPMask1.MaxLength = 3
        Me.TBGenIPMask1.Name = "TBGenIPMask1"
        Me.TBGenIPMask1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIPMask1.TabIndex = 4
        Me.TBGenIPMask1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBGenIP1
        '
        Me.TBGenIP1.Location = New System.Drawing.Point(64, 25)
        Me.TBGenIP1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenIP1.MaxLength = 3
        Me.TBGenIP1.Name = "TBGenIP1"
        Me.TBGenIP1.Size = New System.Drawing.Size(34, 21)
        Me.TBGenIP1.TabIndex = 0
        Me.TBGenIP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBGenISLogin
        '
        Me.GBGenISLogin.Controls.Add(Me.Label87)
        Me.GBGenISLogin.Controls.Add(Me.LabGenCntVal)
        Me.GBGenISLogin.Controls.Add(Me.LabelGenFilter)
        Me.GBGenISLogin.Controls.Add(Me.TBGenFilter)
        Me.GBGenISLogin.Controls.Add(Me.TBGenPass)
        Me.GBGenISLogin.Controls.Add(Me.TBGenSSID)
        Me.GBGenISLogin.Controls.Add(Me.TBGenCallsign)
        Me.GBGenISLogin.Controls.Add(Me.LabelGenPass)
        Me.GBGenISLogin.Controls.Add(Me.LabelGenSSID)
        Me.GBGenISLogin.Controls.Add(Me.LabelGenCallsign)
        Me.GBGenISLogin.Location = New System.Drawing.Point(7, 130)
        Me.GBGenISLogin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenISLogin.Name = "GBGenISLogin"
        Me.GBGenISLogin.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBGenISLogin.Size = New System.Drawing.Size(744, 114)
        Me.GBGenISLogin.TabIndex = 13
        Me.GBGenISLogin.TabStop = False
        Me.GBGenISLogin.Text = "APRS Server login "
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(610, 72)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(109, 15)
        Me.Label87.TabIndex = 27
        Me.Label87.Text = "Max. 32 characters"
        '
        'LabGenCntVal
        '
        Me.LabGenCntVal.AutoSize = True
        Me.LabGenCntVal.Location = New System.Drawing.Point(581, 72)
        Me.LabGenCntVal.Name = "LabGenCntVal"
        Me.LabGenCntVal.Size = New System.Drawing.Size(14, 15)
        Me.LabGenCntVal.TabIndex = 11
        Me.LabGenCntVal.Text = "0"
        '
        'LabelGenFilter
        '
        Me.LabelGenFilter.AutoSize = True
        Me.LabelGenFilter.Location = New System.Drawing.Point(7, 72)
        Me.LabelGenFilter.Name = "LabelGenFilter"
        Me.LabelGenFilter.Size = New System.Drawing.Size(34, 15)
        Me.LabelGenFilter.TabIndex = 7
        Me.LabelGenFilter.Text = "Filter"
        '
        'TBGenFilter
        '
        Me.TBGenFilter.Location = New System.Drawing.Point(73, 69)
        Me.TBGenFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenFilter.MaxLength = 32
        Me.TBGenFilter.Name = "TBGenFilter"
        Me.TBGenFilter.Size = New System.Drawing.Size(494, 21)
        Me.TBGenFilter.TabIndex = 16
        '
        'TBGenPass
        '
        Me.TBGenPass.Location = New System.Drawing.Point(370, 28)
        Me.TBGenPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenPass.MaxLength = 5
        Me.TBGenPass.Name = "TBGenPass"
        Me.TBGenPass.Size = New System.Drawing.Size(68, 21)
        Me.TBGenPass.TabIndex = 15
        '
        'TBGenSSID
        '
        Me.TBGenSSID.Location = New System.Drawing.Point(217, 28)
        Me.TBGenSSID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenSSID.MaxLength = 2
        Me.TBGenSSID.Name = "TBGenSSID"
        Me.TBGenSSID.Size = New System.Drawing.Size(44, 21)
        Me.TBGenSSID.TabIndex = 14
        '
        'TBGenCallsign
        '
        Me.TBGenCallsign.Location = New System.Drawing.Point(73, 28)
        Me.TBGenCallsign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBGenCallsign.MaxLength = 6
        Me.TBGenCallsign.Name = "TBGenCallsign"
        Me.TBGenCallsign.Size = New System.Drawing.Size(87, 21)
        Me.TBGenCallsign.TabIndex = 13
        '
        'LabelGenPass
        '
        Me.LabelGenPass.AutoSize = True
        Me.LabelGenPass.Location = New System.Drawing.Point(289, 31)
        Me.LabelGenPass.Name = "LabelGenPass"
        Me.LabelGenPass.Size = New System.Drawing.Size(63, 15)
        Me.LabelGenPass.TabIndex = 2
        Me.LabelGenPass.Text = "Passcode"
        '
        'LabelGenSSID
        '
        Me.LabelGenSSID.AutoSize = True
        Me.LabelGenSSID.Location = New System.Drawing.Point(169, 31)
        Me.LabelGenSSID.Name = "LabelGenSSID"
        Me.LabelGenSSID.Size = New System.Drawing.Size(35, 15)
        Me.LabelGenSSID.TabIndex = 1
        Me.LabelGenSSID.Text = "SSID"
        '
        'LabelGenCallsign
        '
        Me.LabelGenCallsign.AutoSize = True
        Me.LabelGenCallsign.Location = New System.Drawing.Point(7, 31)
        Me.LabelGenCallsign.Name = "LabelGenCallsign"
        Me.LabelGenCallsign.Size = New System.Drawing.Size(53, 15)
        Me.LabelGenCallsign.TabIndex = 0
        Me.LabelGenCallsign.Text = "Callsign"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageStatus)
        Me.TabControl1.Controls.Add(Me.TabPageGeneral)
        Me.TabControl1.Controls.Add(Me.TabPageBeacon)
        Me.TabControl1.Controls.Add(Me.TabPageWX)
        Me.TabControl1.Controls.Add(Me.TabPageDigi)
        Me.TabControl1.Controls.Add(Me.TabPageIgate)
        Me.TabControl1.Controls.Add(Me.TabPageMon)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(14, 41)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(897, 656)
        Me.TabControl1.TabIndex = 24
        '
        'TabPageStatus
        '
        Me.TabPageStatus.Controls.Add(Me.GBStatusRes)
        Me.TabPageStatus.Controls.Add(Me.GBStatusNet)
        Me.TabPageStatus.Controls.Add(Me.GBStatusWX)
        Me.TabPageStatus.Controls.Add(Me.GBStatusUnit)
        Me.TabPageStatus.Controls.Add(Me.Label56)
        Me.TabPageStatus.Location = New System.Drawing.Point(4, 24)
        Me.TabPageStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageStatus.Name = "TabPageStatus"
        Me.TabPageStatus.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageStatus.Size = New System.Drawing.Size(889, 628)
        Me.TabPageStatus.TabIndex = 6
        Me.TabPageStatus.Text = "Status"
        Me.TabPageStatus.UseVisualStyleBackColor = True
        '
        'GBStatusRes
        '
        Me.GBStatusRes.Controls.Add(Me.ButStatusReset)
        Me.GBStatusRes.Controls.Add(Me.ButStatusRestart)
        Me.GBStatusRes.Location = New System.Drawing.Point(8, 381)
        Me.GBStatusRes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusRes.Name = "GBStatusRes"
        Me.GBStatusRes.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusRes.Size = New System.Drawing.Size(705, 75)
        Me.GBStatusRes.TabIndex = 19
        Me.GBStatusRes.TabStop = False
        Me.GBStatusRes.Text = "Please keep network in order"
        '
        'ButStatusRestart
        '
        Me.ButStatusRestart.Location = New System.Drawing.Point(177, 30)
        Me.ButStatusRestart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButStatusRestart.Name = "ButStatusRestart"
        Me.ButStatusRestart.Size = New System.Drawing.Size(87, 29)
        Me.ButStatusRestart.TabIndex = 18
        Me.ButStatusRestart.Text = "Restart"
        Me.ButStatusRestart.UseVisualStyleBackColor = True
        '
        'GBStatusNet
        '
        Me.GBStatusNet.Controls.Add(Me.LabStatusNetStatVal2)
        Me.GBStatusNet.Controls.Add(Me.LabStatusNetServerVal)
        Me.GBStatusNet.Controls.Add(Me.LabStatusNetPortVal)
        Me.GBStatusNet.Controls.Add(Me.LabStatusNetStatVal1)
        Me.GBStatusNet.Controls.Add(Me.LabelStatusNetStat)
        Me.GBStatusNet.Controls.Add(Me.LabelStatusNetPort)
        Me.GBStatusNet.Controls.Add(Me.LabelStatusNetServer)
        Me.GBStatusNet.Location = New System.Drawing.Point(8, 112)
        Me.GBStatusNet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusNet.Name = "GBStatusNet"
        Me.GBStatusNet.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusNet.Size = New System.Drawing.Size(705, 66)
        Me.GBStatusNet.TabIndex = 11
        Me.GBStatusNet.TabStop = False
        Me.GBStatusNet.Text = "Network"
        '
        'LabStatusNetStatVal2
        '
        Me.LabStatusNetStatVal2.AutoSize = True
        Me.LabStatusNetStatVal2.Location = New System.Drawing.Point(404, 34)
        Me.LabStatusNetStatVal2.Name = "LabStatusNetStatVal2"
        Me.LabStatusNetStatVal2.Size = New System.Drawing.Size(19, 15)
        Me.LabStatusNetStatVal2.TabIndex = 11
        Me.LabStatusNetStatVal2.Text = "---"
        '
        'LabStatusNetServerVal
        '
        Me.LabStatusNetServerVal.AutoSize = True
        Me.LabStatusNetServerVal.Location = New System.Drawing.Point(83, 34)
        Me.LabStatusNetServerVal.Name = "LabStatusNetServerVal"
        Me.LabStatusNetServerVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusNetServerVal.TabIndex = 8
        Me.LabStatusNetServerVal.Text = "--"
        '
        'LabStatusNetPortVal
        '
        Me.LabStatusNetPortVal.AutoSize = True
        Me.LabStatusNetPortVal.Location = New System.Drawing.Point(180, 34)
        Me.LabStatusNetPortVal.Name = "LabStatusNetPortVal"
        Me.LabStatusNetPortVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusNetPortVal.TabIndex = 9
        Me.LabStatusNetPortVal.Text = "--"
        '
        'LabStatusNetStatVal1
        '
        Me.LabStatusNetStatVal1.AutoSize = True
        Me.LabStatusNetStatVal1.Location = New System.Drawing.Point(379, 34)
        Me.LabStatusNetStatVal1.Name = "LabStatusNetStatVal1"
        Me.LabStatusNetStatVal1.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusNetStatVal1.TabIndex = 10
        Me.LabStatusNetStatVal1.Text = "--"
        '
        'LabelStatusNetStat
        '
        Me.LabelStatusNetStat.AutoSize = True
        Me.LabelStatusNetStat.Location = New System.Drawing.Point(310, 34)
        Me.LabelStatusNetStat.Name = "LabelStatusNetStat"
        Me.LabelStatusNetStat.Size = New System.Drawing.Size(42, 15)
        Me.LabelStatusNetStat.TabIndex = 3
        Me.LabelStatusNetStat.Text = "Status"
        '
        'LabelStatusNetPort
        '
        Me.LabelStatusNetPort.AutoSize = True
        Me.LabelStatusNetPort.Location = New System.Drawing.Point(139, 34)
        Me.LabelStatusNetPort.Name = "LabelStatusNetPort"
        Me.LabelStatusNetPort.Size = New System.Drawing.Size(29, 15)
        Me.LabelStatusNetPort.TabIndex = 2
        Me.LabelStatusNetPort.Text = "Port"
        '
        'LabelStatusNetServer
        '
        Me.LabelStatusNetServer.AutoSize = True
        Me.LabelStatusNetServer.Location = New System.Drawing.Point(10, 34)
        Me.LabelStatusNetServer.Name = "LabelStatusNetServer"
        Me.LabelStatusNetServer.Size = New System.Drawing.Size(56, 15)
        Me.LabelStatusNetServer.TabIndex = 1
        Me.LabelStatusNetServer.Text = "IS Server"
        '
        'GBStatusWX
        '
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXRain24hVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXRain1hVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXWindGstVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXWindSpdVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXWindDirVal)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXPres)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXRain24h)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXRain1h)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXWindGst)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXWindSpd)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXTempVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXHumVal)
        Me.GBStatusWX.Controls.Add(Me.LabStatusWXPresVal)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXWindDir)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXHum)
        Me.GBStatusWX.Controls.Add(Me.LabelStatusWXTemp)
        Me.GBStatusWX.Location = New System.Drawing.Point(8, 186)
        Me.GBStatusWX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusWX.Name = "GBStatusWX"
        Me.GBStatusWX.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusWX.Size = New System.Drawing.Size(705, 168)
        Me.GBStatusWX.TabIndex = 10
        Me.GBStatusWX.TabStop = False
        Me.GBStatusWX.Text = "Weather Data"
        '
        'LabStatusWXRain24hVal
        '
        Me.LabStatusWXRain24hVal.AutoSize = True
        Me.LabStatusWXRain24hVal.Location = New System.Drawing.Point(439, 124)
        Me.LabStatusWXRain24hVal.Name = "LabStatusWXRain24hVal"
        Me.LabStatusWXRain24hVal.Size = New System.Drawing.Size(25, 15)
        Me.LabStatusWXRain24hVal.TabIndex = 20
        Me.LabStatusWXRain24hVal.Text = "- - -"
        '
        'LabStatusWXRain1hVal
        '
        Me.LabStatusWXRain1hVal.AutoSize = True
        Me.LabStatusWXRain1hVal.Location = New System.Drawing.Point(439, 81)
        Me.LabStatusWXRain1hVal.Name = "LabStatusWXRain1hVal"
        Me.LabStatusWXRain1hVal.Size = New System.Drawing.Size(25, 15)
        Me.LabStatusWXRain1hVal.TabIndex = 19
        Me.LabStatusWXRain1hVal.Text = "- - -"
        '
        'LabStatusWXWindGstVal
        '
        Me.LabStatusWXWindGstVal.AutoSize = True
        Me.LabStatusWXWindGstVal.Location = New System.Drawing.Point(161, 124)
        Me.LabStatusWXWindGstVal.Name = "LabStatusWXWindGstVal"
        Me.LabStatusWXWindGstVal.Size = New System.Drawing.Size(25, 15)
        Me.LabStatusWXWindGstVal.TabIndex = 18
        Me.LabStatusWXWindGstVal.Text = "- - -"
        '
        'LabStatusWXWindSpdVal
        '
        Me.LabStatusWXWindSpdVal.AutoSize = True
        Me.LabStatusWXWindSpdVal.Location = New System.Drawing.Point(161, 81)
        Me.LabStatusWXWindSpdVal.Name = "LabStatusWXWindSpdVal"
        Me.LabStatusWXWindSpdVal.Size = New System.Drawing.Size(25, 15)
        Me.LabStatusWXWindSpdVal.TabIndex = 17
        Me.LabStatusWXWindSpdVal.Text = "- - -"
        '
        'LabStatusWXWindDirVal
        '
        Me.LabStatusWXWindDirVal.AutoSize = True
        Me.LabStatusWXWindDirVal.Location = New System.Drawing.Point(91, 45)
        Me.LabStatusWXWindDirVal.Name = "LabStatusWXWindDirVal"
        Me.LabStatusWXWindDirVal.Size = New System.Drawing.Size(19, 15)
        Me.LabStatusWXWindDirVal.TabIndex = 16
        Me.LabStatusWXWindDirVal.Text = "---"
        '
        'LabelStatusWXPres
        '
        Me.LabelStatusWXPres.AutoSize = True
        Me.LabelStatusWXPres.Location = New System.Drawing.Point(531, 45)
        Me.LabelStatusWXPres.Name = "LabelStatusWXPres"
        Me.LabelStatusWXPres.Size = New System.Drawing.Size(58, 15)
        Me.LabelStatusWXPres.TabIndex = 15
        Me.LabelStatusWXPres.Text = "Pressure"
        '
        'LabelStatusWXRain24h
        '
        Me.LabelStatusWXRain24h.AutoSize = True
        Me.LabelStatusWXRain24h.Location = New System.Drawing.Point(311, 124)
        Me.LabelStatusWXRain24h.Name = "LabelStatusWXRain24h"
        Me.LabelStatusWXRain24h.Size = New System.Drawing.Size(68, 15)
        Me.LabelStatusWXRain24h.TabIndex = 14
        Me.LabelStatusWXRain24h.Text = "Rain (24h.)"
        '
        'LabelStatusWXRain1h
        '
        Me.LabelStatusWXRain1h.AutoSize = True
        Me.LabelStatusWXRain1h.Location = New System.Drawing.Point(311, 81)
        Me.LabelStatusWXRain1h.Name = "LabelStatusWXRain1h"
        Me.LabelStatusWXRain1h.Size = New System.Drawing.Size(61, 15)
        Me.LabelStatusWXRain1h.TabIndex = 13
        Me.LabelStatusWXRain1h.Text = "Rain (1h.)"
        '
        'LabelStatusWXWindGst
        '
        Me.LabelStatusWXWindGst.AutoSize = True
        Me.LabelStatusWXWindGst.Location = New System.Drawing.Point(15, 124)
        Me.LabelStatusWXWindGst.Name = "LabelStatusWXWindGst"
        Me.LabelStatusWXWindGst.Size = New System.Drawing.Size(116, 15)
        Me.LabelStatusWXWindGst.TabIndex = 12
        Me.LabelStatusWXWindGst.Text = "Wind Gusts (5 min.)"
        '
        'LabelStatusWXWindSpd
        '
        Me.LabelStatusWXWindSpd.AutoSize = True
        Me.LabelStatusWXWindSpd.Location = New System.Drawing.Point(13, 81)
        Me.LabelStatusWXWindSpd.Name = "LabelStatusWXWindSpd"
        Me.LabelStatusWXWindSpd.Size = New System.Drawing.Size(119, 15)
        Me.LabelStatusWXWindSpd.TabIndex = 11
        Me.LabelStatusWXWindSpd.Text = "Wind Speed (1 min.)"
        '
        'LabStatusWXTempVal
        '
        Me.LabStatusWXTempVal.AutoSize = True
        Me.LabStatusWXTempVal.Location = New System.Drawing.Point(365, 45)
        Me.LabStatusWXTempVal.Name = "LabStatusWXTempVal"
        Me.LabStatusWXTempVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusWXTempVal.TabIndex = 10
        Me.LabStatusWXTempVal.Text = "--"
        '
        'LabStatusWXHumVal
        '
        Me.LabStatusWXHumVal.AutoSize = True
        Me.LabStatusWXHumVal.Location = New System.Drawing.Point(245, 45)
        Me.LabStatusWXHumVal.Name = "LabStatusWXHumVal"
        Me.LabStatusWXHumVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusWXHumVal.TabIndex = 9
        Me.LabStatusWXHumVal.Text = "--"
        '
        'LabStatusWXPresVal
        '
        Me.LabStatusWXPresVal.AutoSize = True
        Me.LabStatusWXPresVal.Location = New System.Drawing.Point(605, 45)
        Me.LabStatusWXPresVal.Name = "LabStatusWXPresVal"
        Me.LabStatusWXPresVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusWXPresVal.TabIndex = 8
        Me.LabStatusWXPresVal.Text = "--"
        '
        'LabelStatusWXWindDir
        '
        Me.LabelStatusWXWindDir.AutoSize = True
        Me.LabelStatusWXWindDir.Location = New System.Drawing.Point(13, 45)
        Me.LabelStatusWXWindDir.Name = "LabelStatusWXWindDir"
        Me.LabelStatusWXWindDir.Size = New System.Drawing.Size(56, 15)
        Me.LabelStatusWXWindDir.TabIndex = 5
        Me.LabelStatusWXWindDir.Text = "Wind Dir."
        '
        'LabelStatusWXHum
        '
        Me.LabelStatusWXHum.AutoSize = True
        Me.LabelStatusWXHum.Location = New System.Drawing.Point(161, 45)
        Me.LabelStatusWXHum.Name = "LabelStatusWXHum"
        Me.LabelStatusWXHum.Size = New System.Drawing.Size(55, 15)
        Me.LabelStatusWXHum.TabIndex = 6
        Me.LabelStatusWXHum.Text = "Humidity"
        '
        'LabelStatusWXTemp
        '
        Me.LabelStatusWXTemp.AutoSize = True
        Me.LabelStatusWXTemp.Location = New System.Drawing.Point(311, 45)
        Me.LabelStatusWXTemp.Name = "LabelStatusWXTemp"
        Me.LabelStatusWXTemp.Size = New System.Drawing.Size(41, 15)
        Me.LabelStatusWXTemp.TabIndex = 7
        Me.LabelStatusWXTemp.Text = "Temp."
        '
        'GBStatusUnit
        '
        Me.GBStatusUnit.Controls.Add(Me.LabStatusVolVal)
        Me.GBStatusUnit.Controls.Add(Me.LabStatusFWVal)
        Me.GBStatusUnit.Controls.Add(Me.Label2)
        Me.GBStatusUnit.Controls.Add(Me.LabelStatusFW)
        Me.GBStatusUnit.Controls.Add(Me.LabelStatusVoltage)
        Me.GBStatusUnit.Location = New System.Drawing.Point(7, 35)
        Me.GBStatusUnit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusUnit.Name = "GBStatusUnit"
        Me.GBStatusUnit.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBStatusUnit.Size = New System.Drawing.Size(706, 70)
        Me.GBStatusUnit.TabIndex = 9
        Me.GBStatusUnit.TabStop = False
        Me.GBStatusUnit.Text = "Unit"
        '
        'LabStatusVolVal
        '
        Me.LabStatusVolVal.AutoSize = True
        Me.LabStatusVolVal.Location = New System.Drawing.Point(380, 34)
        Me.LabStatusVolVal.Name = "LabStatusVolVal"
        Me.LabStatusVolVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusVolVal.TabIndex = 7
        Me.LabStatusVolVal.Text = "--"
        '
        'LabStatusFWVal
        '
        Me.LabStatusFWVal.AutoSize = True
        Me.LabStatusFWVal.Location = New System.Drawing.Point(92, 34)
        Me.LabStatusFWVal.Name = "LabStatusFWVal"
        Me.LabStatusFWVal.Size = New System.Drawing.Size(15, 15)
        Me.LabStatusFWVal.TabIndex = 6
        Me.LabStatusFWVal.Text = "--"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(92, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 5
        '
        'LabelStatusFW
        '
        Me.LabelStatusFW.AutoSize = True
        Me.LabelStatusFW.Location = New System.Drawing.Point(10, 34)
        Me.LabelStatusFW.Name = "LabelStatusFW"
        Me.LabelStatusFW.Size = New System.Drawing.Size(68, 15)
        Me.LabelStatusFW.TabIndex = 0
        Me.LabelStatusFW.Text = "FW version"
        '
        'LabelStatusVoltage
        '
        Me.LabelStatusVoltage.AutoSize = True
        Me.LabelStatusVoltage.Location = New System.Drawing.Point(313, 34)
        Me.LabelStatusVoltage.Name = "LabelStatusVoltage"
        Me.LabelStatusVoltage.Size = New System.Drawing.Size(47, 15)
        Me.LabelStatusVoltage.TabIndex = 4
        Me.LabelStatusVoltage.Text = "Voltage"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(40, 161)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 15)
        Me.Label56.TabIndex = 3
        '
        'TabPageWX
        '
        Me.TabPageWX.Controls.Add(Me.GBWX)
        Me.TabPageWX.Location = New System.Drawing.Point(4, 24)
        Me.TabPageWX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageWX.Name = "TabPageWX"
        Me.TabPageWX.Size = New System.Drawing.Size(889, 628)
        Me.TabPageWX.TabIndex = 8
        Me.TabPageWX.Text = "Weather"
        Me.TabPageWX.UseVisualStyleBackColor = True
        '
        'GBWX
        '
        Me.GBWX.Controls.Add(Me.TBWXHop2)
        Me.GBWX.Controls.Add(Me.LabelWXHop2)
        Me.GBWX.Controls.Add(Me.TBWXPath2)
        Me.GBWX.Controls.Add(Me.CBWXPath2)
        Me.GBWX.Controls.Add(Me.LabelWXPath2)
        Me.GBWX.Controls.Add(Me.TBWXHop1)
        Me.GBWX.Controls.Add(Me.LabelWXHop1)
        Me.GBWX.Controls.Add(Me.TBWXPath1)
        Me.GBWX.Controls.Add(Me.CBWXPath1)
        Me.GBWX.Controls.Add(Me.LabelWXPath1)
        Me.GBWX.Controls.Add(Me.CBWXLat)
        Me.GBWX.Controls.Add(Me.TBWXLatSec)
        Me.GBWX.Controls.Add(Me.TBWXLatMin)
        Me.GBWX.Controls.Add(Me.CheckBoxWXLCD)
        Me.GBWX.Controls.Add(Me.ButWXRF)
        Me.GBWX.Controls.Add(Me.LabWXCnt)
        Me.GBWX.Controls.Add(Me.Label84)
        Me.GBWX.Controls.Add(Me.ButWXIS)
        Me.GBWX.Controls.Add(Me.TBWXLatDeg)
        Me.GBWX.Controls.Add(Me.LabelWXLat)
        Me.GBWX.Controls.Add(Me.TBWXRF)
        Me.GBWX.Controls.Add(Me.TBWXIS)
        Me.GBWX.Controls.Add(Me.LabelWXRF)
        Me.GBWX.Controls.Add(Me.LabelWXIS)
        Me.GBWX.Controls.Add(Me.TBWXComment)
        Me.GBWX.Controls.Add(Me.CheckBoxWXVoltage)
        Me.GBWX.Controls.Add(Me.LabelWXSSID)
        Me.GBWX.Controls.Add(Me.LabelWXComment)
        Me.GBWX.Controls.Add(Me.TBWXSSID)
        Me.GBWX.Controls.Add(Me.TBWXLonSec)
        Me.GBWX.Controls.Add(Me.TBWXLonMin)
        Me.GBWX.Controls.Add(Me.CBWXLon)
        Me.GBWX.Controls.Add(Me.LabelWXLon)
        Me.GBWX.Controls.Add(Me.TBWXLonDeg)
        Me.GBWX.Location = New System.Drawing.Point(6, 19)
        Me.GBWX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBWX.Name = "GBWX"
        Me.GBWX.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBWX.Size = New System.Drawing.Size(744, 345)
        Me.GBWX.TabIndex = 26
        Me.GBWX.TabStop = False
        Me.GBWX.Text = "Weather Report. Timing: 0-65535 sec., 0=no sending"
        '
        'TBWXHop2
        '
        Me.TBWXHop2.Location = New System.Drawing.Point(358, 101)
        Me.TBWXHop2.MaxLength = 1
        Me.TBWXHop2.Name = "TBWXHop2"
        Me.TBWXHop2.Size = New System.Drawing.Size(26, 21)
        Me.TBWXHop2.TabIndex = 50
        '
        'LabelWXHop2
        '
        Me.LabelWXHop2.AutoSize = True
        Me.LabelWXHop2.Location = New System.Drawing.Point(321, 104)
        Me.LabelWXHop2.Name = "LabelWXHop2"
        Me.LabelWXHop2.Size = New System.Drawing.Size(30, 15)
        Me.LabelWXHop2.TabIndex = 49
        Me.LabelWXHop2.Text = "Hop"
        '
        'TBWXPath2
        '
        Me.TBWXPath2.Location = New System.Drawing.Point(202, 104)
        Me.TBWXPath2.MaxLength = 6
        Me.TBWXPath2.Name = "TBWXPath2"
        Me.TBWXPath2.Size = New System.Drawing.Size(100, 21)
        Me.TBWXPath2.TabIndex = 48
        '
        'CBWXPath2
        '
        Me.CBWXPath2.FormattingEnabled = True
        Me.CBWXPath2.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBWXPath2.Location = New System.Drawing.Point(100, 104)
        Me.CBWXPath2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBWXPath2.Name = "CBWXPath2"
        Me.CBWXPath2.Size = New System.Drawing.Size(94, 23)
        Me.CBWXPath2.TabIndex = 47
        '
        'LabelWXPath2
        '
        Me.LabelWXPath2.AutoSize = True
        Me.LabelWXPath2.Location = New System.Drawing.Point(21, 107)
        Me.LabelWXPath2.Name = "LabelWXPath2"
        Me.LabelWXPath2.Size = New System.Drawing.Size(45, 15)
        Me.LabelWXPath2.TabIndex = 46
        Me.LabelWXPath2.Text = "Path 2."
        '
        'TBWXHop1
        '
        Me.TBWXHop1.Location = New System.Drawing.Point(358, 66)
        Me.TBWXHop1.MaxLength = 1
        Me.TBWXHop1.Name = "TBWXHop1"
        Me.TBWXHop1.Size = New System.Drawing.Size(26, 21)
        Me.TBWXHop1.TabIndex = 45
        '
        'LabelWXHop1
        '
        Me.LabelWXHop1.AutoSize = True
        Me.LabelWXHop1.Location = New System.Drawing.Point(321, 66)
        Me.LabelWXHop1.Name = "LabelWXHop1"
        Me.LabelWXHop1.Size = New System.Drawing.Size(30, 15)
        Me.LabelWXHop1.TabIndex = 44
        Me.LabelWXHop1.Text = "Hop"
        '
        'TBWXPath1
        '
        Me.TBWXPath1.Location = New System.Drawing.Point(200, 66)
        Me.TBWXPath1.MaxLength = 6
        Me.TBWXPath1.Name = "TBWXPath1"
        Me.TBWXPath1.Size = New System.Drawing.Size(100, 21)
        Me.TBWXPath1.TabIndex = 43
        '
        'CBWXPath1
        '
        Me.CBWXPath1.FormattingEnabled = True
        Me.CBWXPath1.Items.AddRange(New Object() {"", "WIDE1", "WIDE2", "RELAY"})
        Me.CBWXPath1.Location = New System.Drawing.Point(100, 66)
        Me.CBWXPath1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBWXPath1.Name = "CBWXPath1"
        Me.CBWXPath1.Size = New System.Drawing.Size(94, 23)
        Me.CBWXPath1.TabIndex = 41
        '
        'LabelWXPath1
        '
        Me.LabelWXPath1.AutoSize = True
        Me.LabelWXPath1.Location = New System.Drawing.Point(21, 66)
        Me.LabelWXPath1.Name = "LabelWXPath1"
        Me.LabelWXPath1.Size = New System.Drawing.Size(45, 15)
        Me.LabelWXPath1.TabIndex = 42
        Me.LabelWXPath1.Text = "Path 1."
        '
        'CBWXLat
        '
        Me.CBWXLat.FormattingEnabled = True
        Me.CBWXLat.Items.AddRange(New Object() {"N", "S"})
        Me.CBWXLat.Location = New System.Drawing.Point(258, 143)
        Me.CBWXLat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBWXLat.Name = "CBWXLat"
        Me.CBWXLat.Size = New System.Drawing.Size(44, 23)
        Me.CBWXLat.TabIndex = 7
        '
        'TBWXLatSec
        '
        Me.TBWXLatSec.Location = New System.Drawing.Point(205, 143)
        Me.TBWXLatSec.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLatSec.MaxLength = 2
        Me.TBWXLatSec.Name = "TBWXLatSec"
        Me.TBWXLatSec.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLatSec.TabIndex = 6
        '
        'TBWXLatMin
        '
        Me.TBWXLatMin.Location = New System.Drawing.Point(152, 141)
        Me.TBWXLatMin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLatMin.MaxLength = 2
        Me.TBWXLatMin.Name = "TBWXLatMin"
        Me.TBWXLatMin.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLatMin.TabIndex = 5
        '
        'CheckBoxWXLCD
        '
        Me.CheckBoxWXLCD.AutoSize = True
        Me.CheckBoxWXLCD.Location = New System.Drawing.Point(556, 34)
        Me.CheckBoxWXLCD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxWXLCD.Name = "CheckBoxWXLCD"
        Me.CheckBoxWXLCD.Size = New System.Drawing.Size(160, 19)
        Me.CheckBoxWXLCD.TabIndex = 34
        Me.CheckBoxWXLCD.Text = "Display WX data on LCD"
        Me.CheckBoxWXLCD.UseVisualStyleBackColor = True
        '
        'ButWXRF
        '
        Me.ButWXRF.Location = New System.Drawing.Point(556, 115)
        Me.ButWXRF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButWXRF.Name = "ButWXRF"
        Me.ButWXRF.Size = New System.Drawing.Size(87, 29)
        Me.ButWXRF.TabIndex = 31
        Me.ButWXRF.Text = "RF Test"
        Me.ButWXRF.UseVisualStyleBackColor = True
        '
        'LabWXCnt
        '
        Me.LabWXCnt.AutoSize = True
        Me.LabWXCnt.Location = New System.Drawing.Point(514, 226)
        Me.LabWXCnt.Name = "LabWXCnt"
        Me.LabWXCnt.Size = New System.Drawing.Size(14, 15)
        Me.LabWXCnt.TabIndex = 28
        Me.LabWXCnt.Text = "0"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(553, 226)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(85, 15)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "< 32 charcters"
        '
        'ButWXIS
        '
        Me.ButWXIS.Location = New System.Drawing.Point(556, 159)
        Me.ButWXIS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButWXIS.Name = "ButWXIS"
        Me.ButWXIS.Size = New System.Drawing.Size(87, 29)
        Me.ButWXIS.TabIndex = 24
        Me.ButWXIS.Text = "IS Test"
        Me.ButWXIS.UseVisualStyleBackColor = True
        '
        'TBWXLatDeg
        '
        Me.TBWXLatDeg.Location = New System.Drawing.Point(100, 141)
        Me.TBWXLatDeg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLatDeg.MaxLength = 2
        Me.TBWXLatDeg.Name = "TBWXLatDeg"
        Me.TBWXLatDeg.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLatDeg.TabIndex = 4
        '
        'LabelWXLat
        '
        Me.LabelWXLat.AutoSize = True
        Me.LabelWXLat.Location = New System.Drawing.Point(21, 146)
        Me.LabelWXLat.Name = "LabelWXLat"
        Me.LabelWXLat.Size = New System.Drawing.Size(51, 15)
        Me.LabelWXLat.TabIndex = 17
        Me.LabelWXLat.Text = "Latitude"
        '
        'TBWXRF
        '
        Me.TBWXRF.Location = New System.Drawing.Point(442, 28)
        Me.TBWXRF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXRF.MaxLength = 5
        Me.TBWXRF.Name = "TBWXRF"
        Me.TBWXRF.Size = New System.Drawing.Size(58, 21)
        Me.TBWXRF.TabIndex = 2
        '
        'TBWXIS
        '
        Me.TBWXIS.Location = New System.Drawing.Point(274, 28)
        Me.TBWXIS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXIS.MaxLength = 5
        Me.TBWXIS.Name = "TBWXIS"
        Me.TBWXIS.Size = New System.Drawing.Size(58, 21)
        Me.TBWXIS.TabIndex = 1
        '
        'LabelWXRF
        '
        Me.LabelWXRF.AutoSize = True
        Me.LabelWXRF.Location = New System.Drawing.Point(339, 32)
        Me.LabelWXRF.Name = "LabelWXRF"
        Me.LabelWXRF.Size = New System.Drawing.Size(63, 15)
        Me.LabelWXRF.TabIndex = 3
        Me.LabelWXRF.Text = "RF Report"
        '
        'LabelWXIS
        '
        Me.LabelWXIS.AutoSize = True
        Me.LabelWXIS.Location = New System.Drawing.Point(166, 32)
        Me.LabelWXIS.Name = "LabelWXIS"
        Me.LabelWXIS.Size = New System.Drawing.Size(58, 15)
        Me.LabelWXIS.TabIndex = 2
        Me.LabelWXIS.Text = "IS Report"
        '
        'TBWXComment
        '
        Me.TBWXComment.Location = New System.Drawing.Point(100, 222)
        Me.TBWXComment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXComment.MaxLength = 32
        Me.TBWXComment.Name = "TBWXComment"
        Me.TBWXComment.Size = New System.Drawing.Size(399, 21)
        Me.TBWXComment.TabIndex = 12
        '
        'CheckBoxWXVoltage
        '
        Me.CheckBoxWXVoltage.AutoSize = True
        Me.CheckBoxWXVoltage.Location = New System.Drawing.Point(556, 74)
        Me.CheckBoxWXVoltage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxWXVoltage.Name = "CheckBoxWXVoltage"
        Me.CheckBoxWXVoltage.Size = New System.Drawing.Size(105, 19)
        Me.CheckBoxWXVoltage.TabIndex = 20
        Me.CheckBoxWXVoltage.Text = "Report voltage"
        Me.CheckBoxWXVoltage.UseVisualStyleBackColor = True
        '
        'LabelWXSSID
        '
        Me.LabelWXSSID.AutoSize = True
        Me.LabelWXSSID.Location = New System.Drawing.Point(21, 32)
        Me.LabelWXSSID.Name = "LabelWXSSID"
        Me.LabelWXSSID.Size = New System.Drawing.Size(35, 15)
        Me.LabelWXSSID.TabIndex = 1
        Me.LabelWXSSID.Text = "SSID"
        '
        'LabelWXComment
        '
        Me.LabelWXComment.AutoSize = True
        Me.LabelWXComment.Location = New System.Drawing.Point(21, 226)
        Me.LabelWXComment.Name = "LabelWXComment"
        Me.LabelWXComment.Size = New System.Drawing.Size(62, 15)
        Me.LabelWXComment.TabIndex = 12
        Me.LabelWXComment.Text = "Comment"
        '
        'TBWXSSID
        '
        Me.TBWXSSID.Location = New System.Drawing.Point(100, 28)
        Me.TBWXSSID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXSSID.MaxLength = 2
        Me.TBWXSSID.Name = "TBWXSSID"
        Me.TBWXSSID.Size = New System.Drawing.Size(42, 21)
        Me.TBWXSSID.TabIndex = 0
        '
        'TBWXLonSec
        '
        Me.TBWXLonSec.Location = New System.Drawing.Point(205, 174)
        Me.TBWXLonSec.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLonSec.MaxLength = 2
        Me.TBWXLonSec.Name = "TBWXLonSec"
        Me.TBWXLonSec.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLonSec.TabIndex = 10
        '
        'TBWXLonMin
        '
        Me.TBWXLonMin.Location = New System.Drawing.Point(152, 174)
        Me.TBWXLonMin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLonMin.MaxLength = 2
        Me.TBWXLonMin.Name = "TBWXLonMin"
        Me.TBWXLonMin.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLonMin.TabIndex = 9
        '
        'CBWXLon
        '
        Me.CBWXLon.FormattingEnabled = True
        Me.CBWXLon.Items.AddRange(New Object() {"E", "W"})
        Me.CBWXLon.Location = New System.Drawing.Point(258, 174)
        Me.CBWXLon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CBWXLon.Name = "CBWXLon"
        Me.CBWXLon.Size = New System.Drawing.Size(44, 23)
        Me.CBWXLon.TabIndex = 11
        '
        'LabelWXLon
        '
        Me.LabelWXLon.AutoSize = True
        Me.LabelWXLon.Location = New System.Drawing.Point(21, 178)
        Me.LabelWXLon.Name = "LabelWXLon"
        Me.LabelWXLon.Size = New System.Drawing.Size(62, 15)
        Me.LabelWXLon.TabIndex = 30
        Me.LabelWXLon.Text = "Longitude"
        '
        'TBWXLonDeg
        '
        Me.TBWXLonDeg.Location = New System.Drawing.Point(100, 174)
        Me.TBWXLonDeg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBWXLonDeg.MaxLength = 3
        Me.TBWXLonDeg.Name = "TBWXLonDeg"
        Me.TBWXLonDeg.Size = New System.Drawing.Size(46, 21)
        Me.TBWXLonDeg.TabIndex = 8
        '
        'ButConnect
        '
        Me.ButConnect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButConnect.Location = New System.Drawing.Point(415, 9)
        Me.ButConnect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButConnect.Name = "ButConnect"
        Me.ButConnect.Size = New System.Drawing.Size(103, 29)
        Me.ButConnect.TabIndex = 31
        Me.ButConnect.Text = "Connect"
        Me.ButConnect.UseVisualStyleBackColor = True
        '
        'LabelPass
        '
        Me.LabelPass.AutoSize = True
        Me.LabelPass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPass.Location = New System.Drawing.Point(234, 14)
        Me.LabelPass.Name = "LabelPass"
        Me.LabelPass.Size = New System.Drawing.Size(66, 15)
        Me.LabelPass.TabIndex = 33
        Me.LabelPass.Text = "Passcode:"
        '
        'TBPass
        '
        Me.TBPass.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TBPass.Location = New System.Drawing.Point(318, 10)
        Me.TBPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TBPass.MaxLength = 8
        Me.TBPass.Name = "TBPass"
        Me.TBPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TBPass.Size = New System.Drawing.Size(69, 21)
        Me.TBPass.TabIndex = 26
        '
        'GW1000Wsk
        '
        Me.GW1000Wsk.Enabled = True
        Me.GW1000Wsk.Location = New System.Drawing.Point(779, 10)
        Me.GW1000Wsk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GW1000Wsk.Name = "GW1000Wsk"
        Me.GW1000Wsk.OcxState = CType(resources.GetObject("GW1000Wsk.OcxState"), System.Windows.Forms.AxHost.State)
        Me.GW1000Wsk.Size = New System.Drawing.Size(28, 28)
        Me.GW1000Wsk.TabIndex = 32
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 702)
        Me.Controls.Add(Me.TBPass)
        Me.Controls.Add(Me.LabelPass)
        Me.Controls.Add(Me.GW1000Wsk)
        Me.Controls.Add(Me.ButConnect)
        Me.Controls.Add(Me.LabelIP)
        Me.Controls.Add(Me.TBIP)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButWrite)
        Me.Controls.Add(Me.ButRead)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "APRS GW-1000 GATEWAY CONFIGURE V.1.3.1 (3 AUG 2016)"
        Me.TabPageIgate.ResumeLayout(False)
        Me.TabPageIgate.PerformLayout()
        Me.TabPageMon.ResumeLayout(False)
        Me.TabPageMon.PerformLayout()
        Me.TabPageDigi.ResumeLayout(False)
        Me.TabPageDigi.PerformLayout()
        Me.GBDigiLCD.ResumeLayout(False)
        Me.GBDigiLCD.PerformLayout()
        Me.GBDigi.ResumeLayout(False)
        Me.GBDigi.PerformLayout()
        Me.TabPageBeacon.ResumeLayout(False)
        Me.GBBeacon.ResumeLayout(False)
        Me.GBBeacon.PerformLayout()
        Me.TabPageGeneral.ResumeLayout(False)
        Me.GBGenAlarm.ResumeLayout(False)
        Me.GBGenAlarm.PerformLayout()
        Me.GBDataFormat.ResumeLayout(False)
        Me.GBDataFormat.PerformLayout()
        Me.GBGenPass.ResumeLayout(False)
        Me.GBGenPass.PerformLayout()
        Me.GBGenLCD.ResumeLayout(False)
        Me.GBGenLCD.PerformLayout()
        Me.GBGenPTT.ResumeLayout(False)
        Me.GBGenPTT.PerformLayout()
        Me.GBGenISIP.ResumeLayout(False)
        Me.GBGenISIP.PerformLayout()
        Me.GBGenNet.ResumeLayout(False)
        Me.GBGenNet.PerformLayout()
        Me.GBGenISLogin.ResumeLayout(False)
        Me.GBGenISLogin.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageStatus.ResumeLayout(False)
        Me.TabPageStatus.PerformLayout()
        Me.GBStatusRes.ResumeLayout(False)
        Me.GBStatusNet.ResumeLayout(False)
        Me.GBStatusNet.PerformLayout()
        Me.GBStatusWX.ResumeLayout(False)
        Me.GBStatusWX.PerformLayout()
        Me.GBStatusUnit.ResumeLayout(False)
        Me.GBStatusUnit.PerformLayout()
        Me.TabPageWX.ResumeLayout(False)
        Me.GBWX.ResumeLayout(False)
        Me.GBWX.PerformLayout()
        CType(Me.GW1000Wsk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
