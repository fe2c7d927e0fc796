' Keeps the shared byte buffer dataArray in step with the trip settings edited on this form. Each
' event handler turns one control's state into bytes at fixed offsets, and some also refresh a
' summary grid label. Settings are grouped by channel (1–3) and trip (A–C): within a channel the
' trip blocks start 12 bytes apart, and channels start 38 bytes apart, so channel 1 trip A begins
' at 27, channel 1 trip B at 39 and channel 2 trip A at 65. Relative to its block start, each
' block uses +0 sensor, +3/+4 hysteresis, +5 trip condition, +6 fan, +7 trip, +8 alarm, +9 buzzer
' and +10 clear condition. HighLow holds one arrow per channel/trip pair at index (channel − 1) ×
' 3 + trip; the trip-condition handlers write it and every output handler reads it when building
' grid text.
Partial Class CT424_Utility
    Inherits Form

    ''' <summary>
    ''' Channel 1 trip B's block starts at 39, so its clear-condition flag is at 39 + 10 = 49 and
    ''' its hysteresis at 42/43. Only the exact text "Hysteresis" takes the first branch. Any other
    ''' text, including the empty text when nothing is selected, writes 1. Renaming that combo item
    ''' would send every selection down the Else branch.
    ''' </summary>
    Private Sub cboClearConditionTripBCh1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripBCh1.SelectedIndexChanged
        If cboClearConditionTripBCh1.Text = "Hysteresis" Then
            txtHysteresisTripBCh1.Visible = True
            numHysteresisTripBCh1.Visible = True
            dataArray(49) = &H0
            ' Re-copies the spinner's value here so bytes 42/43 match the control that has just
            ' become visible, whether or not its ValueChanged handler has run since the buffer was
            ' last filled. Convert.ToInt32 rounds a fractional Decimal to the nearest integer with
            ' ties to even, so 2.5 becomes 2 and 3.5 becomes 4, before LSB and MSB store it over
            ' two bytes.
            dataArray(42) = LSB(Convert.ToInt32(numHysteresisTripBCh1.Value))
            dataArray(43) = MSB(Convert.ToInt32(numHysteresisTripBCh1.Value))
        Else
            txtHysteresisTripBCh1.Visible = False
            numHysteresisTripBCh1.Visible = False
            ' In this branch the hysteresis bytes 42/43 keep whatever they last held; only the
            ' flag at 49 changes.
            dataArray(49) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 1 trip C's block starts at 51, giving the clear flag at 51 + 10 = 61 and the
    ''' hysteresis pair at 54/55. Flag 0 goes with "Hysteresis" and 1 with anything else, matching
    ''' the trip B handler above.
    ''' </summary>
    Private Sub cboClearConditionTripCCh1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripCCh1.SelectedIndexChanged
        If cboClearConditionTripCCh1.Text = "Hysteresis" Then
            txtHysteresisTripCCh1.Visible = True
            numHysteresisTripCCh1.Visible = True
            dataArray(61) = &H0
            ' Same two bytes that numHysteresisTripCCh1_ValueChanged writes, so both handlers must
            ' keep using 54/55.
            dataArray(54) = LSB(Convert.ToInt32(numHysteresisTripCCh1.Value))
            dataArray(55) = MSB(Convert.ToInt32(numHysteresisTripCCh1.Value))
        Else
            txtHysteresisTripCCh1.Visible = False
            numHysteresisTripCCh1.Visible = False
            dataArray(61) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 2 begins 38 bytes after channel 1, so trip A's block starts at 27 + 38 = 65. That
    ''' places the clear flag at 75 and the hysteresis pair at 68/69.
    ''' </summary>
    Private Sub cboClearConditionTripACh2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripACh2.SelectedIndexChanged
        If cboClearConditionTripACh2.Text = "Hysteresis" Then
            txtHysteresisTripACh2.Visible = True
            numHysteresisTripACh2.Visible = True
            dataArray(75) = &H0
            dataArray(68) = LSB(Convert.ToInt32(numHysteresisTripACh2.Value))
            dataArray(69) = MSB(Convert.ToInt32(numHysteresisTripACh2.Value))
        Else
            ' Hiding the spinner leaves its Value intact, and bytes 68/69 are not reset.
            txtHysteresisTripACh2.Visible = False
            numHysteresisTripACh2.Visible = False
            dataArray(75) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 2 trip B's block starts at 65 + 12 = 77, giving the clear flag at 87 and hysteresis
    ''' at 80/81.
    ''' </summary>
    Private Sub cboClearConditionTripBCh2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripBCh2.SelectedIndexChanged
        If cboClearConditionTripBCh2.Text = "Hysteresis" Then
            txtHysteresisTripBCh2.Visible = True
            numHysteresisTripBCh2.Visible = True
            dataArray(87) = &H0
            dataArray(80) = LSB(Convert.ToInt32(numHysteresisTripBCh2.Value))
            dataArray(81) = MSB(Convert.ToInt32(numHysteresisTripBCh2.Value))
        Else
            txtHysteresisTripBCh2.Visible = False
            numHysteresisTripBCh2.Visible = False
            dataArray(87) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 2 trip C's block starts at 77 + 12 = 89, giving the clear flag at 99 and hysteresis
    ''' at 92/93.
    ''' </summary>
    Private Sub cboClearConditionTripCCh2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripCCh2.SelectedIndexChanged
        If cboClearConditionTripCCh2.Text = "Hysteresis" Then
            txtHysteresisTripCCh2.Visible = True
            numHysteresisTripCCh2.Visible = True
            dataArray(99) = &H0
            dataArray(92) = LSB(Convert.ToInt32(numHysteresisTripCCh2.Value))
            dataArray(93) = MSB(Convert.ToInt32(numHysteresisTripCCh2.Value))
        Else
            txtHysteresisTripCCh2.Visible = False
            numHysteresisTripCCh2.Visible = False
            dataArray(99) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 trip A's block starts at 65 + 38 = 103, giving the clear flag at 113 and
    ''' hysteresis at 106/107.
    ''' </summary>
    Private Sub cboClearConditionTripACh3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripACh3.SelectedIndexChanged
        If cboClearConditionTripACh3.Text = "Hysteresis" Then
            txtHysteresisTripACh3.Visible = True
            numHysteresisTripACh3.Visible = True
            dataArray(113) = &H0
            dataArray(106) = LSB(Convert.ToInt32(numHysteresisTripACh3.Value))
            dataArray(107) = MSB(Convert.ToInt32(numHysteresisTripACh3.Value))
        Else
            txtHysteresisTripACh3.Visible = False
            numHysteresisTripACh3.Visible = False
            dataArray(113) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 trip B's block starts at 103 + 12 = 115, giving the clear flag at 125 and
    ''' hysteresis at 118/119.
    ''' </summary>
    Private Sub cboClearConditionTripBCh3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripBCh3.SelectedIndexChanged
        If cboClearConditionTripBCh3.Text = "Hysteresis" Then
            txtHysteresisTripBCh3.Visible = True
            numHysteresisTripBCh3.Visible = True
            dataArray(125) = &H0
            dataArray(118) = LSB(Convert.ToInt32(numHysteresisTripBCh3.Value))
            dataArray(119) = MSB(Convert.ToInt32(numHysteresisTripBCh3.Value))
        Else
            txtHysteresisTripBCh3.Visible = False
            numHysteresisTripBCh3.Visible = False
            dataArray(125) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 trip C's block starts at 115 + 12 = 127, giving the last clear flag written in
    ''' this file at 137 and hysteresis at 130/131.
    ''' </summary>
    Private Sub cboClearConditionTripCCh3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClearConditionTripCCh3.SelectedIndexChanged
        If cboClearConditionTripCCh3.Text = "Hysteresis" Then
            txtHysteresisTripCCh3.Visible = True
            numHysteresisTripCCh3.Visible = True
            dataArray(137) = &H0
            dataArray(130) = LSB(Convert.ToInt32(numHysteresisTripCCh3.Value))
            dataArray(131) = MSB(Convert.ToInt32(numHysteresisTripCCh3.Value))
        Else
            txtHysteresisTripCCh3.Visible = False
            numHysteresisTripCCh3.Visible = False
            dataArray(137) = &H1
        End If
    End Sub

    ''' <summary>
    ''' Writes the spinner's value to block offsets +3 and +4 of channel 1 trip A (27 + 3 = 30 and
    ''' 31) on every change. This happens whether or not the control is currently shown, so the
    ''' bytes follow the value even while another clear condition is selected.
    ''' </summary>
    Private Sub numHysteresisTripACh1_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripACh1.ValueChanged
        dataArray(30) = LSB(Convert.ToInt32(numHysteresisTripACh1.Value))
        dataArray(31) = MSB(Convert.ToInt32(numHysteresisTripACh1.Value))
    End Sub

    ''' <summary>
    ''' Shares offsets 42/43 with cboClearConditionTripBCh1_SelectedIndexChanged; moving one pair
    ''' without the other would let the two handlers write the value to different places.
    ''' </summary>
    Private Sub numHysteresisTripBCh1_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripBCh1.ValueChanged
        dataArray(42) = LSB(Convert.ToInt32(numHysteresisTripBCh1.Value))
        dataArray(43) = MSB(Convert.ToInt32(numHysteresisTripBCh1.Value))
    End Sub

    ''' <summary>
    ''' Pair 54/55 is offset +3/+4 from channel 1 trip C's block start at 51.
    ''' </summary>
    Private Sub numHysteresisTripCCh1_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripCCh1.ValueChanged
        dataArray(54) = LSB(Convert.ToInt32(numHysteresisTripCCh1.Value))
        dataArray(55) = MSB(Convert.ToInt32(numHysteresisTripCCh1.Value))
    End Sub

    ''' <summary>
    ''' Pair 68/69 is offset +3/+4 from channel 2 trip A's block start at 65.
    ''' </summary>
    Private Sub numHysteresisTripACh2_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripACh2.ValueChanged
        dataArray(68) = LSB(Convert.ToInt32(numHysteresisTripACh2.Value))
        dataArray(69) = MSB(Convert.ToInt32(numHysteresisTripACh2.Value))
    End Sub

    ''' <summary>
    ''' Pair 80/81 is offset +3/+4 from channel 2 trip B's block start at 77.
    ''' </summary>
    Private Sub numHysteresisTripBCh2_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripBCh2.ValueChanged
        dataArray(80) = LSB(Convert.ToInt32(numHysteresisTripBCh2.Value))
        dataArray(81) = MSB(Convert.ToInt32(numHysteresisTripBCh2.Value))
    End Sub

    ''' <summary>
    ''' Pair 92/93 is offset +3/+4 from channel 2 trip C's block start at 89.
    ''' </summary>
    Private Sub numHysteresisTripCCh2_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripCCh2.ValueChanged
        dataArray(92) = LSB(Convert.ToInt32(numHysteresisTripCCh2.Value))
        dataArray(93) = MSB(Convert.ToInt32(numHysteresisTripCCh2.Value))
    End Sub

    ''' <summary>
    ''' Pair 106/107 is offset +3/+4 from channel 3 trip A's block start at 103.
    ''' </summary>
    Private Sub numHysteresisTripACh3_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripACh3.ValueChanged
        dataArray(106) = LSB(Convert.ToInt32(numHysteresisTripACh3.Value))
        dataArray(107) = MSB(Convert.ToInt32(numHysteresisTripACh3.Value))
    End Sub

    ''' <summary>
    ''' Pair 118/119 is offset +3/+4 from channel 3 trip B's block start at 115.
    ''' </summary>
    Private Sub numHysteresisTripBCh3_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripBCh3.ValueChanged
        dataArray(118) = LSB(Convert.ToInt32(numHysteresisTripBCh3.Value))
        dataArray(119) = MSB(Convert.ToInt32(numHysteresisTripBCh3.Value))
    End Sub

    ''' <summary>
    ''' Pair 130/131 is offset +3/+4 from channel 3 trip C's block start at 127.
    ''' </summary>
    Private Sub numHysteresisTripCCh3_ValueChanged(sender As Object, e As EventArgs) Handles numHysteresisTripCCh3.ValueChanged
        dataArray(130) = LSB(Convert.ToInt32(numHysteresisTripCCh3.Value))
        dataArray(131) = MSB(Convert.ToInt32(numHysteresisTripCCh3.Value))
    End Sub

    ''' <summary>
    ''' The sensor flag sits at the very start of each trip block, here 27 for channel 1 trip A.
    ''' Checked writes 1 and unchecked writes 0, and unlike the output handlers no grid label is
    ''' touched.
    ''' </summary>
    Private Sub chkSensorTripACh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripACh1.CheckedChanged
        If chkSensorTripACh1.Checked Then
            dataArray(27) = &H1
        Else
            dataArray(27) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 1 trip B, 27 + 12 = 39.
    ''' </summary>
    Private Sub chkSensorTripBCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripBCh1.CheckedChanged
        If chkSensorTripBCh1.Checked Then
            dataArray(39) = &H1
        Else
            dataArray(39) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 1 trip C, 39 + 12 = 51.
    ''' </summary>
    Private Sub chkSensorTripCCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripCCh1.CheckedChanged
        If chkSensorTripCCh1.Checked Then
            dataArray(51) = &H1
        Else
            dataArray(51) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 2 trip A, 27 + 38 = 65.
    ''' </summary>
    Private Sub chkSensorTripACh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripACh2.CheckedChanged
        If chkSensorTripACh2.Checked Then
            dataArray(65) = &H1
        Else
            dataArray(65) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 2 trip B, 65 + 12 = 77.
    ''' </summary>
    Private Sub chkSensorTripBCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripBCh2.CheckedChanged
        If chkSensorTripBCh2.Checked Then
            dataArray(77) = &H1
        Else
            dataArray(77) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 2 trip C, 77 + 12 = 89.
    ''' </summary>
    Private Sub chkSensorTripCCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripCCh2.CheckedChanged
        If chkSensorTripCCh2.Checked Then
            dataArray(89) = &H1
        Else
            dataArray(89) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 3 trip A, 65 + 38 = 103.
    ''' </summary>
    Private Sub chkSensorTripACh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripACh3.CheckedChanged
        If chkSensorTripACh3.Checked Then
            dataArray(103) = &H1
        Else
            dataArray(103) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 3 trip B, 103 + 12 = 115.
    ''' </summary>
    Private Sub chkSensorTripBCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripBCh3.CheckedChanged
        If chkSensorTripBCh3.Checked Then
            dataArray(115) = &H1
        Else
            dataArray(115) = &H0
        End If
    End Sub

    ''' <summary>
    ''' Block start of channel 3 trip C, 115 + 12 = 127.
    ''' </summary>
    Private Sub chkSensorTripCCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSensorTripCCh3.CheckedChanged
        If chkSensorTripCCh3.Checked Then
            dataArray(127) = &H1
        Else
            dataArray(127) = &H0
        End If
    End Sub

    ''' <summary>
    ''' The fan output flag is at block offset +6, so channel 1 trip A uses 27 + 6 = 33. When
    ''' checked, the grid cell shows the trip's setpoint, then units, a space and the arrow in
    ''' HighLow(0); for a setpoint of 25 and an up arrow that is "25", the units text, then " ↑".
    ''' When unchecked the cell shows "-".
    ''' </summary>
    Private Sub chkFanTripACh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripACh1.CheckedChanged
        If chkFanTripACh1.Checked Then
            dataArray(33) = &H1
            ' HighLow(0) must already hold the arrow for this trip; it is set by
            ' cboTripConditionTripACh1_SelectedIndexChanged.
            grdCh1FanA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            dataArray(33) = &H0
            grdCh1FanA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag for channel 1 trip B is at 39 + 6 = 45, and HighLow index is (1 − 1) × 3 + 1 = 1.
    ''' </summary>
    Private Sub chkFanTripBCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripBCh1.CheckedChanged
        If chkFanTripBCh1.Checked Then
            dataArray(45) = &H1
            grdCh1FanB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            dataArray(45) = &H0
            grdCh1FanB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 51 + 6 = 57, with HighLow index (1 − 1) × 3 + 2 = 2 for channel 1 trip C.
    ''' </summary>
    Private Sub chkFanTripCCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripCCh1.CheckedChanged
        If chkFanTripCCh1.Checked Then
            dataArray(57) = &H1
            grdCh1FanC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            dataArray(57) = &H0
            grdCh1FanC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 65 + 6 = 71, with HighLow index (2 − 1) × 3 + 0 = 3 for channel 2 trip A.
    ''' </summary>
    Private Sub chkFanTripACh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripACh2.CheckedChanged
        If chkFanTripACh2.Checked Then
            dataArray(71) = &H1
            grdCh2FanA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            dataArray(71) = &H0
            grdCh2FanA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 77 + 6 = 83, with HighLow index 4 for channel 2 trip B.
    ''' </summary>
    Private Sub chkFanTripBCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripBCh2.CheckedChanged
        If chkFanTripBCh2.Checked Then
            dataArray(83) = &H1
            grdCh2FanB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            dataArray(83) = &H0
            grdCh2FanB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 89 + 6 = 95, with HighLow index 5 for channel 2 trip C.
    ''' </summary>
    Private Sub chkFanTripCCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripCCh2.CheckedChanged
        If chkFanTripCCh2.Checked Then
            dataArray(95) = &H1
            grdCh2FanC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            dataArray(95) = &H0
            grdCh2FanC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 103 + 6 = 109, with HighLow index (3 − 1) × 3 + 0 = 6 for channel 3 trip A.
    ''' </summary>
    Private Sub chkFanTripACh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripACh3.CheckedChanged
        If chkFanTripACh3.Checked Then
            dataArray(109) = &H1
            grdCh3FanA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            dataArray(109) = &H0
            grdCh3FanA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 115 + 6 = 121, with HighLow index 7 for channel 3 trip B.
    ''' </summary>
    Private Sub chkFanTripBCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripBCh3.CheckedChanged
        If chkFanTripBCh3.Checked Then
            dataArray(121) = &H1
            grdCh3FanB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            dataArray(121) = &H0
            grdCh3FanB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Fan flag at 127 + 6 = 133, with HighLow index (3 − 1) × 3 + 2 = 8, the last slot, for
    ''' channel 3 trip C.
    ''' </summary>
    Private Sub chkFanTripCCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkFanTripCCh3.CheckedChanged
        If chkFanTripCCh3.Checked Then
            dataArray(133) = &H1
            grdCh3FanC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            dataArray(133) = &H0
            grdCh3FanC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' The alarm flag is at block offset +8, after the trip flag at +7, even though the alarm
    ''' handlers come first in this file. Channel 1 trip A therefore uses 27 + 8 = 35, and its grid
    ''' cell follows the same text rule as the fan cell.
    ''' </summary>
    Private Sub chkAlarmTripACh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripACh1.CheckedChanged
        If chkAlarmTripACh1.Checked Then
            dataArray(35) = &H1
            grdCh1AlarmA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            dataArray(35) = &H0
            grdCh1AlarmA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 39 + 8 = 47, with HighLow(1).
    ''' </summary>
    Private Sub chkAlarmTripBCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripBCh1.CheckedChanged
        If chkAlarmTripBCh1.Checked Then
            dataArray(47) = &H1
            grdCh1AlarmB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            dataArray(47) = &H0
            grdCh1AlarmB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 51 + 8 = 59, with HighLow(2).
    ''' </summary>
    Private Sub chkAlarmTripCCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripCCh1.CheckedChanged
        If chkAlarmTripCCh1.Checked Then
            dataArray(59) = &H1
            grdCh1AlarmC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            dataArray(59) = &H0
            grdCh1AlarmC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 65 + 8 = 73, with HighLow(3).
    ''' </summary>
    Private Sub chkAlarmTripACh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripACh2.CheckedChanged
        If chkAlarmTripACh2.Checked Then
            dataArray(73) = &H1
            grdCh2AlarmA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            dataArray(73) = &H0
            grdCh2AlarmA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 77 + 8 = 85, with HighLow(4).
    ''' </summary>
    Private Sub chkAlarmTripBCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripBCh2.CheckedChanged
        If chkAlarmTripBCh2.Checked Then
            dataArray(85) = &H1
            grdCh2AlarmB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            dataArray(85) = &H0
            grdCh2AlarmB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 89 + 8 = 97, with HighLow(5).
    ''' </summary>
    Private Sub chkAlarmTripCCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripCCh2.CheckedChanged
        If chkAlarmTripCCh2.Checked Then
            dataArray(97) = &H1
            grdCh2AlarmC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            dataArray(97) = &H0
            grdCh2AlarmC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 103 + 8 = 111, with HighLow(6).
    ''' </summary>
    Private Sub chkAlarmTripACh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripACh3.CheckedChanged
        If chkAlarmTripACh3.Checked Then
            dataArray(111) = &H1
            grdCh3AlarmA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            dataArray(111) = &H0
            grdCh3AlarmA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 115 + 8 = 123, with HighLow(7).
    ''' </summary>
    Private Sub chkAlarmTripBCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripBCh3.CheckedChanged
        If chkAlarmTripBCh3.Checked Then
            dataArray(123) = &H1
            grdCh3AlarmB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            dataArray(123) = &H0
            grdCh3AlarmB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Alarm flag at 127 + 8 = 135, with HighLow(8).
    ''' </summary>
    Private Sub chkAlarmTripCCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlarmTripCCh3.CheckedChanged
        If chkAlarmTripCCh3.Checked Then
            dataArray(135) = &H1
            grdCh3AlarmC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            dataArray(135) = &H0
            grdCh3AlarmC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' The trip output flag is at block offset +7, so channel 1 trip A uses 27 + 7 = 34. This sits
    ''' between the fan byte at 33 and the alarm byte at 35.
    ''' </summary>
    Private Sub chkTripTripACh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripACh1.CheckedChanged

        If chkTripTripACh1.Checked Then
            dataArray(34) = &H1
            grdCh1TripA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            dataArray(34) = &H0
            grdCh1TripA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 39 + 7 = 46, with HighLow(1).
    ''' </summary>
    Private Sub chkTripTripBCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripBCh1.CheckedChanged
        If chkTripTripBCh1.Checked Then
            dataArray(46) = &H1
            grdCh1TripB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            dataArray(46) = &H0
            grdCh1TripB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 51 + 7 = 58, with HighLow(2).
    ''' </summary>
    Private Sub chkTripTripCCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripCCh1.CheckedChanged
        If chkTripTripCCh1.Checked Then
            dataArray(58) = &H1
            grdCh1TripC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            dataArray(58) = &H0
            grdCh1TripC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 65 + 7 = 72, with HighLow(3).
    ''' </summary>
    Private Sub chkTripTripACh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripACh2.CheckedChanged
        If chkTripTripACh2.Checked Then
            dataArray(72) = &H1
            grdCh2TripA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            dataArray(72) = &H0
            grdCh2TripA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 77 + 7 = 84, with HighLow(4).
    ''' </summary>
    Private Sub chkTripTripBCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripBCh2.CheckedChanged
        If chkTripTripBCh2.Checked Then
            dataArray(84) = &H1
            grdCh2TripB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            dataArray(84) = &H0
            grdCh2TripB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 89 + 7 = 96, with HighLow(5).
    ''' </summary>
    Private Sub chkTripTripCCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripCCh2.CheckedChanged
        If chkTripTripCCh2.Checked Then
            dataArray(96) = &H1
            grdCh2TripC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            dataArray(96) = &H0
            grdCh2TripC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 103 + 7 = 110, with HighLow(6).
    ''' </summary>
    Private Sub chkTripTripACh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripACh3.CheckedChanged
        If chkTripTripACh3.Checked Then
            dataArray(110) = &H1
            grdCh3TripA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            dataArray(110) = &H0
            grdCh3TripA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 115 + 7 = 122, with HighLow(7).
    ''' </summary>
    Private Sub chkTripTripBCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripBCh3.CheckedChanged
        If chkTripTripBCh3.Checked Then
            dataArray(122) = &H1
            grdCh3TripB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            dataArray(122) = &H0
            grdCh3TripB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Trip flag at 127 + 7 = 134, with HighLow(8).
    ''' </summary>
    Private Sub chkTripTripCCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTripTripCCh3.CheckedChanged
        If chkTripTripCCh3.Checked Then
            dataArray(134) = &H1
            grdCh3TripC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            dataArray(134) = &H0
            grdCh3TripC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' The buzzer flag is the last output in a block, at offset +9, so channel 1 trip A uses 27 + 9
    ''' = 36. The clear-condition flag follows at +10.
    ''' </summary>
    Private Sub chkBuzzerTripACh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripACh1.CheckedChanged
        If chkBuzzerTripACh1.Checked Then
            dataArray(36) = &H1
            grdCh1BuzzerA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            dataArray(36) = &H0
            grdCh1BuzzerA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 39 + 9 = 48, with HighLow(1).
    ''' </summary>
    Private Sub chkBuzzerTripBCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripBCh1.CheckedChanged
        If chkBuzzerTripBCh1.Checked Then
            dataArray(48) = &H1
            grdCh1BuzzerB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            dataArray(48) = &H0
            grdCh1BuzzerB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 51 + 9 = 60, with HighLow(2).
    ''' </summary>
    Private Sub chkBuzzerTripCCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripCCh1.CheckedChanged
        If chkBuzzerTripCCh1.Checked Then
            dataArray(60) = &H1
            grdCh1BuzzerC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            dataArray(60) = &H0
            grdCh1BuzzerC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 65 + 9 = 74, with HighLow(3).
    ''' </summary>
    Private Sub chkBuzzerTripACh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripACh2.CheckedChanged
        If chkBuzzerTripACh2.Checked Then
            dataArray(74) = &H1
            grdCh2BuzzerA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            dataArray(74) = &H0
            grdCh2BuzzerA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 77 + 9 = 86, with HighLow(4).
    ''' </summary>
    Private Sub chkBuzzerTripBCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripBCh2.CheckedChanged
        If chkBuzzerTripBCh2.Checked Then
            dataArray(86) = &H1
            grdCh2BuzzerB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            dataArray(86) = &H0
            grdCh2BuzzerB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 89 + 9 = 98, with HighLow(5).
    ''' </summary>
    Private Sub chkBuzzerTripCCh2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripCCh2.CheckedChanged
        If chkBuzzerTripCCh2.Checked Then
            dataArray(98) = &H1
            grdCh2BuzzerC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            dataArray(98) = &H0
            grdCh2BuzzerC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 103 + 9 = 112, with HighLow(6).
    ''' </summary>
    Private Sub chkBuzzerTripACh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripACh3.CheckedChanged
        If chkBuzzerTripACh3.Checked Then
            dataArray(112) = &H1
            grdCh3BuzzerA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            dataArray(112) = &H0
            grdCh3BuzzerA.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 115 + 9 = 124, with HighLow(7).
    ''' </summary>
    Private Sub chkBuzzerTripBCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripBCh3.CheckedChanged
        If chkBuzzerTripBCh3.Checked Then
            dataArray(124) = &H1
            grdCh3BuzzerB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            dataArray(124) = &H0
            grdCh3BuzzerB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Buzzer flag at 127 + 9 = 136, with HighLow(8).
    ''' </summary>
    Private Sub chkBuzzerTripCCh3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBuzzerTripCCh3.CheckedChanged
        If chkBuzzerTripCCh3.Checked Then
            dataArray(136) = &H1
            grdCh3BuzzerC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            dataArray(136) = &H0
            grdCh3BuzzerC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' The trip condition for channel 1 trip A is stored at block offset +5 (27 + 5 = 32). Only
    ''' SelectedIndex 1 gives byte 1 and the down arrow. Every other index, including −1 when
    ''' nothing is selected, gives byte 0 and the up arrow, so the byte and the arrow always agree.
    ''' </summary>
    Private Sub cboTripConditionTripACh1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTripConditionTripACh1.SelectedIndexChanged
        If cboTripConditionTripACh1.SelectedIndex = 1 Then
            dataArray(32) = &H1
            HighLow(0) = "↓"
        Else
            dataArray(32) = &H0
            HighLow(0) = "↑"
        End If

        ' All four output cells of this trip are rebuilt because each holds the arrow inside its
        ' text. The output handlers read HighLow only when their own check box changes, so
        ' skipping this would leave the previous arrow in any checked cell.
        If chkFanTripACh1.Checked Then
            grdCh1FanA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            grdCh1FanA.Text = "-"
        End If
        ' Each cell is rebuilt from its check box's current state, so an unchecked output stays
        ' "-" whatever the new direction.
        If chkAlarmTripACh1.Checked Then
            grdCh1AlarmA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            grdCh1AlarmA.Text = "-"
        End If
        If chkTripTripACh1.Checked Then
            grdCh1TripA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            grdCh1TripA.Text = "-"
        End If
        If chkBuzzerTripACh1.Checked Then
            grdCh1BuzzerA.Text = numSetpointTripACh1.Value.ToString + units + " " + HighLow(0)
        Else
            grdCh1BuzzerA.Text = "-"
        End If

    End Sub

    ''' <summary>
    ''' Channel 1 trip B's condition byte is at 39 + 5 = 44, and its arrow is in HighLow(1). It
    ''' follows the same index rule as trip A.
    ''' </summary>
    Private Sub cboTripConditionTripBCh1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTripConditionTripBCh1.SelectedIndexChanged
        If cboTripConditionTripBCh1.SelectedIndex = 1 Then
            dataArray(44) = &H1
            HighLow(1) = "↓"
        Else
            dataArray(44) = &H0
            HighLow(1) = "↑"
        End If

        ' These rebuilds must run after HighLow(1) is assigned above, or they would format the old
        ' arrow.
        If chkFanTripBCh1.Checked Then
            grdCh1FanB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            grdCh1FanB.Text = "-"
        End If
        If chkAlarmTripBCh1.Checked Then
            grdCh1AlarmB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            grdCh1AlarmB.Text = "-"
        End If
        If chkTripTripBCh1.Checked Then
            grdCh1TripB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            grdCh1TripB.Text = "-"
        End If
        If chkBuzzerTripBCh1.Checked Then
            grdCh1BuzzerB.Text = numSetpointTripBCh1.Value.ToString + units + " " + HighLow(1)
        Else
            grdCh1BuzzerB.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Channel 1 trip C's condition byte is at 51 + 5 = 56, and its arrow is in HighLow(2).
    ''' </summary>
    Private Sub cboTripConditionTripCCh1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTripConditionTripCCh1.SelectedIndexChanged
        If cboTripConditionTripCCh1.SelectedIndex = 1 Then
            dataArray(56) = &H1
            HighLow(2) = "↓"
        Else
            dataArray(56) = &H0
            HighLow(2) = "↑"
        End If

        ' Refreshes the fan, alarm, trip and buzzer cells of channel 1 trip C with the new arrow.
        If chkFanTripCCh1.Checked Then
            grdCh1FanC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            grdCh1FanC.Text = "-"
        End If
        If chkAlarmTripCCh1.Checked Then
            grdCh1AlarmC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            grdCh1AlarmC.Text = "-"
        End If
        If chkTripTripCCh1.Checked Then
            grdCh1TripC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            grdCh1TripC.Text = "-"
        End If
        If chkBuzzerTripCCh1.Checked Then
            grdCh1BuzzerC.Text = numSetpointTripCCh1.Value.ToString + units + " " + HighLow(2)
        Else
            grdCh1BuzzerC.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Channel 2 trip A's condition byte is at 65 + 5 = 70, and its arrow is in HighLow(3), from (2
    ''' − 1) × 3 + 0.
    ''' </summary>
    Private Sub cboTripConditionTripACh2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTripConditionTripACh2.SelectedIndexChanged
        If cboTripConditionTripACh2.SelectedIndex = 1 Then
            dataArray(70) = &H1
            HighLow(3) = "↓"
        Else
            dataArray(70) = &H0
            HighLow(3) = "↑"
        End If

        ' Same four-cell refresh, reading numSetpointTripACh2 for the value shown.
        If chkFanTripACh2.Checked Then
            grdCh2FanA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            grdCh2FanA.Text = "-"
        End If
        If chkAlarmTripACh2.Checked Then
            grdCh2AlarmA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            grdCh2AlarmA.Text = "-"
        End If
        If chkTripTripACh2.Checked Then
            grdCh2TripA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            grdCh2TripA.Text = "-"
        End If
        If chkBuzzerTripACh2.Checked Then
            grdCh2BuzzerA.Text = numSetpointTripACh2.Value.ToString + units + " " + HighLow(3)
        Else
            grdCh2BuzzerA.Text = "-"
        End If

    End Sub

    ''' <summary>
    ''' Channel 2 trip B's condition byte is at 77 + 5 = 82, and its arrow is in HighLow(4). An
    ''' index of 0 or 2 both give byte 0 and "↑".
    ''' </summary>
    Private Sub cboTripConditionTripBCh2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTripConditionTripBCh2.SelectedIndexChanged
        If cboTripConditionTripBCh2.SelectedIndex = 1 Then
            dataArray(82) = &H1
            HighLow(4) = "↓"
        Else
            dataArray(82) = &H0
            HighLow(4) = "↑"
        End If

        ' The rebuilt cells use numSetpointTripBCh2 and HighLow(4), the same pair the channel 2
        ' trip B output handlers use, so both routes produce identical text.
        If chkFanTripBCh2.Checked Then
            grdCh2FanB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            grdCh2FanB.Text = "-"
        End If
        If chkAlarmTripBCh2.Checked Then
            grdCh2AlarmB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            grdCh2AlarmB.Text = "-"
        End If
        If chkTripTripBCh2.Checked Then
            grdCh2TripB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            grdCh2TripB.Text = "-"
        End If
        If chkBuzzerTripBCh2.Checked Then
            grdCh2BuzzerB.Text = numSetpointTripBCh2.Value.ToString + units + " " + HighLow(4)
        Else
            grdCh2BuzzerB.Text = "-"
        End If

    End Sub


End Class
