Public Class ConfigurationTests

    <Fact>
    Public Sub DeviceConfigurationEditsLandInTheConfigurationBytes()
        Using form As CT424.CT424_Utility = ShowUtility()
            form.numCh1Offset.Value = -5
            form.cboBitrate.SelectedIndex = 4 '9600
            ' 9999 is hex 270F, so bytes 6 and 7 read 15 then 39, because 15 + 39 × 256 = 9999.
            form.numPrimaryPassword.Value = 9999
            form.numZero.Value = 50
            Assert.Equal(250D, form.numSpan.Maximum) 'the span's maximum follows the zero
            form.rdoF.Checked = True 'the ranges and units follow the scale
            ' 572°F is 300°C and 482°F is 250°C, so the limits are converted to Fahrenheit, not
            ' kept as Celsius numbers.
            Assert.Equal(572D, form.numSetpointTripACh1.Maximum)
            Assert.Equal(482D, form.numZero.Maximum)
            form.chktripACh1.Checked = True
            form.chkTripTripACh1.Checked = True
            Assert.StartsWith("0°F", form.grdCh1TripA.Text)
            Dim bytes As Integer() = ConfigurationBytes(form)
            Assert.Equal(0, bytes(0))
            Assert.Equal({50, 0}, bytes.Skip(12).Take(2).ToArray())
            Assert.Equal({15, 39}, bytes.Skip(6).Take(2).ToArray())
            ' Byte 17 holds 4, the selected list index, not the rate of 9600 itself.
            Assert.Equal(4, bytes(17))
            ' The channel 1 offset of -5 is stored as one byte: 256 - 5 = 251.
            Assert.Equal(251, bytes(25))
            form.numSetpointTripACh1.Value = -58 'the Fahrenheit minimum lies below the Celsius one
            form.rdoC.Checked = True
            Assert.StartsWith("-50°C", form.grdCh1TripA.Text)
            ' Back in Celsius, the -58°F setpoint shows as -50°C and is stored as 65536 - 50 =
            ' 65486, with low byte 206 and high byte 255.
            Assert.Equal({206, 255}, ConfigurationBytes(form).Skip(28).Take(2).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub WrittenSettingsAreReadBackFromTheCT424()
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            form.rdoF.Checked = True
            form.cboCh2Input.SelectedIndex = 3 'Type K Thermocouple
            form.numCh2Offset.Value = 5
            form.cboBitrate.SelectedIndex = 4 '9600
            form.chktripBCh3.Checked = True
            form.numSetpointTripBCh3.Value = 200
            form.cboTripConditionTripBCh3.SelectedIndex = 0 'Over
            form.chkAlarmTripBCh3.Checked = True
            form.numHysteresisTripBCh3.Value = 4
            form.cboClearConditionTripBCh3.SelectedIndex = 0 'Hysteresis
            form.chktripACh1.Checked = True
            form.numSetpointTripACh1.Value = -40
            ' ToArray takes a copy, because ConfigurationBytes returns the form's own array, which
            ' later edits would change.
            Dim written As Integer() = ConfigurationBytes(form).ToArray()
            Assert.Empty(Answering(Sub() form.btnWriteConfiguration.PerformClick()))

            ' Each of these edits differs from what was written, so only a read from the device
            ' can bring the snapshot back.
            form.rdoC.Checked = True
            form.numCh2Offset.Value = 0
            form.chktripBCh3.Checked = False
            form.numSetpointTripACh1.Value = 10
            Assert.Empty(Answering(Sub() form.btnReadConfiguration.PerformClick()))
            Assert.Equal(written, ConfigurationBytes(form))
            Assert.True(form.rdoF.Checked)
            Assert.Equal(5D, form.numCh2Offset.Value)
            Assert.Equal("9600", form.cboBitrate.Text)
            Assert.Equal(-40D, form.numSetpointTripACh1.Value)
            Assert.Equal("200°F ↑", form.grdCh3AlarmB.Text)
            Assert.Equal("-", form.grdCh3FanB.Text)

            ' The first click disconnects and the second detects, leaving the button on Connect.
            ' The third click connects, which reads the configuration again.
            form.btnConnect.PerformClick() 'Disconnect, Detect and Connect again
            form.btnConnect.PerformClick()
            Assert.Empty(Answering(Sub() form.btnConnect.PerformClick()))
            Assert.Equal(written, ConfigurationBytes(form))
            Assert.True(form.chktripBCh3.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub WriteAndReadWithoutAConnectionAskForOne()
        Using form As CT424.CT424_Utility = ShowUtility()
            Assert.Equal({"Please Connect to a CT424"}, Answering(Sub() form.btnWriteConfiguration.PerformClick()))
            Assert.Equal({"Please Connect to a CT424"}, Answering(Sub() form.btnReadConfiguration.PerformClick()))
            ' The menu items put text in front of the same message, and Single checks that only
            ' one box opens.
            Assert.EndsWith("Please Connect to a CT424", Answering(Sub() form.WriteConfigurationToCT424ToolStripMenuItem.PerformClick()).Single())
            Assert.EndsWith("Please Connect to a CT424", Answering(Sub() form.ReadConfigurationFromCT424ToolStripMenuItem.PerformClick()).Single())
            Assert.Equal({"Please Connect to a CT424 Before Uploading Configuration"}, Answering(Sub() form.UploadSavedConfigurationToCT424ToolStripMenuItem.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ASavedConfigurationIsUploadedToTheCT424AndShown()
        ' A fresh folder under the temporary path keeps the saved files apart from other runs.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            form.numCh3Offset.Value = -7
            form.chktripCCh2.Checked = True
            Dim saved As Integer() = ConfigurationBytes(form).ToArray()
            Dim cfg As String = Path.Combine(folder, "saved.cfg")
            Assert.Empty(Answering(Sub() form.SaveConfigurationAsToolStripMenuItem.PerformClick(), form.SaveFileDialog1, cfg))
            ' The file holds one configuration byte per line, written as a decimal number.
            Assert.Equal(saved.Select(Function(b) b.ToString()).ToArray(), File.ReadAllLines(cfg))

            form.numCh3Offset.Value = 3
            form.chktripCCh2.Checked = False
            ' Writing the edited values first makes the device hold something other than the file
            ' before the upload.
            Assert.Empty(Answering(Sub() form.btnWriteConfiguration.PerformClick()))
            Assert.Empty(Answering(Sub() form.UploadSavedConfigurationToCT424ToolStripMenuItem.PerformClick(), form.OpenFileDialog1, cfg))
            Assert.True(form.ProgressBar.Visible)
            Assert.Equal(-7D, form.numCh3Offset.Value)
            Assert.True(form.chktripCCh2.Checked)

            form.numCh3Offset.Value = 3 'cancelling the dialog uploads nothing, not even the file chosen before
            Assert.Empty(Answering(Sub() form.UploadSavedConfigurationToCT424ToolStripMenuItem.PerformClick(), form.OpenFileDialog1))
            Assert.Equal(3D, form.numCh3Offset.Value)
            'the device holds the upload: a read brings it back again
            Assert.Empty(Answering(Sub() form.ReadConfigurationFromCT424ToolStripMenuItem.PerformClick()))
            Assert.Equal(saved, ConfigurationBytes(form))

            Dim other As String = Path.Combine(folder, "saved.txt")
            File.Copy(cfg, other)
            ' The .txt copy has the same contents as the .cfg file, so it is rejected because of
            ' its extension alone.
            Assert.Equal({"Invalid File Format"}, Answering(Sub() form.UploadSavedConfigurationToCT424ToolStripMenuItem.PerformClick(), form.OpenFileDialog1, other))
        End Using
        Directory.Delete(folder, True)
    End Sub

End Class
