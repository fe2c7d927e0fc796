Imports System.IO
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Threading

Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

    '=============================================================================================================
    'Name:       cboTripConditionTripCCh2_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Trip Condition of Trip C for Channel 2 Setpoint Pair is changed
    '=============================================================================================================

    Private Sub cboTripConditionTripCCh2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTripConditionTripCCh2.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboTripConditionTripCCh2.SelectedIndex = 1 Then    'if setting to high
            dataArray(94) = 1
            ' Element 94 holds 1 for a high trip and 0 for a low one. HighLow counts three trips
            ' per channel from 0, so channel 2, trip C is slot (2 - 1) * 3 + 2 = 5.
            HighLow(5) = "↓"   'store high/low status for this channel setting
        Else                                        'if setting to low
            ' Any index other than 1, including -1 when nothing is selected, falls through to the
            ' low setting.
            dataArray(94) = 0
            HighLow(5) = "↑"   'store high/low status for this channel setting
        End If

        'Update Setpoint Pairs Display Output Tab
        'Remember: '-' means specified output parameter is disabled, '↑' indicates low trip text color
        If chkFanTripCCh2.Checked = True Then
            ' Each enabled output shows setpoint, unit and arrow; for example, a setpoint of 150
            ' in Celsius with the high condition reads "150°C ↓". Only this trip's four cells are
            ' refreshed here.
            grdCh2FanC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            grdCh2FanC.Text = "-"
        End If

        If chkAlarmTripCCh2.Checked = True Then
            grdCh2AlarmC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            grdCh2AlarmC.Text = "-"
        End If

        If chkTripTripCCh2.Checked = True Then
            grdCh2TripC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            grdCh2TripC.Text = "-"
        End If

        If chkBuzzerTripCCh2.Checked = True Then
            grdCh2BuzzerC.Text = numSetpointTripCCh2.Value.ToString + units + " " + HighLow(5)
        Else
            grdCh2BuzzerC.Text = "-"
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboTripConditionTripACh3_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Trip Condition of Trip A for Channel 3 Setpoint Pair is changed
    '=============================================================================================================

    Private Sub cboTripConditionTripACh3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTripConditionTripACh3.SelectedIndexChanged
        'Set control array data element corresponding to this control to appropriate value
        If cboTripConditionTripACh3.SelectedIndex = 1 Then    'if setting to high
            ' For channel 3 the trip-condition elements are 12 apart: trip A at 108, B at 120 and
            ' C at 132.
            dataArray(108) = 1
            ' Slot 6 is channel 3, trip A: (3 - 1) * 3 + 0.
            HighLow(6) = "↓"   'store high/low status for this channel setting
        Else                                        'if setting to low
            dataArray(108) = 0
            HighLow(6) = "↑"   'store high/low status for this channel setting
        End If

        'Update Setpoint Pairs Display Output Tab
        'Remember: '-' means specified output parameter is disabled, '↑' indicates low trip text color
        If chkFanTripACh3.Checked = True Then
            grdCh3FanA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            grdCh3FanA.Text = "-"
        End If

        If chkAlarmTripACh3.Checked = True Then
            grdCh3AlarmA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            grdCh3AlarmA.Text = "-"
        End If

        If chkTripTripACh3.Checked = True Then
            grdCh3TripA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            grdCh3TripA.Text = "-"
        End If

        If chkBuzzerTripACh3.Checked = True Then
            grdCh3BuzzerA.Text = numSetpointTripACh3.Value.ToString + units + " " + HighLow(6)
        Else
            grdCh3BuzzerA.Text = "-"
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboTripConditionTripBCh3_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Trip Condition of Trip B for Channel 3 Setpoint Pair is changed
    '=============================================================================================================

    Private Sub cboTripConditionTripBCh3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTripConditionTripBCh3.SelectedIndexChanged
        'Set control array data element corresponding to this control to appropriate value
        If cboTripConditionTripBCh3.SelectedIndex = 1 Then    'if setting to high
            dataArray(120) = 1
            ' Slot 7 is channel 3, trip B: (3 - 1) * 3 + 1.
            HighLow(7) = "↓"   'store high/low status for this channel setting
        Else                                        'if setting to low
            dataArray(120) = 0
            HighLow(7) = "↑"   'store high/low status for this channel setting
        End If

        'Update Setpoint Pairs Display Output Tab
        'Remember: '-' means specified output parameter is disabled, '↑' indicates low trip text color
        If chkFanTripBCh3.Checked = True Then
            grdCh3FanB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            grdCh3FanB.Text = "-"
        End If

        If chkAlarmTripBCh3.Checked = True Then
            grdCh3AlarmB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            grdCh3AlarmB.Text = "-"
        End If

        If chkTripTripBCh3.Checked = True Then
            grdCh3TripB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            grdCh3TripB.Text = "-"
        End If

        If chkBuzzerTripBCh3.Checked = True Then
            grdCh3BuzzerB.Text = numSetpointTripBCh3.Value.ToString + units + " " + HighLow(7)
        Else
            grdCh3BuzzerB.Text = "-"
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboTripConditionTripCCh3_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Trip Condition of Trip C for Channel 3 Setpoint Pair is changed
    '=============================================================================================================

    Private Sub cboTripConditionTripCCh3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTripConditionTripCCh3.SelectedIndexChanged
        'Set control array data element corresponding to this control to appropriate value
        If cboTripConditionTripCCh3.SelectedIndex = 1 Then    'if setting to high
            dataArray(132) = 1
            ' Slot 8, the last in HighLow, is channel 3, trip C.
            HighLow(8) = "↓"   'store high/low status for this channel setting
        Else                                        'if setting to low
            dataArray(132) = 0
            HighLow(8) = "↑"   'store high/low status for this channel setting
        End If

        'Update Setpoint Pairs Display Output Tab
        'Remember: '-' means specified output parameter is disabled, '↑' indicates low trip text color
        If chkFanTripCCh3.Checked = True Then
            grdCh3FanC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            grdCh3FanC.Text = "-"
        End If

        If chkAlarmTripCCh3.Checked = True Then
            grdCh3AlarmC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            grdCh3AlarmC.Text = "-"
        End If

        If chkTripTripCCh3.Checked = True Then
            grdCh3TripC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            grdCh3TripC.Text = "-"
        End If

        If chkBuzzerTripCCh3.Checked = True Then
            grdCh3BuzzerC.Text = numSetpointTripCCh3.Value.ToString + units + " " + HighLow(8)
        Else
            grdCh3BuzzerC.Text = "-"
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboCh1Input_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 1 input selection changes
    '=============================================================================================================

    Private Sub cboCh1Input_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboCh1Input.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboCh1Input.SelectedIndex = 0 Then 'if setting to C type thermocouple
            ' The list index is stored as the input type code, 0 to 4, in the same order as the
            ' list entries.
            dataArray(24) = 0
        ElseIf cboCh1Input.SelectedIndex = 1 Then 'if setting to J type thermocouple
            dataArray(24) = 1
        ElseIf cboCh1Input.SelectedIndex = 2 Then 'if setting to K type thermocouple
            dataArray(24) = 2
        ElseIf cboCh1Input.SelectedIndex = 3 Then 'if setting to DIN RTD
            dataArray(24) = 3
        Else                                                'if setting to Pt100 385 RTD
            ' Index 4, any later entry and -1 with nothing selected all store 4.
            dataArray(24) = 4
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboCh2Input_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 2 input selection changes
    '=============================================================================================================

    Private Sub cboCh2Input_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboCh2Input.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboCh2Input.SelectedIndex = 0 Then 'if setting to C type thermocouple
            ' Channel 2's input type is element 62, which is 38 after channel 1's at 24; channel
            ' 3's follows another 38 later, at 100.
            dataArray(62) = 0
        ElseIf cboCh2Input.SelectedIndex = 1 Then 'if setting to J type thermocouple
            dataArray(62) = 1
        ElseIf cboCh2Input.SelectedIndex = 2 Then 'if setting to K type thermocouple
            dataArray(62) = 2
        ElseIf cboCh2Input.SelectedIndex = 3 Then 'if setting to DIN RTD
            dataArray(62) = 3
        Else                                                'if setting to Pt100 385 RTD
            dataArray(62) = 4
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboCh3Input_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 3 input selection changes
    '=============================================================================================================

    Private Sub cboCh3Input_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboCh3Input.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboCh3Input.SelectedIndex = 0 Then 'if setting to C type thermocouple
            dataArray(100) = 0
        ElseIf cboCh3Input.SelectedIndex = 1 Then 'if setting to J type thermocouple
            dataArray(100) = 1
        ElseIf cboCh3Input.SelectedIndex = 2 Then 'if setting to K type thermocouple
            dataArray(100) = 2
        ElseIf cboCh3Input.SelectedIndex = 3 Then 'if setting to DIN RTD
            dataArray(100) = 3
        Else                                                'if setting to Pt100 385 RTD
            dataArray(100) = 4
        End If
    End Sub

    '=============================================================================================================
    'Name:       numCh1Offset_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 1 offset selection changes
    '=============================================================================================================

    Private Sub numCh1Offset_ValueChanged(sender As Object, e As System.EventArgs) Handles numCh1Offset.ValueChanged
        'Set control array data element corresponding to this control to appropriate value
        'Is this numeric up down control - highest numeric value is 250 - only use LSB value
        dataArray(25) = LSB(numCh1Offset.Value)

    End Sub
    '=============================================================================================================
    'Name:       numCh2Offset_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 2 offset selection changes
    '=============================================================================================================

    Private Sub numCh2Offset_ValueChanged(sender As Object, e As System.EventArgs) Handles numCh2Offset.ValueChanged
        ' Only the low byte of the offset is stored, as for channels 1 and 3. Each channel's
        ' offset sits right after its input type, here at 63.
        dataArray(63) = LSB(numCh2Offset.Value)
    End Sub

    '=============================================================================================================
    'Name:       numCh3Offset_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Channel 3 offset selection changes
    '=============================================================================================================

    Private Sub numCh3Offset_ValueChanged(sender As Object, e As System.EventArgs) Handles numCh3Offset.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'Is this numeric up down control - highest numeric value is 250 - only use LSB value
        dataArray(101) = LSB(numCh3Offset.Value)

    End Sub

    '=============================================================================================================
    'Name:       rdoC_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Display Temperature Unit = C radio button is selected
    '=============================================================================================================

    Private Sub rdoC_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoC.CheckedChanged
        If rdoC.Checked = True Then
            ' Unchecking the other button raises its CheckedChanged. That handler acts only when
            ' its own button is checked, so it cannot overwrite dataArray(0) or units.
            rdoF.Checked = False     'uncheck the other radio button corresponding to F

            'Set control array data element corresponding to this control to appropriate value
            dataArray(0) = 1

            ' units and units_nodegree are set before the setpoints are nudged below, so code
            ' reacting to those changes already sees the new unit text.
            units = "°C"    'define application-wide variable to store current display temperature units setting 
            units_nodegree = "(Deg. C)"    'used to add unit to methods used in computing deviation measurement
            'Set Zero, Span, Setpoint numeric up down controls to operate in Celsius
            numZero.Maximum = 250
            numZero.Minimum = -50
            ' After a unit switch, the span Maximum keeps this fixed value until numZero's value
            ' next changes. At that point numZero_ValueChanged narrows it to 300 minus the zero.
            numSpan.Maximum = 350
            numSpan.Minimum = 50
            ' Setting a Maximum below the current Value makes the control pull Value down to that
            ' Maximum, so a setpoint of 500 left from Fahrenheit becomes 300 here and is not
            ' converted.
            numSetpointTripACh1.Maximum = 300
            numSetpointTripACh1.Minimum = -50
            numSetpointTripBCh1.Maximum = 300
            numSetpointTripBCh1.Minimum = -50
            numSetpointTripCCh1.Maximum = 300
            numSetpointTripCCh1.Minimum = -50

            numSetpointTripACh2.Maximum = 300
            numSetpointTripACh2.Minimum = -50
            numSetpointTripBCh2.Maximum = 300
            numSetpointTripBCh2.Minimum = -50
            numSetpointTripCCh2.Maximum = 300
            numSetpointTripCCh2.Minimum = -50

            numSetpointTripACh3.Maximum = 300
            numSetpointTripACh3.Minimum = -50
            numSetpointTripBCh3.Maximum = 300
            numSetpointTripBCh3.Minimum = -50
            numSetpointTripCCh3.Maximum = 300
            numSetpointTripCCh3.Minimum = -50

            'Convert back and forth to neutralize round-off error
            numSetpointTripACh1.Value = If(numSetpointTripACh1.Value > numSetpointTripACh1.Minimum, numSetpointTripACh1.Value - 1, numSetpointTripACh1.Maximum)
            numSetpointTripBCh1.Value = If(numSetpointTripBCh1.Value > numSetpointTripBCh1.Minimum, numSetpointTripBCh1.Value - 1, numSetpointTripBCh1.Maximum)
            numSetpointTripCCh1.Value = If(numSetpointTripCCh1.Value > numSetpointTripCCh1.Minimum, numSetpointTripCCh1.Value - 1, numSetpointTripCCh1.Maximum)

            numSetpointTripACh2.Value = If(numSetpointTripACh2.Value > numSetpointTripACh2.Minimum, numSetpointTripACh2.Value - 1, numSetpointTripACh2.Maximum)
            numSetpointTripBCh2.Value = If(numSetpointTripBCh2.Value > numSetpointTripBCh2.Minimum, numSetpointTripBCh2.Value - 1, numSetpointTripBCh2.Maximum)
            numSetpointTripCCh2.Value = If(numSetpointTripCCh2.Value > numSetpointTripCCh2.Minimum, numSetpointTripCCh2.Value - 1, numSetpointTripCCh2.Maximum)

            numSetpointTripACh3.Value = If(numSetpointTripACh3.Value > numSetpointTripACh3.Minimum, numSetpointTripACh3.Value - 1, numSetpointTripACh3.Maximum)
            numSetpointTripBCh3.Value = If(numSetpointTripBCh3.Value > numSetpointTripBCh3.Minimum, numSetpointTripBCh3.Value - 1, numSetpointTripBCh3.Maximum)
            numSetpointTripCCh3.Value = If(numSetpointTripCCh3.Value > numSetpointTripCCh3.Minimum, numSetpointTripCCh3.Value - 1, numSetpointTripCCh3.Maximum)

            ' The -1 pass and this +1 pass leave each setpoint where it started, but a
            ' NumericUpDown raises ValueChanged only when Value really changes, so the two steps
            ' make every setpoint raise its change event after the unit switch. A setpoint held at
            ' its Minimum (as one of -50 °F or below is) goes to its Maximum and back instead.
            numSetpointTripACh1.Value = If(numSetpointTripACh1.Value < numSetpointTripACh1.Maximum, numSetpointTripACh1.Value + 1, numSetpointTripACh1.Minimum)
            numSetpointTripBCh1.Value = If(numSetpointTripBCh1.Value < numSetpointTripBCh1.Maximum, numSetpointTripBCh1.Value + 1, numSetpointTripBCh1.Minimum)
            numSetpointTripCCh1.Value = If(numSetpointTripCCh1.Value < numSetpointTripCCh1.Maximum, numSetpointTripCCh1.Value + 1, numSetpointTripCCh1.Minimum)

            numSetpointTripACh2.Value = If(numSetpointTripACh2.Value < numSetpointTripACh2.Maximum, numSetpointTripACh2.Value + 1, numSetpointTripACh2.Minimum)
            numSetpointTripBCh2.Value = If(numSetpointTripBCh2.Value < numSetpointTripBCh2.Maximum, numSetpointTripBCh2.Value + 1, numSetpointTripBCh2.Minimum)
            numSetpointTripCCh2.Value = If(numSetpointTripCCh2.Value < numSetpointTripCCh2.Maximum, numSetpointTripCCh2.Value + 1, numSetpointTripCCh2.Minimum)

            numSetpointTripACh3.Value = If(numSetpointTripACh3.Value < numSetpointTripACh3.Maximum, numSetpointTripACh3.Value + 1, numSetpointTripACh3.Minimum)
            numSetpointTripBCh3.Value = If(numSetpointTripBCh3.Value < numSetpointTripBCh3.Maximum, numSetpointTripBCh3.Value + 1, numSetpointTripBCh3.Minimum)
            numSetpointTripCCh3.Value = If(numSetpointTripCCh3.Value < numSetpointTripCCh3.Maximum, numSetpointTripCCh3.Value + 1, numSetpointTripCCh3.Minimum)


        End If
    End Sub

    '=============================================================================================================
    'Name:       rdoF_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Display Temperature Unit = F radio button is selected
    '=============================================================================================================

    Private Sub rdoF_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoF.CheckedChanged
        If rdoF.Checked = True Then
            ' The deselect event this raises is ignored by the Checked guard in
            ' rdoC_CheckedChanged.
            rdoC.Checked = False     'uncheck the other radio button corresponding to C

            'Set control array data element corresponding to this control to appropriate value
            dataArray(0) = 0

            units = "°F"    'define application-wide variable to store current display temperature units setting 
            units_nodegree = "(Deg. F)"    'used to add unit to methods used in computing deviation measurement

            'Set Zero, Span, Setpoint numeric up down controls to operate in Fahrenheit
            numZero.Maximum = 482
            ' Zero runs from -58 to 482 °F and span from 122 to 662 °F. These are the Fahrenheit
            ' forms of -50 to 250 °C and 50 to 350 °C.
            numZero.Minimum = -58
            ' This runs after the zero limits are set, so the fixed span Maximum of 662 holds
            ' until numZero's value next changes.
            numSpan.Maximum = 662
            numSpan.Minimum = 122


            ' The Fahrenheit limits are the Celsius ones converted: -50 °C is -58 °F and 300 °C is
            ' 572 °F, so either unit allows the same physical range.
            numSetpointTripACh1.Maximum = 572
            numSetpointTripACh1.Minimum = -58
            numSetpointTripBCh1.Maximum = 572
            numSetpointTripBCh1.Minimum = -58
            numSetpointTripCCh1.Maximum = 572
            numSetpointTripCCh1.Minimum = -58

            numSetpointTripACh2.Maximum = 572
            numSetpointTripACh2.Minimum = -58
            numSetpointTripBCh2.Maximum = 572
            numSetpointTripBCh2.Minimum = -58
            numSetpointTripCCh2.Maximum = 572
            numSetpointTripCCh2.Minimum = -58

            numSetpointTripACh3.Maximum = 572
            numSetpointTripACh3.Minimum = -58
            numSetpointTripBCh3.Maximum = 572
            numSetpointTripBCh3.Minimum = -58
            numSetpointTripCCh3.Maximum = 572
            numSetpointTripCCh3.Minimum = -58

            'Convert back and forth to neutralize round-off error
            numSetpointTripACh1.Value = numSetpointTripACh1.Value - 1
            numSetpointTripBCh1.Value = numSetpointTripBCh1.Value - 1
            numSetpointTripCCh1.Value = numSetpointTripCCh1.Value - 1

            numSetpointTripACh2.Value = numSetpointTripACh2.Value - 1
            numSetpointTripBCh2.Value = numSetpointTripBCh2.Value - 1
            numSetpointTripCCh2.Value = numSetpointTripCCh2.Value - 1

            numSetpointTripACh3.Value = numSetpointTripACh3.Value - 1
            numSetpointTripBCh3.Value = numSetpointTripBCh3.Value - 1
            numSetpointTripCCh3.Value = numSetpointTripCCh3.Value - 1

            ' The -1 pass and this +1 pass return each setpoint to its value, and the two real
            ' changes make each control raise ValueChanged under Fahrenheit.
            numSetpointTripACh1.Value = numSetpointTripACh1.Value + 1
            numSetpointTripBCh1.Value = numSetpointTripBCh1.Value + 1
            numSetpointTripCCh1.Value = numSetpointTripCCh1.Value + 1

            numSetpointTripACh2.Value = numSetpointTripACh2.Value + 1
            numSetpointTripBCh2.Value = numSetpointTripBCh2.Value + 1
            numSetpointTripCCh2.Value = numSetpointTripCCh2.Value + 1

            numSetpointTripACh3.Value = numSetpointTripACh3.Value + 1
            numSetpointTripBCh3.Value = numSetpointTripBCh3.Value + 1
            numSetpointTripCCh3.Value = numSetpointTripCCh3.Value + 1

        End If
    End Sub

    '=============================================================================================================
    'Name:       cboChannelDisplay_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Default Primary Display Channel selection changes
    '=============================================================================================================

    Private Sub cboChannelDisplay_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboChannelDisplay.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboChannelDisplay.SelectedIndex = 0 Then 'if setting to display all channels
            ' Code 0 shows all channels; codes 1 to 3 equal the number of the channel given
            ' priority.
            dataArray(1) = 0
        ElseIf cboChannelDisplay.SelectedIndex = 1 Then 'if setting to display Ch. 1 as priority
            dataArray(1) = 1
        ElseIf cboChannelDisplay.SelectedIndex = 2 Then 'if setting to display Ch. 2 as priority
            dataArray(1) = 2
        Else
            ' Index -1, when nothing is selected, also lands here and stores 3.
            dataArray(1) = 3 'if setting to display Ch. 3 as priority
        End If
    End Sub

    '=============================================================================================================
    'Name:       rdoLow_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Buzzer Volume = low radio button is selected
    '=============================================================================================================

    Private Sub rdoLow_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoLow.CheckedChanged
        If rdoLow.Checked = True Then
            ' Element 23 holds the volume: 0 low, 1 medium, 2 high. The Checked guard in the other
            ' two handlers keeps their deselect events from overwriting the code written here.
            rdoMed.Checked = False     'uncheck unselected radio buttons
            rdoHigh.Checked = False
            'Set control array data element corresponding to this control to appropriate value
            dataArray(23) = 0
        End If

    End Sub

    '=============================================================================================================
    'Name:       rdoMed_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Buzzer Volume = med radio button is selected
    '=============================================================================================================

    Private Sub rdoMed_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoMed.CheckedChanged
        If rdoMed.Checked = True Then
            rdoLow.Checked = False     'uncheck unselected radio buttons
            rdoHigh.Checked = False
            'Set control array data element corresponding to this control to appropriate value
            dataArray(23) = 1
        End If
    End Sub

    '=============================================================================================================
    'Name:       rdoHigh_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Buzzer Volume = high radio button is selected
    '=============================================================================================================

    Private Sub rdoHigh_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoHigh.CheckedChanged
        If rdoHigh.Checked = True Then
            'uncheck unselected radio buttons
            rdoMed.Checked = False
            rdoLow.Checked = False
            'Set control array data element corresponding to this control to appropriate value
            dataArray(23) = 2
        End If
    End Sub

    '=============================================================================================================
    'Name:       chkFanRelay_CheckedChanged
    'Input parameters: None
    'Output parameters: None
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Fan Relay Enable check box is checked
    '=============================================================================================================

    Private Sub chkFanRelay_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkFanRelay.CheckedChanged
        If chkFanRelay.Checked = True Then 'if Fan Relay enabled
            ' Fan relay enable is element 20, trip relay 21 and alarm relay 22. This is not the
            ' fan, alarm, trip order these handlers appear in.
            dataArray(20) = 1
        Else 'if unchecked
            dataArray(20) = 0
        End If
    End Sub

    '=============================================================================================================
    'Name:       chkAlarmRelay_CheckedChanged
    'Input parameters: None
    'Output parameters: None
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Alarm Relay Enable check box is checked
    '=============================================================================================================

    Private Sub chkAlarmRelay_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkAlarmRelay.CheckedChanged
        If chkAlarmRelay.Checked = True Then 'if Alarm Relay enabled
            dataArray(22) = 1
        Else 'if unchecked
            dataArray(22) = 0
        End If

    End Sub

    '=============================================================================================================
    'Name:       chkTripRelay_CheckedChanged
    'Input parameters: None
    'Output parameters: None
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Trip Relay Enable check box is checked changes
    '=============================================================================================================

    Private Sub chkTripRelay_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkTripRelay.CheckedChanged
        If chkTripRelay.Checked = True Then 'if Trip Relay enabled
            dataArray(21) = 1
        Else 'if unchecked
            dataArray(21) = 0
        End If

    End Sub

    '=============================================================================================================
    'Name:       numPeriod_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user changes Modbus Port response period setting
    '=============================================================================================================
    Private Sub numPeriod_ValueChanged(sender As Object, e As System.EventArgs) Handles numPeriod.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 1 byte representation - use LSB value
        dataArray(4) = LSB(numPeriod.Value)

    End Sub

    '=============================================================================================================
    'Name:       numDuration_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user changes Modbus Port response duration setting
    '=============================================================================================================
    Private Sub numDuration_ValueChanged(sender As Object, e As System.EventArgs) Handles numDuration.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 1 byte representation - use LSB value
        dataArray(3) = LSB(numDuration.Value)

    End Sub

    '=============================================================================================================
    'Name:       numTimeout_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user changes Modbus Port response timeout setting
    '=============================================================================================================
    Private Sub numTimeout_ValueChanged(sender As Object, e As System.EventArgs) Handles numTimeout.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 1 byte representation - use LSB value
        dataArray(5) = LSB(numTimeout.Value)

    End Sub

    '=============================================================================================================
    'Name:       numSilenceDuration_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Modbus Port silence duration setting changes
    '=============================================================================================================
    Private Sub numSilenceDuration_ValueChanged(sender As Object, e As System.EventArgs) Handles numSilenceDuration.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 1 byte representation - use LSB value
        dataArray(2) = LSB(numSilenceDuration.Value)

    End Sub

    '=============================================================================================================
    'Name:       cboBitrate_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Sets the Modbus communications bit rate
    '=============================================================================================================

    Private Sub cboBitrate_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboBitrate.SelectedIndexChanged

        'Set control array data element corresponding to this control to appropriate value
        If cboBitrate.SelectedIndex = 7 Then
            ' Each list index is stored unchanged as the bit rate code. An index of -1 or above 7
            ' stores 0.
            dataArray(17) = 7
        ElseIf cboBitrate.SelectedIndex = 6 Then
            dataArray(17) = 6
        ElseIf cboBitrate.SelectedIndex = 5 Then
            dataArray(17) = 5
        ElseIf cboBitrate.SelectedIndex = 4 Then
            dataArray(17) = 4
        ElseIf cboBitrate.SelectedIndex = 3 Then
            dataArray(17) = 3
        ElseIf cboBitrate.SelectedIndex = 2 Then
            dataArray(17) = 2
        ElseIf cboBitrate.SelectedIndex = 1 Then
            dataArray(17) = 1
        Else
            dataArray(17) = 0
        End If

    End Sub

    '=============================================================================================================
    'Name:       numID_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Modbus Port ID number setting changes
    '=============================================================================================================
    Private Sub numID_ValueChanged(sender As Object, e As System.EventArgs) Handles numID.ValueChanged
        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 1 byte representation - use LSB value
        dataArray(16) = LSB(numID.Value)

    End Sub

    '=============================================================================================================
    'Name:       rdoLoop_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Back light Loop radio button is selected
    '=============================================================================================================

    Private Sub rdoLoop_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoLoop.CheckedChanged
        If rdoLoop.Checked = True Then
            rdoInternal.Checked = False     'uncheck other radio button
            ' Element 10 holds the backlight mode: 0 for loop, 1 for internal.
            dataArray(10) = 0 'Set control array data element corresponding to this control to appropriate value
        End If

    End Sub

    '=============================================================================================================
    'Name:       rdoInternal_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when the Back light Internal radio button is selected
    '=============================================================================================================

    Private Sub rdoInternal_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoInternal.CheckedChanged
        If rdoInternal.Checked = True Then  'prevent event on deselect
            rdoLoop.Checked = False 'uncheck other radio button
            dataArray(10) = 1 'Set control array data element corresponding to this control to appropriate value
        End If
    End Sub

    '=============================================================================================================
    'Name:       cboSource_SelectedIndexChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    '
    'Description: Processes event: occurs when Backlight Source selection is changed
    '=============================================================================================================

    Private Sub cboSource_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboSource.SelectedIndexChanged
        'Set control array data element corresponding to this control to appropriate value
        If cboSource.SelectedIndex = 4 Then
            ' As with the bit rate, the index is stored unchanged, and -1 or anything above 4
            ' stores 0.
            dataArray(11) = 4
        ElseIf cboSource.SelectedIndex = 3 Then
            dataArray(11) = 3
        ElseIf cboSource.SelectedIndex = 2 Then
            dataArray(11) = 2
        ElseIf cboSource.SelectedIndex = 1 Then
            dataArray(11) = 1
        Else
            dataArray(11) = 0

        End If
    End Sub


    '=============================================================================================================
    'Name:       numZero_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when calibration zero point setting changes
    '=============================================================================================================
    Private Sub numZero_ValueChanged(sender As Object, e As System.EventArgs) Handles numZero.ValueChanged

        'Determine the maximum value for the span calibration up down control - based on the zero value and temp. units
        If rdoC.Checked = True Then     'if selected temp. unit is C
            ' In Celsius, zero plus span may not exceed 300; with a zero of 50 the span can reach
            ' at most 250.
            numSpan.Maximum = 300 - numZero.Value
        Else    'if selected temp. unit is F
            ' In Fahrenheit the bound is 604 minus the zero; a zero of 122 allows a span of at
            ' most 482.
            numSpan.Maximum = 604 - numZero.Value
        End If

        'Determine the minimum value for the span calibration up down control - translate based on user-selectable temp. units
        If rdoC.Checked = True Then
            ' The span Minimum is set again on every zero change so it matches the current unit:
            ' 50 °C, or its Fahrenheit form, 122 °F.
            numSpan.Minimum = 50
        Else
            numSpan.Minimum = 122
        End If

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 2 byte representation - use LSB and MSB values
        dataArray(12) = LSB(numZero.Value)
        ' The zero takes two consecutive elements, low byte at 12 and high byte at 13. The span
        ' pair follows at 14 and 15.
        dataArray(13) = MSB(numZero.Value)

    End Sub

    '=============================================================================================================
    'Name:       numSpan_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when calibration span setting changes
    '=============================================================================================================
    Private Sub numSpan_ValueChanged(sender As Object, e As System.EventArgs) Handles numSpan.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 2 byte representation - use LSB and MSB values
        dataArray(14) = LSB(numSpan.Value)
        dataArray(15) = MSB(numSpan.Value)

    End Sub

    '=============================================================================================================
    'Name:       numPrimaryPassword_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user changes Primary Configuration Password
    '=============================================================================================================

    Private Sub numPrimaryPassword_ValueChanged(sender As Object, e As System.EventArgs) Handles numPrimaryPassword.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 2 byte representation - use LSB and MSB values
        dataArray(6) = LSB(numPrimaryPassword.Value)
        ' The primary password fills elements 6 and 7, directly before the secondary password at 8
        ' and 9.
        dataArray(7) = MSB(numPrimaryPassword.Value)


    End Sub

    '=============================================================================================================
    'Name:       numSecondaryPassword_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user changes Secondary Configuration Password
    '=============================================================================================================

    Private Sub numSecondaryPassword_ValueChanged(sender As Object, e As System.EventArgs) Handles numSecondaryPassword.ValueChanged

        'Set control array data element corresponding to this control to appropriate value
        'This is a numeric up down control with a 2 byte representation - use LSB and MSB values
        dataArray(8) = LSB(numSecondaryPassword.Value)
        dataArray(9) = MSB(numSecondaryPassword.Value)

    End Sub

    '=============================================================================================================
    'Name:       ExitToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event Exit item is clicked Tools menu in toolbar
    '=============================================================================================================

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' Me.Close raises the form's closing events rather than ending the process directly.
        Me.Close()  'exit the application

    End Sub

    '=============================================================================================================
    'Name:       ReadConfigurationFromCT424ToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event the Read Configuration from CT424 item is clicked Tools menu in toolbar
    '=============================================================================================================

    Private Sub ReadConfigurationFromCT424ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ReadConfigurationFromCT424ToolStripMenuItem.Click

        readConfiguration()


    End Sub

    '=============================================================================================================
    'Name:       WriteConfigurationToCT424ToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event the Write Configuration to CT424 item is clicked Tools menu in toolbar
    '=============================================================================================================

    Private Sub WriteConfigurationToCT424ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles WriteConfigurationToCT424ToolStripMenuItem.Click

        WriteConfiguration()

    End Sub

    '=============================================================================================================
    'Name:       AboutToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event the About item is clicked Help menu in toolbar
    '=============================================================================================================
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        MsgBox("CT424 - 3 Channel RTD/Thermocouple Temperature Monitor Utilities" + Environment.NewLine + Environment.NewLine + "Version 1.0 - September 2013", MsgBoxStyle.Information)


    End Sub

    '=============================================================================================================
    'Name:       SaveConfigurationAsToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event the Save Configuration As item is clicked in the File menu in toolbar
    '=============================================================================================================
    Private Sub SaveConfigurationAsToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SaveConfigurationAsToolStripMenuItem.Click

        Dim filedata As String = ""

        ' SaveFileDialog1 is shared with the CSV browse button, which sets its own filter, so the
        ' filter must be set here every time.
        SaveFileDialog1.Filter = "Lannelor Configuration Files (*.cfg*)|*.cfg" 'only show .cfg files when saving

        ' Cancelling the dialog writes nothing.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then 'only write to disk if user comlpletes specifying file name and location

            'Write each data element in array of CT424 register settings on its own line in the text file
            'Then write the resulting array of configurations settings to disk
            For index As Integer = 0 To dataArray.Length - 1
                ' Each element becomes one line in index order, so line n of the file holds
                ' dataArray(n). The upload reads values back by that line position.
                filedata = filedata + dataArray(index).ToString + Environment.NewLine
            Next

            ' False makes an existing file be overwritten rather than appended to.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, filedata, False)  'write the CT424 register settings to disk as plain text
        End If

    End Sub

    '=============================================================================================================
    'Name:       UploadSavedConfigurationToCT424ToolStripMenuItem_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event the Upload Saved Configuration to CT424 item is clicked in the File menu in toolbar
    '=============================================================================================================
    Private Sub UploadSavedConfigurationToCT424ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles UploadSavedConfigurationToCT424ToolStripMenuItem.Click

        'Read configuration file and load data to unit
        'Then read back to verify

        Dim pathname As String
        Dim contents As String
        Dim values(138) As String 'create temp array big enough to contain textfile values

        'verify that a CT424 is detected on open COM Port before attempting to upload configuration data
        If DeviceConnected = True Then

            If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub 'prompt user to enter file name and location

            pathname = OpenFileDialog1.FileName

            ' A path that does not exist ends the upload without any message.
            If System.IO.File.Exists(pathname) Then 'make sure a valid file specified

                ' Only the last three characters of the path are checked, so any name ending in
                ' cfg passes.
                If Strings.Right(pathname, 3) = "cfg" Then 'make sure user has selected the correct type of file

                    Dim objReader As New System.IO.StreamReader(pathname)

                    contents = objReader.ReadToEnd() 'read the content of the file to set configuration

                    ' The file is closed before any value is applied, so it is not held open while
                    ' the unit is written.
                    objReader.Close()    'close the stream reader object; release its resources

                    'Set each data element in array of CT424 register settings on its own line in the text file
                    'At this point, dataArray will be populated with the values contained in the specified external text file
                    values = contents.Split(New [Char]() {Environment.NewLine}) 'get individual file lines after carriage returns, etc.

                    For i As Integer = 0 To 137
                        ' Val returns 0 for a line with no leading number, so a blank or text line
                        ' sets that element to 0.
                        dataArray(i) = Val(values(i))
                    Next

                    'automatically - dial Write Configuration to write these parameters to the unit
                    WriteConfiguration()

                    'start time to display progress to user 
                    ProgressBar.Visible = True
                    ' Five 200 ms sleeps block the UI thread for about one second between the
                    ' write and the read-back.
                    ProgressBar.Value = 0
                    Thread.Sleep(200)
                    ProgressBar.Value = 20
                    Thread.Sleep(200)
                    ProgressBar.Value = 40
                    Thread.Sleep(200)
                    ProgressBar.Value = 60
                    Thread.Sleep(200)
                    ProgressBar.Value = 80
                    Thread.Sleep(200)
                    ProgressBar.Value = 100
                    ' The timer only hides the bar later. It does not hold back the read-back,
                    ' which starts at once.
                    ProgressBarTimer.Enabled = True

                    'read the configuration from unit and set text on screen to what is read
                    readConfiguration() 'read the register settings from CT424 and display them to user

                Else
                    MsgBox("Invalid File Format")
                End If

            End If

        Else
            MsgBox("Please Connect to a CT424 Before Uploading Configuration", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' The manual path is built from the program's folder, so the PDF must sit next to the
    ''' executable. Process.Start opens it with the program associated with .pdf and throws if the
    ''' file is missing.
    ''' </summary>
    Private Sub CT424ManualToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles CT424ManualToolStripMenuItem.Click
        'Open the manual file located in program folder

        System.Diagnostics.Process.Start(Application.StartupPath + "\CT424 Manual.pdf")
    End Sub

    ''' <summary>
    ''' Pressing any mouse button on the panel opens the site in the default browser.
    ''' </summary>
    Private Sub pnlLannelorWebsite_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pnlLannelorWebsite.MouseDown
        'on mouse click on the manufacturer graphic, go to manufacturer's website
        System.Diagnostics.Process.Start("http://www.instrumentvendor.example/")
    End Sub

    ''' <summary>
    ''' The upload enables this timer; disabling it first makes it fire only once per upload.
    ''' </summary>
    Private Sub ProgressBarTimer_Tick(sender As Object, e As System.EventArgs) Handles ProgressBarTimer.Tick
        ProgressBarTimer.Enabled = False
        ProgressBar.Visible = False
    End Sub

    'Data Tab

    '=============================================================================================================
    'Name:       numDataSampleRate_ValueChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Data Logging Sample Rate is changed
    '=============================================================================================================

    Private Sub numDataSampleRate_ValueChanged(sender As Object, e As System.EventArgs) Handles numDataSampleRate.ValueChanged
        'Change data logging interval in milliseconds to new value reprsented by control in seconds
        DataLogTimer.Interval = (numDataSampleRate.Value * 1000)
    End Sub

    '=============================================================================================================
    'Name:       rdoDataStopMinutes_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Data Logging Stop Minutes Option is changed
    '=============================================================================================================

    Private Sub rdoDataStopMinutes_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoDataStopMinutes.CheckedChanged
        ' Every logging mode clears chkDataNewFile, so a new-file setting never carries over when
        ' the mode changes.
        If rdoDataStopMinutes.Checked = True Then 'prevent event when deselecting
            rdoDataStopSamples.Checked = False
            rdoDataContinuous.Checked = False
            'Logging will stop after a certain number of elapsed minutes
            'May set a limited number of minutes from 1 - 99
            chkDataNewFile.Checked = False
            ' The new-file check box and sample count are hidden in both limited modes and shown
            ' only in continuous mode.
            chkDataNewFile.Visible = False
            numDataStopMinutes.Enabled = True
            numDataStopSamples.Enabled = False
            numDataNewFileSamples.Enabled = False
            numDataNewFileSamples.Visible = False
        End If

    End Sub

    '=============================================================================================================
    'Name:       rdoDataStopSamples_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Data Logging Stop Samples Option is changed
    '=============================================================================================================

    Private Sub rdoDataStopSamples_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoDataStopSamples.CheckedChanged
        If rdoDataStopSamples.Checked = True Then 'prevent event when deselecting
            rdoDataStopMinutes.Checked = False
            rdoDataContinuous.Checked = False
            'Logging will stop after a certain number of data samples have been taken
            'May set a limited number of samples from 25 - 9999
            chkDataNewFile.Checked = False
            chkDataNewFile.Visible = False
            numDataStopSamples.Enabled = True
            numDataStopMinutes.Enabled = False
            numDataNewFileSamples.Enabled = False
            numDataNewFileSamples.Visible = False
        End If
    End Sub
    '=============================================================================================================
    'Name:       rdoDataContinuous_CheckedChanged
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when Data Logging Continuous Option is changed
    '=============================================================================================================
    Private Sub rdoDataContinuous_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoDataContinuous.CheckedChanged

        If rdoDataContinuous.Checked = True Then 'prevent event when deselecting
            rdoDataStopSamples.Checked = False
            rdoDataStopMinutes.Checked = False
            'Logging will continue indefinitely - may optionally be set to create a new file every XXXX samples in case the
            'length of the application exceed the file size limitataions for the method of data analysis used.
            chkDataNewFile.Checked = False
            ' The new-file option becomes visible but starts unchecked, so splitting into new
            ' files must be turned on again after each switch to continuous mode.
            chkDataNewFile.Visible = True
            numDataStopMinutes.Enabled = False
            numDataStopSamples.Enabled = False
            numDataNewFileSamples.Enabled = True
            numDataNewFileSamples.Visible = True

        End If

    End Sub

    '=============================================================================================================
    'Name:       btnBrowse_Click
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when user wishes to specify a data file location (includes filename)
    '             When file location is specified, will display to user in text box on screen
    '=============================================================================================================
    Private Sub btnBrowse_Click(sender As Object, e As System.EventArgs) Handles btnBrowse.Click
        'Comma-separated values file types use .csv file extension
        'Only display csv files to user while selecting file location to log into
        SaveFileDialog1.Filter = "Comma-Separated Value (*.csv*)|*.csv"

        ' Cancelling leaves txtDataFilePath unchanged. SaveFileDialog1 is shared with
        ' configuration saving, so the filter is set here on each use.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then 'only write to disk if user comlpletes specifying file name and location
            txtDataFilePath.Text = SaveFileDialog1.FileName.ToString()
        End If

    End Sub

    '=============================================================================================================
    'Name:       DataLogTimer_Tick
    'Input parameters: None
    'Output parameters: None 
    'Dependencies: None
    ' 
    'Description: Processes event: occurs when data log timer interval has been completed
    '             This is set by user in Data tab - Sample rate control
    '             Read current round-robin ADC values from CT424
    '             Write to disk according to user-specified file parameters
    '             Repeat until counters hit stopping condition, if any, specified by user
    '=============================================================================================================
    Private Sub DataLogTimer_Tick(sender As Object, e As System.EventArgs) Handles DataLogTimer.Tick
        ' Inputs are read before writing, so each CSV row holds the reading taken on this tick. A tick
        ' whose reading gets no answer writes no row.
        Try
            readInputs()
        Catch ex As Exception
            Exit Sub
        End Try

        WriteDatatoCSV()
    End Sub


End Class
