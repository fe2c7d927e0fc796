Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'chkAlarmTripCCh3
        '
        Me.chkAlarmTripCCh3.Name = "chkAlarmTripCCh3"
        Me.chkAlarmTripCCh3.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripCCh3.TabIndex = 2
        Me.chkAlarmTripCCh3.TabStop = False
        Me.chkAlarmTripCCh3.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripCCh3.UseVisualStyleBackColor = True
        '
        'chkFanTripCCh3
        '
        Me.chkFanTripCCh3.AutoSize = True
        Me.chkFanTripCCh3.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripCCh3.Name = "chkFanTripCCh3"
        Me.chkFanTripCCh3.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripCCh3.TabIndex = 1
        Me.chkFanTripCCh3.TabStop = False
        Me.chkFanTripCCh3.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripCCh3.UseVisualStyleBackColor = True
        '
        'chkSensorTripCCh3
        '
        Me.chkSensorTripCCh3.AutoSize = True
        Me.chkSensorTripCCh3.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripCCh3.Name = "chkSensorTripCCh3"
        Me.chkSensorTripCCh3.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripCCh3.TabIndex = 0
        Me.chkSensorTripCCh3.TabStop = False
        Me.chkSensorTripCCh3.Text = "Trip on Sensor Error"
        Me.chkSensorTripCCh3.UseVisualStyleBackColor = True
        '
        'txtHysteresisTripBCh2
        '
        Me.txtHysteresisTripBCh2.AutoSize = True
        Me.txtHysteresisTripBCh2.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripBCh2.Name = "txtHysteresisTripBCh2"
        Me.txtHysteresisTripBCh2.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripBCh2.TabIndex = 12
        Me.txtHysteresisTripBCh2.Text = "Hysteresis:"
        '
        'numHysteresisTripBCh2
        '
        Me.numHysteresisTripBCh2.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripBCh2.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripBCh2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripBCh2.Name = "numHysteresisTripBCh2"
        Me.numHysteresisTripBCh2.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripBCh2.TabIndex = 11
        Me.numHysteresisTripBCh2.TabStop = False
        Me.numHysteresisTripBCh2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripBCh2
        '
        Me.txtClearConditionTripBCh2.AutoSize = True
        Me.txtClearConditionTripBCh2.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripBCh2.Name = "txtClearConditionTripBCh2"
        Me.txtClearConditionTripBCh2.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripBCh2.TabIndex = 10
        Me.txtClearConditionTripBCh2.Text = "Clear Condition:"
        '
        'Ch3TripC
        '
        Me.Ch3TripC.Controls.Add(Me.Ch3TripCSettings)
        Me.Ch3TripC.Controls.Add(Me.chktripCCh3)
        Me.Ch3TripC.Location = New System.Drawing.Point(357, 10)
        Me.Ch3TripC.Name = "Ch3TripC"
        Me.Ch3TripC.Size = New System.Drawing.Size(169, 274)
        Me.Ch3TripC.TabIndex = 22
        '
        'cboClearConditionTripBCh2
        '
        Me.cboClearConditionTripBCh2.FormattingEnabled = True
        Me.cboClearConditionTripBCh2.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripBCh2.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripBCh2.Name = "cboClearConditionTripBCh2"
        Me.cboClearConditionTripBCh2.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripBCh2.TabIndex = 9
        Me.cboClearConditionTripBCh2.TabStop = False
        '
        'chktripBCh2
        '
        Me.chktripBCh2.AutoSize = True
        Me.chktripBCh2.Location = New System.Drawing.Point(61, 5)
        Me.chktripBCh2.Name = "chktripBCh2"
        Me.chktripBCh2.Size = New System.Drawing.Size(54, 17)
        Me.chktripBCh2.TabIndex = 17
        Me.chktripBCh2.TabStop = False
        Me.chktripBCh2.Text = "Trip B"
        Me.chktripBCh2.UseVisualStyleBackColor = True
        '
        'Ch2TripA
        '
        Me.Ch2TripA.Controls.Add(Me.Ch2TripASettings)
        Me.Ch2TripA.Controls.Add(Me.chktripACh2)
        Me.Ch2TripA.Location = New System.Drawing.Point(4, 10)
        Me.Ch2TripA.Name = "Ch2TripA"
        Me.Ch2TripA.Size = New System.Drawing.Size(175, 274)
        Me.Ch2TripA.TabIndex = 20
        '
        'Ch2TripASettings
        '
        Me.Ch2TripASettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch2TripASettings.Controls.Add(Me.txtHysteresisTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.numHysteresisTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.txtClearConditionTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.cboClearConditionTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.txtTripConditionTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.cboTripConditionTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.txtSetpointTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.numSetpointTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.chkBuzzerTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.chkTripTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.chkAlarmTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.chkFanTripACh2)
        Me.Ch2TripASettings.Controls.Add(Me.chkSensorTripACh2)
        Me.Ch2TripASettings.Location = New System.Drawing.Point(6, 26)
        Me.Ch2TripASettings.Name = "Ch2TripASettings"
        Me.Ch2TripASettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch2TripASettings.TabIndex = 18
        '
        'txtHysteresisTripACh2
        '
        Me.txtHysteresisTripACh2.AutoSize = True
        Me.txtHysteresisTripACh2.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripACh2.Name = "txtHysteresisTripACh2"
        Me.txtHysteresisTripACh2.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripACh2.TabIndex = 12
        Me.txtHysteresisTripACh2.Text = "Hysteresis:"
        '
        'numHysteresisTripACh2
        '
        Me.numHysteresisTripACh2.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripACh2.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripACh2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripACh2.Name = "numHysteresisTripACh2"
        Me.numHysteresisTripACh2.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripACh2.TabIndex = 11
        Me.numHysteresisTripACh2.TabStop = False
        Me.numHysteresisTripACh2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripACh2
        '
        Me.txtClearConditionTripACh2.AutoSize = True
        Me.txtClearConditionTripACh2.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripACh2.Name = "txtClearConditionTripACh2"
        Me.txtClearConditionTripACh2.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripACh2.TabIndex = 10
        Me.txtClearConditionTripACh2.Text = "Clear Condition:"
        '
        'cboClearConditionTripACh2
        '
        Me.cboClearConditionTripACh2.FormattingEnabled = True
        Me.cboClearConditionTripACh2.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripACh2.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripACh2.Name = "cboClearConditionTripACh2"
        Me.cboClearConditionTripACh2.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripACh2.TabIndex = 9
        Me.cboClearConditionTripACh2.TabStop = False
        '
        'txtTripConditionTripACh2
        '
        Me.txtTripConditionTripACh2.AutoSize = True
        Me.txtTripConditionTripACh2.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripACh2.Name = "txtTripConditionTripACh2"
        Me.txtTripConditionTripACh2.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripACh2.TabIndex = 8
        Me.txtTripConditionTripACh2.Text = "Trip Condition:"
        '
        'cboTripConditionTripACh2
        '
        Me.cboTripConditionTripACh2.FormattingEnabled = True
        Me.cboTripConditionTripACh2.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripACh2.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripACh2.Name = "cboTripConditionTripACh2"
        Me.cboTripConditionTripACh2.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripACh2.TabIndex = 7
        Me.cboTripConditionTripACh2.TabStop = False
        '
        'txtSetpointTripACh2
        '
        Me.txtSetpointTripACh2.AutoSize = True
        Me.txtSetpointTripACh2.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripACh2.Name = "txtSetpointTripACh2"
        Me.txtSetpointTripACh2.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripACh2.TabIndex = 6
        Me.txtSetpointTripACh2.Text = "Setpoint:"
        '
        'numSetpointTripACh2
        '
        Me.numSetpointTripACh2.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripACh2.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripACh2.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripACh2.Name = "numSetpointTripACh2"
        Me.numSetpointTripACh2.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripACh2.TabIndex = 5
        Me.numSetpointTripACh2.TabStop = False
        '
        'chkBuzzerTripACh2
        '
        Me.chkBuzzerTripACh2.AutoSize = True
        Me.chkBuzzerTripACh2.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripACh2.Name = "chkBuzzerTripACh2"
        Me.chkBuzzerTripACh2.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripACh2.TabIndex = 4
        Me.chkBuzzerTripACh2.TabStop = False
        Me.chkBuzzerTripACh2.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripACh2.UseVisualStyleBackColor = True
        '
        'chkTripTripACh2
        '
        Me.chkTripTripACh2.AutoSize = True
        Me.chkTripTripACh2.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripACh2.Name = "chkTripTripACh2"
        Me.chkTripTripACh2.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripACh2.TabIndex = 3
        Me.chkTripTripACh2.TabStop = False
        Me.chkTripTripACh2.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripACh2.UseVisualStyleBackColor = True
        '
        'chkAlarmTripACh2
        '
        Me.chkAlarmTripACh2.AutoSize = True
        Me.chkAlarmTripACh2.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripACh2.Name = "chkAlarmTripACh2"
        Me.chkAlarmTripACh2.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripACh2.TabIndex = 2
        Me.chkAlarmTripACh2.TabStop = False
        Me.chkAlarmTripACh2.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripACh2.UseVisualStyleBackColor = True
        '
        'chkFanTripACh2
        '
        Me.chkFanTripACh2.AutoSize = True
        Me.chkFanTripACh2.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripACh2.Name = "chkFanTripACh2"
        Me.chkFanTripACh2.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripACh2.TabIndex = 1
        Me.chkFanTripACh2.TabStop = False
        Me.chkFanTripACh2.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripACh2.UseVisualStyleBackColor = True
        '
        'chkSensorTripACh2
        '
        Me.chkSensorTripACh2.AutoSize = True
        Me.chkSensorTripACh2.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripACh2.Name = "chkSensorTripACh2"
        Me.chkSensorTripACh2.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripACh2.TabIndex = 0
        Me.chkSensorTripACh2.TabStop = False
        Me.chkSensorTripACh2.Text = "Trip on Sensor Error"
        Me.chkSensorTripACh2.UseVisualStyleBackColor = True
        '
        'chktripACh2
        '
        Me.chktripACh2.AutoSize = True
        Me.chktripACh2.Location = New System.Drawing.Point(60, 5)
        Me.chktripACh2.Name = "chktripACh2"
        Me.chktripACh2.Size = New System.Drawing.Size(54, 17)
        Me.chktripACh2.TabIndex = 17
        Me.chktripACh2.TabStop = False
        Me.chktripACh2.Text = "Trip A"
        Me.chktripACh2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.chktripACh2.UseVisualStyleBackColor = True
        '
        'Ch2TripBSettings
        '
        Me.Ch2TripBSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch2TripBSettings.Controls.Add(Me.txtHysteresisTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.numHysteresisTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.txtClearConditionTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.cboClearConditionTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.txtTripConditionTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.cboTripConditionTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.txtSetpointTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.numSetpointTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.chkBuzzerTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.chkTripTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.chkAlarmTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.chkFanTripBCh2)
        Me.Ch2TripBSettings.Controls.Add(Me.chkSensorTripBCh2)
        Me.Ch2TripBSettings.Location = New System.Drawing.Point(7, 26)
        Me.Ch2TripBSettings.Name = "Ch2TripBSettings"
        Me.Ch2TripBSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch2TripBSettings.TabIndex = 18
        '
        'txtTripConditionTripBCh2
        '
        Me.txtTripConditionTripBCh2.AutoSize = True
        Me.txtTripConditionTripBCh2.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripBCh2.Name = "txtTripConditionTripBCh2"
        Me.txtTripConditionTripBCh2.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripBCh2.TabIndex = 8
        Me.txtTripConditionTripBCh2.Text = "Trip Condition:"
        '
        'cboTripConditionTripBCh2
        '
        Me.cboTripConditionTripBCh2.FormattingEnabled = True
        Me.cboTripConditionTripBCh2.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripBCh2.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripBCh2.Name = "cboTripConditionTripBCh2"
        Me.cboTripConditionTripBCh2.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripBCh2.TabIndex = 7
        Me.cboTripConditionTripBCh2.TabStop = False
        '
        'txtSetpointTripBCh2
        '
        Me.txtSetpointTripBCh2.AutoSize = True
        Me.txtSetpointTripBCh2.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripBCh2.Name = "txtSetpointTripBCh2"
        Me.txtSetpointTripBCh2.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripBCh2.TabIndex = 6
        Me.txtSetpointTripBCh2.Text = "Setpoint:"
        '
        'numSetpointTripBCh2
        '
        Me.numSetpointTripBCh2.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripBCh2.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripBCh2.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripBCh2.Name = "numSetpointTripBCh2"
        Me.numSetpointTripBCh2.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripBCh2.TabIndex = 5
        Me.numSetpointTripBCh2.TabStop = False
        '
        'chkBuzzerTripBCh2
        '
        Me.chkBuzzerTripBCh2.AutoSize = True
        Me.chkBuzzerTripBCh2.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripBCh2.Name = "chkBuzzerTripBCh2"
        Me.chkBuzzerTripBCh2.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripBCh2.TabIndex = 4
        Me.chkBuzzerTripBCh2.TabStop = False
        Me.chkBuzzerTripBCh2.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripBCh2.UseVisualStyleBackColor = True
        '
        'chkTripTripBCh2
        '
        Me.chkTripTripBCh2.AutoSize = True
        Me.chkTripTripBCh2.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripBCh2.Name = "chkTripTripBCh2"
        Me.chkTripTripBCh2.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripBCh2.TabIndex = 3
        Me.chkTripTripBCh2.TabStop = False
        Me.chkTripTripBCh2.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripBCh2.UseVisualStyleBackColor = True
        '
        'chkAlarmTripBCh2
        '
        Me.chkAlarmTripBCh2.AutoSize = True
        Me.chkAlarmTripBCh2.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripBCh2.Name = "chkAlarmTripBCh2"
        Me.chkAlarmTripBCh2.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripBCh2.TabIndex = 2
        Me.chkAlarmTripBCh2.TabStop = False
        Me.chkAlarmTripBCh2.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripBCh2.UseVisualStyleBackColor = True
        '
        'chkFanTripBCh2
        '
        Me.chkFanTripBCh2.AutoSize = True
        Me.chkFanTripBCh2.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripBCh2.Name = "chkFanTripBCh2"
        Me.chkFanTripBCh2.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripBCh2.TabIndex = 1
        Me.chkFanTripBCh2.TabStop = False
        Me.chkFanTripBCh2.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripBCh2.UseVisualStyleBackColor = True
        '
        'chkSensorTripBCh2
        '
        Me.chkSensorTripBCh2.AutoSize = True
        Me.chkSensorTripBCh2.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripBCh2.Name = "chkSensorTripBCh2"
        Me.chkSensorTripBCh2.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripBCh2.TabIndex = 0
        Me.chkSensorTripBCh2.TabStop = False
        Me.chkSensorTripBCh2.Text = "Trip on Sensor Error"
        Me.chkSensorTripBCh2.UseVisualStyleBackColor = True
        '
        'Ch2TripB
        '
        Me.Ch2TripB.Controls.Add(Me.Ch2TripBSettings)
        Me.Ch2TripB.Controls.Add(Me.chktripBCh2)
        Me.Ch2TripB.Location = New System.Drawing.Point(179, 10)
        Me.Ch2TripB.Name = "Ch2TripB"
        Me.Ch2TripB.Size = New System.Drawing.Size(183, 274)
        Me.Ch2TripB.TabIndex = 21
        '
        'txtHysteresisTripCCh2
        '
        Me.txtHysteresisTripCCh2.AutoSize = True
        Me.txtHysteresisTripCCh2.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripCCh2.Name = "txtHysteresisTripCCh2"
        Me.txtHysteresisTripCCh2.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripCCh2.TabIndex = 12
        Me.txtHysteresisTripCCh2.Text = "Hysteresis:"
        '
        'numHysteresisTripCCh2
        '
        Me.numHysteresisTripCCh2.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripCCh2.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripCCh2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripCCh2.Name = "numHysteresisTripCCh2"
        Me.numHysteresisTripCCh2.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripCCh2.TabIndex = 11
        Me.numHysteresisTripCCh2.TabStop = False
        Me.numHysteresisTripCCh2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripCCh2
        '
        Me.txtClearConditionTripCCh2.AutoSize = True
        Me.txtClearConditionTripCCh2.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripCCh2.Name = "txtClearConditionTripCCh2"
        Me.txtClearConditionTripCCh2.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripCCh2.TabIndex = 10
        Me.txtClearConditionTripCCh2.Text = "Clear Condition:"
        '
        'chktripCCh2
        '
        Me.chktripCCh2.AutoSize = True
        Me.chktripCCh2.Location = New System.Drawing.Point(58, 5)
        Me.chktripCCh2.Name = "chktripCCh2"
        Me.chktripCCh2.Size = New System.Drawing.Size(54, 17)
        Me.chktripCCh2.TabIndex = 17
        Me.chktripCCh2.TabStop = False
        Me.chktripCCh2.Text = "Trip C"
        Me.chktripCCh2.UseVisualStyleBackColor = True
        '
        'cboClearConditionTripCCh2
        '
        Me.cboClearConditionTripCCh2.FormattingEnabled = True
        Me.cboClearConditionTripCCh2.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripCCh2.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripCCh2.Name = "cboClearConditionTripCCh2"
        Me.cboClearConditionTripCCh2.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripCCh2.TabIndex = 9
        Me.cboClearConditionTripCCh2.TabStop = False
        '
        'alarmCh3Tab
        '
        Me.alarmCh3Tab.Controls.Add(Me.Ch3TripC)
        Me.alarmCh3Tab.Controls.Add(Me.Ch3TripB)
        Me.alarmCh3Tab.Controls.Add(Me.Ch3TripA)
        Me.alarmCh3Tab.Location = New System.Drawing.Point(4, 22)
        Me.alarmCh3Tab.Name = "alarmCh3Tab"
        Me.alarmCh3Tab.Size = New System.Drawing.Size(541, 295)
        Me.alarmCh3Tab.TabIndex = 2
        Me.alarmCh3Tab.Text = "Channel 3"
        Me.alarmCh3Tab.UseVisualStyleBackColor = True
        '
        'grdCh1BuzzerA
        '
        Me.grdCh1BuzzerA.BackColor = System.Drawing.Color.White
        Me.grdCh1BuzzerA.Location = New System.Drawing.Point(922, 114)
        Me.grdCh1BuzzerA.Name = "grdCh1BuzzerA"
        Me.grdCh1BuzzerA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1BuzzerA.TabIndex = 22
        Me.grdCh1BuzzerA.Text = "-"
        Me.grdCh1BuzzerA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2BuzzerB
        '
        Me.grdCh2BuzzerB.BackColor = System.Drawing.Color.White
        Me.grdCh2BuzzerB.Location = New System.Drawing.Point(922, 212)
        Me.grdCh2BuzzerB.Name = "grdCh2BuzzerB"
        Me.grdCh2BuzzerB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2BuzzerB.TabIndex = 38
        Me.grdCh2BuzzerB.Text = "-"
        Me.grdCh2BuzzerB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1TripA
        '
        Me.grdCh1TripA.BackColor = System.Drawing.Color.White
        Me.grdCh1TripA.Location = New System.Drawing.Point(848, 114)
        Me.grdCh1TripA.Name = "grdCh1TripA"
        Me.grdCh1TripA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1TripA.TabIndex = 21
        Me.grdCh1TripA.Text = "-"
        Me.grdCh1TripA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWriteConfiguration
        '
        Me.btnWriteConfiguration.Location = New System.Drawing.Point(879, 484)
        Me.btnWriteConfiguration.Name = "btnWriteConfiguration"
        Me.btnWriteConfiguration.Size = New System.Drawing.Size(125, 25)
        Me.btnWriteConfiguration.TabIndex = 17
        Me.btnWriteConfiguration.TabStop = False
        Me.btnWriteConfiguration.Text = "Write Configuration"
        Me.btnWriteConfiguration.UseVisualStyleBackColor = True
        '
        'cmdDataStart
        '
        Me.cmdDataStart.Location = New System.Drawing.Point(526, 244)
        Me.cmdDataStart.Name = "cmdDataStart"
        Me.cmdDataStart.Size = New System.Drawing.Size(75, 23)
        Me.cmdDataStart.TabIndex = 20
        Me.cmdDataStart.TabStop = False
        Me.cmdDataStart.Text = "Start"
        Me.cmdDataStart.UseVisualStyleBackColor = True
        '
        'chkDataChannel1
        '
        Me.chkDataChannel1.AutoSize = True
        Me.chkDataChannel1.Location = New System.Drawing.Point(14, 4)
        Me.chkDataChannel1.Name = "chkDataChannel1"
        Me.chkDataChannel1.Size = New System.Drawing.Size(74, 17)
        Me.chkDataChannel1.TabIndex = 13
        Me.chkDataChannel1.TabStop = False
        Me.chkDataChannel1.Text = "Channel 1"
        Me.chkDataChannel1.UseVisualStyleBackColor = True
        '
        'chkDataChannel2
        '
        Me.chkDataChannel2.AutoSize = True
        Me.chkDataChannel2.Location = New System.Drawing.Point(14, 28)
        Me.chkDataChannel2.Name = "chkDataChannel2"
        Me.chkDataChannel2.Size = New System.Drawing.Size(74, 17)
        Me.chkDataChannel2.TabIndex = 14
        Me.chkDataChannel2.TabStop = False
        Me.chkDataChannel2.Text = "Channel 2"
        Me.chkDataChannel2.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(115, 217)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(50, 23)
        Me.btnBrowse.TabIndex = 2
        Me.btnBrowse.TabStop = False
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtGeneratedFilePath
        '
        Me.txtGeneratedFilePath.AutoSize = True
        Me.txtGeneratedFilePath.Location = New System.Drawing.Point(12, 222)
        Me.txtGeneratedFilePath.Name = "txtGeneratedFilePath"
        Me.txtGeneratedFilePath.Size = New System.Drawing.Size(104, 13)
        Me.txtGeneratedFilePath.TabIndex = 1
        Me.txtGeneratedFilePath.Text = "Generated File Path:"
        '
        'chkData420
        '
        Me.chkData420.AutoSize = True
        Me.chkData420.Location = New System.Drawing.Point(14, 100)
        Me.chkData420.Name = "chkData420"
        Me.chkData420.Size = New System.Drawing.Size(100, 17)
        Me.chkData420.TabIndex = 20
        Me.chkData420.TabStop = False
        Me.chkData420.Text = "4-20 mA Output"
        Me.chkData420.UseVisualStyleBackColor = True
        '
        'btnReadConfiguration
        '
        Me.btnReadConfiguration.Location = New System.Drawing.Point(748, 484)
        Me.btnReadConfiguration.Name = "btnReadConfiguration"
        Me.btnReadConfiguration.Size = New System.Drawing.Size(125, 25)
        Me.btnReadConfiguration.TabIndex = 16
        Me.btnReadConfiguration.TabStop = False
        Me.btnReadConfiguration.Text = "Read Configuration"
        Me.btnReadConfiguration.UseVisualStyleBackColor = True
        '
        'chkDataCJC
        '
        Me.chkDataCJC.AutoSize = True
        Me.chkDataCJC.Location = New System.Drawing.Point(14, 76)
        Me.chkDataCJC.Name = "chkDataCJC"
        Me.chkDataCJC.Size = New System.Drawing.Size(160, 17)
        Me.chkDataCJC.TabIndex = 16
        Me.chkDataCJC.TabStop = False
        Me.chkDataCJC.Text = "Cold Junction Compensation"
        Me.chkDataCJC.UseVisualStyleBackColor = True
        '
        'cmdDataStop
        '
        Me.cmdDataStop.Enabled = False
        Me.cmdDataStop.Location = New System.Drawing.Point(688, 244)
        Me.cmdDataStop.Name = "cmdDataStop"
        Me.cmdDataStop.Size = New System.Drawing.Size(75, 23)
        Me.cmdDataStop.TabIndex = 21
        Me.cmdDataStop.TabStop = False
        Me.cmdDataStop.Text = "Stop"
        Me.cmdDataStop.UseVisualStyleBackColor = True
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveConfigurationAsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveConfigurationAsToolStripMenuItem
        '
        Me.SaveConfigurationAsToolStripMenuItem.Name = "SaveConfigurationAsToolStripMenuItem"
        Me.SaveConfigurationAsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SaveConfigurationAsToolStripMenuItem.Text = "Save Configuration As"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'chkDataChannel3
        '
        Me.chkDataChannel3.AutoSize = True
        Me.chkDataChannel3.Location = New System.Drawing.Point(14, 52)
        Me.chkDataChannel3.Name = "chkDataChannel3"
        Me.chkDataChannel3.Size = New System.Drawing.Size(74, 17)
        Me.chkDataChannel3.TabIndex = 15
        Me.chkDataChannel3.TabStop = False
        Me.chkDataChannel3.Text = "Channel 3"
        Me.chkDataChannel3.UseVisualStyleBackColor = True
        '
        'numDataSampleRate
        '
        Me.numDataSampleRate.Location = New System.Drawing.Point(83, 13)
        Me.numDataSampleRate.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numDataSampleRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDataSampleRate.Name = "numDataSampleRate"
        Me.numDataSampleRate.Size = New System.Drawing.Size(65, 20)
        Me.numDataSampleRate.TabIndex = 8
        Me.numDataSampleRate.TabStop = False
        Me.numDataSampleRate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtDataSampleRate
        '
        Me.txtDataSampleRate.AutoSize = True
        Me.txtDataSampleRate.Location = New System.Drawing.Point(14, 15)
        Me.txtDataSampleRate.Name = "txtDataSampleRate"
        Me.txtDataSampleRate.Size = New System.Drawing.Size(185, 13)
        Me.txtDataSampleRate.TabIndex = 10
        Me.txtDataSampleRate.Text = "Sample Rate:                        Seconds"
        '
        'chkDataTrip
        '
        Me.chkDataTrip.AutoSize = True
        Me.chkDataTrip.Location = New System.Drawing.Point(14, 168)
        Me.chkDataTrip.Name = "chkDataTrip"
        Me.chkDataTrip.Size = New System.Drawing.Size(68, 17)
        Me.chkDataTrip.TabIndex = 19
        Me.chkDataTrip.TabStop = False
        Me.chkDataTrip.Text = "Trip Alert"
        Me.chkDataTrip.UseVisualStyleBackColor = True
        '
        'chkDataFan
        '
        Me.chkDataFan.AutoSize = True
        Me.chkDataFan.Location = New System.Drawing.Point(14, 122)
        Me.chkDataFan.Name = "chkDataFan"
        Me.chkDataFan.Size = New System.Drawing.Size(68, 17)
        Me.chkDataFan.TabIndex = 17
        Me.chkDataFan.TabStop = False
        Me.chkDataFan.Text = "Fan Alert"
        Me.chkDataFan.UseVisualStyleBackColor = True
        '
        'numDataNewFileSamples
        '
        Me.numDataNewFileSamples.Location = New System.Drawing.Point(168, 126)
        Me.numDataNewFileSamples.Maximum = New Decimal(New Integer() {65500, 0, 0, 0})
        Me.numDataNewFileSamples.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDataNewFileSamples.Name = "numDataNewFileSamples"
        Me.numDataNewFileSamples.Size = New System.Drawing.Size(65, 20)
        Me.numDataNewFileSamples.TabIndex = 12
        Me.numDataNewFileSamples.TabStop = False
        Me.numDataNewFileSamples.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rdoDataContinuous
        '
        Me.rdoDataContinuous.AutoSize = True
        Me.rdoDataContinuous.Location = New System.Drawing.Point(14, 104)
        Me.rdoDataContinuous.Name = "rdoDataContinuous"
        Me.rdoDataContinuous.Size = New System.Drawing.Size(126, 17)
        Me.rdoDataContinuous.TabIndex = 5
        Me.rdoDataContinuous.Text = "Continuous Readings"
        Me.rdoDataContinuous.UseVisualStyleBackColor = True
        '
        'chkDataAlarm
        '
        Me.chkDataAlarm.AutoSize = True
        Me.chkDataAlarm.Location = New System.Drawing.Point(14, 145)
        Me.chkDataAlarm.Name = "chkDataAlarm"
        Me.chkDataAlarm.Size = New System.Drawing.Size(76, 17)
        Me.chkDataAlarm.TabIndex = 18
        Me.chkDataAlarm.TabStop = False
        Me.chkDataAlarm.Text = "Alarm Alert"
        Me.chkDataAlarm.UseVisualStyleBackColor = True
        '
        'chkDataNewFile
        '
        Me.chkDataNewFile.AutoSize = True
        Me.chkDataNewFile.Location = New System.Drawing.Point(45, 128)
        Me.chkDataNewFile.Name = "chkDataNewFile"
        Me.chkDataNewFile.Size = New System.Drawing.Size(238, 17)
        Me.chkDataNewFile.TabIndex = 11
        Me.chkDataNewFile.TabStop = False
        Me.chkDataNewFile.Text = "Create New File After                        Samples"
        Me.chkDataNewFile.UseVisualStyleBackColor = True
        '
        'numDataStopMinutes
        '
        Me.numDataStopMinutes.Location = New System.Drawing.Point(84, 55)
        Me.numDataStopMinutes.Maximum = New Decimal(New Integer() {10080, 0, 0, 0})
        Me.numDataStopMinutes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDataStopMinutes.Name = "numDataStopMinutes"
        Me.numDataStopMinutes.Size = New System.Drawing.Size(65, 20)
        Me.numDataStopMinutes.TabIndex = 6
        Me.numDataStopMinutes.TabStop = False
        Me.numDataStopMinutes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pnlLannelorWebsite
        '
        Me.pnlLannelorWebsite.BackColor = System.Drawing.Color.Transparent
        Me.pnlLannelorWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlLannelorWebsite.Location = New System.Drawing.Point(811, -2)
        Me.pnlLannelorWebsite.Name = "pnlLannelorWebsite"
        Me.pnlLannelorWebsite.Size = New System.Drawing.Size(208, 37)
        Me.pnlLannelorWebsite.TabIndex = 22
        '
        'txtCOMPort
        '
        Me.txtCOMPort.BackColor = System.Drawing.Color.Transparent
        Me.txtCOMPort.ForeColor = System.Drawing.Color.White
        Me.txtCOMPort.Location = New System.Drawing.Point(39, 454)
        Me.txtCOMPort.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCOMPort.Name = "txtCOMPort"
        Me.txtCOMPort.Size = New System.Drawing.Size(70, 13)
        Me.txtCOMPort.TabIndex = 24
        Me.txtCOMPort.Text = "COM Port"
        '
        'CommandsToolStripMenuItem
        '
        Me.CommandsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadConfigurationFromCT424ToolStripMenuItem, Me.WriteConfigurationToCT424ToolStripMenuItem, Me.UploadSavedConfigurationToCT424ToolStripMenuItem})
        Me.CommandsToolStripMenuItem.Name = "CommandsToolStripMenuItem"
        Me.CommandsToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.CommandsToolStripMenuItem.Text = "Commands"
        '
        'ReadConfigurationFromCT424ToolStripMenuItem
        '
        Me.ReadConfigurationFromCT424ToolStripMenuItem.Name = "ReadConfigurationFromCT424ToolStripMenuItem"
        Me.ReadConfigurationFromCT424ToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.ReadConfigurationFromCT424ToolStripMenuItem.Text = "Read Configuration from MT300"
        '
        'WriteConfigurationToCT424ToolStripMenuItem
        '
        Me.WriteConfigurationToCT424ToolStripMenuItem.Name = "WriteConfigurationToCT424ToolStripMenuItem"
        Me.WriteConfigurationToCT424ToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.WriteConfigurationToCT424ToolStripMenuItem.Text = "Write Configuration to MT300"
        '
        'UploadSavedConfigurationToCT424ToolStripMenuItem
        '
        Me.UploadSavedConfigurationToCT424ToolStripMenuItem.Name = "UploadSavedConfigurationToCT424ToolStripMenuItem"
        Me.UploadSavedConfigurationToCT424ToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.UploadSavedConfigurationToCT424ToolStripMenuItem.Text = "Upload Saved Configuration to MT300"
        '
        'txtAddressLabel
        '
        Me.txtAddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.txtAddressLabel.ForeColor = System.Drawing.Color.White
        Me.txtAddressLabel.Location = New System.Drawing.Point(127, 455)
        Me.txtAddressLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAddressLabel.Name = "txtAddressLabel"
        Me.txtAddressLabel.Size = New System.Drawing.Size(70, 13)
        Me.txtAddressLabel.TabIndex = 21
        Me.txtAddressLabel.Text = "ModBus ID"
        '
        'lstCOMPorts
        '
        Me.lstCOMPorts.FormattingEnabled = True
        Me.lstCOMPorts.Location = New System.Drawing.Point(10, 489)
        Me.lstCOMPorts.Name = "lstCOMPorts"
        Me.lstCOMPorts.Size = New System.Drawing.Size(109, 30)
        Me.lstCOMPorts.TabIndex = 23
        Me.lstCOMPorts.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(196, 484)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(125, 25)
        Me.btnConnect.TabIndex = 20
        Me.btnConnect.TabStop = False
        Me.btnConnect.Text = "Connect and Read"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'MinutesTimer
        '
        Me.MinutesTimer.Interval = 60000
        '
        'ProgressBarTimer
        '
        Me.ProgressBarTimer.Interval = 2000
        '
        'numModBusAddress
        '
        Me.numModBusAddress.Location = New System.Drawing.Point(125, 489)
        Me.numModBusAddress.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.numModBusAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModBusAddress.Name = "numModBusAddress"
        Me.numModBusAddress.Size = New System.Drawing.Size(65, 20)
        Me.numModBusAddress.TabIndex = 19
        Me.numModBusAddress.TabStop = False
        Me.numModBusAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Enabled = True
        Me.UpdateTimer.Interval = 1000
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CT424QuickStartGuideToolStripMenuItem, Me.CT424SetupWorksheetToolStripMenuItem, Me.CT424ManualToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CT424QuickStartGuideToolStripMenuItem
        '
        Me.CT424QuickStartGuideToolStripMenuItem.Name = "CT424QuickStartGuideToolStripMenuItem"
        Me.CT424QuickStartGuideToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CT424QuickStartGuideToolStripMenuItem.Text = "MT300 Quick Start Guide"
        '
        'CT424SetupWorksheetToolStripMenuItem
        '
        Me.CT424SetupWorksheetToolStripMenuItem.Name = "CT424SetupWorksheetToolStripMenuItem"
        Me.CT424SetupWorksheetToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CT424SetupWorksheetToolStripMenuItem.Text = "MT300 Setup Worksheet"
        '
        'CT424ManualToolStripMenuItem
        '
        Me.CT424ManualToolStripMenuItem.Name = "CT424ManualToolStripMenuItem"
        Me.CT424ManualToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CT424ManualToolStripMenuItem.Text = "MT300 Manual"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.CommandsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'chkDataBuzzer
        '
        Me.chkDataBuzzer.AutoSize = True
        Me.chkDataBuzzer.Location = New System.Drawing.Point(14, 189)
        Me.chkDataBuzzer.Name = "chkDataBuzzer"
        Me.chkDataBuzzer.Size = New System.Drawing.Size(58, 17)
        Me.chkDataBuzzer.TabIndex = 21
        Me.chkDataBuzzer.TabStop = False
        Me.chkDataBuzzer.Text = "Buzzer"
        Me.chkDataBuzzer.UseVisualStyleBackColor = True
        '
        'pnlDataSources
        '
        Me.pnlDataSources.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDataSources.Controls.Add(Me.chkDataBuzzer)
        Me.pnlDataSources.Controls.Add(Me.chkData420)
        Me.pnlDataSources.Controls.Add(Me.chkDataCJC)
        Me.pnlDataSources.Controls.Add(Me.chkDataChannel1)
        Me.pnlDataSources.Controls.Add(Me.chkDataChannel2)
        Me.pnlDataSources.Controls.Add(Me.chkDataTrip)
        Me.pnlDataSources.Controls.Add(Me.chkDataChannel3)
        Me.pnlDataSources.Controls.Add(Me.chkDataAlarm)
        Me.pnlDataSources.Controls.Add(Me.chkDataFan)
        Me.pnlDataSources.Location = New System.Drawing.Point(508, 29)
        Me.pnlDataSources.Name = "pnlDataSources"
        Me.pnlDataSources.Size = New System.Drawing.Size(189, 211)
        Me.pnlDataSources.TabIndex = 22
        '
        'grdCh2AlarmB
        '
        Me.grdCh2AlarmB.BackColor = System.Drawing.Color.White
        Me.grdCh2AlarmB.Location = New System.Drawing.Point(773, 212)
        Me.grdCh2AlarmB.Name = "grdCh2AlarmB"
        Me.grdCh2AlarmB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2AlarmB.TabIndex = 36
        Me.grdCh2AlarmB.Text = "-"
        Me.grdCh2AlarmB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3FanB
        '
        Me.grdCh3FanB.BackColor = System.Drawing.Color.White
        Me.grdCh3FanB.Location = New System.Drawing.Point(696, 285)
        Me.grdCh3FanB.Name = "grdCh3FanB"
        Me.grdCh3FanB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3FanB.TabIndex = 47
        Me.grdCh3FanB.Text = "-"
        Me.grdCh3FanB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2AlarmC
        '
        Me.grdCh2AlarmC.BackColor = System.Drawing.Color.White
        Me.grdCh2AlarmC.Location = New System.Drawing.Point(773, 236)
        Me.grdCh2AlarmC.Name = "grdCh2AlarmC"
        Me.grdCh2AlarmC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2AlarmC.TabIndex = 40
        Me.grdCh2AlarmC.Text = "-"
        Me.grdCh2AlarmC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1TripC
        '
        Me.grdCh1TripC.BackColor = System.Drawing.Color.White
        Me.grdCh1TripC.Location = New System.Drawing.Point(848, 162)
        Me.grdCh1TripC.Name = "grdCh1TripC"
        Me.grdCh1TripC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1TripC.TabIndex = 29
        Me.grdCh1TripC.Text = "-"
        Me.grdCh1TripC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1FanB
        '
        Me.grdCh1FanB.BackColor = System.Drawing.Color.White
        Me.grdCh1FanB.Location = New System.Drawing.Point(696, 139)
        Me.grdCh1FanB.Name = "grdCh1FanB"
        Me.grdCh1FanB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1FanB.TabIndex = 23
        Me.grdCh1FanB.Text = "-"
        Me.grdCh1FanB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh1BuzzerC
        '
        Me.grdCh1BuzzerC.BackColor = System.Drawing.Color.White
        Me.grdCh1BuzzerC.Location = New System.Drawing.Point(922, 162)
        Me.grdCh1BuzzerC.Name = "grdCh1BuzzerC"
        Me.grdCh1BuzzerC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1BuzzerC.TabIndex = 30
        Me.grdCh1BuzzerC.Text = "-"
        Me.grdCh1BuzzerC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2FanB
        '
        Me.grdCh2FanB.BackColor = System.Drawing.Color.White
        Me.grdCh2FanB.Location = New System.Drawing.Point(696, 212)
        Me.grdCh2FanB.Name = "grdCh2FanB"
        Me.grdCh2FanB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2FanB.TabIndex = 35
        Me.grdCh2FanB.Text = "-"
        Me.grdCh2FanB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3BuzzerA
        '
        Me.grdCh3BuzzerA.BackColor = System.Drawing.Color.White
        Me.grdCh3BuzzerA.Location = New System.Drawing.Point(922, 261)
        Me.grdCh3BuzzerA.Name = "grdCh3BuzzerA"
        Me.grdCh3BuzzerA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3BuzzerA.TabIndex = 46
        Me.grdCh3BuzzerA.Text = "-"
        Me.grdCh3BuzzerA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2TripC
        '
        Me.grdCh2TripC.BackColor = System.Drawing.Color.White
        Me.grdCh2TripC.Location = New System.Drawing.Point(848, 236)
        Me.grdCh2TripC.Name = "grdCh2TripC"
        Me.grdCh2TripC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2TripC.TabIndex = 41
        Me.grdCh2TripC.Text = "-"
        Me.grdCh2TripC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rdoDataStopSamples
        '
        Me.rdoDataStopSamples.AutoSize = True
        Me.rdoDataStopSamples.Location = New System.Drawing.Point(14, 80)
        Me.rdoDataStopSamples.Name = "rdoDataStopSamples"
        Me.rdoDataStopSamples.Size = New System.Drawing.Size(184, 17)
        Me.rdoDataStopSamples.TabIndex = 4
        Me.rdoDataStopSamples.Text = "Stop After                        Samples"
        Me.rdoDataStopSamples.UseVisualStyleBackColor = True
        '
        'grdCh1AlarmA
        '
        Me.grdCh1AlarmA.BackColor = System.Drawing.Color.White
        Me.grdCh1AlarmA.Location = New System.Drawing.Point(773, 114)
        Me.grdCh1AlarmA.Name = "grdCh1AlarmA"
        Me.grdCh1AlarmA.Size = New System.Drawing.Size(60, 15)
        Me.grdCh1AlarmA.TabIndex = 20
        Me.grdCh1AlarmA.Text = "-"
        Me.grdCh1AlarmA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3BuzzerB
        '
        Me.grdCh3BuzzerB.BackColor = System.Drawing.Color.White
        Me.grdCh3BuzzerB.Location = New System.Drawing.Point(922, 285)
        Me.grdCh3BuzzerB.Name = "grdCh3BuzzerB"
        Me.grdCh3BuzzerB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3BuzzerB.TabIndex = 50
        Me.grdCh3BuzzerB.Text = "-"
        Me.grdCh3BuzzerB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh2TripB
        '
        Me.grdCh2TripB.BackColor = System.Drawing.Color.White
        Me.grdCh2TripB.Location = New System.Drawing.Point(848, 212)
        Me.grdCh2TripB.Name = "grdCh2TripB"
        Me.grdCh2TripB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh2TripB.TabIndex = 37
        Me.grdCh2TripB.Text = "-"
        Me.grdCh2TripB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3TripB
        '
        Me.grdCh3TripB.BackColor = System.Drawing.Color.White
        Me.grdCh3TripB.Location = New System.Drawing.Point(848, 285)
        Me.grdCh3TripB.Name = "grdCh3TripB"
        Me.grdCh3TripB.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3TripB.TabIndex = 49
        Me.grdCh3TripB.Text = "-"
        Me.grdCh3TripB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub

End Class
