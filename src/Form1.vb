<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be read from anywhere in the assembly. Any Handles clause
    ''' that names the field attaches again automatically when the field gets a new control, so
    ''' replacing a control at run time keeps its event handlers.
    ''' </summary>
    Friend WithEvents TBGenIPMac2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TBGenISIPA1 through TBGenISIPC4 are separate fields, not an array, so code that handles them
    ''' as a set has to name each one.
    ''' </summary>
    Friend WithEvents TBGenISIPC4 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPC3 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPC2 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPC1 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPB4 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPB3 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPB2 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPB1 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPA4 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPA3 As System.Windows.Forms.TextBox
    Friend WithEvents TBGenISIPA1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls on a TabPage keep their Text and other properties while another page is selected,
    ''' so values written to them in the background are still there when the page is shown.
    ''' </summary>
    Friend WithEvents TabPageStatus As System.Windows.Forms.TabPage
    Friend WithEvents GBStatusNet As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStatusNetStat As System.Windows.Forms.Label
    Friend WithEvents LabelStatusNetPort As System.Windows.Forms.Label
    Friend WithEvents LabelStatusNetServer As System.Windows.Forms.Label
    Friend WithEvents GBStatusWX As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStatusWXWindDir As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXHum As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXTemp As System.Windows.Forms.Label
    Friend WithEvents GBStatusUnit As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStatusFW As System.Windows.Forms.Label
    Friend WithEvents LabelStatusVoltage As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' These value labels are ordinary Label controls. Setting their Text from a thread other than
    ''' the UI thread raises InvalidOperationException when cross-thread call checking is on, as it
    ''' is by default under the debugger, so updates from background work go through Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Friend WithEvents LabStatusNetServerVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusNetPortVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusNetStatVal1 As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXTempVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXHumVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXPresVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusVolVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusFWVal As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXWindDirVal As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXPres As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXRain24h As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXRain1h As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXWindGst As System.Windows.Forms.Label
    Friend WithEvents LabelStatusWXWindSpd As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXRain24hVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXRain1hVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXWindGstVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusWXWindSpdVal As System.Windows.Forms.Label
    Friend WithEvents LabStatusNetStatVal2 As System.Windows.Forms.Label
    Friend WithEvents LabGenCntVal As System.Windows.Forms.Label
    Friend WithEvents GBStatusRes As System.Windows.Forms.GroupBox
    Friend WithEvents ButStatusRestart As System.Windows.Forms.Button
    ''' <summary>
    ''' The degree, minute and second entries and the Lat and Lon combo boxes are separate controls.
    ''' Their Text is a String, so numeric use needs parsing, and non-numeric input makes CInt or
    ''' Integer.Parse throw.
    ''' </summary>
    Friend WithEvents TBBeaconLonDeg As System.Windows.Forms.TextBox
    Friend WithEvents LabelBeaconLon As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents LabBeaconCnt As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents ButBeaconRF As System.Windows.Forms.Button
    Friend WithEvents ButMonClear As System.Windows.Forms.Button
    Friend WithEvents CheckBoxDigiSQLFree As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMonData As System.Windows.Forms.CheckBox
    Friend WithEvents GBGenPTT As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 when nothing is chosen, so SelectedItem or Items lookups need a
    ''' check first. With an editable style, Text can also hold a value that is not in Items.
    ''' </summary>
    Friend WithEvents CBGenPTTSkip As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGenPTTSkip As System.Windows.Forms.Label
    Friend WithEvents CBGenPTTDelay As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGenPTTDelay As System.Windows.Forms.Label
    Friend WithEvents CBBeaconLon As System.Windows.Forms.ComboBox
    Friend WithEvents TBBeaconLonSec As System.Windows.Forms.TextBox
    Friend WithEvents TBBeaconLonMin As System.Windows.Forms.TextBox
    Friend WithEvents CBBeaconLat As System.Windows.Forms.ComboBox
    Friend WithEvents TBBeaconLatSec As System.Windows.Forms.TextBox
    Friend WithEvents TBBeaconLatMin As System.Windows.Forms.TextBox
    Friend WithEvents TabPageWX As System.Windows.Forms.TabPage
    Friend WithEvents GBWX As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxWXLCD As System.Windows.Forms.CheckBox
    Friend WithEvents ButWXRF As System.Windows.Forms.Button
    Friend WithEvents LabelWXLon As System.Windows.Forms.Label
    Friend WithEvents TBWXLonDeg As System.Windows.Forms.TextBox
    Friend WithEvents LabWXCnt As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ButWXIS As System.Windows.Forms.Button
    Friend WithEvents TBWXLatDeg As System.Windows.Forms.TextBox
    Friend WithEvents LabelWXLat As System.Windows.Forms.Label
    Friend WithEvents TBWXRF As System.Windows.Forms.TextBox
    Friend WithEvents TBWXIS As System.Windows.Forms.TextBox
    Friend WithEvents LabelWXRF As System.Windows.Forms.Label
    Friend WithEvents LabelWXIS As System.Windows.Forms.Label
    Friend WithEvents TBWXComment As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxWXVoltage As System.Windows.Forms.CheckBox
    Friend WithEvents LabelWXSSID As System.Windows.Forms.Label
    Friend WithEvents LabelWXComment As System.Windows.Forms.Label
    Friend WithEvents TBWXSSID As System.Windows.Forms.TextBox
    Friend WithEvents TBWXLonSec As System.Windows.Forms.TextBox
    Friend WithEvents TBWXLonMin As System.Windows.Forms.TextBox
    Friend WithEvents CBWXLon As System.Windows.Forms.ComboBox
    Friend WithEvents CBWXLat As System.Windows.Forms.ComboBox
    Friend WithEvents TBWXLatSec As System.Windows.Forms.TextBox
    Friend WithEvents TBWXLatMin As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxIgateRFIS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIgateISRF As System.Windows.Forms.CheckBox
    Friend WithEvents GBGenLCD As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share a container and have AutoCheck on clear each other, so at most one
    ''' of them is checked. CheckedChanged fires on both the button turning on and the one turning
    ''' off.
    ''' </summary>
    Friend WithEvents RBGenLCDOn As System.Windows.Forms.RadioButton
    Friend WithEvents RBGenLCDOff As System.Windows.Forms.RadioButton
    Friend WithEvents GBDigiLCD As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDigiLCD As System.Windows.Forms.CheckBox
    Friend WithEvents ButMonSave As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when a file name is confirmed. FileName is
    ''' meaningful only in that case, because on Cancel it still holds its earlier value.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelPass As System.Windows.Forms.Label
    Friend WithEvents TBPass As System.Windows.Forms.TextBox
    Friend WithEvents GBGenPass As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGenPassAgn As System.Windows.Forms.Label
    Friend WithEvents LabelGenPassNew As System.Windows.Forms.Label
    Friend WithEvents LabelGenPassCurr As System.Windows.Forms.Label
    Friend WithEvents TBGenPassAgn As System.Windows.Forms.TextBox
    Friend WithEvents TBGenPassCurr As System.Windows.Forms.TextBox
    Friend WithEvents TBGenPassNew As System.Windows.Forms.TextBox
    Friend WithEvents GBDataFormat As System.Windows.Forms.GroupBox
    Friend WithEvents RBDataNMEA As System.Windows.Forms.RadioButton
    Friend WithEvents RBDataKISS As System.Windows.Forms.RadioButton
    Friend WithEvents TBBeaconPath1 As System.Windows.Forms.TextBox
    Friend WithEvents TBBeaconHop1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBeaconHop1 As System.Windows.Forms.Label
    Friend WithEvents TBBeaconHop2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBeaconHop2 As System.Windows.Forms.Label
    Friend WithEvents TBBeaconPath2 As System.Windows.Forms.TextBox
    Friend WithEvents CBBeaconPath2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBeaconPath2 As System.Windows.Forms.Label
    Friend WithEvents TBWXHop2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWXHop2 As System.Windows.Forms.Label
    Friend WithEvents TBWXPath2 As System.Windows.Forms.TextBox
    Friend WithEvents CBWXPath2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWXPath2 As System.Windows.Forms.Label
    Friend WithEvents TBWXHop1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWXHop1 As System.Windows.Forms.Label
    Friend WithEvents TBWXPath1 As System.Windows.Forms.TextBox
    Friend WithEvents CBWXPath1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWXPath1 As System.Windows.Forms.Label
    Friend WithEvents CBGenRXEnd As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGenRXEnd As System.Windows.Forms.Label
    Friend WithEvents GBDigi As System.Windows.Forms.GroupBox
    Friend WithEvents LabDigiPath2 As System.Windows.Forms.Label
    Friend WithEvents LabDigiPath1 As System.Windows.Forms.Label
    Friend WithEvents TBDigiPath2 As System.Windows.Forms.TextBox
    Friend WithEvents CBDigiPath2 As System.Windows.Forms.ComboBox
    Friend WithEvents TBDigiPath1 As System.Windows.Forms.TextBox
    Friend WithEvents CBDigiPath1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBDigiTXWait As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDigiTXWait As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDigiTXFree As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDigiGW As System.Windows.Forms.CheckBox
    Friend WithEvents LabelBeaconSymCom As System.Windows.Forms.Label
    Friend WithEvents TBBeaconSym As System.Windows.Forms.TextBox
    Friend WithEvents LabelBeaconSym As System.Windows.Forms.Label
    Friend WithEvents GBGenAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents RBAlarmOn As System.Windows.Forms.RadioButton
    Friend WithEvents RBAlarmOff As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' A class-level Dim is Private. Declared without a size, the array is Nothing until ReDim or
    ''' an assignment gives it storage, so reading Length or an element before then throws
    ''' NullReferenceException. ReDim without Preserve discards the bytes it held.
    ''' </summary>
    Dim TX_BUF() As Byte
    ''' <summary>
    ''' RX and RxPending move together. While the flag is True, RX holds the start of an incomplete
    ''' reply, so code that clears or replaces RX must reset the flag in the same step.
    ''' </summary>
    Dim RX() As Byte
    ' True while RX holds the start of a "#HELLO" reply whose status lines are still to come.
    Dim RxPending As Boolean
    ''' <summary>
    ''' ReDim Preserve copies the existing bytes into a new array. Any other variable still pointing
    ''' at the old array stops seeing writes made after the resize.
    ''' </summary>
    Dim STATUS() As Byte

    ''' <summary>
    ''' A Byte holds 0 to 255 and starts at 0. Under VB's default integer overflow checking,
    ''' converting a larger or negative value into it throws OverflowException.
    ''' </summary>
    Dim PTTSignalLevel As Byte

    ''' <summary>
    ''' In a VB.NET Dim list, the trailing As String applies to every name, so both fields are
    ''' String. Each starts as Nothing, and calling Length or Substring on one before assignment
    ''' throws NullReferenceException.
    ''' </summary>
    Dim BeaconType1, BeaconType2 As String
    Dim BeaconClust1, BeaconClust2 As String
    Dim BeaconIcon1, BeaconIcon2 As String

    ''' <summary>
    ''' These mirror the Beacon fields one for one, with the same 1 and 2 suffixes and the same
    ''' type, so code that fills one set can be matched against the other.
    ''' </summary>
    Dim WXType1, WXType2 As String
    Dim WXClust1, WXClust2 As String
    Dim WXIcon1, WXIcon2 As String

    ''' <summary>
    ''' Both start as Nothing. VB's = operator and Len treat Nothing like a zero-length string, but
    ''' instance calls such as .Length or .Equals on Nothing throw.
    ''' </summary>
    Dim curPass, newPass As String
    ''' <summary>
    ''' Strings are immutable, so each &amp;= on STATUS_TXT or WX_TXT builds a new string and
    ''' reassigns the field. A reader on another thread therefore sees either the whole old value or
    ''' the whole new one.
    ''' </summary>
    Dim STATUS_TXT As String
    Dim WX_TXT As String

End Class
