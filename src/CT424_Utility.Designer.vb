Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtHysteresisTripBCh3 = New System.Windows.Forms.Label()
        Me.numHysteresisTripBCh3 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripBCh3 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripBCh3 = New System.Windows.Forms.ComboBox()
        Me.cboTripConditionTripBCh3 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripBCh3 = New System.Windows.Forms.Label()
        Me.txtTripConditionTripBCh3 = New System.Windows.Forms.Label()
        Me.numSetpointTripBCh3 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripBCh3 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripBCh3 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripBCh3 = New System.Windows.Forms.CheckBox()
        Me.numHysteresisTripCCh3 = New System.Windows.Forms.NumericUpDown()
        Me.chkFanTripBCh3 = New System.Windows.Forms.CheckBox()
        Me.txtClearConditionTripCCh3 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripCCh3 = New System.Windows.Forms.ComboBox()
        Me.Ch3TripBSettings = New System.Windows.Forms.Panel()
        Me.chkSensorTripBCh3 = New System.Windows.Forms.CheckBox()
        Me.chktripCCh3 = New System.Windows.Forms.CheckBox()
        Me.txtHysteresisTripCCh3 = New System.Windows.Forms.Label()
        Me.Ch3TripB = New System.Windows.Forms.Panel()
        Me.chktripBCh3 = New System.Windows.Forms.CheckBox()
        Me.txtHysteresisTripACh3 = New System.Windows.Forms.Label()
        Me.numHysteresisTripACh3 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripACh3 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripACh3 = New System.Windows.Forms.ComboBox()
        Me.chktripACh3 = New System.Windows.Forms.CheckBox()
        Me.txtTripConditionTripACh3 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripACh3 = New System.Windows.Forms.ComboBox()
        Me.grdCh1TripB = New System.Windows.Forms.Label()
        Me.Ch3TripASettings = New System.Windows.Forms.Panel()
        Me.txtSetpointTripACh3 = New System.Windows.Forms.Label()
        Me.numSetpointTripACh3 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripACh3 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripACh3 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripACh3 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripACh3 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripACh3 = New System.Windows.Forms.CheckBox()
        Me.Ch3TripA = New System.Windows.Forms.Panel()
        Me.Ch3TripCSettings = New System.Windows.Forms.Panel()
        Me.txtTripConditionTripCCh3 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripCCh3 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripCCh3 = New System.Windows.Forms.Label()
        Me.numSetpointTripCCh3 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripCCh3 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripCCh3 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripCCh3 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripCCh3 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripCCh3 = New System.Windows.Forms.CheckBox()
        Me.txtHysteresisTripBCh2 = New System.Windows.Forms.Label()
        Me.numHysteresisTripBCh2 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripBCh2 = New System.Windows.Forms.Label()
        Me.Ch3TripC = New System.Windows.Forms.Panel()
        Me.cboClearConditionTripBCh2 = New System.Windows.Forms.ComboBox()
        Me.chktripBCh2 = New System.Windows.Forms.CheckBox()
        Me.Ch2TripA = New System.Windows.Forms.Panel()
        Me.Ch2TripASettings = New System.Windows.Forms.Panel()
        Me.txtHysteresisTripACh2 = New System.Windows.Forms.Label()
        Me.numHysteresisTripACh2 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripACh2 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripACh2 = New System.Windows.Forms.ComboBox()
        Me.txtTripConditionTripACh2 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripACh2 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripACh2 = New System.Windows.Forms.Label()
        Me.numSetpointTripACh2 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripACh2 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripACh2 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripACh2 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripACh2 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripACh2 = New System.Windows.Forms.CheckBox()
        Me.chktripACh2 = New System.Windows.Forms.CheckBox()
        Me.Ch2TripBSettings = New System.Windows.Forms.Panel()
        Me.txtTripConditionTripBCh2 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripBCh2 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripBCh2 = New System.Windows.Forms.Label()
        Me.numSetpointTripBCh2 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripBCh2 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripBCh2 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripBCh2 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripBCh2 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripBCh2 = New System.Windows.Forms.CheckBox()
        Me.Ch2TripB = New System.Windows.Forms.Panel()
        Me.txtHysteresisTripCCh2 = New System.Windows.Forms.Label()
        Me.numHysteresisTripCCh2 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripCCh2 = New System.Windows.Forms.Label()
        Me.chktripCCh2 = New System.Windows.Forms.CheckBox()
        Me.cboClearConditionTripCCh2 = New System.Windows.Forms.ComboBox()
        Me.alarmCh3Tab = New System.Windows.Forms.TabPage()
        Me.grdCh1BuzzerA = New System.Windows.Forms.Label()
        Me.grdCh2BuzzerB = New System.Windows.Forms.Label()
        Me.grdCh1TripA = New System.Windows.Forms.Label()
        Me.btnWriteConfiguration = New System.Windows.Forms.Button()
        Me.cmdDataStart = New System.Windows.Forms.Button()
        Me.chkDataChannel1 = New System.Windows.Forms.CheckBox()
        Me.chkDataChannel2 = New System.Windows.Forms.CheckBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtGeneratedFilePath = New System.Windows.Forms.Label()
        Me.chkData420 = New System.Windows.Forms.CheckBox()
        Me.btnReadConfiguration = New System.Windows.Forms.Button()
        Me.chkDataCJC = New System.Windows.Forms.CheckBox()
        Me.cmdDataStop = New System.Windows.Forms.Button()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigurationAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkDataChannel3 = New System.Windows.Forms.CheckBox()
        Me.numDataSampleRate = New System.Windows.Forms.NumericUpDown()
        Me.txtDataSampleRate = New System.Windows.Forms.Label()
        Me.chkDataTrip = New System.Windows.Forms.CheckBox()
        Me.chkDataFan = New System.Windows.Forms.CheckBox()
        Me.numDataNewFileSamples = New System.Windows.Forms.NumericUpDown()
        Me.rdoDataContinuous = New System.Windows.Forms.RadioButton()
        Me.chkDataAlarm = New System.Windows.Forms.CheckBox()
        Me.chkDataNewFile = New System.Windows.Forms.CheckBox()
        Me.numDataStopMinutes = New System.Windows.Forms.NumericUpDown()
        Me.pnlLannelorWebsite = New System.Windows.Forms.Panel()
        Me.txtCOMPort = New System.Windows.Forms.Label()
        Me.CommandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadConfigurationFromCT424ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteConfigurationToCT424ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadSavedConfigurationToCT424ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtAddressLabel = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.lstCOMPorts = New System.Windows.Forms.ListBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataLogTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.MinutesTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.numModBusAddress = New System.Windows.Forms.NumericUpDown()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CT424QuickStartGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CT424SetupWorksheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CT424ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.chkDataBuzzer = New System.Windows.Forms.CheckBox()
        Me.pnlDataSources = New System.Windows.Forms.Panel()
        Me.grdCh2AlarmB = New System.Windows.Forms.Label()
        Me.grdCh3FanB = New System.Windows.Forms.Label()
        Me.grdCh2AlarmC = New System.Windows.Forms.Label()
        Me.grdCh1TripC = New System.Windows.Forms.Label()
        Me.grdCh1FanB = New System.Windows.Forms.Label()
        Me.grdCh1BuzzerC = New System.Windows.Forms.Label()
        Me.grdCh2FanB = New System.Windows.Forms.Label()
        Me.grdCh3BuzzerA = New System.Windows.Forms.Label()
        Me.grdCh2TripC = New System.Windows.Forms.Label()
        Me.rdoDataStopSamples = New System.Windows.Forms.RadioButton()
        Me.grdCh1AlarmA = New System.Windows.Forms.Label()
        Me.grdCh3BuzzerB = New System.Windows.Forms.Label()
        Me.grdCh2TripB = New System.Windows.Forms.Label()
        Me.grdCh3TripB = New System.Windows.Forms.Label()
        Me.grdCh2FanC = New System.Windows.Forms.Label()
        Me.grdCh3AlarmB = New System.Windows.Forms.Label()
        Me.grdCh1FanA = New System.Windows.Forms.Label()
        Me.grdCh3FanA = New System.Windows.Forms.Label()
        Me.grdCh1AlarmC = New System.Windows.Forms.Label()
        Me.grdCh1AlarmB = New System.Windows.Forms.Label()
        Me.grdCh2FanA = New System.Windows.Forms.Label()
        Me.grdCh2BuzzerA = New System.Windows.Forms.Label()
        Me.cmdDataPause = New System.Windows.Forms.Button()
        Me.txtDataFilePath = New System.Windows.Forms.TextBox()
        Me.txtDataCollectionStatus = New System.Windows.Forms.Label()
        Me.txtDataCollectionParameters = New System.Windows.Forms.Label()
        Me.numDataStopSamples = New System.Windows.Forms.NumericUpDown()
        Me.txtDataSources = New System.Windows.Forms.Label()
        Me.pnlDataCollectionParameters = New System.Windows.Forms.Panel()
        Me.rdoDataStopMinutes = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dataLogger = New System.Windows.Forms.TabPage()
        Me.grdCh3TripA = New System.Windows.Forms.Label()
        Me.grdCh2BuzzerC = New System.Windows.Forms.Label()
        Me.grdCh1FanC = New System.Windows.Forms.Label()
        Me.grdCh2TripA = New System.Windows.Forms.Label()
        Me.grdCh2AlarmA = New System.Windows.Forms.Label()
        Me.grdCh1BuzzerB = New System.Windows.Forms.Label()
        Me.grdCh3AlarmA = New System.Windows.Forms.Label()
        Me.Ch2TripCSettings = New System.Windows.Forms.Panel()
        Me.txtTripConditionTripCCh2 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripCCh2 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripCCh2 = New System.Windows.Forms.Label()
        Me.numSetpointTripCCh2 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripCCh2 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripCCh2 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripCCh2 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripCCh2 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripCCh2 = New System.Windows.Forms.CheckBox()
        Me.txtPowerSource = New System.Windows.Forms.Label()
        Me.pnl420mALoopSettings = New System.Windows.Forms.Panel()
        Me.rdoInternal = New System.Windows.Forms.RadioButton()
        Me.rdoLoop = New System.Windows.Forms.RadioButton()
        Me.numSpan = New System.Windows.Forms.NumericUpDown()
        Me.numZero = New System.Windows.Forms.NumericUpDown()
        Me.txtZero = New System.Windows.Forms.Label()
        Me.txtSpan = New System.Windows.Forms.Label()
        Me.txtSource = New System.Windows.Forms.Label()
        Me.cboSource = New System.Windows.Forms.ComboBox()
        Me.Ch2TripC = New System.Windows.Forms.Panel()
        Me.txt420mALoopSettings = New System.Windows.Forms.Label()
        Me.pnlOutputSettings = New System.Windows.Forms.Panel()
        Me.txtExerciserNote = New System.Windows.Forms.TextBox()
        Me.chkFanRelay = New System.Windows.Forms.CheckBox()
        Me.chkTripRelay = New System.Windows.Forms.CheckBox()
        Me.chkAlarmRelay = New System.Windows.Forms.CheckBox()
        Me.txtReverseActingRelays = New System.Windows.Forms.Label()
        Me.txtAudibleSilenceAlarm = New System.Windows.Forms.Label()
        Me.txtSilenceMinutes = New System.Windows.Forms.Label()
        Me.txtSilenceNote = New System.Windows.Forms.TextBox()
        Me.numSilenceDuration = New System.Windows.Forms.NumericUpDown()
        Me.txtSilenceDuration = New System.Windows.Forms.Label()
        Me.txtManualFan = New System.Windows.Forms.Label()
        Me.txtMinutesExerciser = New System.Windows.Forms.Label()
        Me.txtDays = New System.Windows.Forms.Label()
        Me.txtDuration = New System.Windows.Forms.Label()
        Me.txtPeriod = New System.Windows.Forms.Label()
        Me.txtMinutesFan = New System.Windows.Forms.Label()
        Me.txtExcerciserNote = New System.Windows.Forms.TextBox()
        Me.numTimeout = New System.Windows.Forms.NumericUpDown()
        Me.numDuration = New System.Windows.Forms.NumericUpDown()
        Me.numPeriod = New System.Windows.Forms.NumericUpDown()
        Me.txtFanExerciser = New System.Windows.Forms.Label()
        Me.txtTimeout = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.Label()
        Me.txtIndCh1PeakLow = New System.Windows.Forms.Label()
        Me.txtIndCh1Temperature = New System.Windows.Forms.Label()
        Me.txtSecondary = New System.Windows.Forms.Label()
        Me.txtPrimary = New System.Windows.Forms.Label()
        Me.txtCh1PeakHigh = New System.Windows.Forms.Label()
        Me.txtCh1PeakLow = New System.Windows.Forms.Label()
        Me.txtIndCh1PeakHigh = New System.Windows.Forms.Label()
        Me.txtOutputSettings = New System.Windows.Forms.Label()
        Me.pnlDisplaySettings = New System.Windows.Forms.Panel()
        Me.rdoLow = New System.Windows.Forms.RadioButton()
        Me.txtLCDBrightness = New System.Windows.Forms.Label()
        Me.rdoHigh = New System.Windows.Forms.RadioButton()
        Me.rdoMed = New System.Windows.Forms.RadioButton()
        Me.cboChannelDisplay = New System.Windows.Forms.ComboBox()
        Me.txtChannelDisplay = New System.Windows.Forms.Label()
        Me.numPrimaryPassword = New System.Windows.Forms.NumericUpDown()
        Me.numSecondaryPassword = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTripRelayStatus = New System.Windows.Forms.Label()
        Me.txtAlarmRelayStatus = New System.Windows.Forms.Label()
        Me.pnlPassword = New System.Windows.Forms.Panel()
        Me.txtFanRelayStatus = New System.Windows.Forms.Label()
        Me.txtInd420mAOutput = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt420mAOutput = New System.Windows.Forms.Label()
        Me.txtCh3 = New System.Windows.Forms.Label()
        Me.tabs = New System.Windows.Forms.TabControl()
        Me.statusTab = New System.Windows.Forms.TabPage()
        Me.miscPanel = New System.Windows.Forms.Panel()
        Me.BuzzerLED_Lit = New System.Windows.Forms.PictureBox()
        Me.TripLED_Lit = New System.Windows.Forms.PictureBox()
        Me.AlarmLED_Lit = New System.Windows.Forms.PictureBox()
        Me.FanLED_Lit = New System.Windows.Forms.PictureBox()
        Me.BuzzerLED_Unlit = New System.Windows.Forms.PictureBox()
        Me.AlarmLED_Unlit = New System.Windows.Forms.PictureBox()
        Me.TripLED_Unlit = New System.Windows.Forms.PictureBox()
        Me.FanLED_Unlit = New System.Windows.Forms.PictureBox()
        Me.txtIndCJC = New System.Windows.Forms.Label()
        Me.txtCJC = New System.Windows.Forms.Label()
        Me.txtCh2 = New System.Windows.Forms.Label()
        Me.ch3Panel = New System.Windows.Forms.Panel()
        Me.txtIndCh3PeakLow = New System.Windows.Forms.Label()
        Me.txtCh3PeakLow = New System.Windows.Forms.Label()
        Me.txtIndCh3PeakHigh = New System.Windows.Forms.Label()
        Me.txtCh3PeakHigh = New System.Windows.Forms.Label()
        Me.txtIndCh3Temperature = New System.Windows.Forms.Label()
        Me.txtCh3Temperature = New System.Windows.Forms.Label()
        Me.ch2Panel = New System.Windows.Forms.Panel()
        Me.txtIndCh2PeakLow = New System.Windows.Forms.Label()
        Me.txtCh2PeakLow = New System.Windows.Forms.Label()
        Me.txtIndCh2PeakHigh = New System.Windows.Forms.Label()
        Me.txtCh2PeakHigh = New System.Windows.Forms.Label()
        Me.txtIndCh2Temperature = New System.Windows.Forms.Label()
        Me.txtCh2Temperature = New System.Windows.Forms.Label()
        Me.txtCh1 = New System.Windows.Forms.Label()
        Me.ch1Panel = New System.Windows.Forms.Panel()
        Me.txtCh1Temperature = New System.Windows.Forms.Label()
        Me.deviceConfigTab = New System.Windows.Forms.TabPage()
        Me.txtDisplaySettings = New System.Windows.Forms.Label()
        Me.pnlCommunicationSettings = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtCommunicationNote = New System.Windows.Forms.TextBox()
        Me.numID = New System.Windows.Forms.NumericUpDown()
        Me.txtID = New System.Windows.Forms.Label()
        Me.txtBitrate = New System.Windows.Forms.Label()
        Me.cboBitrate = New System.Windows.Forms.ComboBox()
        Me.txtCommunicationSettings = New System.Windows.Forms.Label()
        Me.pnlInputSettings = New System.Windows.Forms.Panel()
        Me.txtScale = New System.Windows.Forms.Label()
        Me.rdoF = New System.Windows.Forms.RadioButton()
        Me.rdoC = New System.Windows.Forms.RadioButton()
        Me.numCh3Offset = New System.Windows.Forms.NumericUpDown()
        Me.numCh2Offset = New System.Windows.Forms.NumericUpDown()
        Me.numCh1Offset = New System.Windows.Forms.NumericUpDown()
        Me.txtCh1Offset = New System.Windows.Forms.Label()
        Me.txtCh2Offset = New System.Windows.Forms.Label()
        Me.txtCh3Offset = New System.Windows.Forms.Label()
        Me.txtCh1Input = New System.Windows.Forms.Label()
        Me.cboCh3Input = New System.Windows.Forms.ComboBox()
        Me.txtCh2Input = New System.Windows.Forms.Label()
        Me.cboCh2Input = New System.Windows.Forms.ComboBox()
        Me.txtCh3Input = New System.Windows.Forms.Label()
        Me.cboCh1Input = New System.Windows.Forms.ComboBox()
        Me.txtInputSettings = New System.Windows.Forms.Label()
        Me.alarmConfigTab = New System.Windows.Forms.TabPage()
        Me.grdCh3FanC = New System.Windows.Forms.Label()
        Me.grdCh3TripC = New System.Windows.Forms.Label()
        Me.grdCh3BuzzerC = New System.Windows.Forms.Label()
        Me.grdCh3AlarmC = New System.Windows.Forms.Label()
        Me.pnlAlarms = New System.Windows.Forms.TabControl()
        Me.alarmCh1Tab = New System.Windows.Forms.TabPage()
        Me.Ch1TripC = New System.Windows.Forms.Panel()
        Me.chktripCCh1 = New System.Windows.Forms.CheckBox()
        Me.Ch1TripCSettings = New System.Windows.Forms.Panel()
        Me.txtHysteresisTripCCh1 = New System.Windows.Forms.Label()
        Me.numHysteresisTripCCh1 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripCCh1 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripCCh1 = New System.Windows.Forms.ComboBox()
        Me.txtTripConditionTripCCh1 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripCCh1 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripCCh1 = New System.Windows.Forms.Label()
        Me.numSetpointTripCCh1 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripCCh1 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripCCh1 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripCCh1 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripCCh1 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripCCh1 = New System.Windows.Forms.CheckBox()
        Me.Ch1TripB = New System.Windows.Forms.Panel()
        Me.Ch1TripBSettings = New System.Windows.Forms.Panel()
        Me.txtHysteresisTripBCh1 = New System.Windows.Forms.Label()
        Me.numHysteresisTripBCh1 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripBCh1 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripBCh1 = New System.Windows.Forms.ComboBox()
        Me.txtTripConditionTripBCh1 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripBCh1 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripBCh1 = New System.Windows.Forms.Label()
        Me.numSetpointTripBCh1 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripBCh1 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripBCh1 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripBCh1 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripBCh1 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripBCh1 = New System.Windows.Forms.CheckBox()
        Me.chktripBCh1 = New System.Windows.Forms.CheckBox()
        Me.Ch1TripA = New System.Windows.Forms.Panel()
        Me.Ch1TripASettings = New System.Windows.Forms.Panel()
        Me.txtHysteresisTripACh1 = New System.Windows.Forms.Label()
        Me.numHysteresisTripACh1 = New System.Windows.Forms.NumericUpDown()
        Me.txtClearConditionTripACh1 = New System.Windows.Forms.Label()
        Me.cboClearConditionTripACh1 = New System.Windows.Forms.ComboBox()
        Me.txtTripConditionTripACh1 = New System.Windows.Forms.Label()
        Me.cboTripConditionTripACh1 = New System.Windows.Forms.ComboBox()
        Me.txtSetpointTripACh1 = New System.Windows.Forms.Label()
        Me.numSetpointTripACh1 = New System.Windows.Forms.NumericUpDown()
        Me.chkBuzzerTripACh1 = New System.Windows.Forms.CheckBox()
        Me.chkTripTripACh1 = New System.Windows.Forms.CheckBox()
        Me.chkAlarmTripACh1 = New System.Windows.Forms.CheckBox()
        Me.chkFanTripACh1 = New System.Windows.Forms.CheckBox()
        Me.chkSensorTripACh1 = New System.Windows.Forms.CheckBox()
        Me.chktripACh1 = New System.Windows.Forms.CheckBox()
        Me.alarmCh2Tab = New System.Windows.Forms.TabPage()
        Me.Grid = New System.Windows.Forms.PictureBox()
        Me.imageBackground = New System.Windows.Forms.PictureBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        CType(Me.numHysteresisTripBCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetpointTripBCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHysteresisTripCCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch3TripBSettings.SuspendLayout()
        Me.Ch3TripB.SuspendLayout()
        CType(Me.numHysteresisTripACh3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch3TripASettings.SuspendLayout()
        CType(Me.numSetpointTripACh3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch3TripA.SuspendLayout()
        Me.Ch3TripCSettings.SuspendLayout()
        CType(Me.numSetpointTripCCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHysteresisTripBCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch3TripC.SuspendLayout()
        Me.Ch2TripA.SuspendLayout()
        Me.Ch2TripASettings.SuspendLayout()
        CType(Me.numHysteresisTripACh2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetpointTripACh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch2TripBSettings.SuspendLayout()
        CType(Me.numSetpointTripBCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch2TripB.SuspendLayout()
        CType(Me.numHysteresisTripCCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.alarmCh3Tab.SuspendLayout()
        CType(Me.numDataSampleRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDataNewFileSamples, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDataStopMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numModBusAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlDataSources.SuspendLayout()
        CType(Me.numDataStopSamples, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDataCollectionParameters.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.dataLogger.SuspendLayout()
        Me.Ch2TripCSettings.SuspendLayout()
        CType(Me.numSetpointTripCCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl420mALoopSettings.SuspendLayout()
        CType(Me.numSpan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numZero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch2TripC.SuspendLayout()
        Me.pnlOutputSettings.SuspendLayout()
        CType(Me.numSilenceDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDisplaySettings.SuspendLayout()
        CType(Me.numPrimaryPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSecondaryPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPassword.SuspendLayout()
        Me.tabs.SuspendLayout()
        Me.statusTab.SuspendLayout()
        Me.miscPanel.SuspendLayout()
        CType(Me.BuzzerLED_Lit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TripLED_Lit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmLED_Lit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FanLED_Lit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuzzerLED_Unlit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmLED_Unlit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TripLED_Unlit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FanLED_Unlit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ch3Panel.SuspendLayout()
        Me.ch2Panel.SuspendLayout()
        Me.ch1Panel.SuspendLayout()
        Me.deviceConfigTab.SuspendLayout()
        Me.pnlCommunicationSettings.SuspendLayout()
        CType(Me.numID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputSettings.SuspendLayout()
        CType(Me.numCh3Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCh2Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCh1Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.alarmConfigTab.SuspendLayout()
        Me.pnlAlarms.SuspendLayout()
        Me.alarmCh1Tab.SuspendLayout()
        Me.Ch1TripC.SuspendLayout()
        Me.Ch1TripCSettings.SuspendLayout()
        CType(Me.numHysteresisTripCCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetpointTripCCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch1TripB.SuspendLayout()
        Me.Ch1TripBSettings.SuspendLayout()
        CType(Me.numHysteresisTripBCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetpointTripBCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ch1TripA.SuspendLayout()
        Me.Ch1TripASettings.SuspendLayout()
        CType(Me.numHysteresisTripACh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetpointTripACh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.alarmCh2Tab.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtHysteresisTripBCh3
        '
        Me.txtHysteresisTripBCh3.AutoSize = True
        Me.txtHysteresisTripBCh3.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripBCh3.Name = "txtHysteresisTripBCh3"
        Me.txtHysteresisTripBCh3.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripBCh3.TabIndex = 12
        Me.txtHysteresisTripBCh3.Text = "Hysteresis:"
        '
        'numHysteresisTripBCh3
        '
        Me.numHysteresisTripBCh3.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripBCh3.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripBCh3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripBCh3.Name = "numHysteresisTripBCh3"
        Me.numHysteresisTripBCh3.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripBCh3.TabIndex = 11
        Me.numHysteresisTripBCh3.TabStop = False
        Me.numHysteresisTripBCh3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripBCh3
        '
        Me.txtClearConditionTripBCh3.AutoSize = True
        Me.txtClearConditionTripBCh3.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripBCh3.Name = "txtClearConditionTripBCh3"
        Me.txtClearConditionTripBCh3.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripBCh3.TabIndex = 10
        Me.txtClearConditionTripBCh3.Text = "Clear Condition:"
        '
        'cboClearConditionTripBCh3
        '
        Me.cboClearConditionTripBCh3.FormattingEnabled = True
        Me.cboClearConditionTripBCh3.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripBCh3.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripBCh3.Name = "cboClearConditionTripBCh3"
        Me.cboClearConditionTripBCh3.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripBCh3.TabIndex = 9
        Me.cboClearConditionTripBCh3.TabStop = False
        '
        'cboTripConditionTripBCh3
        '
        Me.cboTripConditionTripBCh3.FormattingEnabled = True
        Me.cboTripConditionTripBCh3.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripBCh3.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripBCh3.Name = "cboTripConditionTripBCh3"
        Me.cboTripConditionTripBCh3.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripBCh3.TabIndex = 7
        Me.cboTripConditionTripBCh3.TabStop = False
        '
        'txtSetpointTripBCh3
        '
        Me.txtSetpointTripBCh3.AutoSize = True
        Me.txtSetpointTripBCh3.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripBCh3.Name = "txtSetpointTripBCh3"
        Me.txtSetpointTripBCh3.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripBCh3.TabIndex = 6
        Me.txtSetpointTripBCh3.Text = "Setpoint:"
        '
        'txtTripConditionTripBCh3
        '
        Me.txtTripConditionTripBCh3.AutoSize = True
        Me.txtTripConditionTripBCh3.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripBCh3.Name = "txtTripConditionTripBCh3"
        Me.txtTripConditionTripBCh3.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripBCh3.TabIndex = 8
        Me.txtTripConditionTripBCh3.Text = "Trip Condition:"
        '
        'numSetpointTripBCh3
        '
        Me.numSetpointTripBCh3.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripBCh3.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripBCh3.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripBCh3.Name = "numSetpointTripBCh3"
        Me.numSetpointTripBCh3.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripBCh3.TabIndex = 5
        Me.numSetpointTripBCh3.TabStop = False
        '
        'chkBuzzerTripBCh3
        '
        Me.chkBuzzerTripBCh3.AutoSize = True
        Me.chkBuzzerTripBCh3.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripBCh3.Name = "chkBuzzerTripBCh3"
        Me.chkBuzzerTripBCh3.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripBCh3.TabIndex = 4
        Me.chkBuzzerTripBCh3.TabStop = False
        Me.chkBuzzerTripBCh3.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripBCh3.UseVisualStyleBackColor = True
        '
        'chkTripTripBCh3
        '
        Me.chkTripTripBCh3.AutoSize = True
        Me.chkTripTripBCh3.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripBCh3.Name = "chkTripTripBCh3"
        Me.chkTripTripBCh3.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripBCh3.TabIndex = 3
        Me.chkTripTripBCh3.TabStop = False
        Me.chkTripTripBCh3.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripBCh3.UseVisualStyleBackColor = True
        '
        'chkAlarmTripBCh3
        '
        Me.chkAlarmTripBCh3.AutoSize = True
        Me.chkAlarmTripBCh3.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripBCh3.Name = "chkAlarmTripBCh3"
        Me.chkAlarmTripBCh3.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripBCh3.TabIndex = 2
        Me.chkAlarmTripBCh3.TabStop = False
        Me.chkAlarmTripBCh3.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripBCh3.UseVisualStyleBackColor = True
        '
        'numHysteresisTripCCh3
        '
        Me.numHysteresisTripCCh3.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripCCh3.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripCCh3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripCCh3.Name = "numHysteresisTripCCh3"
        Me.numHysteresisTripCCh3.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripCCh3.TabIndex = 11
        Me.numHysteresisTripCCh3.TabStop = False
        Me.numHysteresisTripCCh3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkFanTripBCh3
        '
        Me.chkFanTripBCh3.AutoSize = True
        Me.chkFanTripBCh3.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripBCh3.Name = "chkFanTripBCh3"
        Me.chkFanTripBCh3.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripBCh3.TabIndex = 1
        Me.chkFanTripBCh3.TabStop = False
        Me.chkFanTripBCh3.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripBCh3.UseVisualStyleBackColor = True
        '
        'txtClearConditionTripCCh3
        '
        Me.txtClearConditionTripCCh3.AutoSize = True
        Me.txtClearConditionTripCCh3.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripCCh3.Name = "txtClearConditionTripCCh3"
        Me.txtClearConditionTripCCh3.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripCCh3.TabIndex = 10
        Me.txtClearConditionTripCCh3.Text = "Clear Condition:"
        '
        'cboClearConditionTripCCh3
        '
        Me.cboClearConditionTripCCh3.FormattingEnabled = True
        Me.cboClearConditionTripCCh3.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripCCh3.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripCCh3.Name = "cboClearConditionTripCCh3"
        Me.cboClearConditionTripCCh3.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripCCh3.TabIndex = 9
        Me.cboClearConditionTripCCh3.TabStop = False
        '
        'Ch3TripBSettings
        '
        Me.Ch3TripBSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch3TripBSettings.Controls.Add(Me.txtHysteresisTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.numHysteresisTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.txtClearConditionTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.cboClearConditionTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.txtTripConditionTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.cboTripConditionTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.txtSetpointTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.numSetpointTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.chkBuzzerTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.chkTripTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.chkAlarmTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.chkFanTripBCh3)
        Me.Ch3TripBSettings.Controls.Add(Me.chkSensorTripBCh3)
        Me.Ch3TripBSettings.Location = New System.Drawing.Point(3, 26)
        Me.Ch3TripBSettings.Name = "Ch3TripBSettings"
        Me.Ch3TripBSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch3TripBSettings.TabIndex = 18
        '
        'chkSensorTripBCh3
        '
        Me.chkSensorTripBCh3.AutoSize = True
        Me.chkSensorTripBCh3.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripBCh3.Name = "chkSensorTripBCh3"
        Me.chkSensorTripBCh3.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripBCh3.TabIndex = 0
        Me.chkSensorTripBCh3.TabStop = False
        Me.chkSensorTripBCh3.Text = "Trip on Sensor Error"
        Me.chkSensorTripBCh3.UseVisualStyleBackColor = True
        '
        'chktripCCh3
        '
        Me.chktripCCh3.AutoSize = True
        Me.chktripCCh3.Location = New System.Drawing.Point(60, 5)
        Me.chktripCCh3.Name = "chktripCCh3"
        Me.chktripCCh3.Size = New System.Drawing.Size(54, 17)
        Me.chktripCCh3.TabIndex = 17
        Me.chktripCCh3.TabStop = False
        Me.chktripCCh3.Text = "Trip C"
        Me.chktripCCh3.UseVisualStyleBackColor = True
        '
        'txtHysteresisTripCCh3
        '
        Me.txtHysteresisTripCCh3.AutoSize = True
        Me.txtHysteresisTripCCh3.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripCCh3.Name = "txtHysteresisTripCCh3"
        Me.txtHysteresisTripCCh3.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripCCh3.TabIndex = 12
        Me.txtHysteresisTripCCh3.Text = "Hysteresis:"
        '
        'Ch3TripB
        '
        Me.Ch3TripB.Controls.Add(Me.Ch3TripBSettings)
        Me.Ch3TripB.Controls.Add(Me.chktripBCh3)
        Me.Ch3TripB.Location = New System.Drawing.Point(183, 10)
        Me.Ch3TripB.Name = "Ch3TripB"
        Me.Ch3TripB.Size = New System.Drawing.Size(169, 274)
        Me.Ch3TripB.TabIndex = 21
        '
        'chktripBCh3
        '
        Me.chktripBCh3.AutoSize = True
        Me.chktripBCh3.Location = New System.Drawing.Point(57, 5)
        Me.chktripBCh3.Name = "chktripBCh3"
        Me.chktripBCh3.Size = New System.Drawing.Size(54, 17)
        Me.chktripBCh3.TabIndex = 17
        Me.chktripBCh3.TabStop = False
        Me.chktripBCh3.Text = "Trip B"
        Me.chktripBCh3.UseVisualStyleBackColor = True
        '
        'txtHysteresisTripACh3
        '
        Me.txtHysteresisTripACh3.AutoSize = True
        Me.txtHysteresisTripACh3.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripACh3.Name = "txtHysteresisTripACh3"
        Me.txtHysteresisTripACh3.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripACh3.TabIndex = 12
        Me.txtHysteresisTripACh3.Text = "Hysteresis:"
        '
        'numHysteresisTripACh3
        '
        Me.numHysteresisTripACh3.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripACh3.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripACh3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripACh3.Name = "numHysteresisTripACh3"
        Me.numHysteresisTripACh3.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripACh3.TabIndex = 11
        Me.numHysteresisTripACh3.TabStop = False
        Me.numHysteresisTripACh3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripACh3
        '
        Me.txtClearConditionTripACh3.AutoSize = True
        Me.txtClearConditionTripACh3.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripACh3.Name = "txtClearConditionTripACh3"
        Me.txtClearConditionTripACh3.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripACh3.TabIndex = 10
        Me.txtClearConditionTripACh3.Text = "Clear Condition:"
        '
        'cboClearConditionTripACh3
        '
        Me.cboClearConditionTripACh3.FormattingEnabled = True
        Me.cboClearConditionTripACh3.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripACh3.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripACh3.Name = "cboClearConditionTripACh3"
        Me.cboClearConditionTripACh3.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripACh3.TabIndex = 9
        Me.cboClearConditionTripACh3.TabStop = False
        '
        'chktripACh3
        '
        Me.chktripACh3.AutoSize = True
        Me.chktripACh3.Location = New System.Drawing.Point(59, 5)
        Me.chktripACh3.Name = "chktripACh3"
        Me.chktripACh3.Size = New System.Drawing.Size(54, 17)
        Me.chktripACh3.TabIndex = 17
        Me.chktripACh3.TabStop = False
        Me.chktripACh3.Text = "Trip A"
        Me.chktripACh3.UseVisualStyleBackColor = True
        '
        'txtTripConditionTripACh3
        '
        Me.txtTripConditionTripACh3.AutoSize = True
        Me.txtTripConditionTripACh3.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripACh3.Name = "txtTripConditionTripACh3"
        Me.txtTripConditionTripACh3.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripACh3.TabIndex = 8
        Me.txtTripConditionTripACh3.Text = "Trip Condition:"
        '
        'cboTripConditionTripACh3
        '
        Me.cboTripConditionTripACh3.FormattingEnabled = True
        Me.cboTripConditionTripACh3.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripACh3.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripACh3.Name = "cboTripConditionTripACh3"
        Me.cboTripConditionTripACh3.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripACh3.TabIndex = 7
        Me.cboTripConditionTripACh3.TabStop = False
        '
        'grdCh1TripB
        '
        Me.grdCh1TripB.BackColor = System.Drawing.Color.White
        Me.grdCh1TripB.Location = New System.Drawing.Point(848, 139)
        Me.grdCh1TripB.Name = "grdCh1TripB"
        Me.grdCh1TripB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1TripB.TabIndex = 25
        Me.grdCh1TripB.Text = "-"
        Me.grdCh1TripB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch3TripASettings
        '
        Me.Ch3TripASettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch3TripASettings.Controls.Add(Me.txtHysteresisTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.numHysteresisTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.txtClearConditionTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.cboClearConditionTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.txtTripConditionTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.cboTripConditionTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.txtSetpointTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.numSetpointTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.chkBuzzerTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.chkTripTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.chkAlarmTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.chkFanTripACh3)
        Me.Ch3TripASettings.Controls.Add(Me.chkSensorTripACh3)
        Me.Ch3TripASettings.Location = New System.Drawing.Point(5, 26)
        Me.Ch3TripASettings.Name = "Ch3TripASettings"
        Me.Ch3TripASettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch3TripASettings.TabIndex = 18
        '
        'txtSetpointTripACh3
        '
        Me.txtSetpointTripACh3.AutoSize = True
        Me.txtSetpointTripACh3.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripACh3.Name = "txtSetpointTripACh3"
        Me.txtSetpointTripACh3.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripACh3.TabIndex = 6
        Me.txtSetpointTripACh3.Text = "Setpoint:"
        '
        'numSetpointTripACh3
        '
        Me.numSetpointTripACh3.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripACh3.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripACh3.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripACh3.Name = "numSetpointTripACh3"
        Me.numSetpointTripACh3.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripACh3.TabIndex = 5
        Me.numSetpointTripACh3.TabStop = False
        '
        'chkBuzzerTripACh3
        '
        Me.chkBuzzerTripACh3.AutoSize = True
        Me.chkBuzzerTripACh3.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripACh3.Name = "chkBuzzerTripACh3"
        Me.chkBuzzerTripACh3.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripACh3.TabIndex = 4
        Me.chkBuzzerTripACh3.TabStop = False
        Me.chkBuzzerTripACh3.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripACh3.UseVisualStyleBackColor = True
        '
        'chkTripTripACh3
        '
        Me.chkTripTripACh3.AutoSize = True
        Me.chkTripTripACh3.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripACh3.Name = "chkTripTripACh3"
        Me.chkTripTripACh3.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripACh3.TabIndex = 3
        Me.chkTripTripACh3.TabStop = False
        Me.chkTripTripACh3.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripACh3.UseVisualStyleBackColor = True
        '
        'chkAlarmTripACh3
        '
        Me.chkAlarmTripACh3.AutoSize = True
        Me.chkAlarmTripACh3.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripACh3.Name = "chkAlarmTripACh3"
        Me.chkAlarmTripACh3.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripACh3.TabIndex = 2
        Me.chkAlarmTripACh3.TabStop = False
        Me.chkAlarmTripACh3.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripACh3.UseVisualStyleBackColor = True
        '
        'chkFanTripACh3
        '
        Me.chkFanTripACh3.AutoSize = True
        Me.chkFanTripACh3.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripACh3.Name = "chkFanTripACh3"
        Me.chkFanTripACh3.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripACh3.TabIndex = 1
        Me.chkFanTripACh3.TabStop = False
        Me.chkFanTripACh3.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripACh3.UseVisualStyleBackColor = True
        '
        'chkSensorTripACh3
        '
        Me.chkSensorTripACh3.AutoSize = True
        Me.chkSensorTripACh3.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripACh3.Name = "chkSensorTripACh3"
        Me.chkSensorTripACh3.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripACh3.TabIndex = 0
        Me.chkSensorTripACh3.TabStop = False
        Me.chkSensorTripACh3.Text = "Trip on Sensor Error"
        Me.chkSensorTripACh3.UseVisualStyleBackColor = True
        '
        'Ch3TripA
        '
        Me.Ch3TripA.Controls.Add(Me.Ch3TripASettings)
        Me.Ch3TripA.Controls.Add(Me.chktripACh3)
        Me.Ch3TripA.Location = New System.Drawing.Point(5, 10)
        Me.Ch3TripA.Name = "Ch3TripA"
        Me.Ch3TripA.Size = New System.Drawing.Size(171, 274)
        Me.Ch3TripA.TabIndex = 20
        '
        'Ch3TripCSettings
        '
        Me.Ch3TripCSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch3TripCSettings.Controls.Add(Me.txtHysteresisTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.numHysteresisTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.txtClearConditionTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.cboClearConditionTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.txtTripConditionTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.cboTripConditionTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.txtSetpointTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.numSetpointTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.chkBuzzerTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.chkTripTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.chkAlarmTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.chkFanTripCCh3)
        Me.Ch3TripCSettings.Controls.Add(Me.chkSensorTripCCh3)
        Me.Ch3TripCSettings.Location = New System.Drawing.Point(6, 26)
        Me.Ch3TripCSettings.Name = "Ch3TripCSettings"
        Me.Ch3TripCSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch3TripCSettings.TabIndex = 18
        '
        'txtTripConditionTripCCh3
        '
        Me.txtTripConditionTripCCh3.AutoSize = True
        Me.txtTripConditionTripCCh3.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripCCh3.Name = "txtTripConditionTripCCh3"
        Me.txtTripConditionTripCCh3.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripCCh3.TabIndex = 8
        Me.txtTripConditionTripCCh3.Text = "Trip Condition:"
        '
        'cboTripConditionTripCCh3
        '
        Me.cboTripConditionTripCCh3.FormattingEnabled = True
        Me.cboTripConditionTripCCh3.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripCCh3.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripCCh3.Name = "cboTripConditionTripCCh3"
        Me.cboTripConditionTripCCh3.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripCCh3.TabIndex = 7
        Me.cboTripConditionTripCCh3.TabStop = False
        '
        'txtSetpointTripCCh3
        '
        Me.txtSetpointTripCCh3.AutoSize = True
        Me.txtSetpointTripCCh3.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripCCh3.Name = "txtSetpointTripCCh3"
        Me.txtSetpointTripCCh3.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripCCh3.TabIndex = 6
        Me.txtSetpointTripCCh3.Text = "Setpoint:"
        '
        'numSetpointTripCCh3
        '
        Me.numSetpointTripCCh3.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripCCh3.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripCCh3.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripCCh3.Name = "numSetpointTripCCh3"
        Me.numSetpointTripCCh3.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripCCh3.TabIndex = 5
        Me.numSetpointTripCCh3.TabStop = False
        '
        'chkBuzzerTripCCh3
        '
        Me.chkBuzzerTripCCh3.AutoSize = True
        Me.chkBuzzerTripCCh3.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripCCh3.Name = "chkBuzzerTripCCh3"
        Me.chkBuzzerTripCCh3.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripCCh3.TabIndex = 4
        Me.chkBuzzerTripCCh3.TabStop = False
        Me.chkBuzzerTripCCh3.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripCCh3.UseVisualStyleBackColor = True
        '
        'chkTripTripCCh3
        '
        Me.chkTripTripCCh3.AutoSize = True
        Me.chkTripTripCCh3.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripCCh3.Name = "chkTripTripCCh3"
        Me.chkTripTripCCh3.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripCCh3.TabIndex = 3
        Me.chkTripTripCCh3.TabStop = False
        Me.chkTripTripCCh3.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripCCh3.UseVisualStyleBackColor = True
        '
        'chkAlarmTripCCh3
        '
        Me.chkAlarmTripCCh3.AutoSize = True
        Me.chkAlarmTripCCh3.Location = New System.Drawing.Point(4, 163)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
