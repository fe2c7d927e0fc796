' Declares the controls and private state of a Windows Forms configuration utility for a serial
' device with three input channels. The controls cover bitrate and communication settings, a
' Celsius/Fahrenheit choice, and a per-channel input type and offset. A tab control holds
' per-channel alarm pages, where trip levels A, B and C each have a setpoint, trip and clear
' conditions, hysteresis and output checkboxes. The private fields hold USB identifier constants,
' a serial port, data and status buffers, unit strings, and CSV logging state.
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.ComponentModel.ByteConverter
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Despite the txt prefix, these fields are Labels, so they display text but do not accept
    ''' input.
    ''' </summary>
    Friend WithEvents txtID As System.Windows.Forms.Label
    Friend WithEvents txtBitrate As System.Windows.Forms.Label
    Friend WithEvents cboBitrate As System.Windows.Forms.ComboBox
    Friend WithEvents txtCommunicationSettings As System.Windows.Forms.Label
    Friend WithEvents pnlInputSettings As System.Windows.Forms.Panel
    Friend WithEvents txtScale As System.Windows.Forms.Label
    Friend WithEvents rdoF As System.Windows.Forms.RadioButton
    Friend WithEvents rdoC As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' NumericUpDown values are Decimal and bounded by Minimum and Maximum, and assigning a value
    ''' outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents numCh3Offset As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCh2Offset As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCh1Offset As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCh1Offset As System.Windows.Forms.Label
    Friend WithEvents txtCh2Offset As System.Windows.Forms.Label
    Friend WithEvents txtCh3Offset As System.Windows.Forms.Label
    Friend WithEvents txtCh1Input As System.Windows.Forms.Label
    Friend WithEvents cboCh3Input As System.Windows.Forms.ComboBox
    Friend WithEvents txtCh2Input As System.Windows.Forms.Label
    Friend WithEvents cboCh2Input As System.Windows.Forms.ComboBox
    Friend WithEvents txtCh3Input As System.Windows.Forms.Label
    Friend WithEvents cboCh1Input As System.Windows.Forms.ComboBox
    Friend WithEvents txtInputSettings As System.Windows.Forms.Label
    Friend WithEvents alarmConfigTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These grd-prefixed fields are plain Labels.
    ''' </summary>
    Friend WithEvents grdCh3FanC As System.Windows.Forms.Label
    Friend WithEvents grdCh3TripC As System.Windows.Forms.Label
    Friend WithEvents grdCh3BuzzerC As System.Windows.Forms.Label
    Friend WithEvents grdCh3AlarmC As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its pnl prefix, this is a TabControl whose pages hold the per-channel alarm
    ''' settings.
    ''' </summary>
    Friend WithEvents pnlAlarms As System.Windows.Forms.TabControl
    Friend WithEvents alarmCh1Tab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' For each trip level, an outer panel holds an enabling checkbox and a nested Settings panel
    ''' with the setpoint, trip and clear conditions, hysteresis, and buzzer, fan, sensor, alarm and
    ''' trip outputs; trips B and A repeat the same layout.
    ''' </summary>
    Friend WithEvents Ch1TripC As System.Windows.Forms.Panel
    Friend WithEvents chktripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1TripCSettings As System.Windows.Forms.Panel
    Friend WithEvents txtHysteresisTripCCh1 As System.Windows.Forms.Label
    Friend WithEvents numHysteresisTripCCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtClearConditionTripCCh1 As System.Windows.Forms.Label
    Friend WithEvents cboClearConditionTripCCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtTripConditionTripCCh1 As System.Windows.Forms.Label
    Friend WithEvents cboTripConditionTripCCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSetpointTripCCh1 As System.Windows.Forms.Label
    Friend WithEvents numSetpointTripCCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBuzzerTripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFanTripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSensorTripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmTripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTripTripCCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1TripB As System.Windows.Forms.Panel
    Friend WithEvents Ch1TripBSettings As System.Windows.Forms.Panel
    Friend WithEvents txtHysteresisTripBCh1 As System.Windows.Forms.Label
    Friend WithEvents numHysteresisTripBCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtClearConditionTripBCh1 As System.Windows.Forms.Label
    Friend WithEvents cboClearConditionTripBCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtTripConditionTripBCh1 As System.Windows.Forms.Label
    Friend WithEvents cboTripConditionTripBCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSetpointTripBCh1 As System.Windows.Forms.Label
    Friend WithEvents numSetpointTripBCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBuzzerTripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTripTripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmTripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFanTripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSensorTripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chktripBCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1TripA As System.Windows.Forms.Panel
    Friend WithEvents Ch1TripASettings As System.Windows.Forms.Panel
    Friend WithEvents txtHysteresisTripACh1 As System.Windows.Forms.Label
    Friend WithEvents numHysteresisTripACh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtClearConditionTripACh1 As System.Windows.Forms.Label
    Friend WithEvents cboClearConditionTripACh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtTripConditionTripACh1 As System.Windows.Forms.Label
    Friend WithEvents cboTripConditionTripACh1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSetpointTripACh1 As System.Windows.Forms.Label
    Friend WithEvents numSetpointTripACh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBuzzerTripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTripTripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmTripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFanTripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSensorTripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents chktripACh1 As System.Windows.Forms.CheckBox
    Friend WithEvents alarmCh2Tab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Because this field shares its type's name, an unqualified ProgressBar inside the class means
    ''' the field, so the type must be written fully qualified.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar

#Region "Private Variables"

    ''' <summary>
    ''' Arrays declared without a size are Nothing until they are allocated, so indexing them first
    ''' throws NullReferenceException.
    ''' </summary>
    Private dataArray16bit() As Int32
    Private dataArray() As Int32

    'Device ID
    Const mcp2200_vid As UInteger = &H4D8
    Const mcp2200_pid As UInteger = &HDF
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Private DeviceConnected As Boolean

    'Data
    Private instructionString As String
    ''' <summary>
    ''' The port is not declared WithEvents, so SerialPort events such as DataReceived need
    ''' AddHandler rather than Handles clauses.
    ''' </summary>
    Private port As IO.Ports.SerialPort

    ''' <summary>
    ''' Dim at class level gives Private fields, and these strings start as Nothing rather than
    ''' empty.
    ''' </summary>
    Dim units As String
    Dim units_nodegree As String
    ''' <summary>
    ''' Nothing until assigned, like the data arrays above.
    ''' </summary>
    Dim statusArray() As Byte

    'Timers for datalogger
    Dim CSVFile As StreamWriter
    ''' <summary>
    ''' These counters start at zero.
    ''' </summary>
    Dim Minutes As Integer
    Dim Samples As Integer
    Dim Files As Integer
    ''' <summary>
    ''' Nothing until assigned, so reading an element first throws NullReferenceException.
    ''' </summary>
    Dim HighLow() As String

#End Region

End Class
