Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.grdCh2FanC.BackColor = System.Drawing.Color.White
        Me.grdCh2FanC.Location = New System.Drawing.Point(696, 236)
        Me.grdCh2FanC.Name = "grdCh2FanC"
        Me.grdCh2FanC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2FanC.TabIndex = 39
        Me.grdCh2FanC.Text = "-"
        Me.grdCh2FanC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3AlarmB
        '
        Me.grdCh3AlarmB.BackColor = System.Drawing.Color.White
        Me.grdCh3AlarmB.Location = New System.Drawing.Point(773, 285)
        Me.grdCh3AlarmB.Name = "grdCh3AlarmB"
        Me.grdCh3AlarmB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3AlarmB.TabIndex = 48
        Me.grdCh3AlarmB.Text = "-"
        Me.grdCh3AlarmB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1FanA
        '
        Me.grdCh1FanA.BackColor = System.Drawing.Color.White
        Me.grdCh1FanA.Location = New System.Drawing.Point(696, 114)
        Me.grdCh1FanA.Name = "grdCh1FanA"
        Me.grdCh1FanA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1FanA.TabIndex = 19
        Me.grdCh1FanA.Text = "-"
        Me.grdCh1FanA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3FanA
        '
        Me.grdCh3FanA.BackColor = System.Drawing.Color.White
        Me.grdCh3FanA.Location = New System.Drawing.Point(696, 261)
        Me.grdCh3FanA.Name = "grdCh3FanA"
        Me.grdCh3FanA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3FanA.TabIndex = 43
        Me.grdCh3FanA.Text = "-"
        Me.grdCh3FanA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1AlarmC
        '
        Me.grdCh1AlarmC.BackColor = System.Drawing.Color.White
        Me.grdCh1AlarmC.Location = New System.Drawing.Point(773, 162)
        Me.grdCh1AlarmC.Name = "grdCh1AlarmC"
        Me.grdCh1AlarmC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1AlarmC.TabIndex = 28
        Me.grdCh1AlarmC.Text = "-"
        Me.grdCh1AlarmC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1AlarmB
        '
        Me.grdCh1AlarmB.BackColor = System.Drawing.Color.White
        Me.grdCh1AlarmB.Location = New System.Drawing.Point(773, 139)
        Me.grdCh1AlarmB.Name = "grdCh1AlarmB"
        Me.grdCh1AlarmB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1AlarmB.TabIndex = 24
        Me.grdCh1AlarmB.Text = "-"
        Me.grdCh1AlarmB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2FanA
        '
        Me.grdCh2FanA.BackColor = System.Drawing.Color.White
        Me.grdCh2FanA.Location = New System.Drawing.Point(696, 187)
        Me.grdCh2FanA.Name = "grdCh2FanA"
        Me.grdCh2FanA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2FanA.TabIndex = 31
        Me.grdCh2FanA.Text = "-"
        Me.grdCh2FanA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2BuzzerA
        '
        Me.grdCh2BuzzerA.BackColor = System.Drawing.Color.White
        Me.grdCh2BuzzerA.Location = New System.Drawing.Point(922, 187)
        Me.grdCh2BuzzerA.Name = "grdCh2BuzzerA"
        Me.grdCh2BuzzerA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2BuzzerA.TabIndex = 34
        Me.grdCh2BuzzerA.Text = "-"
        Me.grdCh2BuzzerA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdDataPause
        '
        Me.cmdDataPause.Enabled = False
        Me.cmdDataPause.Location = New System.Drawing.Point(607, 244)
        Me.cmdDataPause.Name = "cmdDataPause"
        Me.cmdDataPause.Size = New System.Drawing.Size(75, 23)
        Me.cmdDataPause.TabIndex = 28
        Me.cmdDataPause.TabStop = False
        Me.cmdDataPause.Text = "Pause"
        Me.cmdDataPause.UseVisualStyleBackColor = True
        '
        'txtDataFilePath
        '
        Me.txtDataFilePath.Location = New System.Drawing.Point(170, 219)
        Me.txtDataFilePath.Name = "txtDataFilePath"
        Me.txtDataFilePath.Size = New System.Drawing.Size(332, 20)
        Me.txtDataFilePath.TabIndex = 27
        Me.txtDataFilePath.TabStop = False
        '
        'txtDataCollectionStatus
        '
        Me.txtDataCollectionStatus.AutoSize = True
        Me.txtDataCollectionStatus.Location = New System.Drawing.Point(3, 254)
        Me.txtDataCollectionStatus.Name = "txtDataCollectionStatus"
        Me.txtDataCollectionStatus.Size = New System.Drawing.Size(40, 13)
        Me.txtDataCollectionStatus.TabIndex = 26
        Me.txtDataCollectionStatus.Text = "Status:"
        Me.txtDataCollectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataCollectionParameters
        '
        Me.txtDataCollectionParameters.AutoSize = True
        Me.txtDataCollectionParameters.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataCollectionParameters.Location = New System.Drawing.Point(143, 9)
        Me.txtDataCollectionParameters.Name = "txtDataCollectionParameters"
        Me.txtDataCollectionParameters.Size = New System.Drawing.Size(176, 17)
        Me.txtDataCollectionParameters.TabIndex = 24
        Me.txtDataCollectionParameters.Text = "Data Collection Parameters"
        '
        'numDataStopSamples
        '
        Me.numDataStopSamples.Location = New System.Drawing.Point(83, 79)
        Me.numDataStopSamples.Maximum = New Decimal(New Integer() {65500, 0, 0, 0})
        Me.numDataStopSamples.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDataStopSamples.Name = "numDataStopSamples"
        Me.numDataStopSamples.Size = New System.Drawing.Size(65, 20)
        Me.numDataStopSamples.TabIndex = 7
        Me.numDataStopSamples.TabStop = False
        Me.numDataStopSamples.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtDataSources
        '
        Me.txtDataSources.AutoSize = True
        Me.txtDataSources.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataSources.Location = New System.Drawing.Point(561, 9)
        Me.txtDataSources.Name = "txtDataSources"
        Me.txtDataSources.Size = New System.Drawing.Size(88, 17)
        Me.txtDataSources.TabIndex = 4
        Me.txtDataSources.Text = "Data Sources"
        '
        'pnlDataCollectionParameters
        '
        Me.pnlDataCollectionParameters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDataCollectionParameters.Controls.Add(Me.numDataSampleRate)
        Me.pnlDataCollectionParameters.Controls.Add(Me.txtDataSampleRate)
        Me.pnlDataCollectionParameters.Controls.Add(Me.numDataNewFileSamples)
        Me.pnlDataCollectionParameters.Controls.Add(Me.rdoDataContinuous)
        Me.pnlDataCollectionParameters.Controls.Add(Me.chkDataNewFile)
        Me.pnlDataCollectionParameters.Controls.Add(Me.numDataStopMinutes)
        Me.pnlDataCollectionParameters.Controls.Add(Me.numDataStopSamples)
        Me.pnlDataCollectionParameters.Controls.Add(Me.rdoDataStopMinutes)
        Me.pnlDataCollectionParameters.Controls.Add(Me.rdoDataStopSamples)
        Me.pnlDataCollectionParameters.Location = New System.Drawing.Point(86, 29)
        Me.pnlDataCollectionParameters.Name = "pnlDataCollectionParameters"
        Me.pnlDataCollectionParameters.Size = New System.Drawing.Size(294, 158)
        Me.pnlDataCollectionParameters.TabIndex = 23
        '
        'rdoDataStopMinutes
        '
        Me.rdoDataStopMinutes.AutoSize = True
        Me.rdoDataStopMinutes.Checked = True
        Me.rdoDataStopMinutes.Location = New System.Drawing.Point(14, 56)
        Me.rdoDataStopMinutes.Name = "rdoDataStopMinutes"
        Me.rdoDataStopMinutes.Size = New System.Drawing.Size(181, 17)
        Me.rdoDataStopMinutes.TabIndex = 3
        Me.rdoDataStopMinutes.TabStop = True
        Me.rdoDataStopMinutes.Text = "Stop After                        Minutes"
        Me.rdoDataStopMinutes.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmdDataPause)
        Me.Panel1.Controls.Add(Me.txtDataFilePath)
        Me.Panel1.Controls.Add(Me.txtDataCollectionStatus)
        Me.Panel1.Controls.Add(Me.txtDataCollectionParameters)
        Me.Panel1.Controls.Add(Me.txtDataSources)
        Me.Panel1.Controls.Add(Me.pnlDataCollectionParameters)
        Me.Panel1.Controls.Add(Me.pnlDataSources)
        Me.Panel1.Controls.Add(Me.cmdDataStop)
        Me.Panel1.Controls.Add(Me.cmdDataStart)
        Me.Panel1.Controls.Add(Me.btnBrowse)
        Me.Panel1.Controls.Add(Me.txtGeneratedFilePath)
        Me.Panel1.Location = New System.Drawing.Point(114, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(768, 272)
        Me.Panel1.TabIndex = 3
        '
        'dataLogger
        '
        Me.dataLogger.Controls.Add(Me.Panel1)
        Me.dataLogger.Location = New System.Drawing.Point(4, 22)
        Me.dataLogger.Name = "dataLogger"
        Me.dataLogger.Size = New System.Drawing.Size(992, 379)
        Me.dataLogger.TabIndex = 3
        Me.dataLogger.Text = "Data Logger"
        Me.dataLogger.UseVisualStyleBackColor = True
        '
        'grdCh3TripA
        '
        Me.grdCh3TripA.BackColor = System.Drawing.Color.White
        Me.grdCh3TripA.Location = New System.Drawing.Point(848, 261)
        Me.grdCh3TripA.Name = "grdCh3TripA"
        Me.grdCh3TripA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3TripA.TabIndex = 45
        Me.grdCh3TripA.Text = "-"
        Me.grdCh3TripA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2BuzzerC
        '
        Me.grdCh2BuzzerC.BackColor = System.Drawing.Color.White
        Me.grdCh2BuzzerC.Location = New System.Drawing.Point(922, 236)
        Me.grdCh2BuzzerC.Name = "grdCh2BuzzerC"
        Me.grdCh2BuzzerC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2BuzzerC.TabIndex = 42
        Me.grdCh2BuzzerC.Text = "-"
        Me.grdCh2BuzzerC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1FanC
        '
        Me.grdCh1FanC.BackColor = System.Drawing.Color.White
        Me.grdCh1FanC.Location = New System.Drawing.Point(696, 162)
        Me.grdCh1FanC.Name = "grdCh1FanC"
        Me.grdCh1FanC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1FanC.TabIndex = 27
        Me.grdCh1FanC.Text = "-"
        Me.grdCh1FanC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2TripA
        '
        Me.grdCh2TripA.BackColor = System.Drawing.Color.White
        Me.grdCh2TripA.Location = New System.Drawing.Point(848, 187)
        Me.grdCh2TripA.Name = "grdCh2TripA"
        Me.grdCh2TripA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2TripA.TabIndex = 33
        Me.grdCh2TripA.Text = "-"
        Me.grdCh2TripA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2AlarmA
        '
        Me.grdCh2AlarmA.BackColor = System.Drawing.Color.White
        Me.grdCh2AlarmA.Location = New System.Drawing.Point(773, 187)
        Me.grdCh2AlarmA.Name = "grdCh2AlarmA"
        Me.grdCh2AlarmA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2AlarmA.TabIndex = 32
        Me.grdCh2AlarmA.Text = "-"
        Me.grdCh2AlarmA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1BuzzerB
        '
        Me.grdCh1BuzzerB.BackColor = System.Drawing.Color.White
        Me.grdCh1BuzzerB.Location = New System.Drawing.Point(922, 139)
        Me.grdCh1BuzzerB.Name = "grdCh1BuzzerB"
        Me.grdCh1BuzzerB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1BuzzerB.TabIndex = 26
        Me.grdCh1BuzzerB.Text = "-"
        Me.grdCh1BuzzerB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3AlarmA
        '
        Me.grdCh3AlarmA.BackColor = System.Drawing.Color.White
        Me.grdCh3AlarmA.Location = New System.Drawing.Point(773, 261)
        Me.grdCh3AlarmA.Name = "grdCh3AlarmA"
        Me.grdCh3AlarmA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3AlarmA.TabIndex = 44
        Me.grdCh3AlarmA.Text = "-"
        Me.grdCh3AlarmA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch2TripCSettings
        '
        Me.Ch2TripCSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch2TripCSettings.Controls.Add(Me.txtHysteresisTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.numHysteresisTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.txtClearConditionTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.cboClearConditionTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.txtTripConditionTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.cboTripConditionTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.txtSetpointTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.numSetpointTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.chkBuzzerTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.chkTripTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.chkAlarmTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.chkFanTripCCh2)
        Me.Ch2TripCSettings.Controls.Add(Me.chkSensorTripCCh2)
        Me.Ch2TripCSettings.Location = New System.Drawing.Point(4, 26)
        Me.Ch2TripCSettings.Name = "Ch2TripCSettings"
        Me.Ch2TripCSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch2TripCSettings.TabIndex = 18
        '
        'txtTripConditionTripCCh2
        '
        Me.txtTripConditionTripCCh2.AutoSize = True
        Me.txtTripConditionTripCCh2.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripCCh2.Name = "txtTripConditionTripCCh2"
        Me.txtTripConditionTripCCh2.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripCCh2.TabIndex = 8
        Me.txtTripConditionTripCCh2.Text = "Trip Condition:"
        '
        'cboTripConditionTripCCh2
        '
        Me.cboTripConditionTripCCh2.FormattingEnabled = True
        Me.cboTripConditionTripCCh2.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripCCh2.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripCCh2.Name = "cboTripConditionTripCCh2"
        Me.cboTripConditionTripCCh2.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripCCh2.TabIndex = 7
        Me.cboTripConditionTripCCh2.TabStop = False
        '
        'txtSetpointTripCCh2
        '
        Me.txtSetpointTripCCh2.AutoSize = True
        Me.txtSetpointTripCCh2.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripCCh2.Name = "txtSetpointTripCCh2"
        Me.txtSetpointTripCCh2.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripCCh2.TabIndex = 6
        Me.txtSetpointTripCCh2.Text = "Setpoint:"
        '
        'numSetpointTripCCh2
        '
        Me.numSetpointTripCCh2.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripCCh2.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripCCh2.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripCCh2.Name = "numSetpointTripCCh2"
        Me.numSetpointTripCCh2.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripCCh2.TabIndex = 5
        Me.numSetpointTripCCh2.TabStop = False
        '
        'chkBuzzerTripCCh2
        '
        Me.chkBuzzerTripCCh2.AutoSize = True
        Me.chkBuzzerTripCCh2.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripCCh2.Name = "chkBuzzerTripCCh2"
        Me.chkBuzzerTripCCh2.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripCCh2.TabIndex = 4
        Me.chkBuzzerTripCCh2.TabStop = False
        Me.chkBuzzerTripCCh2.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripCCh2.UseVisualStyleBackColor = True
        '
        'chkTripTripCCh2
        '
        Me.chkTripTripCCh2.AutoSize = True
        Me.chkTripTripCCh2.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripCCh2.Name = "chkTripTripCCh2"
        Me.chkTripTripCCh2.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripCCh2.TabIndex = 3
        Me.chkTripTripCCh2.TabStop = False
        Me.chkTripTripCCh2.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripCCh2.UseVisualStyleBackColor = True
        '
        'chkAlarmTripCCh2
        '
        Me.chkAlarmTripCCh2.AutoSize = True
        Me.chkAlarmTripCCh2.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripCCh2.Name = "chkAlarmTripCCh2"
        Me.chkAlarmTripCCh2.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripCCh2.TabIndex = 2
        Me.chkAlarmTripCCh2.TabStop = False
        Me.chkAlarmTripCCh2.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripCCh2.UseVisualStyleBackColor = True
        '
        'chkFanTripCCh2
        '
        Me.chkFanTripCCh2.AutoSize = True
        Me.chkFanTripCCh2.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripCCh2.Name = "chkFanTripCCh2"
        Me.chkFanTripCCh2.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripCCh2.TabIndex = 1
        Me.chkFanTripCCh2.TabStop = False
        Me.chkFanTripCCh2.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripCCh2.UseVisualStyleBackColor = True
        '
        'chkSensorTripCCh2
        '
        Me.chkSensorTripCCh2.AutoSize = True
        Me.chkSensorTripCCh2.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripCCh2.Name = "chkSensorTripCCh2"
        Me.chkSensorTripCCh2.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripCCh2.TabIndex = 0
        Me.chkSensorTripCCh2.TabStop = False
        Me.chkSensorTripCCh2.Text = "Trip on Sensor Error"
        Me.chkSensorTripCCh2.UseVisualStyleBackColor = True
        '
        'txtPowerSource
        '
        Me.txtPowerSource.AutoSize = True
        Me.txtPowerSource.Location = New System.Drawing.Point(3, 7)
        Me.txtPowerSource.Name = "txtPowerSource"
        Me.txtPowerSource.Size = New System.Drawing.Size(77, 13)
        Me.txtPowerSource.TabIndex = 15
        Me.txtPowerSource.Text = "Power Source:"
        '
        'pnl420mALoopSettings
        '
        Me.pnl420mALoopSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl420mALoopSettings.Controls.Add(Me.txtPowerSource)
        Me.pnl420mALoopSettings.Controls.Add(Me.rdoInternal)
        Me.pnl420mALoopSettings.Controls.Add(Me.rdoLoop)
        Me.pnl420mALoopSettings.Controls.Add(Me.numSpan)
        Me.pnl420mALoopSettings.Controls.Add(Me.numZero)
        Me.pnl420mALoopSettings.Controls.Add(Me.txtZero)
        Me.pnl420mALoopSettings.Controls.Add(Me.txtSpan)
        Me.pnl420mALoopSettings.Controls.Add(Me.txtSource)
        Me.pnl420mALoopSettings.Controls.Add(Me.cboSource)
        Me.pnl420mALoopSettings.Location = New System.Drawing.Point(747, 162)
        Me.pnl420mALoopSettings.Name = "pnl420mALoopSettings"
        Me.pnl420mALoopSettings.Size = New System.Drawing.Size(234, 121)
        Me.pnl420mALoopSettings.TabIndex = 15
        '
        'rdoInternal
        '
        Me.rdoInternal.AutoSize = True
        Me.rdoInternal.Location = New System.Drawing.Point(157, 5)
        Me.rdoInternal.Name = "rdoInternal"
        Me.rdoInternal.Size = New System.Drawing.Size(60, 17)
        Me.rdoInternal.TabIndex = 14
        Me.rdoInternal.Text = "Internal"
        Me.rdoInternal.UseVisualStyleBackColor = True
        '
        'rdoLoop
        '
        Me.rdoLoop.AutoSize = True
        Me.rdoLoop.Location = New System.Drawing.Point(103, 5)
        Me.rdoLoop.Name = "rdoLoop"
        Me.rdoLoop.Size = New System.Drawing.Size(49, 17)
        Me.rdoLoop.TabIndex = 13
        Me.rdoLoop.Text = "Loop"
        Me.rdoLoop.UseVisualStyleBackColor = True
        '
        'numSpan
        '
        Me.numSpan.Location = New System.Drawing.Point(89, 83)
        Me.numSpan.Maximum = New Decimal(New Integer() {662, 0, 0, 0})
        Me.numSpan.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numSpan.Name = "numSpan"
        Me.numSpan.Size = New System.Drawing.Size(133, 20)
        Me.numSpan.TabIndex = 11
        Me.numSpan.TabStop = False
        Me.numSpan.Value = New Decimal(New Integer() {122, 0, 0, 0})
        '
        'numZero
        '
        Me.numZero.Location = New System.Drawing.Point(89, 59)
        Me.numZero.Maximum = New Decimal(New Integer() {482, 0, 0, 0})
        Me.numZero.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numZero.Name = "numZero"
        Me.numZero.Size = New System.Drawing.Size(133, 20)
        Me.numZero.TabIndex = 10
        Me.numZero.TabStop = False
        '
        'txtZero
        '
        Me.txtZero.AutoSize = True
        Me.txtZero.Location = New System.Drawing.Point(55, 62)
        Me.txtZero.Name = "txtZero"
        Me.txtZero.Size = New System.Drawing.Size(32, 13)
        Me.txtZero.TabIndex = 7
        Me.txtZero.Text = "Zero:"
        '
        'txtSpan
        '
        Me.txtSpan.AutoSize = True
        Me.txtSpan.Location = New System.Drawing.Point(52, 86)
        Me.txtSpan.Name = "txtSpan"
        Me.txtSpan.Size = New System.Drawing.Size(35, 13)
        Me.txtSpan.TabIndex = 8
        Me.txtSpan.Text = "Span:"
        '
        'txtSource
        '
        Me.txtSource.AutoSize = True
        Me.txtSource.Location = New System.Drawing.Point(38, 33)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(44, 13)
        Me.txtSource.TabIndex = 0
        Me.txtSource.Text = "Source:"
        '
        'cboSource
        '
        Me.cboSource.FormattingEnabled = True
        Me.cboSource.Items.AddRange(New Object() {"High", "Low", "Channel 1", "Channel 2", "Channel 3"})
        Me.cboSource.Location = New System.Drawing.Point(85, 29)
        Me.cboSource.Name = "cboSource"
        Me.cboSource.Size = New System.Drawing.Size(132, 21)
        Me.cboSource.TabIndex = 4
        Me.cboSource.TabStop = False
        '
        'Ch2TripC
        '
        Me.Ch2TripC.Controls.Add(Me.Ch2TripCSettings)
        Me.Ch2TripC.Controls.Add(Me.chktripCCh2)
        Me.Ch2TripC.Location = New System.Drawing.Point(359, 10)
        Me.Ch2TripC.Name = "Ch2TripC"
        Me.Ch2TripC.Size = New System.Drawing.Size(172, 274)
        Me.Ch2TripC.TabIndex = 22
        '
        'txt420mALoopSettings
        '
        Me.txt420mALoopSettings.AutoSize = True
        Me.txt420mALoopSettings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt420mALoopSettings.Location = New System.Drawing.Point(792, 142)
        Me.txt420mALoopSettings.Name = "txt420mALoopSettings"
        Me.txt420mALoopSettings.Size = New System.Drawing.Size(144, 17)
        Me.txt420mALoopSettings.TabIndex = 14
        Me.txt420mALoopSettings.Text = "4-20mA Loop Settings"
        '
        'pnlOutputSettings
        '
        Me.pnlOutputSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOutputSettings.Controls.Add(Me.txtExerciserNote)
        Me.pnlOutputSettings.Controls.Add(Me.chkFanRelay)
        Me.pnlOutputSettings.Controls.Add(Me.chkTripRelay)
        Me.pnlOutputSettings.Controls.Add(Me.chkAlarmRelay)
        Me.pnlOutputSettings.Controls.Add(Me.txtReverseActingRelays)
        Me.pnlOutputSettings.Controls.Add(Me.txtAudibleSilenceAlarm)
        Me.pnlOutputSettings.Controls.Add(Me.txtSilenceMinutes)
        Me.pnlOutputSettings.Controls.Add(Me.txtSilenceNote)
        Me.pnlOutputSettings.Controls.Add(Me.numSilenceDuration)
        Me.pnlOutputSettings.Controls.Add(Me.txtSilenceDuration)
        Me.pnlOutputSettings.Controls.Add(Me.txtManualFan)
        Me.pnlOutputSettings.Controls.Add(Me.txtMinutesExerciser)
        Me.pnlOutputSettings.Controls.Add(Me.txtDays)
        Me.pnlOutputSettings.Controls.Add(Me.txtDuration)
        Me.pnlOutputSettings.Controls.Add(Me.txtPeriod)
        Me.pnlOutputSettings.Controls.Add(Me.txtMinutesFan)
        Me.pnlOutputSettings.Controls.Add(Me.txtExcerciserNote)
        Me.pnlOutputSettings.Controls.Add(Me.numTimeout)
        Me.pnlOutputSettings.Controls.Add(Me.numDuration)
        Me.pnlOutputSettings.Controls.Add(Me.numPeriod)
        Me.pnlOutputSettings.Controls.Add(Me.txtFanExerciser)
        Me.pnlOutputSettings.Controls.Add(Me.txtTimeout)
        Me.pnlOutputSettings.Location = New System.Drawing.Point(388, 36)
        Me.pnlOutputSettings.Name = "pnlOutputSettings"
        Me.pnlOutputSettings.Size = New System.Drawing.Size(270, 324)
        Me.pnlOutputSettings.TabIndex = 13
        '
        'txtExerciserNote
        '
        Me.txtExerciserNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExerciserNote.Location = New System.Drawing.Point(60, 145)
        Me.txtExerciserNote.Name = "txtExerciserNote"
        Me.txtExerciserNote.Size = New System.Drawing.Size(149, 13)
        Me.txtExerciserNote.TabIndex = 32
        Me.txtExerciserNote.Text = "Note: 0 Disables Fan Exerciser"
        '
        'chkFanRelay
        '
        Me.chkFanRelay.AutoSize = True
        Me.chkFanRelay.Location = New System.Drawing.Point(96, 27)
        Me.chkFanRelay.Name = "chkFanRelay"
        Me.chkFanRelay.Size = New System.Drawing.Size(74, 17)
        Me.chkFanRelay.TabIndex = 31
        Me.chkFanRelay.TabStop = False
        Me.chkFanRelay.Text = "Fan Relay"
        Me.chkFanRelay.UseVisualStyleBackColor = True
        '
        'chkTripRelay
        '
        Me.chkTripRelay.AutoSize = True
        Me.chkTripRelay.Location = New System.Drawing.Point(96, 70)
        Me.chkTripRelay.Name = "chkTripRelay"
        Me.chkTripRelay.Size = New System.Drawing.Size(74, 17)
        Me.chkTripRelay.TabIndex = 30
        Me.chkTripRelay.TabStop = False
        Me.chkTripRelay.Text = "Trip Relay"
        Me.chkTripRelay.UseVisualStyleBackColor = True
        '
        'chkAlarmRelay
        '
        Me.chkAlarmRelay.AutoSize = True
        Me.chkAlarmRelay.Location = New System.Drawing.Point(92, 48)
        Me.chkAlarmRelay.Name = "chkAlarmRelay"
        Me.chkAlarmRelay.Size = New System.Drawing.Size(82, 17)
        Me.chkAlarmRelay.TabIndex = 29
        Me.chkAlarmRelay.TabStop = False
        Me.chkAlarmRelay.Text = "Alarm Relay"
        Me.chkAlarmRelay.UseVisualStyleBackColor = True
        '
        'txtReverseActingRelays
        '
        Me.txtReverseActingRelays.AutoSize = True
        Me.txtReverseActingRelays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReverseActingRelays.Location = New System.Drawing.Point(65, 6)
        Me.txtReverseActingRelays.Name = "txtReverseActingRelays"
        Me.txtReverseActingRelays.Size = New System.Drawing.Size(136, 13)
        Me.txtReverseActingRelays.TabIndex = 28
        Me.txtReverseActingRelays.Text = "Reverse Acting Relays"
        '
        'txtAudibleSilenceAlarm
        '
        Me.txtAudibleSilenceAlarm.AutoSize = True
        Me.txtAudibleSilenceAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudibleSilenceAlarm.Location = New System.Drawing.Point(84, 262)
        Me.txtAudibleSilenceAlarm.Name = "txtAudibleSilenceAlarm"
        Me.txtAudibleSilenceAlarm.Size = New System.Drawing.Size(90, 13)
        Me.txtAudibleSilenceAlarm.TabIndex = 27
        Me.txtAudibleSilenceAlarm.Text = "Silence Button"
        '
        'txtSilenceMinutes
        '
        Me.txtSilenceMinutes.AutoSize = True
        Me.txtSilenceMinutes.Location = New System.Drawing.Point(200, 282)
        Me.txtSilenceMinutes.Name = "txtSilenceMinutes"
        Me.txtSilenceMinutes.Size = New System.Drawing.Size(44, 13)
        Me.txtSilenceMinutes.TabIndex = 26
        Me.txtSilenceMinutes.Text = "Minutes"
        '
        'txtSilenceNote
        '
        Me.txtSilenceNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSilenceNote.Location = New System.Drawing.Point(42, 300)
        Me.txtSilenceNote.Name = "txtSilenceNote"
        Me.txtSilenceNote.Size = New System.Drawing.Size(183, 13)
        Me.txtSilenceNote.TabIndex = 25
        Me.txtSilenceNote.Text = "Note: 0 Disables Button Functionality"
        '
        'numSilenceDuration
        '
        Me.numSilenceDuration.Location = New System.Drawing.Point(112, 278)
        Me.numSilenceDuration.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numSilenceDuration.Name = "numSilenceDuration"
        Me.numSilenceDuration.Size = New System.Drawing.Size(86, 20)
        Me.numSilenceDuration.TabIndex = 24
        Me.numSilenceDuration.TabStop = False
        '
        'txtSilenceDuration
        '
        Me.txtSilenceDuration.AutoSize = True
        Me.txtSilenceDuration.Location = New System.Drawing.Point(23, 281)
        Me.txtSilenceDuration.Name = "txtSilenceDuration"
        Me.txtSilenceDuration.Size = New System.Drawing.Size(88, 13)
        Me.txtSilenceDuration.TabIndex = 23
        Me.txtSilenceDuration.Text = "Silence Duration:"
        '
        'txtManualFan
        '
        Me.txtManualFan.AutoSize = True
        Me.txtManualFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManualFan.Location = New System.Drawing.Point(97, 193)
        Me.txtManualFan.Name = "txtManualFan"
        Me.txtManualFan.Size = New System.Drawing.Size(73, 13)
        Me.txtManualFan.TabIndex = 22
        Me.txtManualFan.Text = "Manual Fan"
        '
        'txtMinutesExerciser
        '
        Me.txtMinutesExerciser.AutoSize = True
        Me.txtMinutesExerciser.Location = New System.Drawing.Point(178, 165)
        Me.txtMinutesExerciser.Name = "txtMinutesExerciser"
        Me.txtMinutesExerciser.Size = New System.Drawing.Size(44, 13)
        Me.txtMinutesExerciser.TabIndex = 21
        Me.txtMinutesExerciser.Text = "Minutes"
        '
        'txtDays
        '
        Me.txtDays.AutoSize = True
        Me.txtDays.Location = New System.Drawing.Point(178, 126)
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Size = New System.Drawing.Size(31, 13)
        Me.txtDays.TabIndex = 20
        Me.txtDays.Text = "Days"
        '
        'txtDuration
        '
        Me.txtDuration.AutoSize = True
        Me.txtDuration.Location = New System.Drawing.Point(38, 165)
        Me.txtDuration.Name = "txtDuration"
        Me.txtDuration.Size = New System.Drawing.Size(50, 13)
        Me.txtDuration.TabIndex = 19
        Me.txtDuration.Text = "Duration:"
        '
        'txtPeriod
        '
        Me.txtPeriod.AutoSize = True
        Me.txtPeriod.Location = New System.Drawing.Point(48, 126)
        Me.txtPeriod.Name = "txtPeriod"
        Me.txtPeriod.Size = New System.Drawing.Size(40, 13)
        Me.txtPeriod.TabIndex = 18
        Me.txtPeriod.Text = "Period:"
        '
        'txtMinutesFan
        '
        Me.txtMinutesFan.AutoSize = True
        Me.txtMinutesFan.Location = New System.Drawing.Point(180, 215)
        Me.txtMinutesFan.Name = "txtMinutesFan"
        Me.txtMinutesFan.Size = New System.Drawing.Size(44, 13)
        Me.txtMinutesFan.TabIndex = 17
        Me.txtMinutesFan.Text = "Minutes"
        '
        'txtExcerciserNote
        '
        Me.txtExcerciserNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExcerciserNote.Location = New System.Drawing.Point(67, 234)
        Me.txtExcerciserNote.Name = "txtExcerciserNote"
        Me.txtExcerciserNote.Size = New System.Drawing.Size(132, 13)
        Me.txtExcerciserNote.TabIndex = 16
        Me.txtExcerciserNote.Text = "Note: 0 Disables Timeout"
        '
        'numTimeout
        '
        Me.numTimeout.Location = New System.Drawing.Point(92, 211)
        Me.numTimeout.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numTimeout.Name = "numTimeout"
        Me.numTimeout.Size = New System.Drawing.Size(86, 20)
        Me.numTimeout.TabIndex = 12
        Me.numTimeout.TabStop = False
        '
        'numDuration
        '
        Me.numDuration.Location = New System.Drawing.Point(90, 161)
        Me.numDuration.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numDuration.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDuration.Name = "numDuration"
        Me.numDuration.Size = New System.Drawing.Size(86, 20)
        Me.numDuration.TabIndex = 11
        Me.numDuration.TabStop = False
        Me.numDuration.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'numPeriod
        '
        Me.numPeriod.Location = New System.Drawing.Point(90, 122)
        Me.numPeriod.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numPeriod.Name = "numPeriod"
        Me.numPeriod.Size = New System.Drawing.Size(86, 20)
        Me.numPeriod.TabIndex = 10
        Me.numPeriod.TabStop = False
        '
        'txtFanExerciser
        '
        Me.txtFanExerciser.AutoSize = True
        Me.txtFanExerciser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFanExerciser.Location = New System.Drawing.Point(89, 101)
        Me.txtFanExerciser.Name = "txtFanExerciser"
        Me.txtFanExerciser.Size = New System.Drawing.Size(84, 13)
        Me.txtFanExerciser.TabIndex = 7
        Me.txtFanExerciser.Text = "Fan Exerciser"
        '
        'txtTimeout
        '
        Me.txtTimeout.AutoSize = True
        Me.txtTimeout.Location = New System.Drawing.Point(42, 215)
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.Size = New System.Drawing.Size(48, 13)
        Me.txtTimeout.TabIndex = 9
        Me.txtTimeout.Text = "Timeout:"
        '
        'txtPassword
        '
        Me.txtPassword.AutoSize = True
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(831, 289)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(66, 17)
        Me.txtPassword.TabIndex = 16
        Me.txtPassword.Text = "Password"
        '
        'txtIndCh1PeakLow
        '
        Me.txtIndCh1PeakLow.AutoSize = True
        Me.txtIndCh1PeakLow.Location = New System.Drawing.Point(49, 31)
        Me.txtIndCh1PeakLow.Name = "txtIndCh1PeakLow"
        Me.txtIndCh1PeakLow.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh1PeakLow.TabIndex = 8
        Me.txtIndCh1PeakLow.Text = "-"
        '
        'txtIndCh1Temperature
        '
        Me.txtIndCh1Temperature.AutoSize = True
        Me.txtIndCh1Temperature.Location = New System.Drawing.Point(71, 7)
        Me.txtIndCh1Temperature.Name = "txtIndCh1Temperature"
        Me.txtIndCh1Temperature.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh1Temperature.TabIndex = 4
        Me.txtIndCh1Temperature.Text = "-"
        '
        'txtSecondary
        '
        Me.txtSecondary.AutoSize = True
        Me.txtSecondary.Location = New System.Drawing.Point(3, 31)
        Me.txtSecondary.Name = "txtSecondary"
        Me.txtSecondary.Size = New System.Drawing.Size(61, 13)
        Me.txtSecondary.TabIndex = 8
        Me.txtSecondary.Text = "Secondary:"
        Me.txtSecondary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrimary
        '
        Me.txtPrimary.AutoSize = True
        Me.txtPrimary.Location = New System.Drawing.Point(27, 7)
        Me.txtPrimary.Name = "txtPrimary"
        Me.txtPrimary.Size = New System.Drawing.Size(44, 13)
        Me.txtPrimary.TabIndex = 7
        Me.txtPrimary.Text = "Primary:"
        Me.txtPrimary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCh1PeakHigh
        '
        Me.txtCh1PeakHigh.AutoSize = True
        Me.txtCh1PeakHigh.Location = New System.Drawing.Point(4, 56)
        Me.txtCh1PeakHigh.Name = "txtCh1PeakHigh"
        Me.txtCh1PeakHigh.Size = New System.Drawing.Size(54, 13)
        Me.txtCh1PeakHigh.TabIndex = 5
        Me.txtCh1PeakHigh.Text = "Maximum:"
        '
        'txtCh1PeakLow
        '
        Me.txtCh1PeakLow.AutoSize = True
        Me.txtCh1PeakLow.Location = New System.Drawing.Point(4, 31)
        Me.txtCh1PeakLow.Name = "txtCh1PeakLow"
        Me.txtCh1PeakLow.Size = New System.Drawing.Size(51, 13)
        Me.txtCh1PeakLow.TabIndex = 7
        Me.txtCh1PeakLow.Text = "Minimum:"
        '
        'txtIndCh1PeakHigh
        '
        Me.txtIndCh1PeakHigh.AutoSize = True
        Me.txtIndCh1PeakHigh.Location = New System.Drawing.Point(51, 56)
        Me.txtIndCh1PeakHigh.Name = "txtIndCh1PeakHigh"
        Me.txtIndCh1PeakHigh.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh1PeakHigh.TabIndex = 6
        Me.txtIndCh1PeakHigh.Text = "-"
        '
        'txtOutputSettings
        '
        Me.txtOutputSettings.AutoSize = True
        Me.txtOutputSettings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputSettings.Location = New System.Drawing.Point(472, 16)
        Me.txtOutputSettings.Name = "txtOutputSettings"
        Me.txtOutputSettings.Size = New System.Drawing.Size(106, 17)
        Me.txtOutputSettings.TabIndex = 12
        Me.txtOutputSettings.Text = "Output Settings"
        '
        'pnlDisplaySettings
        '
        Me.pnlDisplaySettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDisplaySettings.Controls.Add(Me.rdoLow)
        Me.pnlDisplaySettings.Controls.Add(Me.txtLCDBrightness)
        Me.pnlDisplaySettings.Controls.Add(Me.rdoHigh)
        Me.pnlDisplaySettings.Controls.Add(Me.rdoMed)
        Me.pnlDisplaySettings.Controls.Add(Me.cboChannelDisplay)
        Me.pnlDisplaySettings.Controls.Add(Me.txtChannelDisplay)
        Me.pnlDisplaySettings.Location = New System.Drawing.Point(7, 269)
        Me.pnlDisplaySettings.Name = "pnlDisplaySettings"
        Me.pnlDisplaySettings.Size = New System.Drawing.Size(270, 65)
        Me.pnlDisplaySettings.TabIndex = 11
        '
        'rdoLow
        '
        Me.rdoLow.AutoSize = True
        Me.rdoLow.Location = New System.Drawing.Point(105, 37)
        Me.rdoLow.Name = "rdoLow"
        Me.rdoLow.Size = New System.Drawing.Size(45, 17)
        Me.rdoLow.TabIndex = 16
        Me.rdoLow.Text = "Low"
        Me.rdoLow.UseVisualStyleBackColor = True
        '
        'txtLCDBrightness
        '
        Me.txtLCDBrightness.AutoSize = True
        Me.txtLCDBrightness.Location = New System.Drawing.Point(16, 39)
        Me.txtLCDBrightness.Name = "txtLCDBrightness"
        Me.txtLCDBrightness.Size = New System.Drawing.Size(83, 13)
        Me.txtLCDBrightness.TabIndex = 15
        Me.txtLCDBrightness.Text = "LED Brightness:"
        '
        'rdoHigh
        '
        Me.rdoHigh.AutoSize = True
        Me.rdoHigh.Location = New System.Drawing.Point(208, 37)
        Me.rdoHigh.Name = "rdoHigh"
        Me.rdoHigh.Size = New System.Drawing.Size(47, 17)
        Me.rdoHigh.TabIndex = 14
        Me.rdoHigh.Text = "High"
        Me.rdoHigh.UseVisualStyleBackColor = True
        '
        'rdoMed
        '
        Me.rdoMed.AutoSize = True
        Me.rdoMed.Location = New System.Drawing.Point(156, 37)
        Me.rdoMed.Name = "rdoMed"
        Me.rdoMed.Size = New System.Drawing.Size(46, 17)
        Me.rdoMed.TabIndex = 13
        Me.rdoMed.Text = "Med"
        Me.rdoMed.UseVisualStyleBackColor = True
        '
        'cboChannelDisplay
        '
        Me.cboChannelDisplay.FormattingEnabled = True
        Me.cboChannelDisplay.Items.AddRange(New Object() {"High", "Low", "Any", "Cycle"})
        Me.cboChannelDisplay.Location = New System.Drawing.Point(123, 8)
        Me.cboChannelDisplay.Name = "cboChannelDisplay"
        Me.cboChannelDisplay.Size = New System.Drawing.Size(142, 21)
        Me.cboChannelDisplay.TabIndex = 6
        Me.cboChannelDisplay.TabStop = False
        '
        'txtChannelDisplay
        '
        Me.txtChannelDisplay.AutoSize = True
        Me.txtChannelDisplay.Location = New System.Drawing.Point(7, 11)
        Me.txtChannelDisplay.Name = "txtChannelDisplay"
        Me.txtChannelDisplay.Size = New System.Drawing.Size(86, 13)
        Me.txtChannelDisplay.TabIndex = 3
        Me.txtChannelDisplay.Text = "Channel Display:"
        '
        'numPrimaryPassword
        '
        Me.numPrimaryPassword.Location = New System.Drawing.Point(73, 4)
        Me.numPrimaryPassword.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numPrimaryPassword.Name = "numPrimaryPassword"
        Me.numPrimaryPassword.Size = New System.Drawing.Size(133, 20)
        Me.numPrimaryPassword.TabIndex = 10
        Me.numPrimaryPassword.TabStop = False
        '
        'numSecondaryPassword
        '
        Me.numSecondaryPassword.Location = New System.Drawing.Point(73, 28)
        Me.numSecondaryPassword.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numSecondaryPassword.Name = "numSecondaryPassword"
        Me.numSecondaryPassword.Size = New System.Drawing.Size(133, 20)
        Me.numSecondaryPassword.TabIndex = 11
        Me.numSecondaryPassword.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(111, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Buzzer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(111, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Trip"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(110, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Alarm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(108, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Fan"
        '
        'txtTripRelayStatus
        '
        Me.txtTripRelayStatus.AutoSize = True
        Me.txtTripRelayStatus.Location = New System.Drawing.Point(3, 208)
        Me.txtTripRelayStatus.Name = "txtTripRelayStatus"
        Me.txtTripRelayStatus.Size = New System.Drawing.Size(91, 13)
        Me.txtTripRelayStatus.TabIndex = 14
        Me.txtTripRelayStatus.Text = "Trip Relay Status:"
        '
        'txtAlarmRelayStatus
        '
        Me.txtAlarmRelayStatus.AutoSize = True
        Me.txtAlarmRelayStatus.Location = New System.Drawing.Point(3, 187)
        Me.txtAlarmRelayStatus.Name = "txtAlarmRelayStatus"
        Me.txtAlarmRelayStatus.Size = New System.Drawing.Size(99, 13)
        Me.txtAlarmRelayStatus.TabIndex = 13
        Me.txtAlarmRelayStatus.Text = "Alarm Relay Status:"
        '
        'pnlPassword
        '
        Me.pnlPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPassword.Controls.Add(Me.numSecondaryPassword)
        Me.pnlPassword.Controls.Add(Me.numPrimaryPassword)
        Me.pnlPassword.Controls.Add(Me.txtPrimary)
        Me.pnlPassword.Controls.Add(Me.txtSecondary)
        Me.pnlPassword.Location = New System.Drawing.Point(757, 309)
        Me.pnlPassword.Name = "pnlPassword"
        Me.pnlPassword.Size = New System.Drawing.Size(215, 56)
        Me.pnlPassword.TabIndex = 17
        '
        'txtFanRelayStatus
        '
        Me.txtFanRelayStatus.AutoSize = True
        Me.txtFanRelayStatus.Location = New System.Drawing.Point(3, 164)
        Me.txtFanRelayStatus.Name = "txtFanRelayStatus"
        Me.txtFanRelayStatus.Size = New System.Drawing.Size(91, 13)
        Me.txtFanRelayStatus.TabIndex = 12
        Me.txtFanRelayStatus.Text = "Fan Relay Status:"
        '
        'txtInd420mAOutput
        '
        Me.txtInd420mAOutput.AutoSize = True
        Me.txtInd420mAOutput.Location = New System.Drawing.Point(159, 250)
        Me.txtInd420mAOutput.Name = "txtInd420mAOutput"
        Me.txtInd420mAOutput.Size = New System.Drawing.Size(10, 13)
        Me.txtInd420mAOutput.TabIndex = 11
        Me.txtInd420mAOutput.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(785, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 17)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Status"
        '
        'txt420mAOutput
        '
        Me.txt420mAOutput.AutoSize = True
        Me.txt420mAOutput.Location = New System.Drawing.Point(3, 250)
        Me.txt420mAOutput.Name = "txt420mAOutput"
        Me.txt420mAOutput.Size = New System.Drawing.Size(161, 13)
        Me.txt420mAOutput.TabIndex = 10
        Me.txt420mAOutput.Text = "Calculated 4-20mA Loop Output:"
        '
        'txtCh3
        '
        Me.txtCh3.AutoSize = True
        Me.txtCh3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh3.Location = New System.Drawing.Point(564, 13)
        Me.txtCh3.Name = "txtCh3"
        Me.txtCh3.Size = New System.Drawing.Size(69, 17)
        Me.txtCh3.TabIndex = 10
        Me.txtCh3.Text = "Channel 3"
        '
        'tabs
        '
        Me.tabs.Controls.Add(Me.statusTab)
        Me.tabs.Controls.Add(Me.deviceConfigTab)
        Me.tabs.Controls.Add(Me.alarmConfigTab)
        Me.tabs.Controls.Add(Me.dataLogger)
        Me.tabs.Location = New System.Drawing.Point(7, 66)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedIndex = 0
        Me.tabs.Size = New System.Drawing.Size(1000, 405)
        Me.tabs.TabIndex = 15
        Me.tabs.TabStop = False
        '
        'statusTab
        '
        Me.statusTab.Controls.Add(Me.Label1)

    End Sub

End Class
