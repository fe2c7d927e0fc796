Option Strict Off
Imports System.IO
Partial Friend Class CT424_Utility
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"
#End Region

#Region "Controls"
#End Region

#Region "Utilities"

    '/// <summary>Procedure for saving CT424 output values to .CSV.</summary>
    '/// <returns>Zero</returns>
    '/// 
    Public Function WriteDatatoCSV()
        Dim fileMade As Boolean = False
        'Use status label to document data collection status
        If rdoDataStopSamples.Checked Then
            ' The label shows the count before this call's row is added.
            txtDataCollectionStatus.Text = "Status: Recorded Samples: " + Samples.ToString + " of " + numDataStopSamples.Value.ToString
            ' Samples counts rows already written. A limit of 3 writes rows on calls 1 to 3 and
            ' stops on call 4. A limit of 0 stops on the first call from startDataCollection,
            ' leaving only the header row.
            If Samples >= numDataStopSamples.Value Then
                stopDataCollection()
                ' Set after stopDataCollection has closed CSVFile, so the row write below must be
                ' skipped.
                fileMade = True
            End If
        ElseIf rdoDataStopMinutes.Checked = True Then
            txtDataCollectionStatus.Text = "Status: Elapsed Time: " + Minutes.ToString + " of " + numDataStopMinutes.Value.ToString + " Minutes"
            If Minutes >= numDataStopMinutes.Value Then
                stopDataCollection()
                fileMade = True
            End If
        ElseIf chkDataNewFile.Checked Then
            txtDataCollectionStatus.Text = "Status: Files: " + Files.ToString + "           Samples on File: " + Samples.ToString
            ' Splitting is reached only when neither stop condition is selected, since it sits in
            ' the same ElseIf chain. With a limit of 100, the first file and each split file hold
            ' 100 rows. Samples is reset to 0 here and becomes 1 with the row written below.
            If Samples >= numDataNewFileSamples.Value Then
                CSVFile.Close()
                ' The split name drops the last four characters of the chosen path, so it expects
                ' a ".csv" ending. "log.csv" with Files = 1 becomes "log-1.csv", then "log-2.csv"
                ' and so on, while the chosen path stays the first file. Split files get data rows
                ' only, because headers are written once in startDataCollection.
                CSVFile = New StreamWriter(Strings.Left(txtDataFilePath.Text, txtDataFilePath.Text.Length - 4) + "-" + Files.ToString + ".csv")
                Files = Files + 1
                Samples = 0
            End If
        Else
            txtDataCollectionStatus.Text = "Status: Samples: " + Samples.ToString
        End If

        If fileMade = False Then ' Only executes if data collection wasn't just stopped
            Samples = Samples + 1
            ' Time fields are not zero-padded, so 09:05:03 is written as 9:5:3. Like the header,
            ' every row ends in a comma.
            Dim TempString As String = ""
            Dim OutString As String = ""
            'Add the time to line of text to write.
            TempString = DateAndTime.Month(Now).ToString + "/" + DateAndTime.Day(Now).ToString + "/" + DateAndTime.Year(Now).ToString + "," + DateAndTime.Hour(Now).ToString + ":" + DateAndTime.Minute(Now).ToString + ":" + DateAndTime.Second(Now).ToString + ","
            'Add data fields to line of text to write depending upon what CT424 output values were selected. Test each Channel Temp first to see if it was seleciedt in the checkbox. Then test if a thermocouple type was selected, if it was, then add the segment of status response for the appropriate channel data to write.  If no thermocouple was selected, add "Off" to the data collection file for that channel.
            If chkDataChannel1.Checked Then
                ' Index 0 of the input box means no input type, and that channel writes "Off"
                ' instead of a reading.
                If cboCh1Input.SelectedIndex <> 0 Then
                    ' Status bytes in use are 3-4 cold junction, 5-6 channel 1, 7-8 channel 2,
                    ' 9-10 channel 3 and 11-12 the 4-20 mA output. So statusArray must hold at
                    ' least 13 bytes before any row is built.
                    OutString = registerToString(statusArray(5), statusArray(6))
                Else
                    OutString = "Off"
                End If
                TempString = TempString + OutString + ","
            End If
            If chkDataChannel2.Checked Then
                If cboCh2Input.SelectedIndex <> 0 Then
                    OutString = registerToString(statusArray(7), statusArray(8))
                Else
                    OutString = "Off"
                End If
                TempString = TempString + OutString + ","
            End If
            If chkDataChannel3.Checked Then
                If cboCh3Input.SelectedIndex <> 0 Then
                    OutString = registerToString(statusArray(9), statusArray(10))
                Else
                    OutString = "Off"
                End If
                TempString = TempString + OutString + ","
            End If
            If chkDataCJC.Checked Then
                TempString = TempString + registerToString(statusArray(3), statusArray(4)) + ","
            End If
            If chkData420.Checked Then
                ' registerToString returns a string, which late binding under Option Strict Off
                ' turns into a number before scaling. A value of 100 gives 100 / 200 + 3.5 = 4 mA.
                ' Str puts a leading space before non-negative numbers, so the field reads " 4".
                TempString += Str(registerToString(statusArray(11), statusArray(12)) / 200 + 3.5) + ","
            End If
            If chkDataFan.Checked Then
                ' A visible lit picture writes "F" and a hidden one "T". The column order of these
                ' fields must match the header order built in startDataCollection.
                If FanLED_Lit.Visible Then
                    TempString += "F,"
                Else
                    TempString += "T,"
                End If
            End If
            If chkDataAlarm.Checked Then
                If AlarmLED_Lit.Visible Then
                    TempString += "F,"
                Else
                    TempString += "T,"
                End If
            End If
            If chkDataTrip.Checked Then
                If TripLED_Lit.Visible Then
                    TempString += "F,"
                Else
                    TempString += "T,"
                End If
            End If
            If chkDataBuzzer.Checked Then
                If BuzzerLED_Lit.Visible Then
                    TempString += "F,"
                Else
                    TempString += "T,"
                End If
            End If
            'Write current status of desired data items to CSV file. Column headers are written in startDataCollection.
            CSVFile.WriteLine(TempString)
        End If
        ' Declared without a return type, so under Option Strict Off the function returns Object.
        ' Callers here ignore the value.
        Return 0
    End Function

    Private Sub cmdDataStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataStart.Click
        ' Despite its name, proceed becomes True when a check fails, and any failure blocks the
        ' start. All three checks always run, so up to three messages can appear.
        Dim proceed As Boolean = False
        'Make sure user has selected an end condition
        If Not rdoDataContinuous.Checked And rdoDataStopMinutes.Checked = False And rdoDataStopSamples.Checked = False Then
            MsgBox("Please Select an End Condition", MsgBoxStyle.Exclamation)
            proceed = True
        End If
        'Make sure user has selected at least one data source
        If Not chkDataBuzzer.Checked And Not chkData420.Checked And Not chkDataAlarm.Checked And Not chkDataChannel1.Checked And Not chkDataChannel2.Checked And Not chkDataChannel3.Checked And Not chkDataCJC.Checked And Not chkDataFan.Checked And Not chkDataTrip.Checked Then
            MsgBox("Please Select Data Source(s)", MsgBoxStyle.Exclamation)
            proceed = True
        End If
        'Make sure user has selected a File path
        If txtDataFilePath.Text = "" Then
            MsgBox("Please Select a File Path", MsgBoxStyle.Exclamation)
            proceed = True
        End If
        If Not proceed Then
            startDataCollection()
        End If
    End Sub

    '/// <summary>Procedure for starting collecting data to a CSV file.</summary>
    '/// <returns>Zero</returns>
    Public Function startDataCollection()
        ' StreamWriter with a path creates the file or overwrites an existing one. If opening or
        ' readInputs throws, the message is shown and nothing below runs. The controls then stay
        ' enabled and CSVFile keeps its previous value.
        Dim NewCSVFile As StreamWriter = Nothing
        Try
            ' Attempt to create the data file
            NewCSVFile = New StreamWriter(txtDataFilePath.Text)
            ' If succesful read the current status of the CT424
            readInputs()
            CSVFile = NewCSVFile
            Minutes = 0
            Samples = 0
            ' Files starts at 1, so the first split file is named with "-1".
            Files = 1
            ' Start data collection 
            If rdoDataStopMinutes.Checked Then
                ' Minutes is compared only in stop-minutes mode, so its timer is off otherwise.
                MinutesTimer.Enabled = True ' Enable Timer if the desired end condition is a # of minutes, Minutes is incremented every minute in "MinutesTimer_Tick"
            Else : MinutesTimer.Enabled = False
            End If
            pnlDataCollectionParameters.Enabled = False
            pnlDataSources.Enabled = False
            DataLogTimer.Enabled = True
            UpdateTimer.Enabled = False
            txtDataCollectionStatus.Visible = True
            txtDataCollectionStatus.Text = "Status: Creating File"
            'Turn off utility while data collection is in progress. Only Data Collection buttons are allowed to run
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
            pnlInputSettings.Enabled = False
            pnlDisplaySettings.Enabled = False
            pnlOutputSettings.Enabled = False
            pnlCommunicationSettings.Enabled = False
            pnl420mALoopSettings.Enabled = False
            pnlPassword.Enabled = False
            cmdDataStart.Enabled = False
            cmdDataStop.Enabled = True
            cmdDataPause.Enabled = True
            btnBrowse.Enabled = False
            btnReadConfiguration.Enabled = False
            btnWriteConfiguration.Enabled = False
            btnConnect.Enabled = False
            ReadConfigurationFromCT424ToolStripMenuItem.Enabled = False
            WriteConfigurationToCT424ToolStripMenuItem.Enabled = False
            UploadSavedConfigurationToCT424ToolStripMenuItem.Enabled = False
            SaveConfigurationAsToolStripMenuItem.Enabled = False
            'Add column headers to .csv file
            Dim TempString As String = ""
            TempString = "Date,"
            TempString += "Time,"
            If chkDataChannel1.Checked Then
                TempString = TempString + "Channel 1 Temperature " + units_nodegree + ","
            End If
            If chkDataChannel2.Checked Then
                TempString = TempString + "Channel 2 Temperature " + units_nodegree + ","
            End If
            If chkDataChannel3.Checked Then
                TempString = TempString + "Channel 3 Temperature " + units_nodegree + ","
            End If
            If chkDataCJC.Checked Then
                TempString = TempString + "CJC Temperature " + units_nodegree + ","
            End If
            If chkData420.Checked Then
                TempString += "4-20mA Output (mA),"
            End If
            If chkDataFan.Checked Then
                TempString += "Fan Alert (T/F),"
            End If
            If chkDataAlarm.Checked Then
                TempString += "Alarm Alert (T/F),"
            End If
            If chkDataTrip.Checked Then
                TempString += "Trip Alert (T/F),"
            End If
            If chkDataBuzzer.Checked Then
                TempString += "Buzzer (T/F),"
            End If
            CSVFile.WriteLine(TempString)
            ' Catch errors if the file cannot be created/opened (e.g. the file is open in Excel). Display Message and do not start data collcetion
        Catch ex As Exception
            ' A file opened before readInputs failed is closed again, so it is not left locked.
            If NewCSVFile IsNot Nothing AndAlso NewCSVFile IsNot CSVFile Then NewCSVFile.Close()
            MsgBox("Error creating or opening file. Please make sure it is not in use by another program.", MsgBoxStyle.Critical)
            Return 0
        End Try
        ' Writes the first row at once instead of waiting for the first DataLogTimer tick. With a
        ' limit of 0, this call ends collection.
        WriteDatatoCSV()
        Return 0
    End Function

    Private Sub cmdDataStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataStop.Click
        stopDataCollection()
    End Sub

    '/// <summary>Procedure called for stopping data collection to .CSV, and re-enabling the utility.</summary>
    '/// <returns>Zero</returns>
    Public Function stopDataCollection()
        'Stop logging
        DataLogTimer.Enabled = False
        MinutesTimer.Enabled = False
        txtDataCollectionStatus.Visible = False
        ' Closing flushes buffered rows to disk, so until this point some rows may exist only in
        ' memory.
        CSVFile.Close()
        'Turn utility back on
        Ch1TripASettings.Enabled = True
        Ch1TripBSettings.Enabled = True
        Ch1TripCSettings.Enabled = True
        Ch2TripASettings.Enabled = True
        Ch2TripBSettings.Enabled = True
        Ch2TripCSettings.Enabled = True
        Ch3TripASettings.Enabled = True
        Ch3TripBSettings.Enabled = True
        Ch3TripCSettings.Enabled = True
        chktripACh1.Enabled = True
        chktripBCh1.Enabled = True
        chktripCCh1.Enabled = True
        chktripACh2.Enabled = True
        chktripBCh2.Enabled = True
        chktripCCh2.Enabled = True
        chktripACh3.Enabled = True
        chktripBCh3.Enabled = True
        chktripCCh3.Enabled = True
        pnlInputSettings.Enabled = True
        pnlDisplaySettings.Enabled = True
        pnlOutputSettings.Enabled = True
        pnlCommunicationSettings.Enabled = True
        pnl420mALoopSettings.Enabled = True
        pnlPassword.Enabled = True
        pnlDataCollectionParameters.Enabled = True
        pnlDataSources.Enabled = True
        cmdDataStart.Enabled = True
        cmdDataPause.Enabled = False
        ' The pause button branches on its text, so resetting it here makes the next run start
        ' unpaused.
        cmdDataPause.Text = "Pause"
        cmdDataStop.Enabled = False
        btnBrowse.Enabled = True
        btnReadConfiguration.Enabled = True
        btnWriteConfiguration.Enabled = True
        btnConnect.Enabled = True
        ReadConfigurationFromCT424ToolStripMenuItem.Enabled = True
        WriteConfigurationToCT424ToolStripMenuItem.Enabled = True
        UploadSavedConfigurationToCT424ToolStripMenuItem.Enabled = True
        SaveConfigurationAsToolStripMenuItem.Enabled = True
        MsgBox("Data Collection Finished", MsgBoxStyle.Information)
        Return 0
    End Function

    Private Sub MinutesTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutesTimer.Tick
        ' One tick adds one to Minutes, so the minute limit is only as accurate as MinutesTimer's
        ' interval.
        Minutes = Minutes + 1
    End Sub

    Private Sub cmdDataPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataPause.Click
        ' Pause state is kept only in the button text. The strings compared here must match those
        ' set below and in stopDataCollection.
        If cmdDataPause.Text = "Pause" Then
            MinutesTimer.Enabled = False
            DataLogTimer.Enabled = False
            txtDataCollectionStatus.Text = "Status: Paused"
            cmdDataPause.Text = "Continue"
        Else
            ' Continue turns MinutesTimer back on in every mode. Minutes then grows outside
            ' stop-minutes mode but is not compared there. The "Paused" label stays until the next
            ' row is written.
            MinutesTimer.Enabled = True
            DataLogTimer.Enabled = True
            cmdDataPause.Text = "Pause"
        End If
    End Sub

    Private Sub CT424QuickStartGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT424QuickStartGuideToolStripMenuItem.Click
        ' The guide must sit next to the executable. It opens in whatever program Windows
        ' associates with PDF files.
        System.Diagnostics.Process.Start(Application.StartupPath + "\CT424 Quick Start Guide.pdf")
    End Sub

    Private Sub CT424SetupWorksheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT424SetupWorksheetToolStripMenuItem.Click
        System.Diagnostics.Process.Start(Application.StartupPath + "\CT424 Setup Worksheet.pdf")
    End Sub

#End Region
End Class ' CT424_Utility
