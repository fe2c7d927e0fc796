Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CT424_Utility))
        Me.txtSetpointTripBCh1.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripBCh1.Name = "txtSetpointTripBCh1"
        Me.txtSetpointTripBCh1.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripBCh1.TabIndex = 6
        Me.txtSetpointTripBCh1.Text = "Setpoint:"
        Me.numSetpointTripBCh1.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripBCh1.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripBCh1.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripBCh1.Name = "numSetpointTripBCh1"
        Me.numSetpointTripBCh1.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripBCh1.TabIndex = 5
        Me.numSetpointTripBCh1.TabStop = False
        Me.chkBuzzerTripBCh1.AutoSize = True
        Me.chkBuzzerTripBCh1.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripBCh1.Name = "chkBuzzerTripBCh1"
        Me.chkBuzzerTripBCh1.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripBCh1.TabIndex = 4
        Me.chkBuzzerTripBCh1.TabStop = False
        Me.chkBuzzerTripBCh1.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripBCh1.UseVisualStyleBackColor = True
        Me.chkTripTripBCh1.AutoSize = True
        Me.chkTripTripBCh1.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripBCh1.Name = "chkTripTripBCh1"
        Me.chkTripTripBCh1.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripBCh1.TabIndex = 3
        Me.chkTripTripBCh1.TabStop = False
        Me.chkTripTripBCh1.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripBCh1.UseVisualStyleBackColor = True
        Me.chkAlarmTripBCh1.AutoSize = True
        Me.chkAlarmTripBCh1.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripBCh1.Name = "chkAlarmTripBCh1"
        Me.chkAlarmTripBCh1.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripBCh1.TabIndex = 2
        Me.chkAlarmTripBCh1.TabStop = False
        Me.chkAlarmTripBCh1.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripBCh1.UseVisualStyleBackColor = True
        Me.chkFanTripBCh1.AutoSize = True
        Me.chkFanTripBCh1.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripBCh1.Name = "chkFanTripBCh1"
        Me.chkFanTripBCh1.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripBCh1.TabIndex = 1
        Me.chkFanTripBCh1.TabStop = False
        Me.chkFanTripBCh1.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripBCh1.UseVisualStyleBackColor = True
        Me.chkSensorTripBCh1.AutoSize = True
        Me.chkSensorTripBCh1.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripBCh1.Name = "chkSensorTripBCh1"
        Me.chkSensorTripBCh1.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripBCh1.TabIndex = 0
        Me.chkSensorTripBCh1.TabStop = False
        Me.chkSensorTripBCh1.Text = "Trip on Sensor Error"
        Me.chkSensorTripBCh1.UseVisualStyleBackColor = True
        Me.chktripBCh1.AutoSize = True
        Me.chktripBCh1.Location = New System.Drawing.Point(60, 5)
        Me.chktripBCh1.Name = "chktripBCh1"
        Me.chktripBCh1.Size = New System.Drawing.Size(54, 17)
        Me.chktripBCh1.TabIndex = 17
        Me.chktripBCh1.TabStop = False
        Me.chktripBCh1.Text = "Trip B"
        Me.chktripBCh1.UseVisualStyleBackColor = True
        Me.Ch1TripA.Controls.Add(Me.Ch1TripASettings)
        Me.Ch1TripA.Controls.Add(Me.chktripACh1)
        Me.Ch1TripA.Location = New System.Drawing.Point(4, 10)
        Me.Ch1TripA.Name = "Ch1TripA"
        Me.Ch1TripA.Size = New System.Drawing.Size(175, 274)
        Me.Ch1TripA.TabIndex = 12
        Me.Ch1TripASettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch1TripASettings.Controls.Add(Me.txtHysteresisTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.numHysteresisTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.txtClearConditionTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.cboClearConditionTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.txtTripConditionTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.cboTripConditionTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.txtSetpointTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.numSetpointTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.chkBuzzerTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.chkTripTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.chkAlarmTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.chkFanTripACh1)
        Me.Ch1TripASettings.Controls.Add(Me.chkSensorTripACh1)
        Me.Ch1TripASettings.Location = New System.Drawing.Point(6, 26)
        Me.Ch1TripASettings.Name = "Ch1TripASettings"
        Me.Ch1TripASettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch1TripASettings.TabIndex = 18
        Me.txtHysteresisTripACh1.AutoSize = True
        Me.txtHysteresisTripACh1.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripACh1.Name = "txtHysteresisTripACh1"
        Me.txtHysteresisTripACh1.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripACh1.TabIndex = 12
        Me.txtHysteresisTripACh1.Text = "Hysteresis:"
        Me.numHysteresisTripACh1.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripACh1.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripACh1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripACh1.Name = "numHysteresisTripACh1"
        Me.numHysteresisTripACh1.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripACh1.TabIndex = 11
        Me.numHysteresisTripACh1.TabStop = False
        Me.numHysteresisTripACh1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtClearConditionTripACh1.AutoSize = True
        Me.txtClearConditionTripACh1.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripACh1.Name = "txtClearConditionTripACh1"
        Me.txtClearConditionTripACh1.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripACh1.TabIndex = 10
        Me.txtClearConditionTripACh1.Text = "Clear Condition:"
        Me.cboClearConditionTripACh1.FormattingEnabled = True
        Me.cboClearConditionTripACh1.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripACh1.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripACh1.Name = "cboClearConditionTripACh1"
        Me.cboClearConditionTripACh1.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripACh1.TabIndex = 9
        Me.cboClearConditionTripACh1.TabStop = False
        Me.txtTripConditionTripACh1.AutoSize = True
        Me.txtTripConditionTripACh1.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripACh1.Name = "txtTripConditionTripACh1"
        Me.txtTripConditionTripACh1.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripACh1.TabIndex = 8
        Me.txtTripConditionTripACh1.Text = "Trip Condition:"
        Me.cboTripConditionTripACh1.FormattingEnabled = True
        Me.cboTripConditionTripACh1.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripACh1.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripACh1.Name = "cboTripConditionTripACh1"
        Me.cboTripConditionTripACh1.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripACh1.TabIndex = 7
        Me.cboTripConditionTripACh1.TabStop = False
        Me.txtSetpointTripACh1.AutoSize = True
        Me.txtSetpointTripACh1.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripACh1.Name = "txtSetpointTripACh1"
        Me.txtSetpointTripACh1.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripACh1.TabIndex = 6
        Me.txtSetpointTripACh1.Text = "Setpoint:"
        Me.numSetpointTripACh1.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripACh1.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripACh1.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripACh1.Name = "numSetpointTripACh1"
        Me.numSetpointTripACh1.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripACh1.TabIndex = 5
        Me.numSetpointTripACh1.TabStop = False
        Me.chkBuzzerTripACh1.AutoSize = True
        Me.chkBuzzerTripACh1.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripACh1.Name = "chkBuzzerTripACh1"
        Me.chkBuzzerTripACh1.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripACh1.TabIndex = 4
        Me.chkBuzzerTripACh1.TabStop = False
        Me.chkBuzzerTripACh1.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripACh1.UseVisualStyleBackColor = True
        Me.chkTripTripACh1.AutoSize = True
        Me.chkTripTripACh1.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripACh1.Name = "chkTripTripACh1"
        Me.chkTripTripACh1.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripACh1.TabIndex = 3
        Me.chkTripTripACh1.TabStop = False
        Me.chkTripTripACh1.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripACh1.UseVisualStyleBackColor = True
        Me.chkAlarmTripACh1.AutoSize = True
        Me.chkAlarmTripACh1.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripACh1.Name = "chkAlarmTripACh1"
        Me.chkAlarmTripACh1.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripACh1.TabIndex = 2
        Me.chkAlarmTripACh1.TabStop = False
        Me.chkAlarmTripACh1.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripACh1.UseVisualStyleBackColor = True
        Me.chkFanTripACh1.AutoSize = True
        Me.chkFanTripACh1.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripACh1.Name = "chkFanTripACh1"
        Me.chkFanTripACh1.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripACh1.TabIndex = 1
        Me.chkFanTripACh1.TabStop = False
        Me.chkFanTripACh1.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripACh1.UseVisualStyleBackColor = True
        Me.chkSensorTripACh1.AutoSize = True
        Me.chkSensorTripACh1.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripACh1.Name = "chkSensorTripACh1"
        Me.chkSensorTripACh1.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripACh1.TabIndex = 0
        Me.chkSensorTripACh1.TabStop = False
        Me.chkSensorTripACh1.Text = "Trip on Sensor Error"
        Me.chkSensorTripACh1.UseVisualStyleBackColor = True
        Me.chktripACh1.AutoSize = True
        Me.chktripACh1.Location = New System.Drawing.Point(60, 5)
        Me.chktripACh1.Name = "chktripACh1"
        Me.chktripACh1.Size = New System.Drawing.Size(54, 17)
        Me.chktripACh1.TabIndex = 17
        Me.chktripACh1.TabStop = False
        Me.chktripACh1.Text = "Trip A"
        Me.chktripACh1.UseVisualStyleBackColor = True
        Me.alarmCh2Tab.Controls.Add(Me.Ch2TripC)
        Me.alarmCh2Tab.Controls.Add(Me.Ch2TripB)
        Me.alarmCh2Tab.Controls.Add(Me.Ch2TripA)
        Me.alarmCh2Tab.Location = New System.Drawing.Point(4, 22)
        Me.alarmCh2Tab.Name = "alarmCh2Tab"
        Me.alarmCh2Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.alarmCh2Tab.Size = New System.Drawing.Size(541, 295)
        Me.alarmCh2Tab.TabIndex = 1
        Me.alarmCh2Tab.Text = "Channel 2"
        Me.alarmCh2Tab.UseVisualStyleBackColor = True
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.Image = My.Resources.Resources.Grid
        Me.Grid.Location = New System.Drawing.Point(582, 63)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(411, 269)
        Me.Grid.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Grid.TabIndex = 18
        Me.Grid.TabStop = False
        Me.imageBackground.Image = My.Resources.Resources.background
        Me.imageBackground.Location = New System.Drawing.Point(-4, 18)
        Me.imageBackground.Name = "imageBackground"
        Me.imageBackground.Size = New System.Drawing.Size(1024, 508)
        Me.imageBackground.TabIndex = 14
        Me.imageBackground.TabStop = False
        Me.ProgressBar.Location = New System.Drawing.Point(333, 484)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(403, 23)
        Me.ProgressBar.TabIndex = 25
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 520)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.btnWriteConfiguration)
        Me.Controls.Add(Me.btnReadConfiguration)
        Me.Controls.Add(Me.pnlLannelorWebsite)
        Me.Controls.Add(Me.txtCOMPort)
        Me.Controls.Add(Me.txtAddressLabel)
        Me.Controls.Add(Me.lstCOMPorts)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.numModBusAddress)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tabs)
        Me.Controls.Add(Me.imageBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CT424_Utility"
        Me.Text = "CT424 Utilities"
        CType(Me.numHysteresisTripBCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetpointTripBCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHysteresisTripCCh3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch3TripBSettings.ResumeLayout(False)
        Me.Ch3TripBSettings.PerformLayout()
        Me.Ch3TripB.ResumeLayout(False)
        Me.Ch3TripB.PerformLayout()
        CType(Me.numHysteresisTripACh3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch3TripASettings.ResumeLayout(False)
        Me.Ch3TripASettings.PerformLayout()
        CType(Me.numSetpointTripACh3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch3TripA.ResumeLayout(False)
        Me.Ch3TripA.PerformLayout()
        Me.Ch3TripCSettings.ResumeLayout(False)
        Me.Ch3TripCSettings.PerformLayout()
        CType(Me.numSetpointTripCCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHysteresisTripBCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch3TripC.ResumeLayout(False)
        Me.Ch3TripC.PerformLayout()
        Me.Ch2TripA.ResumeLayout(False)
        Me.Ch2TripA.PerformLayout()
        Me.Ch2TripASettings.ResumeLayout(False)
        Me.Ch2TripASettings.PerformLayout()
        CType(Me.numHysteresisTripACh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetpointTripACh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch2TripBSettings.ResumeLayout(False)
        Me.Ch2TripBSettings.PerformLayout()
        CType(Me.numSetpointTripBCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch2TripB.ResumeLayout(False)
        Me.Ch2TripB.PerformLayout()
        CType(Me.numHysteresisTripCCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.alarmCh3Tab.ResumeLayout(False)
        CType(Me.numDataSampleRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDataNewFileSamples, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDataStopMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numModBusAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlDataSources.ResumeLayout(False)
        Me.pnlDataSources.PerformLayout()
        CType(Me.numDataStopSamples, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDataCollectionParameters.ResumeLayout(False)
        Me.pnlDataCollectionParameters.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.dataLogger.ResumeLayout(False)
        Me.Ch2TripCSettings.ResumeLayout(False)
        Me.Ch2TripCSettings.PerformLayout()
        CType(Me.numSetpointTripCCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl420mALoopSettings.ResumeLayout(False)
        Me.pnl420mALoopSettings.PerformLayout()
        CType(Me.numSpan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numZero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch2TripC.ResumeLayout(False)
        Me.Ch2TripC.PerformLayout()
        Me.pnlOutputSettings.ResumeLayout(False)
        Me.pnlOutputSettings.PerformLayout()
        CType(Me.numSilenceDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDisplaySettings.ResumeLayout(False)
        Me.pnlDisplaySettings.PerformLayout()
        CType(Me.numPrimaryPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSecondaryPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPassword.ResumeLayout(False)
        Me.pnlPassword.PerformLayout()
        Me.tabs.ResumeLayout(False)
        Me.statusTab.ResumeLayout(False)
        Me.statusTab.PerformLayout()
        Me.miscPanel.ResumeLayout(False)
        Me.miscPanel.PerformLayout()
        CType(Me.BuzzerLED_Lit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TripLED_Lit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmLED_Lit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FanLED_Lit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuzzerLED_Unlit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmLED_Unlit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TripLED_Unlit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FanLED_Unlit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ch3Panel.ResumeLayout(False)
        Me.ch3Panel.PerformLayout()
        Me.ch2Panel.ResumeLayout(False)
        Me.ch2Panel.PerformLayout()
        Me.ch1Panel.ResumeLayout(False)
        Me.ch1Panel.PerformLayout()
        Me.deviceConfigTab.ResumeLayout(False)
        Me.deviceConfigTab.PerformLayout()
        Me.pnlCommunicationSettings.ResumeLayout(False)
        Me.pnlCommunicationSettings.PerformLayout()
        CType(Me.numID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputSettings.ResumeLayout(False)
        Me.pnlInputSettings.PerformLayout()
        CType(Me.numCh3Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCh2Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCh1Offset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.alarmConfigTab.ResumeLayout(False)
        Me.pnlAlarms.ResumeLayout(False)
        Me.alarmCh1Tab.ResumeLayout(False)
        Me.Ch1TripC.ResumeLayout(False)
        Me.Ch1TripC.PerformLayout()
        Me.Ch1TripCSettings.ResumeLayout(False)
        Me.Ch1TripCSettings.PerformLayout()
        CType(Me.numHysteresisTripCCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetpointTripCCh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch1TripB.ResumeLayout(False)
        Me.Ch1TripB.PerformLayout()
        Me.Ch1TripBSettings.ResumeLayout(False)
        Me.Ch1TripBSettings.PerformLayout()
        CType(Me.numHysteresisTripBCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetpointTripBCh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ch1TripA.ResumeLayout(False)
        Me.Ch1TripA.PerformLayout()
        Me.Ch1TripASettings.ResumeLayout(False)
        Me.Ch1TripASettings.PerformLayout()
        CType(Me.numHysteresisTripACh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetpointTripACh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.alarmCh2Tab.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
