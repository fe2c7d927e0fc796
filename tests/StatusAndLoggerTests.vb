''' <summary>
''' Tests drive the CT424 utility form against a Device created in each test and check the status
''' tab, polling and the data logger. Most tests build the Device and a connected form together so
''' they share one lifetime. WaitFor and Wait pause until the form's timers have acted. Answering
''' runs the given clicks and returns the texts of the messages raised meanwhile, so a test can
''' assert the exact prompts and their order.
''' </summary>
Public Class StatusAndLoggerTests

    <Fact>
    Public Sub TheStatusTabShowsTheLiveReadingsEverySecond()
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            ' The readings start as "-" until the first poll lands, so waiting for any other text
            ' shows that one poll has completed.
            WaitFor(Function() form.txtIndCJC.Text <> "-")
            Assert.Equal("23°C", form.txtIndCJC.Text)
            Assert.Equal("25°C", form.txtIndCh1Temperature.Text)
            Assert.Equal("-10°C", form.txtIndCh2Temperature.Text)
            Assert.Equal("150°C", form.txtIndCh3Temperature.Text)
            Assert.Equal("11.5 mA", form.txtInd420mAOutput.Text)
            Assert.Equal("Fan Relay Status: On", form.txtFanRelayStatus.Text)
            Assert.Equal("Trip Relay Status: Off", form.txtTripRelayStatus.Text)
            Assert.True(form.FanLED_Lit.Visible)
            Assert.False(form.AlarmLED_Lit.Visible)
            Assert.False(form.BuzzerLED_Lit.Visible)

            ' The new readings move ch1 from 25 to 31, turn the fan off, and turn the alarm and
            ' buzzer on.
            device.SetReadings("cjc=23|ch1=31|ch2=-10|ch3=150|output=1600|alarm=on|buzzer=on")
            form.rdoF.Checked = True
            ' The 2500 ms wait allows for more than one poll, so both the new readings and the
            ' unit switch have reached the form.
            WaitFor(Function() form.txtIndCh1Temperature.Text = "31°F", 2500)
            ' The expected text keeps the raw number 31 and only swaps the suffix to °F, so the
            ' switch changes the label and not the value.
            Assert.Equal("31°F", form.txtIndCh1Temperature.Text)
            ' The peaks follow ch1 over the test: low 25 from the first reading and high 31 from
            ' the second, both shown with the current unit.
            Assert.Equal("25°F", form.txtIndCh1PeakLow.Text)
            Assert.Equal("31°F", form.txtIndCh1PeakHigh.Text)
            Assert.False(form.FanLED_Lit.Visible)
            Assert.True(form.AlarmLED_Lit.Visible)
            Assert.True(form.BuzzerLED_Lit.Visible)

            form.tabs.SelectedTab = form.deviceConfigTab 'polling stops on the other tabs
            Assert.False(form.UpdateTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub APollThatGetsNoAnswerLeavesTheLastReadingsAndGoesOn()
        ' The Device is declared outside the Using block so it can be disposed mid-test while the
        ' form stays open.
        Dim device As New Device()
        Using form As CT424.CT424_Utility = ConnectedUtility()
            WaitFor(Function() form.txtIndCh1Temperature.Text <> "-")
            device.Dispose()
            ' 1500 ms allows more than one failed poll; the form must keep the last value and keep
            ' its timer running.
            Wait(1500)
            Assert.Equal("25°C", form.txtIndCh1Temperature.Text)
            Assert.True(form.UpdateTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheLoggerWritesAHeaderAndARowPerSampleThenStops()
        Dim csv As String = Path.GetTempFileName() & ".csv"
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            form.tabs.SelectedTab = form.dataLogger
            form.chkDataChannel1.Checked = True
            form.chkDataChannel3.Checked = True
            form.chkDataCJC.Checked = True
            form.chkData420.Checked = True
            form.chkDataFan.Checked = True
            form.rdoDataStopSamples.Checked = True
            ' With stop-after-samples set to 5, the file should hold the header plus five rows,
            ' which is six lines.
            form.numDataStopSamples.Value = 5
            form.txtDataFilePath.Text = csv
            Dim messages As List(Of String) = Answering(Sub()
                                                            form.cmdDataStart.PerformClick()
                                                            ' The Start button stays disabled while collection
                                                            ' runs, so its re-enabling marks the end of the run;
                                                            ' 15000 ms bounds the wait.
                                                            WaitFor(Function() form.cmdDataStart.Enabled, 15000)
                                                            Wait(300)
                                                        End Sub)
            Assert.Equal({"Data Collection Finished"}, messages)
            Assert.True(form.cmdDataStart.Enabled)
        End Using
        Dim lines As String() = File.ReadAllLines(csv)
        ' Columns follow the order of the checked sources, and the header ends with a trailing
        ' comma.
        Assert.Equal("Date,Time,Channel 1 Temperature (Deg. C),Channel 3 Temperature (Deg. C),CJC Temperature (Deg. C),4-20mA Output (mA),Fan Alert (T/F),", lines(0))
        Assert.Equal(6, lines.Length)
        For Each row As String In lines.Skip(1)
            ' Skip(2) drops the Date and Time columns; the mA value keeps a leading space in the
            ' file.
            Assert.Equal({"25", "150", "23", " 11.5"}, row.Split(","c).Skip(2).Take(4).ToArray())
        Next
        File.Delete(csv)
    End Sub

    <Fact>
    Public Sub ContinuousLoggingStartsANewFileEveryNSamplesAndPauses()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            form.tabs.SelectedTab = form.dataLogger
            form.chkDataChannel2.Checked = True
            form.rdoDataContinuous.Checked = True
            form.chkDataNewFile.Checked = True
            ' With a new file every 3 samples, the 4500 ms run fills the first file and rolls over
            ' to log-1.csv.
            form.numDataNewFileSamples.Value = 3
            form.txtDataFilePath.Text = Path.Combine(folder, "log.csv")
            Dim messages As List(Of String) = Answering(Sub()
                                                            form.cmdDataStart.PerformClick()
                                                            Wait(4500)
                                                            form.cmdDataPause.PerformClick()
                                                            Assert.Equal("Continue", form.cmdDataPause.Text)
                                                            Dim paused As String = form.txtDataCollectionStatus.Text
                                                            Wait(1500)
                                                            ' While paused, the status text must not change over
                                                            ' 1500 ms; after Continue it must change within 3000
                                                            ' ms.
                                                            Assert.Equal(paused, form.txtDataCollectionStatus.Text)
                                                            form.cmdDataPause.PerformClick()
                                                            WaitFor(Function() form.txtDataCollectionStatus.Text <> paused, 3000)
                                                            Assert.NotEqual(paused, form.txtDataCollectionStatus.Text)
                                                            form.cmdDataStop.PerformClick()
                                                            Wait(300)
                                                        End Sub)
            Assert.Equal({"Data Collection Finished"}, messages)
        End Using
        Dim first As String() = File.ReadAllLines(Path.Combine(folder, "log.csv"))
        Assert.Equal(4, first.Length) 'the header and three rows
        Assert.Equal("Date,Time,Channel 2 Temperature (Deg. C),", first(0))
        Assert.Equal("-10", first(1).Split(","c)(2))
        ' The rolled file is named by adding -1 before the extension and has no header, so its
        ' first line is already a data row.
        Assert.Equal("-10", File.ReadAllLines(Path.Combine(folder, "log-1.csv"))(0).Split(","c)(2)) 'data rows only
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub StartWithoutEndConditionSourceOrPathIsRefused()
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            form.tabs.SelectedTab = form.dataLogger
            ' Clearing the minutes option leaves no end condition; with no sources and no path as
            ' well, all three prompts appear in this order and the logging timer stays off.
            form.rdoDataStopMinutes.Checked = False
            Assert.Equal({"Please Select an End Condition", "Please Select Data Source(s)", "Please Select a File Path"},
                         Answering(Sub() form.cmdDataStart.PerformClick()))
            Assert.False(form.DataLogTimer.Enabled)
        End Using
    End Sub

End Class
