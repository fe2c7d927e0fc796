Imports System.IO
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    Public Sub New()
        'The change handlers raised by InitializeComponent already index both arrays
        ReDim dataArray(137) '138 configuration bytes
        ReDim HighLow(8) 'three trips on each of three channels
        InitializeComponent()
    End Sub

    Private Sub CT424_Utility_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        port = New SerialPort()
        clearInputs()
        'List the CT424's port and select it, as the Detect branch of btnConnect does
        DetermineCOMPort()
        If lstCOMPorts.Items.Count > 0 Then lstCOMPorts.SelectedIndex = 0
    End Sub

    '=============================================================================================================
    'Name:       DetermineCOMPort
    'Description: Lists the COM port of each attached MCP2200 (mcp2200_vid, mcp2200_pid). Windows keeps a USB
    '             serial device's port name under its USB enumeration key; a port is listed only while
    '             SerialPort.GetPortNames shows it as present.
    '=============================================================================================================
    Sub DetermineCOMPort()
        Dim present As String() = SerialPort.GetPortNames()
        Dim usb As RegistryKey = Registry.LocalMachine.OpenSubKey(String.Format("SYSTEM\CurrentControlSet\Enum\USB\VID_{0:X4}&PID_{1:X4}", mcp2200_vid, mcp2200_pid))
        If usb Is Nothing Then Exit Sub
        For Each instance As String In usb.GetSubKeyNames()
            Dim parameters As RegistryKey = usb.OpenSubKey(instance & "\Device Parameters")
            If parameters IsNot Nothing AndAlso Array.IndexOf(present, parameters.GetValue("PortName")) >= 0 Then
                lstCOMPorts.Items.Add(parameters.GetValue("PortName"))
            End If
        Next
    End Sub

    '/// <summary>Low byte of a value taken as a 16-bit two's complement number.</summary>
    Function LSB(ByVal value As Integer) As Integer
        Return value And &HFF
    End Function

    '/// <summary>High byte of a value taken as a 16-bit two's complement number.</summary>
    Function MSB(ByVal value As Integer) As Integer
        Return (value >> 8) And &HFF
    End Function

    '/// <summary>Text of a signed 16-bit register from its high and low byte.</summary>
    Function registerToString(ByVal high As Integer, ByVal low As Integer) As String
        Dim value As Integer = high * 256 + low
        If value > 32767 Then value = value - 65536
        Return value.ToString
    End Function

    '=============================================================================================================
    'Name:       ModbusExchange
    'Description: Sends one Modbus RTU request, CRC appended, to the CT424 and returns its reply of replyLength
    '             bytes. The port is opened for the exchange and closed after it. Without a connection no port
    '             is opened; that, no answer within the port's ReadTimeout, an exception reply or a wrong reply
    '             throws.
    '=============================================================================================================
    Private Function ModbusExchange(ByVal request As Byte(), ByVal replyLength As Integer) As Byte()
        If Not DeviceConnected Then Throw New InvalidOperationException("Please Connect to a CT424")
        Dim frame(request.Length + 1) As Byte
        request.CopyTo(frame, 0)
        Dim crc As Integer = CRC16(request, request.Length)
        frame(request.Length) = crc And &HFF
        frame(request.Length + 1) = crc >> 8
        port.Open()
        Try
            port.DiscardInBuffer()
            port.Write(frame, 0, frame.Length)
            Dim reply(replyLength - 1) As Byte
            Dim count As Integer = 0
            While count < replyLength
                count += port.Read(reply, count, replyLength - count)
                If count >= 5 AndAlso (reply(1) And &H80) <> 0 Then Throw New IOException("The CT424 refused the request (exception code " & reply(2) & ")")
            End While
            If reply(0) <> request(0) OrElse reply(1) <> request(1) OrElse CRC16(reply, replyLength - 2) <> (reply(replyLength - 2) Or (CInt(reply(replyLength - 1)) << 8)) Then
                Throw New IOException("Invalid reply from the CT424")
            End If
            Return reply
        Finally
            port.Close()
        End Try
    End Function

    '/// <summary>Modbus CRC-16 (polynomial A001, start FFFF) of the first length bytes.</summary>
    Private Function CRC16(ByVal data As Byte(), ByVal length As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            crc = crc Xor data(i)
            For bit As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function

    '=============================================================================================================
    'Name:       readConfiguration
    'Description: Reads the 138 configuration bytes (holding registers 0 to 68, two bytes each) into dataArray
    '             and sets every configuration control from them. Without an answer DeviceConnected is False.
    '=============================================================================================================
    Function readConfiguration()
        Dim cfg(137) As Integer
        Try
            Dim reply As Byte() = ModbusExchange(New Byte() {numModBusAddress.Value, 3, 0, 0, 0, 69}, 143)
            For i As Integer = 0 To 137
                cfg(i) = reply(3 + i)
            Next
        Catch ex As Exception
            DeviceConnected = False
            MsgBox("Error Reading Configuration from CT424, " & Environment.NewLine & ex.Message, MsgBoxStyle.Critical)
            Return 0
        End Try

        'Units first, so that the setpoint, zero and span ranges fit before their values are set
        If cfg(0) = 1 Then rdoC.Checked = True Else rdoF.Checked = True
        cboChannelDisplay.SelectedIndex = cfg(1)
        numSilenceDuration.Value = cfg(2)
        numDuration.Value = cfg(3)
        numPeriod.Value = cfg(4)
        numTimeout.Value = cfg(5)
        numPrimaryPassword.Value = cfg(6) + cfg(7) * 256
        numSecondaryPassword.Value = cfg(8) + cfg(9) * 256
        If cfg(10) = 0 Then rdoLoop.Checked = True Else rdoInternal.Checked = True
        cboSource.SelectedIndex = cfg(11)
        numZero.Value = registerToString(cfg(13), cfg(12))
        numSpan.Value = registerToString(cfg(15), cfg(14))
        numID.Value = cfg(16)
        cboBitrate.SelectedIndex = cfg(17)
        chkFanRelay.Checked = (cfg(20) = 1)
        chkTripRelay.Checked = (cfg(21) = 1)
        chkAlarmRelay.Checked = (cfg(22) = 1)
        If cfg(23) = 0 Then rdoLow.Checked = True Else If cfg(23) = 1 Then rdoMed.Checked = True Else rdoHigh.Checked = True

        For channel As Integer = 1 To 3
            Dim c As Integer = 24 + 38 * (channel - 1) 'input type, then the offset as one signed byte
            ConfigControl("cboCh", channel, "Input").SelectedIndex = cfg(c)
            ConfigControl("numCh", channel, "Offset").Value = If(cfg(c + 1) > 127, cfg(c + 1) - 256, cfg(c + 1))
            For trip As Integer = 0 To 2
                Dim s As Integer = c + 2 + 12 * trip 'enable byte of the trip block
                Dim t As String = "ABC".Substring(trip, 1) & "Ch"
                ConfigControl("chkSensorTrip" & t, channel).Checked = (cfg(s + 1) = 1)
                ConfigControl("numSetpointTrip" & t, channel).Value = registerToString(cfg(s + 3), cfg(s + 2))
                ConfigControl("numHysteresisTrip" & t, channel).Value = registerToString(cfg(s + 5), cfg(s + 4))
                ConfigControl("cboTripConditionTrip" & t, channel).SelectedIndex = cfg(s + 6)
                ConfigControl("chkFanTrip" & t, channel).Checked = (cfg(s + 7) = 1)
                ConfigControl("chkTripTrip" & t, channel).Checked = (cfg(s + 8) = 1)
                ConfigControl("chkAlarmTrip" & t, channel).Checked = (cfg(s + 9) = 1)
                ConfigControl("chkBuzzerTrip" & t, channel).Checked = (cfg(s + 10) = 1)
                ConfigControl("cboClearConditionTrip" & t, channel).SelectedIndex = cfg(s + 11)
                'Toggled so that the enable handler runs last and leaves the summary grid to match
                ConfigControl("chktrip" & t, channel).Checked = (cfg(s) <> 1)
                ConfigControl("chktrip" & t, channel).Checked = (cfg(s) = 1)
            Next
        Next

        dataArray = cfg
        Return 0
    End Function

    '/// <summary>The configuration control named prefix, channel number and suffix, such as numCh2Offset.</summary>
    Private Function ConfigControl(ByVal prefix As String, ByVal channel As Integer, Optional ByVal suffix As String = "") As Object
        Return Controls.Find(prefix & channel & suffix, True)(0)
    End Function

    '=============================================================================================================
    'Name:       WriteConfiguration
    'Description: Writes dataArray to the CT424's holding registers 0 to 68 (dataArray16bit, two bytes each).
    '=============================================================================================================
    Function WriteConfiguration()
        Try
            ReDim dataArray16bit(68)
            Dim request(6 + 138) As Byte
            request(0) = numModBusAddress.Value
            request(1) = 16
            request(5) = 69 'registers
            request(6) = 138 'bytes
            For n As Integer = 0 To 68
                dataArray16bit(n) = dataArray(2 * n) * 256 + dataArray(2 * n + 1)
                request(7 + 2 * n) = dataArray16bit(n) >> 8
                request(8 + 2 * n) = dataArray16bit(n) And &HFF
            Next
            ModbusExchange(request, 8)
        Catch ex As Exception
            MsgBox("Error Writing Configuration to CT424, " & Environment.NewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
        Return 0
    End Function

    '=============================================================================================================
    'Name:       readInputs
    'Description: Reads the live status (input registers 0 to 11) into statusArray and shows it on the Status
    '             tab. Throws where the CT424 does not answer.
    '=============================================================================================================
    Function readInputs()
        statusArray = ModbusExchange(New Byte() {numModBusAddress.Value, 4, 0, 0, 0, 12}, 29)

        txtIndCJC.Text = registerToString(statusArray(3), statusArray(4)) & units
        txtIndCh1Temperature.Text = registerToString(statusArray(5), statusArray(6)) & units
        txtIndCh2Temperature.Text = registerToString(statusArray(7), statusArray(8)) & units
        txtIndCh3Temperature.Text = registerToString(statusArray(9), statusArray(10)) & units
        txtInd420mAOutput.Text = (registerToString(statusArray(11), statusArray(12)) / 200 + 3.5) & " mA"
        txtIndCh1PeakLow.Text = registerToString(statusArray(13), statusArray(14)) & units
        txtIndCh1PeakHigh.Text = registerToString(statusArray(15), statusArray(16)) & units
        txtIndCh2PeakLow.Text = registerToString(statusArray(17), statusArray(18)) & units
        txtIndCh2PeakHigh.Text = registerToString(statusArray(19), statusArray(20)) & units
        txtIndCh3PeakLow.Text = registerToString(statusArray(21), statusArray(22)) & units
        txtIndCh3PeakHigh.Text = registerToString(statusArray(23), statusArray(24)) & units

        'Relay and buzzer bits: fan 1, alarm 2, trip 4, buzzer 8
        Dim relays As Integer = statusArray(26)
        FanLED_Lit.Visible = (relays And 1) <> 0
        AlarmLED_Lit.Visible = (relays And 2) <> 0
        TripLED_Lit.Visible = (relays And 4) <> 0
        BuzzerLED_Lit.Visible = (relays And 8) <> 0
        txtFanRelayStatus.Text = "Fan Relay Status: " & If((relays And 1) <> 0, "On", "Off")
        txtAlarmRelayStatus.Text = "Alarm Relay Status: " & If((relays And 2) <> 0, "On", "Off")
        txtTripRelayStatus.Text = "Trip Relay Status: " & If((relays And 4) <> 0, "On", "Off")
        Return 0
    End Function

End Class
