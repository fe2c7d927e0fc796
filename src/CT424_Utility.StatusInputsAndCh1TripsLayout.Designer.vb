Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CT424_Utility))
        Me.statusTab.Controls.Add(Me.txtCh3)
        Me.statusTab.Controls.Add(Me.miscPanel)
        Me.statusTab.Controls.Add(Me.txtCh2)
        Me.statusTab.Controls.Add(Me.ch3Panel)
        Me.statusTab.Controls.Add(Me.ch2Panel)
        Me.statusTab.Controls.Add(Me.txtCh1)
        Me.statusTab.Controls.Add(Me.ch1Panel)
        Me.statusTab.Location = New System.Drawing.Point(4, 22)
        Me.statusTab.Name = "statusTab"
        Me.statusTab.Padding = New System.Windows.Forms.Padding(3)
        Me.statusTab.Size = New System.Drawing.Size(992, 379)
        Me.statusTab.TabIndex = 0
        Me.statusTab.Text = "Status"
        Me.statusTab.UseVisualStyleBackColor = True
        '
        'miscPanel
        '
        Me.miscPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miscPanel.Controls.Add(Me.BuzzerLED_Lit)
        Me.miscPanel.Controls.Add(Me.TripLED_Lit)
        Me.miscPanel.Controls.Add(Me.AlarmLED_Lit)
        Me.miscPanel.Controls.Add(Me.FanLED_Lit)
        Me.miscPanel.Controls.Add(Me.BuzzerLED_Unlit)
        Me.miscPanel.Controls.Add(Me.AlarmLED_Unlit)
        Me.miscPanel.Controls.Add(Me.TripLED_Unlit)
        Me.miscPanel.Controls.Add(Me.Label3)
        Me.miscPanel.Controls.Add(Me.FanLED_Unlit)
        Me.miscPanel.Controls.Add(Me.Label6)
        Me.miscPanel.Controls.Add(Me.Label5)
        Me.miscPanel.Controls.Add(Me.Label4)
        Me.miscPanel.Controls.Add(Me.txtTripRelayStatus)
        Me.miscPanel.Controls.Add(Me.txtAlarmRelayStatus)
        Me.miscPanel.Controls.Add(Me.txtFanRelayStatus)
        Me.miscPanel.Controls.Add(Me.txtInd420mAOutput)
        Me.miscPanel.Controls.Add(Me.txt420mAOutput)
        Me.miscPanel.Controls.Add(Me.txtIndCJC)
        Me.miscPanel.Controls.Add(Me.txtCJC)
        Me.miscPanel.Location = New System.Drawing.Point(707, 33)
        Me.miscPanel.Name = "miscPanel"
        Me.miscPanel.Size = New System.Drawing.Size(225, 272)
        Me.miscPanel.TabIndex = 9
        '
        'BuzzerLED_Lit
        '
        Me.BuzzerLED_Lit.Image = CType(resources.GetObject("BuzzerLED_Lit.Image"), System.Drawing.Image)
        Me.BuzzerLED_Lit.Location = New System.Drawing.Point(70, 123)
        Me.BuzzerLED_Lit.Name = "BuzzerLED_Lit"
        Me.BuzzerLED_Lit.Size = New System.Drawing.Size(38, 37)
        Me.BuzzerLED_Lit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BuzzerLED_Lit.TabIndex = 23
        Me.BuzzerLED_Lit.TabStop = False
        '
        'TripLED_Lit
        '
        Me.TripLED_Lit.Image = CType(resources.GetObject("TripLED_Lit.Image"), System.Drawing.Image)
        Me.TripLED_Lit.Location = New System.Drawing.Point(70, 83)
        Me.TripLED_Lit.Name = "TripLED_Lit"
        Me.TripLED_Lit.Size = New System.Drawing.Size(38, 37)
        Me.TripLED_Lit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TripLED_Lit.TabIndex = 23
        Me.TripLED_Lit.TabStop = False
        '
        'AlarmLED_Lit
        '
        Me.AlarmLED_Lit.Image = CType(resources.GetObject("AlarmLED_Lit.Image"), System.Drawing.Image)
        Me.AlarmLED_Lit.Location = New System.Drawing.Point(70, 43)
        Me.AlarmLED_Lit.Name = "AlarmLED_Lit"
        Me.AlarmLED_Lit.Size = New System.Drawing.Size(38, 37)
        Me.AlarmLED_Lit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AlarmLED_Lit.TabIndex = 22
        Me.AlarmLED_Lit.TabStop = False
        '
        'FanLED_Lit
        '
        Me.FanLED_Lit.Image = CType(resources.GetObject("FanLED_Lit.Image"), System.Drawing.Image)
        Me.FanLED_Lit.Location = New System.Drawing.Point(70, 3)
        Me.FanLED_Lit.Name = "FanLED_Lit"
        Me.FanLED_Lit.Size = New System.Drawing.Size(38, 37)
        Me.FanLED_Lit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FanLED_Lit.TabIndex = 21
        Me.FanLED_Lit.TabStop = False
        '
        'BuzzerLED_Unlit
        '
        Me.BuzzerLED_Unlit.Image = CType(resources.GetObject("BuzzerLED_Unlit.Image"), System.Drawing.Image)
        Me.BuzzerLED_Unlit.Location = New System.Drawing.Point(70, 123)
        Me.BuzzerLED_Unlit.Name = "BuzzerLED_Unlit"
        Me.BuzzerLED_Unlit.Size = New System.Drawing.Size(38, 37)
        Me.BuzzerLED_Unlit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BuzzerLED_Unlit.TabIndex = 20
        Me.BuzzerLED_Unlit.TabStop = False
        '
        'AlarmLED_Unlit
        '
        Me.AlarmLED_Unlit.Image = CType(resources.GetObject("AlarmLED_Unlit.Image"), System.Drawing.Image)
        Me.AlarmLED_Unlit.Location = New System.Drawing.Point(70, 43)
        Me.AlarmLED_Unlit.Name = "AlarmLED_Unlit"
        Me.AlarmLED_Unlit.Size = New System.Drawing.Size(38, 37)
        Me.AlarmLED_Unlit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AlarmLED_Unlit.TabIndex = 16
        Me.AlarmLED_Unlit.TabStop = False
        '
        'TripLED_Unlit
        '
        Me.TripLED_Unlit.Image = CType(resources.GetObject("TripLED_Unlit.Image"), System.Drawing.Image)
        Me.TripLED_Unlit.Location = New System.Drawing.Point(70, 83)
        Me.TripLED_Unlit.Name = "TripLED_Unlit"
        Me.TripLED_Unlit.Size = New System.Drawing.Size(38, 37)
        Me.TripLED_Unlit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TripLED_Unlit.TabIndex = 18
        Me.TripLED_Unlit.TabStop = False
        '
        'FanLED_Unlit
        '
        Me.FanLED_Unlit.Image = CType(resources.GetObject("FanLED_Unlit.Image"), System.Drawing.Image)
        Me.FanLED_Unlit.Location = New System.Drawing.Point(70, 3)
        Me.FanLED_Unlit.Name = "FanLED_Unlit"
        Me.FanLED_Unlit.Size = New System.Drawing.Size(38, 37)
        Me.FanLED_Unlit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FanLED_Unlit.TabIndex = 12
        Me.FanLED_Unlit.TabStop = False
        '
        'txtIndCJC
        '
        Me.txtIndCJC.AutoSize = True
        Me.txtIndCJC.Location = New System.Drawing.Point(142, 228)
        Me.txtIndCJC.Name = "txtIndCJC"
        Me.txtIndCJC.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCJC.TabIndex = 6
        Me.txtIndCJC.Text = "-"
        '
        'txtCJC
        '
        Me.txtCJC.AutoSize = True
        Me.txtCJC.Location = New System.Drawing.Point(3, 228)
        Me.txtCJC.Name = "txtCJC"
        Me.txtCJC.Size = New System.Drawing.Size(144, 13)
        Me.txtCJC.TabIndex = 5
        Me.txtCJC.Text = "Cold Junction Compensation:"
        '
        'txtCh2
        '
        Me.txtCh2.AutoSize = True
        Me.txtCh2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh2.Location = New System.Drawing.Point(358, 13)
        Me.txtCh2.Name = "txtCh2"
        Me.txtCh2.Size = New System.Drawing.Size(69, 17)
        Me.txtCh2.TabIndex = 2
        Me.txtCh2.Text = "Channel 2"
        '
        'ch3Panel
        '
        Me.ch3Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ch3Panel.Controls.Add(Me.txtIndCh3PeakLow)
        Me.ch3Panel.Controls.Add(Me.txtCh3PeakLow)
        Me.ch3Panel.Controls.Add(Me.txtIndCh3PeakHigh)
        Me.ch3Panel.Controls.Add(Me.txtCh3PeakHigh)
        Me.ch3Panel.Controls.Add(Me.txtIndCh3Temperature)
        Me.ch3Panel.Controls.Add(Me.txtCh3Temperature)
        Me.ch3Panel.Location = New System.Drawing.Point(501, 34)
        Me.ch3Panel.Name = "ch3Panel"
        Me.ch3Panel.Size = New System.Drawing.Size(200, 79)
        Me.ch3Panel.TabIndex = 9
        '
        'txtIndCh3PeakLow
        '
        Me.txtIndCh3PeakLow.AutoSize = True
        Me.txtIndCh3PeakLow.Location = New System.Drawing.Point(49, 31)
        Me.txtIndCh3PeakLow.Name = "txtIndCh3PeakLow"
        Me.txtIndCh3PeakLow.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh3PeakLow.TabIndex = 8
        Me.txtIndCh3PeakLow.Text = "-"
        '
        'txtCh3PeakLow
        '
        Me.txtCh3PeakLow.AutoSize = True
        Me.txtCh3PeakLow.Location = New System.Drawing.Point(4, 31)
        Me.txtCh3PeakLow.Name = "txtCh3PeakLow"
        Me.txtCh3PeakLow.Size = New System.Drawing.Size(51, 13)
        Me.txtCh3PeakLow.TabIndex = 7
        Me.txtCh3PeakLow.Text = "Minimum:"
        '
        'txtIndCh3PeakHigh
        '
        Me.txtIndCh3PeakHigh.AutoSize = True
        Me.txtIndCh3PeakHigh.Location = New System.Drawing.Point(51, 56)
        Me.txtIndCh3PeakHigh.Name = "txtIndCh3PeakHigh"
        Me.txtIndCh3PeakHigh.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh3PeakHigh.TabIndex = 6
        Me.txtIndCh3PeakHigh.Text = "-"
        '
        'txtCh3PeakHigh
        '
        Me.txtCh3PeakHigh.AutoSize = True
        Me.txtCh3PeakHigh.Location = New System.Drawing.Point(4, 56)
        Me.txtCh3PeakHigh.Name = "txtCh3PeakHigh"
        Me.txtCh3PeakHigh.Size = New System.Drawing.Size(54, 13)
        Me.txtCh3PeakHigh.TabIndex = 5
        Me.txtCh3PeakHigh.Text = "Maximum:"
        '
        'txtIndCh3Temperature
        '
        Me.txtIndCh3Temperature.AutoSize = True
        Me.txtIndCh3Temperature.Location = New System.Drawing.Point(71, 7)
        Me.txtIndCh3Temperature.Name = "txtIndCh3Temperature"
        Me.txtIndCh3Temperature.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh3Temperature.TabIndex = 4
        Me.txtIndCh3Temperature.Text = "-"
        '
        'txtCh3Temperature
        '
        Me.txtCh3Temperature.AutoSize = True
        Me.txtCh3Temperature.Location = New System.Drawing.Point(3, 7)
        Me.txtCh3Temperature.Name = "txtCh3Temperature"
        Me.txtCh3Temperature.Size = New System.Drawing.Size(70, 13)
        Me.txtCh3Temperature.TabIndex = 3
        Me.txtCh3Temperature.Text = "Temperature:"
        '
        'ch2Panel
        '
        Me.ch2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ch2Panel.Controls.Add(Me.txtIndCh2PeakLow)
        Me.ch2Panel.Controls.Add(Me.txtCh2PeakLow)
        Me.ch2Panel.Controls.Add(Me.txtIndCh2PeakHigh)
        Me.ch2Panel.Controls.Add(Me.txtCh2PeakHigh)
        Me.ch2Panel.Controls.Add(Me.txtIndCh2Temperature)
        Me.ch2Panel.Controls.Add(Me.txtCh2Temperature)
        Me.ch2Panel.Location = New System.Drawing.Point(295, 34)
        Me.ch2Panel.Name = "ch2Panel"
        Me.ch2Panel.Size = New System.Drawing.Size(200, 79)
        Me.ch2Panel.TabIndex = 1
        '
        'txtIndCh2PeakLow
        '
        Me.txtIndCh2PeakLow.AutoSize = True
        Me.txtIndCh2PeakLow.Location = New System.Drawing.Point(49, 31)
        Me.txtIndCh2PeakLow.Name = "txtIndCh2PeakLow"
        Me.txtIndCh2PeakLow.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh2PeakLow.TabIndex = 8
        Me.txtIndCh2PeakLow.Text = "-"
        '
        'txtCh2PeakLow
        '
        Me.txtCh2PeakLow.AutoSize = True
        Me.txtCh2PeakLow.Location = New System.Drawing.Point(4, 31)
        Me.txtCh2PeakLow.Name = "txtCh2PeakLow"
        Me.txtCh2PeakLow.Size = New System.Drawing.Size(51, 13)
        Me.txtCh2PeakLow.TabIndex = 7
        Me.txtCh2PeakLow.Text = "Minimum:"
        '
        'txtIndCh2PeakHigh
        '
        Me.txtIndCh2PeakHigh.AutoSize = True
        Me.txtIndCh2PeakHigh.Location = New System.Drawing.Point(51, 56)
        Me.txtIndCh2PeakHigh.Name = "txtIndCh2PeakHigh"
        Me.txtIndCh2PeakHigh.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh2PeakHigh.TabIndex = 6
        Me.txtIndCh2PeakHigh.Text = "-"
        '
        'txtCh2PeakHigh
        '
        Me.txtCh2PeakHigh.AutoSize = True
        Me.txtCh2PeakHigh.Location = New System.Drawing.Point(4, 56)
        Me.txtCh2PeakHigh.Name = "txtCh2PeakHigh"
        Me.txtCh2PeakHigh.Size = New System.Drawing.Size(54, 13)
        Me.txtCh2PeakHigh.TabIndex = 5
        Me.txtCh2PeakHigh.Text = "Maximum:"
        '
        'txtIndCh2Temperature
        '
        Me.txtIndCh2Temperature.AutoSize = True
        Me.txtIndCh2Temperature.Location = New System.Drawing.Point(71, 7)
        Me.txtIndCh2Temperature.Name = "txtIndCh2Temperature"
        Me.txtIndCh2Temperature.Size = New System.Drawing.Size(10, 13)
        Me.txtIndCh2Temperature.TabIndex = 4
        Me.txtIndCh2Temperature.Text = "-"
        '
        'txtCh2Temperature
        '
        Me.txtCh2Temperature.AutoSize = True
        Me.txtCh2Temperature.Location = New System.Drawing.Point(3, 7)
        Me.txtCh2Temperature.Name = "txtCh2Temperature"
        Me.txtCh2Temperature.Size = New System.Drawing.Size(70, 13)
        Me.txtCh2Temperature.TabIndex = 3
        Me.txtCh2Temperature.Text = "Temperature:"
        '
        'txtCh1
        '
        Me.txtCh1.AutoSize = True
        Me.txtCh1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh1.Location = New System.Drawing.Point(152, 13)
        Me.txtCh1.Name = "txtCh1"
        Me.txtCh1.Size = New System.Drawing.Size(69, 17)
        Me.txtCh1.TabIndex = 0
        Me.txtCh1.Text = "Channel 1"
        '
        'ch1Panel
        '
        Me.ch1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ch1Panel.Controls.Add(Me.txtIndCh1PeakLow)
        Me.ch1Panel.Controls.Add(Me.txtCh1PeakLow)
        Me.ch1Panel.Controls.Add(Me.txtIndCh1PeakHigh)
        Me.ch1Panel.Controls.Add(Me.txtCh1PeakHigh)
        Me.ch1Panel.Controls.Add(Me.txtIndCh1Temperature)
        Me.ch1Panel.Controls.Add(Me.txtCh1Temperature)
        Me.ch1Panel.Location = New System.Drawing.Point(89, 34)
        Me.ch1Panel.Name = "ch1Panel"
        Me.ch1Panel.Size = New System.Drawing.Size(200, 79)
        Me.ch1Panel.TabIndex = 0
        '
        'txtCh1Temperature
        '
        Me.txtCh1Temperature.AutoSize = True
        Me.txtCh1Temperature.Location = New System.Drawing.Point(3, 7)
        Me.txtCh1Temperature.Name = "txtCh1Temperature"
        Me.txtCh1Temperature.Size = New System.Drawing.Size(70, 13)
        Me.txtCh1Temperature.TabIndex = 3
        Me.txtCh1Temperature.Text = "Temperature:"
        '
        'deviceConfigTab
        '
        Me.deviceConfigTab.Controls.Add(Me.pnlPassword)
        Me.deviceConfigTab.Controls.Add(Me.txtPassword)
        Me.deviceConfigTab.Controls.Add(Me.pnl420mALoopSettings)
        Me.deviceConfigTab.Controls.Add(Me.txt420mALoopSettings)
        Me.deviceConfigTab.Controls.Add(Me.pnlOutputSettings)
        Me.deviceConfigTab.Controls.Add(Me.txtOutputSettings)
        Me.deviceConfigTab.Controls.Add(Me.pnlDisplaySettings)
        Me.deviceConfigTab.Controls.Add(Me.txtDisplaySettings)
        Me.deviceConfigTab.Controls.Add(Me.pnlCommunicationSettings)
        Me.deviceConfigTab.Controls.Add(Me.txtCommunicationSettings)
        Me.deviceConfigTab.Controls.Add(Me.pnlInputSettings)
        Me.deviceConfigTab.Controls.Add(Me.txtInputSettings)
        Me.deviceConfigTab.Location = New System.Drawing.Point(4, 22)
        Me.deviceConfigTab.Name = "deviceConfigTab"
        Me.deviceConfigTab.Padding = New System.Windows.Forms.Padding(3)
        Me.deviceConfigTab.Size = New System.Drawing.Size(992, 379)
        Me.deviceConfigTab.TabIndex = 1
        Me.deviceConfigTab.Text = "Device Configuration"
        Me.deviceConfigTab.UseVisualStyleBackColor = True
        '
        'txtDisplaySettings
        '
        Me.txtDisplaySettings.AutoSize = True
        Me.txtDisplaySettings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplaySettings.Location = New System.Drawing.Point(87, 249)
        Me.txtDisplaySettings.Name = "txtDisplaySettings"
        Me.txtDisplaySettings.Size = New System.Drawing.Size(108, 17)
        Me.txtDisplaySettings.TabIndex = 10
        Me.txtDisplaySettings.Text = "Display Settings"
        '
        'pnlCommunicationSettings
        '
        Me.pnlCommunicationSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCommunicationSettings.Controls.Add(Me.TextBox1)
        Me.pnlCommunicationSettings.Controls.Add(Me.txtCommunicationNote)
        Me.pnlCommunicationSettings.Controls.Add(Me.numID)
        Me.pnlCommunicationSettings.Controls.Add(Me.txtID)
        Me.pnlCommunicationSettings.Controls.Add(Me.txtBitrate)
        Me.pnlCommunicationSettings.Controls.Add(Me.cboBitrate)
        Me.pnlCommunicationSettings.Location = New System.Drawing.Point(737, 28)
        Me.pnlCommunicationSettings.Name = "pnlCommunicationSettings"
        Me.pnlCommunicationSettings.Size = New System.Drawing.Size(244, 104)
        Me.pnlCommunicationSettings.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(4, 30)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(235, 17)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "Note: Selecting Bitrate Disables USB"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCommunicationNote
        '
        Me.txtCommunicationNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCommunicationNote.Location = New System.Drawing.Point(3, 71)
        Me.txtCommunicationNote.Multiline = True
        Me.txtCommunicationNote.Name = "txtCommunicationNote"
        Me.txtCommunicationNote.Size = New System.Drawing.Size(235, 32)
        Me.txtCommunicationNote.TabIndex = 11
        Me.txtCommunicationNote.Text = "Note: Power Cycle is Required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " For Changes to Take Effect"
        Me.txtCommunicationNote.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numID
        '
        Me.numID.Location = New System.Drawing.Point(85, 49)
        Me.numID.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.numID.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numID.Name = "numID"
        Me.numID.Size = New System.Drawing.Size(75, 20)
        Me.numID.TabIndex = 10
        Me.numID.TabStop = False
        Me.numID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtID
        '
        Me.txtID.AutoSize = True
        Me.txtID.Location = New System.Drawing.Point(62, 52)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(21, 13)
        Me.txtID.TabIndex = 7
        Me.txtID.Text = "ID:"
        '
        'txtBitrate
        '
        Me.txtBitrate.AutoSize = True
        Me.txtBitrate.Location = New System.Drawing.Point(51, 10)
        Me.txtBitrate.Name = "txtBitrate"
        Me.txtBitrate.Size = New System.Drawing.Size(40, 13)
        Me.txtBitrate.TabIndex = 0
        Me.txtBitrate.Text = "Bitrate:"
        '
        'cboBitrate
        '
        Me.cboBitrate.FormattingEnabled = True
        Me.cboBitrate.Items.AddRange(New Object() {"300", "1200", "2400", "4800", "9600", "19200", "38400", "USB"})
        Me.cboBitrate.Location = New System.Drawing.Point(93, 6)
        Me.cboBitrate.Name = "cboBitrate"
        Me.cboBitrate.Size = New System.Drawing.Size(75, 21)
        Me.cboBitrate.TabIndex = 4
        Me.cboBitrate.TabStop = False
        '
        'txtCommunicationSettings
        '
        Me.txtCommunicationSettings.AutoSize = True
        Me.txtCommunicationSettings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommunicationSettings.Location = New System.Drawing.Point(784, 8)
        Me.txtCommunicationSettings.Name = "txtCommunicationSettings"
        Me.txtCommunicationSettings.Size = New System.Drawing.Size(160, 17)
        Me.txtCommunicationSettings.TabIndex = 8
        Me.txtCommunicationSettings.Text = "Communication Settings"
        '
        'pnlInputSettings
        '
        Me.pnlInputSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInputSettings.Controls.Add(Me.txtScale)
        Me.pnlInputSettings.Controls.Add(Me.rdoF)
        Me.pnlInputSettings.Controls.Add(Me.rdoC)
        Me.pnlInputSettings.Controls.Add(Me.numCh3Offset)
        Me.pnlInputSettings.Controls.Add(Me.numCh2Offset)
        Me.pnlInputSettings.Controls.Add(Me.numCh1Offset)
        Me.pnlInputSettings.Controls.Add(Me.txtCh1Offset)
        Me.pnlInputSettings.Controls.Add(Me.txtCh2Offset)
        Me.pnlInputSettings.Controls.Add(Me.txtCh3Offset)
        Me.pnlInputSettings.Controls.Add(Me.txtCh1Input)
        Me.pnlInputSettings.Controls.Add(Me.cboCh3Input)
        Me.pnlInputSettings.Controls.Add(Me.txtCh2Input)
        Me.pnlInputSettings.Controls.Add(Me.cboCh2Input)
        Me.pnlInputSettings.Controls.Add(Me.txtCh3Input)
        Me.pnlInputSettings.Controls.Add(Me.cboCh1Input)
        Me.pnlInputSettings.Location = New System.Drawing.Point(7, 48)
        Me.pnlInputSettings.Name = "pnlInputSettings"
        Me.pnlInputSettings.Size = New System.Drawing.Size(270, 192)
        Me.pnlInputSettings.TabIndex = 7
        '
        'txtScale
        '
        Me.txtScale.AutoSize = True
        Me.txtScale.Location = New System.Drawing.Point(81, 169)
        Me.txtScale.Name = "txtScale"
        Me.txtScale.Size = New System.Drawing.Size(37, 13)
        Me.txtScale.TabIndex = 15
        Me.txtScale.Text = "Scale:"
        '
        'rdoF
        '
        Me.rdoF.AutoSize = True
        Me.rdoF.Location = New System.Drawing.Point(205, 167)
        Me.rdoF.Name = "rdoF"
        Me.rdoF.Size = New System.Drawing.Size(35, 17)
        Me.rdoF.TabIndex = 14
        Me.rdoF.Text = "°F"
        Me.rdoF.UseVisualStyleBackColor = True
        '
        'rdoC
        '
        Me.rdoC.AutoSize = True
        Me.rdoC.Location = New System.Drawing.Point(145, 167)
        Me.rdoC.Name = "rdoC"
        Me.rdoC.Size = New System.Drawing.Size(36, 17)
        Me.rdoC.TabIndex = 13
        Me.rdoC.Text = "°C"
        Me.rdoC.UseVisualStyleBackColor = True
        '
        'numCh3Offset
        '
        Me.numCh3Offset.Location = New System.Drawing.Point(123, 138)
        Me.numCh3Offset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numCh3Offset.Name = "numCh3Offset"
        Me.numCh3Offset.Size = New System.Drawing.Size(133, 20)
        Me.numCh3Offset.TabIndex = 12
        Me.numCh3Offset.TabStop = False
        '
        'numCh2Offset
        '
        Me.numCh2Offset.Location = New System.Drawing.Point(123, 113)
        Me.numCh2Offset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numCh2Offset.Name = "numCh2Offset"
        Me.numCh2Offset.Size = New System.Drawing.Size(133, 20)
        Me.numCh2Offset.TabIndex = 11
        Me.numCh2Offset.TabStop = False
        '
        'numCh1Offset
        '
        Me.numCh1Offset.Location = New System.Drawing.Point(123, 89)
        Me.numCh1Offset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numCh1Offset.Name = "numCh1Offset"
        Me.numCh1Offset.Size = New System.Drawing.Size(133, 20)
        Me.numCh1Offset.TabIndex = 10
        Me.numCh1Offset.TabStop = False
        '
        'txtCh1Offset
        '
        Me.txtCh1Offset.AutoSize = True
        Me.txtCh1Offset.Location = New System.Drawing.Point(29, 92)
        Me.txtCh1Offset.Name = "txtCh1Offset"
        Me.txtCh1Offset.Size = New System.Drawing.Size(89, 13)
        Me.txtCh1Offset.TabIndex = 7
        Me.txtCh1Offset.Text = "Channel 1 Offset:"
        '
        'txtCh2Offset
        '
        Me.txtCh2Offset.AutoSize = True
        Me.txtCh2Offset.Location = New System.Drawing.Point(30, 116)
        Me.txtCh2Offset.Name = "txtCh2Offset"
        Me.txtCh2Offset.Size = New System.Drawing.Size(89, 13)
        Me.txtCh2Offset.TabIndex = 8
        Me.txtCh2Offset.Text = "Channel 2 Offset:"
        '
        'txtCh3Offset
        '
        Me.txtCh3Offset.AutoSize = True
        Me.txtCh3Offset.Location = New System.Drawing.Point(29, 141)
        Me.txtCh3Offset.Name = "txtCh3Offset"
        Me.txtCh3Offset.Size = New System.Drawing.Size(89, 13)
        Me.txtCh3Offset.TabIndex = 9
        Me.txtCh3Offset.Text = "Channel 3 Offset:"
        '
        'txtCh1Input
        '
        Me.txtCh1Input.AutoSize = True
        Me.txtCh1Input.Location = New System.Drawing.Point(7, 11)
        Me.txtCh1Input.Name = "txtCh1Input"
        Me.txtCh1Input.Size = New System.Drawing.Size(112, 13)
        Me.txtCh1Input.TabIndex = 0
        Me.txtCh1Input.Text = "Channel 1 Input Type:"
        '
        'cboCh3Input
        '
        Me.cboCh3Input.FormattingEnabled = True
        Me.cboCh3Input.Items.AddRange(New Object() {"Off", "100 Ohm Platinum RTD", "1000 Ohm Platinum RTD", "Type K Thermocouple", "Type E Thermocouple"})
        Me.cboCh3Input.Location = New System.Drawing.Point(123, 62)
        Me.cboCh3Input.Name = "cboCh3Input"
        Me.cboCh3Input.Size = New System.Drawing.Size(142, 21)
        Me.cboCh3Input.TabIndex = 6
        Me.cboCh3Input.TabStop = False
        '
        'txtCh2Input
        '
        Me.txtCh2Input.AutoSize = True
        Me.txtCh2Input.Location = New System.Drawing.Point(7, 38)
        Me.txtCh2Input.Name = "txtCh2Input"
        Me.txtCh2Input.Size = New System.Drawing.Size(112, 13)
        Me.txtCh2Input.TabIndex = 2
        Me.txtCh2Input.Text = "Channel 2 Input Type:"
        '
        'cboCh2Input
        '
        Me.cboCh2Input.FormattingEnabled = True
        Me.cboCh2Input.Items.AddRange(New Object() {"Off", "100 Ohm Platinum RTD", "1000 Ohm Platinum RTD", "Type K Thermocouple", "Type E Thermocouple"})
        Me.cboCh2Input.Location = New System.Drawing.Point(123, 35)
        Me.cboCh2Input.Name = "cboCh2Input"
        Me.cboCh2Input.Size = New System.Drawing.Size(142, 21)
        Me.cboCh2Input.TabIndex = 5
        Me.cboCh2Input.TabStop = False
        '
        'txtCh3Input
        '
        Me.txtCh3Input.AutoSize = True
        Me.txtCh3Input.Location = New System.Drawing.Point(7, 65)
        Me.txtCh3Input.Name = "txtCh3Input"
        Me.txtCh3Input.Size = New System.Drawing.Size(112, 13)
        Me.txtCh3Input.TabIndex = 3
        Me.txtCh3Input.Text = "Channel 3 Input Type:"
        '
        'cboCh1Input
        '
        Me.cboCh1Input.FormattingEnabled = True
        Me.cboCh1Input.Items.AddRange(New Object() {"Off", "100 Ohm Platinum RTD", "1000 Ohm Platinum RTD", "Type K Thermocouple", "Type E Thermocouple"})
        Me.cboCh1Input.Location = New System.Drawing.Point(123, 8)
        Me.cboCh1Input.Name = "cboCh1Input"
        Me.cboCh1Input.Size = New System.Drawing.Size(142, 21)
        Me.cboCh1Input.TabIndex = 4
        Me.cboCh1Input.TabStop = False
        '
        'txtInputSettings
        '
        Me.txtInputSettings.AutoSize = True
        Me.txtInputSettings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputSettings.Location = New System.Drawing.Point(87, 28)
        Me.txtInputSettings.Name = "txtInputSettings"
        Me.txtInputSettings.Size = New System.Drawing.Size(95, 17)
        Me.txtInputSettings.TabIndex = 1
        Me.txtInputSettings.Text = "Input Settings"
        '
        'alarmConfigTab
        '
        Me.alarmConfigTab.Controls.Add(Me.grdCh3FanC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3TripC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3BuzzerC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3AlarmC)
        Me.alarmConfigTab.Controls.Add(Me.pnlAlarms)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1TripB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1BuzzerA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2BuzzerB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1TripA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1AlarmA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3BuzzerB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2TripB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3TripB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2FanC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3AlarmB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1FanA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3FanA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2AlarmB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3FanB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2AlarmC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1TripC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1FanB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1BuzzerC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2FanB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3BuzzerA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2TripC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1AlarmC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1AlarmB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2FanA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2BuzzerA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3TripA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2BuzzerC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1FanC)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2TripA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh2AlarmA)
        Me.alarmConfigTab.Controls.Add(Me.grdCh1BuzzerB)
        Me.alarmConfigTab.Controls.Add(Me.grdCh3AlarmA)
        Me.alarmConfigTab.Controls.Add(Me.Grid)
        Me.alarmConfigTab.Location = New System.Drawing.Point(4, 22)
        Me.alarmConfigTab.Name = "alarmConfigTab"
        Me.alarmConfigTab.Padding = New System.Windows.Forms.Padding(3)
        Me.alarmConfigTab.Size = New System.Drawing.Size(992, 379)
        Me.alarmConfigTab.TabIndex = 2
        Me.alarmConfigTab.Text = "Alarm Configuration"
        Me.alarmConfigTab.UseVisualStyleBackColor = True
        '
        'grdCh3FanC
        '
        Me.grdCh3FanC.BackColor = System.Drawing.Color.White
        Me.grdCh3FanC.Location = New System.Drawing.Point(696, 310)
        Me.grdCh3FanC.Name = "grdCh3FanC"
        Me.grdCh3FanC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3FanC.TabIndex = 51
        Me.grdCh3FanC.Text = "-"
        Me.grdCh3FanC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3TripC
        '
        Me.grdCh3TripC.BackColor = System.Drawing.Color.White
        Me.grdCh3TripC.Location = New System.Drawing.Point(848, 310)
        Me.grdCh3TripC.Name = "grdCh3TripC"
        Me.grdCh3TripC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3TripC.TabIndex = 53
        Me.grdCh3TripC.Text = "-"
        Me.grdCh3TripC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3BuzzerC
        '
        Me.grdCh3BuzzerC.BackColor = System.Drawing.Color.White
        Me.grdCh3BuzzerC.Location = New System.Drawing.Point(922, 310)
        Me.grdCh3BuzzerC.Name = "grdCh3BuzzerC"
        Me.grdCh3BuzzerC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3BuzzerC.TabIndex = 54
        Me.grdCh3BuzzerC.Text = "-"
        Me.grdCh3BuzzerC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdCh3AlarmC
        '
        Me.grdCh3AlarmC.BackColor = System.Drawing.Color.White
        Me.grdCh3AlarmC.Location = New System.Drawing.Point(773, 310)
        Me.grdCh3AlarmC.Name = "grdCh3AlarmC"
        Me.grdCh3AlarmC.Size = New System.Drawing.Size(60, 15)
        Me.grdCh3AlarmC.TabIndex = 52
        Me.grdCh3AlarmC.Text = "-"
        Me.grdCh3AlarmC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAlarms
        '
        Me.pnlAlarms.Controls.Add(Me.alarmCh1Tab)
        Me.pnlAlarms.Controls.Add(Me.alarmCh2Tab)
        Me.pnlAlarms.Controls.Add(Me.alarmCh3Tab)
        Me.pnlAlarms.Location = New System.Drawing.Point(28, 26)
        Me.pnlAlarms.Name = "pnlAlarms"
        Me.pnlAlarms.SelectedIndex = 0
        Me.pnlAlarms.Size = New System.Drawing.Size(549, 321)
        Me.pnlAlarms.TabIndex = 17
        Me.pnlAlarms.TabStop = False
        '
        'alarmCh1Tab
        '
        Me.alarmCh1Tab.Controls.Add(Me.Ch1TripC)
        Me.alarmCh1Tab.Controls.Add(Me.Ch1TripB)
        Me.alarmCh1Tab.Controls.Add(Me.Ch1TripA)
        Me.alarmCh1Tab.Location = New System.Drawing.Point(4, 22)
        Me.alarmCh1Tab.Name = "alarmCh1Tab"
        Me.alarmCh1Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.alarmCh1Tab.Size = New System.Drawing.Size(541, 295)
        Me.alarmCh1Tab.TabIndex = 0
        Me.alarmCh1Tab.Text = "Channel 1"
        Me.alarmCh1Tab.UseVisualStyleBackColor = True
        '
        'Ch1TripC
        '
        Me.Ch1TripC.Controls.Add(Me.chktripCCh1)
        Me.Ch1TripC.Controls.Add(Me.Ch1TripCSettings)
        Me.Ch1TripC.Location = New System.Drawing.Point(357, 10)
        Me.Ch1TripC.Name = "Ch1TripC"
        Me.Ch1TripC.Size = New System.Drawing.Size(177, 274)
        Me.Ch1TripC.TabIndex = 19
        '
        'chktripCCh1
        '
        Me.chktripCCh1.AutoSize = True
        Me.chktripCCh1.Location = New System.Drawing.Point(60, 5)
        Me.chktripCCh1.Name = "chktripCCh1"
        Me.chktripCCh1.Size = New System.Drawing.Size(54, 17)
        Me.chktripCCh1.TabIndex = 17
        Me.chktripCCh1.TabStop = False
        Me.chktripCCh1.Text = "Trip C"
        Me.chktripCCh1.UseVisualStyleBackColor = True
        '
        'Ch1TripCSettings
        '
        Me.Ch1TripCSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch1TripCSettings.Controls.Add(Me.txtHysteresisTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.numHysteresisTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.txtClearConditionTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.cboClearConditionTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.txtTripConditionTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.cboTripConditionTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.txtSetpointTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.numSetpointTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.chkBuzzerTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.chkFanTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.chkSensorTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.chkAlarmTripCCh1)
        Me.Ch1TripCSettings.Controls.Add(Me.chkTripTripCCh1)
        Me.Ch1TripCSettings.Location = New System.Drawing.Point(6, 26)
        Me.Ch1TripCSettings.Name = "Ch1TripCSettings"
        Me.Ch1TripCSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch1TripCSettings.TabIndex = 18
        '
        'txtHysteresisTripCCh1
        '
        Me.txtHysteresisTripCCh1.AutoSize = True
        Me.txtHysteresisTripCCh1.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripCCh1.Name = "txtHysteresisTripCCh1"
        Me.txtHysteresisTripCCh1.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripCCh1.TabIndex = 12
        Me.txtHysteresisTripCCh1.Text = "Hysteresis:"
        '
        'numHysteresisTripCCh1
        '
        Me.numHysteresisTripCCh1.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripCCh1.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripCCh1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripCCh1.Name = "numHysteresisTripCCh1"
        Me.numHysteresisTripCCh1.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripCCh1.TabIndex = 11
        Me.numHysteresisTripCCh1.TabStop = False
        Me.numHysteresisTripCCh1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripCCh1
        '
        Me.txtClearConditionTripCCh1.AutoSize = True
        Me.txtClearConditionTripCCh1.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripCCh1.Name = "txtClearConditionTripCCh1"
        Me.txtClearConditionTripCCh1.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripCCh1.TabIndex = 10
        Me.txtClearConditionTripCCh1.Text = "Clear Condition:"
        '
        'cboClearConditionTripCCh1
        '
        Me.cboClearConditionTripCCh1.FormattingEnabled = True
        Me.cboClearConditionTripCCh1.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripCCh1.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripCCh1.Name = "cboClearConditionTripCCh1"
        Me.cboClearConditionTripCCh1.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripCCh1.TabIndex = 9
        Me.cboClearConditionTripCCh1.TabStop = False
        '
        'txtTripConditionTripCCh1
        '
        Me.txtTripConditionTripCCh1.AutoSize = True
        Me.txtTripConditionTripCCh1.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripCCh1.Name = "txtTripConditionTripCCh1"
        Me.txtTripConditionTripCCh1.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripCCh1.TabIndex = 8
        Me.txtTripConditionTripCCh1.Text = "Trip Condition:"
        '
        'cboTripConditionTripCCh1
        '
        Me.cboTripConditionTripCCh1.FormattingEnabled = True
        Me.cboTripConditionTripCCh1.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripCCh1.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripCCh1.Name = "cboTripConditionTripCCh1"
        Me.cboTripConditionTripCCh1.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripCCh1.TabIndex = 7
        Me.cboTripConditionTripCCh1.TabStop = False
        '
        'txtSetpointTripCCh1
        '
        Me.txtSetpointTripCCh1.AutoSize = True
        Me.txtSetpointTripCCh1.Location = New System.Drawing.Point(18, 10)
        Me.txtSetpointTripCCh1.Name = "txtSetpointTripCCh1"
        Me.txtSetpointTripCCh1.Size = New System.Drawing.Size(49, 13)
        Me.txtSetpointTripCCh1.TabIndex = 6
        Me.txtSetpointTripCCh1.Text = "Setpoint:"
        '
        'numSetpointTripCCh1
        '
        Me.numSetpointTripCCh1.Location = New System.Drawing.Point(69, 6)
        Me.numSetpointTripCCh1.Maximum = New Decimal(New Integer() {572, 0, 0, 0})
        Me.numSetpointTripCCh1.Minimum = New Decimal(New Integer() {58, 0, 0, -2147483648})
        Me.numSetpointTripCCh1.Name = "numSetpointTripCCh1"
        Me.numSetpointTripCCh1.Size = New System.Drawing.Size(76, 20)
        Me.numSetpointTripCCh1.TabIndex = 5
        Me.numSetpointTripCCh1.TabStop = False
        '
        'chkBuzzerTripCCh1
        '
        Me.chkBuzzerTripCCh1.AutoSize = True
        Me.chkBuzzerTripCCh1.Location = New System.Drawing.Point(4, 212)
        Me.chkBuzzerTripCCh1.Name = "chkBuzzerTripCCh1"
        Me.chkBuzzerTripCCh1.Size = New System.Drawing.Size(134, 17)
        Me.chkBuzzerTripCCh1.TabIndex = 4
        Me.chkBuzzerTripCCh1.TabStop = False
        Me.chkBuzzerTripCCh1.Text = "Engage Buzzer on Trip"
        Me.chkBuzzerTripCCh1.UseVisualStyleBackColor = True
        '
        'chkFanTripCCh1
        '
        Me.chkFanTripCCh1.AutoSize = True
        Me.chkFanTripCCh1.Location = New System.Drawing.Point(4, 138)
        Me.chkFanTripCCh1.Name = "chkFanTripCCh1"
        Me.chkFanTripCCh1.Size = New System.Drawing.Size(150, 17)
        Me.chkFanTripCCh1.TabIndex = 1
        Me.chkFanTripCCh1.TabStop = False
        Me.chkFanTripCCh1.Text = "Engage Fan Relay on Trip"
        Me.chkFanTripCCh1.UseVisualStyleBackColor = True
        '
        'chkSensorTripCCh1
        '
        Me.chkSensorTripCCh1.AutoSize = True
        Me.chkSensorTripCCh1.Location = New System.Drawing.Point(4, 114)
        Me.chkSensorTripCCh1.Name = "chkSensorTripCCh1"
        Me.chkSensorTripCCh1.Size = New System.Drawing.Size(120, 17)
        Me.chkSensorTripCCh1.TabIndex = 0
        Me.chkSensorTripCCh1.TabStop = False
        Me.chkSensorTripCCh1.Text = "Trip on Sensor Error"
        Me.chkSensorTripCCh1.UseVisualStyleBackColor = True
        '
        'chkAlarmTripCCh1
        '
        Me.chkAlarmTripCCh1.AutoSize = True
        Me.chkAlarmTripCCh1.Location = New System.Drawing.Point(4, 163)
        Me.chkAlarmTripCCh1.Name = "chkAlarmTripCCh1"
        Me.chkAlarmTripCCh1.Size = New System.Drawing.Size(158, 17)
        Me.chkAlarmTripCCh1.TabIndex = 2
        Me.chkAlarmTripCCh1.TabStop = False
        Me.chkAlarmTripCCh1.Text = "Engage Alarm Relay on Trip"
        Me.chkAlarmTripCCh1.UseVisualStyleBackColor = True
        '
        'chkTripTripCCh1
        '
        Me.chkTripTripCCh1.AutoSize = True
        Me.chkTripTripCCh1.Location = New System.Drawing.Point(4, 187)
        Me.chkTripTripCCh1.Name = "chkTripTripCCh1"
        Me.chkTripTripCCh1.Size = New System.Drawing.Size(150, 17)
        Me.chkTripTripCCh1.TabIndex = 3
        Me.chkTripTripCCh1.TabStop = False
        Me.chkTripTripCCh1.Text = "Engage Trip Relay on Trip"
        Me.chkTripTripCCh1.UseVisualStyleBackColor = True
        '
        'Ch1TripB
        '
        Me.Ch1TripB.Controls.Add(Me.Ch1TripBSettings)
        Me.Ch1TripB.Controls.Add(Me.chktripBCh1)
        Me.Ch1TripB.Location = New System.Drawing.Point(180, 10)
        Me.Ch1TripB.Name = "Ch1TripB"
        Me.Ch1TripB.Size = New System.Drawing.Size(200, 274)
        Me.Ch1TripB.TabIndex = 13
        '
        'Ch1TripBSettings
        '
        Me.Ch1TripBSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ch1TripBSettings.Controls.Add(Me.txtHysteresisTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.numHysteresisTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.txtClearConditionTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.cboClearConditionTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.txtTripConditionTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.cboTripConditionTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.txtSetpointTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.numSetpointTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.chkBuzzerTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.chkTripTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.chkAlarmTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.chkFanTripBCh1)
        Me.Ch1TripBSettings.Controls.Add(Me.chkSensorTripBCh1)
        Me.Ch1TripBSettings.Location = New System.Drawing.Point(6, 26)
        Me.Ch1TripBSettings.Name = "Ch1TripBSettings"
        Me.Ch1TripBSettings.Size = New System.Drawing.Size(162, 239)
        Me.Ch1TripBSettings.TabIndex = 18
        '
        'txtHysteresisTripBCh1
        '
        Me.txtHysteresisTripBCh1.AutoSize = True
        Me.txtHysteresisTripBCh1.Location = New System.Drawing.Point(9, 90)
        Me.txtHysteresisTripBCh1.Name = "txtHysteresisTripBCh1"
        Me.txtHysteresisTripBCh1.Size = New System.Drawing.Size(58, 13)
        Me.txtHysteresisTripBCh1.TabIndex = 12
        Me.txtHysteresisTripBCh1.Text = "Hysteresis:"
        '
        'numHysteresisTripBCh1
        '
        Me.numHysteresisTripBCh1.Location = New System.Drawing.Point(69, 86)
        Me.numHysteresisTripBCh1.Maximum = New Decimal(New Integer() {122, 0, 0, 0})
        Me.numHysteresisTripBCh1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHysteresisTripBCh1.Name = "numHysteresisTripBCh1"
        Me.numHysteresisTripBCh1.Size = New System.Drawing.Size(76, 20)
        Me.numHysteresisTripBCh1.TabIndex = 11
        Me.numHysteresisTripBCh1.TabStop = False
        Me.numHysteresisTripBCh1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtClearConditionTripBCh1
        '
        Me.txtClearConditionTripBCh1.AutoSize = True
        Me.txtClearConditionTripBCh1.Location = New System.Drawing.Point(-2, 63)
        Me.txtClearConditionTripBCh1.Name = "txtClearConditionTripBCh1"
        Me.txtClearConditionTripBCh1.Size = New System.Drawing.Size(81, 13)
        Me.txtClearConditionTripBCh1.TabIndex = 10
        Me.txtClearConditionTripBCh1.Text = "Clear Condition:"
        '
        'cboClearConditionTripBCh1
        '
        Me.cboClearConditionTripBCh1.FormattingEnabled = True
        Me.cboClearConditionTripBCh1.Items.AddRange(New Object() {"Hysteresis", "Cancel"})
        Me.cboClearConditionTripBCh1.Location = New System.Drawing.Point(81, 59)
        Me.cboClearConditionTripBCh1.Name = "cboClearConditionTripBCh1"
        Me.cboClearConditionTripBCh1.Size = New System.Drawing.Size(76, 21)
        Me.cboClearConditionTripBCh1.TabIndex = 9
        Me.cboClearConditionTripBCh1.TabStop = False
        '
        'txtTripConditionTripBCh1
        '
        Me.txtTripConditionTripBCh1.AutoSize = True
        Me.txtTripConditionTripBCh1.Location = New System.Drawing.Point(3, 36)
        Me.txtTripConditionTripBCh1.Name = "txtTripConditionTripBCh1"
        Me.txtTripConditionTripBCh1.Size = New System.Drawing.Size(75, 13)
        Me.txtTripConditionTripBCh1.TabIndex = 8
        Me.txtTripConditionTripBCh1.Text = "Trip Condition:"
        '
        'cboTripConditionTripBCh1
        '
        Me.cboTripConditionTripBCh1.FormattingEnabled = True
        Me.cboTripConditionTripBCh1.Items.AddRange(New Object() {"Over", "Under"})
        Me.cboTripConditionTripBCh1.Location = New System.Drawing.Point(80, 32)
        Me.cboTripConditionTripBCh1.Name = "cboTripConditionTripBCh1"
        Me.cboTripConditionTripBCh1.Size = New System.Drawing.Size(76, 21)
        Me.cboTripConditionTripBCh1.TabIndex = 7
        Me.cboTripConditionTripBCh1.TabStop = False
        '
        'txtSetpointTripBCh1
        '
        Me.txtSetpointTripBCh1.AutoSize = True
    End Sub

End Class
