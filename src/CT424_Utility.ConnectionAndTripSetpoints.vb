' Form logic for connecting to a CT424 over a serial port and editing its trip setpoints, with the
' device's settings held as bytes in the shared dataArray. The connect button's caption works as a
' state machine: "Detect" finds the device through SimpleIO, "Connect" opens the session and calls
' readConfiguration, and "Disconnect" closes the port and resets the form with clearInputs.
' UpdateTimer polls readInputs only while DeviceConnected is True, and the tab handler turns it
' off away from the first tab or while DataLogTimer runs. Each trip checkbox, setpoint box and
' clear-condition combo writes its value to fixed dataArray offsets and refreshes the summary grid
' cells.
Option Strict Off
Imports System.IO.Ports
Imports SimpleIO
Partial Friend Class CT424_Utility
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Besides blanking the live readouts, this disables every trip group and settings panel,
	''' restores fixed default values in the configuration controls and stops polling, so a
	''' disconnected form shows no stale values. It has no declared return type, so under Option
	''' Strict Off it returns the 0 as an Object, and the caller here ignores it.
	''' </summary>
	Function clearInputs()
		'------------------------------------------------------------------------------
		'Clears all inputs that are read in and updated every 500ms
		'------------------------------------------------------------------------------
		txtIndCJC.Text = "-"
		txtIndCh1Temperature.Text = "-"
		txtIndCh2Temperature.Text = "-"
		txtIndCh3Temperature.Text = "-"
		txtInd420mAOutput.Text = "-"
		
		txtFanRelayStatus.Text = "Fan Relay Status: -"
		
		FanLED_Lit.Visible = False
		
		txtAlarmRelayStatus.Text = "Alarm Relay Status: -"
		AlarmLED_Lit.Visible = False
		
		txtTripRelayStatus.Text = "Trip Relay Status: -"
		TripLED_Lit.Visible = False
		
		txtIndCh1PeakLow.Text = "-"
		txtIndCh1PeakHigh.Text = "-"
		txtIndCh2PeakLow.Text = "-"
		txtIndCh2PeakHigh.Text = "-"
		txtIndCh3PeakLow.Text = "-"
		txtIndCh3PeakHigh.Text = "-"
		
		BuzzerLED_Lit.Visible = False
		
		' The trip groups are switched back on only by the trip checkbox handlers below, and those
		' checkboxes are themselves disabled until a connect succeeds.
		Ch1TripASettings.Enabled = False
		Ch1TripBSettings.Enabled = False
		Ch1TripCSettings.Enabled = False
		Ch2TripASettings.Enabled = False
		Ch2TripBSettings.Enabled = False
		Ch2TripCSettings.Enabled = False
		Ch3TripASettings.Enabled = False
		Ch3TripBSettings.Enabled = False
		Ch3TripCSettings.Enabled = False
		
		chktripACh1.Enabled = False
		chktripBCh1.Enabled = False
		chktripCCh1.Enabled = False
		chktripACh2.Enabled = False
		chktripBCh2.Enabled = False
		chktripCCh2.Enabled = False
		chktripACh3.Enabled = False
		chktripBCh3.Enabled = False
		chktripCCh3.Enabled = False
		
		' A successful connect re-enables these panels once readConfiguration has returned with
		' DeviceConnected still True.
		pnlInputSettings.Enabled = False
		pnlDisplaySettings.Enabled = False
		pnlOutputSettings.Enabled = False
		pnlCommunicationSettings.Enabled = False
		pnl420mALoopSettings.Enabled = False
		pnlPassword.Enabled = False
		
		' Fixed starting values, for example channel display index 2, bitrate index 7, and a zero
		' of -50 with a span of 350.
		rdoC.Checked = True
		cboChannelDisplay.SelectedIndex = 2
		
		rdoHigh.Checked = True
		numPeriod.Value = 1
		txtDuration.Enabled = True
		numDuration.Enabled = True
		numDuration.Value = 10
		txtMinutesExerciser.Enabled = True
		numTimeout.Value = 60
		numSilenceDuration.Value = 0
		
		rdoLoop.Checked = True
		
		cboSource.SelectedIndex = 1
		numZero.Value = - 50
		numSpan.Value = 350
		
		cboCh1Input.SelectedIndex = 0
		cboCh2Input.SelectedIndex = 0
		cboCh3Input.SelectedIndex = 0
		
		cboBitrate.SelectedIndex = 7
		
		txtID.Enabled = True
		
		' Stopping the timer does not keep it stopped, because tabs_SelectedIndexChanged can
		' switch it back on. The tick then does nothing while DeviceConnected is False.
		UpdateTimer.Enabled = False
		
		ProgressBar.Visible = False
		
		Return 0
	End Function
	
	''' <summary>
	''' Only tab 0 can have UpdateTimer running, so only there does the poll have to be paused
	''' around the write. On other tabs the tab handler has already turned it off.
	''' </summary>
	Private Sub btnWriteConfiguration_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnWriteConfiguration.Click
		'------------------------------------------------------------------------------
		'Extract data from Data Array and write it into the CT424 Device
		'------------------------------------------------------------------------------
		If DeviceConnected = True Then
			If tabs.SelectedIndex = 0 Then
				UpdateTimer.Enabled = False 'To prevent any conflict while writing configuration
				WriteConfiguration()
				UpdateTimer.Enabled = True
			Else
				WriteConfiguration()
			End If
		Else
			MsgBox("Please Connect to a CT424")
		End If
	End Sub
	
	''' <summary>
	''' Same guard and timer pause as the write button, but the transfer runs from the device into
	''' dataArray.
	''' </summary>
	Private Sub btnReadConfiguration_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadConfiguration.Click
		'------------------------------------------------------------------------------
		'Read data from CT424 Device and populate Data Array
		'------------------------------------------------------------------------------
		If DeviceConnected = True Then
			If tabs.SelectedIndex = 0 Then
				UpdateTimer.Enabled = False 'To prevent any conflict while reading configuration
				readConfiguration()
				UpdateTimer.Enabled = True
			Else
				readConfiguration()
			End If
		Else
			MsgBox("Please Connect to a CT424")
		End If
	End Sub
	
	''' <summary>
	''' The button caption is the connection state. "Detect" moves to "Connect" once a device is
	''' found, "Connect" moves to "Disconnect" on a good read, and "Disconnect" goes back to
	''' "Detect".
	''' </summary>
	Private Sub btnConnect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnConnect.Click
		'------------------------------------------------------------------------------
		'Connection button
		'------------------------------------------------------------------------------
		If btnConnect.Text = "Detect" Then
			lstCOMPorts.Items.Clear()
			
			Try
				' Any exception from closing is ignored, so detection carries on even if the port
				' was never opened.
				port.Close()
			Catch ex As Exception
				
			End Try
			
			DetermineCOMPort()
			' SimpleIO is set up with the MCP2200 vendor and product IDs before the device count
			' is queried below.
			SimpleIOClass.InitMCP2200(mcp2200_vid, mcp2200_pid)
			
			btnConnect.Text = "Connect"
			
			numModBusAddress.Enabled = True
			
			' The return value is discarded. The branch below depends only on GetNoOfDevices.
			SimpleIOClass.IsConnected()
			
			' With exactly one device, the first list entry is selected. If the list is empty,
			' setting index 0 throws, and the form closes after the message. With more than one
			' device, neither branch runs and the caption stays "Connect".
			If SimpleIOClass.GetNoOfDevices() = 1 Then
				lstCOMPorts.Visible = True
				Try
					lstCOMPorts.SelectedIndex = 0
				Catch ex As Exception
					MsgBox("Please reconnect the CT424 and restart the program", MsgBoxStyle.Critical)
					Me.Close()
				End Try
				
			ElseIf SimpleIOClass.GetNoOfDevices() = 0 Then
				MsgBox("No Device Detected - Please Connect a CT424", MsgBoxStyle.Exclamation)
				btnConnect.Text = "Detect"
			End If
		Else
			' Reached when the caption is "Connect" or "Disconnect". The session is opened or
			' closed depending on DeviceConnected.
			Try
				
				numModBusAddress.Enabled = True
				
				' Port settings are 19200 baud, 8 data bits, no parity, one stop bit, no handshake
				' and a 500 ms read timeout. They are assigned before the disconnect check, so
				' they are also set when disconnecting.
				port.PortName = lstCOMPorts.Text
				port.ReadTimeout = 500
				port.BaudRate = 19200
				port.DataBits = 8
				port.StopBits = StopBits.One
				port.Parity = Parity.None
				port.Handshake = Handshake.None
				
				' Disconnect path: close the port, reset the form and return the caption to
				' "Detect". Exit Sub skips the connect steps below.
				If DeviceConnected Then
					
					port.Close()
					clearInputs()
					
					btnConnect.Text = "Detect"
					lstCOMPorts.Items.Clear()
					btnConnect.Enabled = True
					lstCOMPorts.Enabled = True
					numModBusAddress.Enabled = True
					
					DeviceConnected = False
					
					UpdateTimer.Enabled = False
					
					Exit Sub
					
				End If
				
				' The flag is raised before readConfiguration because the check after it treats a
				' False flag as a failed read.
				DeviceConnected = True
				' The trip checkboxes are enabled before the read, so their CheckedChanged
				' handlers can run while the device configuration is loaded.
				chktripACh1.Enabled = True
				chktripBCh1.Enabled = True
				chktripCCh1.Enabled = True
				chktripACh2.Enabled = True
				chktripBCh2.Enabled = True
				chktripCCh2.Enabled = True
				chktripACh3.Enabled = True
				chktripBCh3.Enabled = True
				chktripCCh3.Enabled = True
				
				readConfiguration()
				
				If DeviceConnected Then
					'if even after read configuration CT424 is connected
					
					UpdateTimer.Enabled = True
					
					' On success, data logging and every settings panel are opened. The COM list
					' and Modbus address are locked so they cannot change during the session.
					pnlDataCollectionParameters.Enabled = True
					pnlDataSources.Enabled = True
					cmdDataStart.Enabled = True
					btnBrowse.Enabled = True
					pnlInputSettings.Enabled = True
					pnlDisplaySettings.Enabled = True
					pnlOutputSettings.Enabled = True
					pnlCommunicationSettings.Enabled = True
					pnl420mALoopSettings.Enabled = True
					pnlPassword.Enabled = True
					
					btnConnect.Text = "Disconnect"
					btnConnect.Enabled = True
					lstCOMPorts.Enabled = False
					numModBusAddress.Enabled = False
					
				Else
					' On failure, the checkboxes are locked again. The caption stays "Connect" so
					' the user can retry.
					chktripACh1.Enabled = False
					chktripBCh1.Enabled = False
					chktripCCh1.Enabled = False
					chktripACh2.Enabled = False
					chktripBCh2.Enabled = False
					chktripCCh2.Enabled = False
					chktripACh3.Enabled = False
					chktripBCh3.Enabled = False
					chktripCCh3.Enabled = False
				End If
				
			Catch ex As Exception
				' Any exception stops polling, and the message shows the exception text.
				UpdateTimer.Enabled = False
				MsgBox("Error Communicating with CT424, " & Environment.NewLine & ex.Message)
			End Try
		End If
		
	End Sub
	
	''' <summary>
	''' Live polling runs only on the first tab, and only while DataLogTimer is not enabled. This
	''' handler enables UpdateTimer even when nothing is connected, which is why the tick checks
	''' DeviceConnected.
	''' </summary>
	Private Sub tabs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabs.SelectedIndexChanged
		If tabs.SelectedIndex = 0 Then
			If DataLogTimer.Enabled = True Then
				UpdateTimer.Enabled = False
			Else
				UpdateTimer.Enabled = True
			End If
		Else
			UpdateTimer.Enabled = False
		End If
		
	End Sub
	
	''' <summary>
	''' A tick that arrives after a disconnect does nothing, because readInputs is called only while
	''' DeviceConnected is True.
	''' A poll that gets no answer is dropped; the next tick tries again.
	''' </summary>
	Private Sub UpdateTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UpdateTimer.Tick
		'------------------------------------------------------------------------------
		'Get 500ms's worth of data
		'------------------------------------------------------------------------------
		If DeviceConnected Then
			Try
				readInputs()
			Catch ex As Exception
			End Try
		End If
	End Sub
	
	''' <summary>
	''' Each trip checkbox handler follows the same pattern. It enables its settings group, stores 1
	''' or 0 in its enable byte and fills the four relay cells of the summary grid. HighLow is
	''' indexed (channel - 1) * 3 + trip, with trip A = 0, B = 1 and C = 2.
	''' </summary>
	Private Sub chktripACh1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripACh1.CheckedChanged
		If chktripACh1.Checked Then
			Ch1TripASettings.Enabled = True
			
			' Enable byte for channel 1 trip A. The setpoint follows at +2 and +3 (28, 29), the
			' hysteresis at +4 and +5 (30, 31), and the clear-condition flag at +11 (37).
			dataArray(26) = 1
			
			' A cell shows the setpoint only if that relay is assigned to the trip. For example, a
			' setpoint of 75 gives "75" followed by units, a space and HighLow(0). An unassigned
			' relay shows "-".
			If chkFanTripACh1.Checked = True Then grdCh1FanA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0) Else grdCh1FanA.Text = "-"
			If chkAlarmTripACh1.Checked = True Then grdCh1AlarmA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0) Else grdCh1AlarmA.Text = "-"
			If chkTripTripACh1.Checked = True Then grdCh1TripA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0) Else grdCh1TripA.Text = "-"
			If chkBuzzerTripACh1.Checked = True Then grdCh1BuzzerA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0) Else grdCh1BuzzerA.Text = "-"
			
		Else
			Ch1TripASettings.Enabled = False
			
			dataArray(26) = 0
			
			' With the trip disabled, all four cells show "-" whatever the relay boxes hold. The
			' stored setpoint bytes are left unchanged.
			grdCh1FanA.Text = "-"
			grdCh1AlarmA.Text = "-"
			grdCh1TripA.Text = "-"
			grdCh1BuzzerA.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' Trip B sits 12 bytes after trip A (26 + 12 = 38) and uses HighLow(1).
	''' </summary>
	Private Sub chktripBCh1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripBCh1.CheckedChanged
		If chktripBCh1.Checked Then
			Ch1TripBSettings.Enabled = True
			
			dataArray(38) = 1
			
			If chkFanTripBCh1.Checked = True Then grdCh1FanB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1) Else grdCh1FanB.Text = "-"
			If chkAlarmTripBCh1.Checked = True Then grdCh1AlarmB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1) Else grdCh1AlarmB.Text = "-"
			If chkTripTripBCh1.Checked = True Then grdCh1TripB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1) Else grdCh1TripB.Text = "-"
			If chkBuzzerTripBCh1.Checked = True Then grdCh1BuzzerB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1) Else grdCh1BuzzerB.Text = "-"
			
		Else
			Ch1TripBSettings.Enabled = False
			
			dataArray(38) = 0
			
			grdCh1FanB.Text = "-"
			grdCh1AlarmB.Text = "-"
			grdCh1TripB.Text = "-"
			grdCh1BuzzerB.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' Trip C adds another 12 bytes (38 + 12 = 50) and uses HighLow(2).
	''' </summary>
	Private Sub chktripCCh1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripCCh1.CheckedChanged
		If chktripCCh1.Checked Then
			Ch1TripCSettings.Enabled = True
			
			dataArray(50) = 1
			
			If chkFanTripCCh1.Checked = True Then grdCh1FanC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2) Else grdCh1FanC.Text = "-"
			If chkAlarmTripCCh1.Checked = True Then grdCh1AlarmC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2) Else grdCh1AlarmC.Text = "-"
			If chkTripTripCCh1.Checked = True Then grdCh1TripC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2) Else grdCh1TripC.Text = "-"
			If chkBuzzerTripCCh1.Checked = True Then grdCh1BuzzerC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2) Else grdCh1BuzzerC.Text = "-"
			
		Else
			Ch1TripCSettings.Enabled = False
			
			dataArray(50) = 0
			
			grdCh1FanC.Text = "-"
			grdCh1AlarmC.Text = "-"
			grdCh1TripC.Text = "-"
			grdCh1BuzzerC.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' Channel 2 starts 14 bytes after channel 1 trip C (50 + 14 = 64) and uses HighLow(3).
	''' </summary>
	Private Sub chktripACh2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripACh2.CheckedChanged
		If chktripACh2.Checked Then
			Ch2TripASettings.Enabled = True
			
			dataArray(64) = 1
			
			If chkFanTripACh2.Checked = True Then grdCh2FanA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3) Else grdCh2FanA.Text = "-"
			If chkAlarmTripACh2.Checked = True Then grdCh2AlarmA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3) Else grdCh2AlarmA.Text = "-"
			If chkTripTripACh2.Checked = True Then grdCh2TripA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3) Else grdCh2TripA.Text = "-"
			If chkBuzzerTripACh2.Checked = True Then grdCh2BuzzerA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3) Else grdCh2BuzzerA.Text = "-"
			
		Else
			Ch2TripASettings.Enabled = False
			
			dataArray(64) = 0
			
			grdCh2FanA.Text = "-"
			grdCh2AlarmA.Text = "-"
			grdCh2TripA.Text = "-"
			grdCh2BuzzerA.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' 64 + 12 = 76, with HighLow index 3 + 1 = 4.
	''' </summary>
	Private Sub chktripBCh2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripBCh2.CheckedChanged
		If chktripBCh2.Checked Then
			Ch2TripBSettings.Enabled = True
			
			dataArray(76) = 1
			
			If chkFanTripBCh2.Checked = True Then grdCh2FanB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4) Else grdCh2FanB.Text = "-"
			If chkAlarmTripBCh2.Checked = True Then grdCh2AlarmB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4) Else grdCh2AlarmB.Text = "-"
			If chkTripTripBCh2.Checked = True Then grdCh2TripB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4) Else grdCh2TripB.Text = "-"
			If chkBuzzerTripBCh2.Checked = True Then grdCh2BuzzerB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4) Else grdCh2BuzzerB.Text = "-"
			
		Else
			Ch2TripBSettings.Enabled = False
			
			dataArray(76) = 0
			
			grdCh2FanB.Text = "-"
			grdCh2AlarmB.Text = "-"
			grdCh2TripB.Text = "-"
			grdCh2BuzzerB.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' 76 + 12 = 88, with HighLow index 3 + 2 = 5.
	''' </summary>
	Private Sub chktripCCh2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripCCh2.CheckedChanged
		If chktripCCh2.Checked Then
			Ch2TripCSettings.Enabled = True
			
			dataArray(88) = 1
			
			If chkFanTripCCh2.Checked = True Then grdCh2FanC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5) Else grdCh2FanC.Text = "-"
			If chkAlarmTripCCh2.Checked = True Then grdCh2AlarmC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5) Else grdCh2AlarmC.Text = "-"
			If chkTripTripCCh2.Checked = True Then grdCh2TripC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5) Else grdCh2TripC.Text = "-"
			If chkBuzzerTripCCh2.Checked = True Then grdCh2BuzzerC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5) Else grdCh2BuzzerC.Text = "-"
			
		Else
			Ch2TripCSettings.Enabled = False
			
			dataArray(88) = 0
			
			grdCh2FanC.Text = "-"
			grdCh2AlarmC.Text = "-"
			grdCh2TripC.Text = "-"
			grdCh2BuzzerC.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' Channel 3 begins 14 bytes after 88, at 102, and uses HighLow(6).
	''' </summary>
	Private Sub chktripACh3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripACh3.CheckedChanged
		If chktripACh3.Checked Then
			Ch3TripASettings.Enabled = True
			
			dataArray(102) = 1
			
			If chkFanTripACh3.Checked = True Then grdCh3FanA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6) Else grdCh3FanA.Text = "-"
			If chkAlarmTripACh3.Checked = True Then grdCh3AlarmA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6) Else grdCh3AlarmA.Text = "-"
			If chkTripTripACh3.Checked = True Then grdCh3TripA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6) Else grdCh3TripA.Text = "-"
			If chkBuzzerTripACh3.Checked = True Then grdCh3BuzzerA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6) Else grdCh3BuzzerA.Text = "-"
			
		Else
			Ch3TripASettings.Enabled = False
			
			dataArray(102) = 0
			
			grdCh3FanA.Text = "-"
			grdCh3AlarmA.Text = "-"
			grdCh3TripA.Text = "-"
			grdCh3BuzzerA.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' 102 + 12 = 114, with HighLow index 6 + 1 = 7.
	''' </summary>
	Private Sub chktripBCh3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripBCh3.CheckedChanged
		If chktripBCh3.Checked Then
			Ch3TripBSettings.Enabled = True
			
			dataArray(114) = 1
			
			If chkFanTripBCh3.Checked = True Then grdCh3FanB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7) Else grdCh3FanB.Text = "-"
			If chkAlarmTripBCh3.Checked = True Then grdCh3AlarmB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7) Else grdCh3AlarmB.Text = "-"
			If chkTripTripBCh3.Checked = True Then grdCh3TripB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7) Else grdCh3TripB.Text = "-"
			If chkBuzzerTripBCh3.Checked = True Then grdCh3BuzzerB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7) Else grdCh3BuzzerB.Text = "-"
			
		Else
			Ch3TripBSettings.Enabled = False
			
			dataArray(114) = 0
			
			grdCh3FanB.Text = "-"
			grdCh3AlarmB.Text = "-"
			grdCh3TripB.Text = "-"
			grdCh3BuzzerB.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' 114 + 12 = 126, with HighLow index 6 + 2 = 8, the last entry used here.
	''' </summary>
	Private Sub chktripCCh3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chktripCCh3.CheckedChanged
		If chktripCCh3.Checked Then
			Ch3TripCSettings.Enabled = True
			
			dataArray(126) = 1
			
			If chkFanTripCCh3.Checked = True Then grdCh3FanC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8) Else grdCh3FanC.Text = "-"
			If chkAlarmTripCCh3.Checked = True Then grdCh3AlarmC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8) Else grdCh3AlarmC.Text = "-"
			If chkTripTripCCh3.Checked = True Then grdCh3TripC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8) Else grdCh3TripC.Text = "-"
			If chkBuzzerTripCCh3.Checked = True Then grdCh3BuzzerC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8) Else grdCh3BuzzerC.Text = "-"
			
		Else
			Ch3TripCSettings.Enabled = False
			
			dataArray(126) = 0
			
			grdCh3FanC.Text = "-"
			grdCh3AlarmC.Text = "-"
			grdCh3TripC.Text = "-"
			grdCh3BuzzerC.Text = "-"
			
		End If
		
	End Sub
	
	''' <summary>
	''' Each setpoint handler splits the value into two bytes with LSB and MSB. These go just after
	''' the trip's enable byte, low byte first (26 + 2 = 28, then 29). The Decimal value converts
	''' implicitly under Option Strict Off.
	''' </summary>
	Private Sub numSetpointTripACh1_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripACh1.ValueChanged
		dataArray(28) = LSB(numSetpointTripACh1.Value)
		dataArray(29) = MSB(numSetpointTripACh1.Value)
		
		' Only cells whose relay box is checked are rewritten, and this does not depend on the
		' trip checkbox. Unchecked cells keep their current text.
		If chkAlarmTripACh1.Checked = True Then grdCh1AlarmA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0)
		If chkTripTripACh1.Checked = True Then grdCh1TripA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0)
		If chkBuzzerTripACh1.Checked = True Then grdCh1BuzzerA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0)
		If chkFanTripACh1.Checked = True Then grdCh1FanA.Text = numSetpointTripACh1.Value.ToString & units & " " & HighLow(0)
		
	End Sub
	
	''' <summary>
	''' Channel 1 trip B setpoint bytes: 38 + 2 = 40 and 41.
	''' </summary>
	Private Sub numSetpointTripBCh1_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripBCh1.ValueChanged
		dataArray(40) = LSB(numSetpointTripBCh1.Value)
		dataArray(41) = MSB(numSetpointTripBCh1.Value)
		
		If chkAlarmTripBCh1.Checked = True Then grdCh1AlarmB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1)
		If chkTripTripBCh1.Checked = True Then grdCh1TripB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1)
		If chkBuzzerTripBCh1.Checked = True Then grdCh1BuzzerB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1)
		If chkFanTripBCh1.Checked = True Then grdCh1FanB.Text = numSetpointTripBCh1.Value.ToString & units & " " & HighLow(1)
		
	End Sub
	
	''' <summary>
	''' Channel 1 trip C setpoint bytes: 50 + 2 = 52 and 53.
	''' </summary>
	Private Sub numSetpointTripCCh1_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripCCh1.ValueChanged
		dataArray(52) = LSB(numSetpointTripCCh1.Value)
		dataArray(53) = MSB(numSetpointTripCCh1.Value)
		
		If chkAlarmTripCCh1.Checked = True Then grdCh1AlarmC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2)
		If chkTripTripCCh1.Checked = True Then grdCh1TripC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2)
		If chkBuzzerTripCCh1.Checked = True Then grdCh1BuzzerC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2)
		If chkFanTripCCh1.Checked = True Then grdCh1FanC.Text = numSetpointTripCCh1.Value.ToString & units & " " & HighLow(2)
		
	End Sub
	
	''' <summary>
	''' Channel 2 trip A setpoint bytes: 64 + 2 = 66 and 67.
	''' </summary>
	Private Sub numSetpointTripACh2_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripACh2.ValueChanged
		dataArray(66) = LSB(numSetpointTripACh2.Value)
		dataArray(67) = MSB(numSetpointTripACh2.Value)
		
		If chkAlarmTripACh2.Checked = True Then grdCh2AlarmA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3)
		If chkTripTripACh2.Checked = True Then grdCh2TripA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3)
		If chkBuzzerTripACh2.Checked = True Then grdCh2BuzzerA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3)
		If chkFanTripACh2.Checked = True Then grdCh2FanA.Text = numSetpointTripACh2.Value.ToString & units & " " & HighLow(3)
		
	End Sub
	
	''' <summary>
	''' Channel 2 trip B setpoint bytes: 76 + 2 = 78 and 79.
	''' </summary>
	Private Sub numSetpointTripBCh2_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripBCh2.ValueChanged
		dataArray(78) = LSB(numSetpointTripBCh2.Value)
		dataArray(79) = MSB(numSetpointTripBCh2.Value)
		
		If chkAlarmTripBCh2.Checked = True Then grdCh2AlarmB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4)
		If chkTripTripBCh2.Checked = True Then grdCh2TripB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4)
		If chkBuzzerTripBCh2.Checked = True Then grdCh2BuzzerB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4)
		If chkFanTripBCh2.Checked = True Then grdCh2FanB.Text = numSetpointTripBCh2.Value.ToString & units & " " & HighLow(4)
		
	End Sub
	
	''' <summary>
	''' Channel 2 trip C setpoint bytes: 88 + 2 = 90 and 91.
	''' </summary>
	Private Sub numSetpointTripCCh2_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripCCh2.ValueChanged
		dataArray(90) = LSB(numSetpointTripCCh2.Value)
		dataArray(91) = MSB(numSetpointTripCCh2.Value)
		
		If chkAlarmTripCCh2.Checked = True Then grdCh2AlarmC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5)
		If chkTripTripCCh2.Checked = True Then grdCh2TripC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5)
		If chkBuzzerTripCCh2.Checked = True Then grdCh2BuzzerC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5)
		If chkFanTripCCh2.Checked = True Then grdCh2FanC.Text = numSetpointTripCCh2.Value.ToString & units & " " & HighLow(5)
		
	End Sub
	
	''' <summary>
	''' Channel 3 trip A setpoint bytes: 102 + 2 = 104 and 105.
	''' </summary>
	Private Sub numSetpointTripACh3_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripACh3.ValueChanged
		dataArray(104) = LSB(numSetpointTripACh3.Value)
		dataArray(105) = MSB(numSetpointTripACh3.Value)
		
		If chkAlarmTripACh3.Checked = True Then grdCh3AlarmA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6)
		If chkTripTripACh3.Checked = True Then grdCh3TripA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6)
		If chkBuzzerTripACh3.Checked = True Then grdCh3BuzzerA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6)
		If chkFanTripACh3.Checked = True Then grdCh3FanA.Text = numSetpointTripACh3.Value.ToString & units & " " & HighLow(6)
		
	End Sub
	
	''' <summary>
	''' Channel 3 trip B setpoint bytes: 114 + 2 = 116 and 117.
	''' </summary>
	Private Sub numSetpointTripBCh3_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripBCh3.ValueChanged
		dataArray(116) = LSB(numSetpointTripBCh3.Value)
		dataArray(117) = MSB(numSetpointTripBCh3.Value)
		
		If chkAlarmTripBCh3.Checked = True Then grdCh3AlarmB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7)
		If chkTripTripBCh3.Checked = True Then grdCh3TripB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7)
		If chkBuzzerTripBCh3.Checked = True Then grdCh3BuzzerB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7)
		If chkFanTripBCh3.Checked = True Then grdCh3FanB.Text = numSetpointTripBCh3.Value.ToString & units & " " & HighLow(7)
		
	End Sub
	
	''' <summary>
	''' Channel 3 trip C setpoint bytes: 126 + 2 = 128 and 129.
	''' </summary>
	Private Sub numSetpointTripCCh3_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles numSetpointTripCCh3.ValueChanged
		dataArray(128) = LSB(numSetpointTripCCh3.Value)
		dataArray(129) = MSB(numSetpointTripCCh3.Value)
		
		If chkAlarmTripCCh3.Checked = True Then grdCh3AlarmC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8)
		If chkTripTripCCh3.Checked = True Then grdCh3TripC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8)
		If chkBuzzerTripCCh3.Checked = True Then grdCh3BuzzerC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8)
		If chkFanTripCCh3.Checked = True Then grdCh3FanC.Text = numSetpointTripCCh3.Value.ToString & units & " " & HighLow(8)
		
	End Sub
	
	''' <summary>
	''' The choice is made by comparing the combo's text, so only an item that reads exactly
	''' "Hysteresis" selects hysteresis clearing. Every other item is treated the same way.
	''' </summary>
	Private Sub cboClearConditionTripACh1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboClearConditionTripACh1.SelectedIndexChanged
		If cboClearConditionTripACh1.Text = "Hysteresis" Then
			txtHysteresisTripACh1.Visible = True
			numHysteresisTripACh1.Visible = True
			
			' A flag of 0 at offset 37 marks hysteresis clearing for channel 1 trip A.
			dataArray(37) = 0
			
			' The hysteresis box's current value is copied in at once, low byte first, so the
			' bytes are correct even if that box is never edited afterwards.
			dataArray(30) = LSB(numHysteresisTripACh1.Value)
			dataArray(31) = MSB(numHysteresisTripACh1.Value)
		Else
			txtHysteresisTripACh1.Visible = False
			numHysteresisTripACh1.Visible = False
			
			' Any other choice stores 1. Bytes 30 and 31 keep their last hysteresis value, and
			' only the controls are hidden.
			dataArray(37) = 1
			
		End If
		
	End Sub
End Class
