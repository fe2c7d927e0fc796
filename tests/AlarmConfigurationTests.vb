''' <summary>
''' Checks that alarm-trip settings made on the form reach both the summary grid and the
''' configuration bytes, which the harness reads straight out of the form's private byte array. Each
''' test opens the form without a device, sets one trip's controls, then compares grid cell texts
''' and fixed byte positions.
''' </summary>
Public Class AlarmConfigurationTests

    <Fact>
    Public Sub Channel1TripAReachesItsBytesAndTheSummaryGrid()
        Using form As CT424.CT424_Utility = ShowUtility()
            form.chktripACh1.Checked = True
            form.numSetpointTripACh1.Value = 75
            form.cboTripConditionTripACh1.SelectedIndex = 1 'Under
            form.chkFanTripACh1.Checked = True
            form.chkBuzzerTripACh1.Checked = True
            form.chkSensorTripACh1.Checked = True
            ' The down arrow comes from the Under condition, and cells for outputs left unticked
            ' show "-".
            Assert.Equal("75°C ↓", form.grdCh1FanA.Text)
            Assert.Equal("75°C ↓", form.grdCh1BuzzerA.Text)
            Assert.Equal("-", form.grdCh1AlarmA.Text)
            Assert.Equal("-", form.grdCh1TripA.Text)
            'enable, sensor, setpoint LSB and MSB, hysteresis (2), condition, fan, trip relay, alarm, buzzer
            Assert.Equal({1, 1, 75, 0, 1, 0, 1, 1, 0, 0, 1}, ConfigurationBytes(form).Skip(26).Take(11).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ANegativeSetpointIsStoredAsTwosComplementAndTheArrowFollowsTheCondition()
        Using form As CT424.CT424_Utility = ShowUtility()
            form.chktripBCh2.Checked = True
            form.chkAlarmTripBCh2.Checked = True
            form.numSetpointTripBCh2.Value = -50
            form.cboTripConditionTripBCh2.SelectedIndex = 0 'Over
            Assert.Equal("-50°C ↑", form.grdCh2AlarmB.Text)
            ' -50 as a 16-bit two's complement value is 65486, hex FFCE, stored low byte first as
            ' 206 then 255.
            Assert.Equal({206, 255}, ConfigurationBytes(form).Skip(78).Take(2).ToArray())
            form.chktripBCh2.Checked = False 'a disabled trip shows none of its outputs
            Assert.Equal("-", form.grdCh2AlarmB.Text)
            Assert.Equal(0, ConfigurationBytes(form)(76))
        End Using
    End Sub

    <Fact>
    Public Sub HysteresisIsShownAndStoredOnlyForTheHysteresisClearCondition()
        Using form As CT424.CT424_Utility = ShowUtility()
            ' Selecting the alarm tab and the channel page makes the hysteresis box's parents
            ' shown, since a WinForms control reports Visible only while its parents are visible
            ' too.
            form.tabs.SelectedTab = form.alarmConfigTab
            form.pnlAlarms.SelectedTab = form.alarmCh3Tab
            form.chktripBCh3.Enabled = True
            form.chktripBCh3.Checked = True
            form.numHysteresisTripBCh3.Value = 4
            form.cboClearConditionTripBCh3.SelectedIndex = 1 'Cancel
            Assert.False(form.numHysteresisTripBCh3.Visible)
            Assert.Equal(1, ConfigurationBytes(form)(125))
            form.cboClearConditionTripBCh3.SelectedIndex = 0 'Hysteresis
            Assert.True(form.numHysteresisTripBCh3.Visible)
            ' The hysteresis value of 4, entered while Cancel was chosen, is in the bytes once
            ' Hysteresis is chosen, low byte first.
            Assert.Equal({4, 0}, ConfigurationBytes(form).Skip(118).Take(2).ToArray())
            Assert.Equal(0, ConfigurationBytes(form)(125))
        End Using
    End Sub

End Class
