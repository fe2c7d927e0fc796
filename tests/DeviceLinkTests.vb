Public Class DeviceLinkTests

    <Fact>
    Public Sub DetectListsAndSelectsTheCT424sPort()
        Using device As New Device(), form As CT424.CT424_Utility = ShowUtility()
            Assert.Equal(device.Port, form.lstCOMPorts.Text) 'found at start
            ' Setting the text first makes the click run detection, since the button's action
            ' follows its text.
            form.btnConnect.Text = "Detect"
            Assert.Empty(Answering(Sub() form.btnConnect.PerformClick()))
            Assert.Equal({device.Port}, form.lstCOMPorts.Items.Cast(Of String).ToArray())
            Assert.Equal(device.Port, form.lstCOMPorts.Text)
            Assert.Equal("Connect", form.btnConnect.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DetectWithoutADeviceAsksForOne()
        Using form As CT424.CT424_Utility = ShowUtility()
            Assert.Equal(0, form.lstCOMPorts.Items.Count) 'this machine's /dev/ttyS0 is no CT424
            form.btnConnect.Text = "Detect"
            Assert.Equal({"No Device Detected - Please Connect a CT424"}, Answering(Sub() form.btnConnect.PerformClick()))
            Assert.Equal("Detect", form.btnConnect.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectWithNoCT424AttachedEndsInTheHandlersMessage()
        Using form As CT424.CT424_Utility = ShowUtility()
            ' With no device, the connect attempt fails, and its handler's message is the only box
            ' shown.
            Assert.StartsWith("Error Communicating with CT424", Answering(Sub() form.btnConnect.PerformClick()).Single())
            Assert.False(form.pnlInputSettings.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectReadsTheConfigurationUnlocksThePanelsAndPolls()
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            Assert.True(form.pnlInputSettings.Enabled)
            Assert.True(form.pnlPassword.Enabled)
            Assert.True(form.UpdateTimer.Enabled)
            Assert.Equal("Type K Thermocouple", form.cboCh2Input.Text) 'the stand-in's configuration
            Assert.False(form.lstCOMPorts.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ACT424ThatDoesNotAnswerLeavesThePanelsLocked()
        Using device As New Device(modbusID:=7), form As CT424.CT424_Utility = ShowUtility()
            Dim messages As List(Of String) = Answering(Sub() form.btnConnect.PerformClick())
            Assert.Single(messages)
            Assert.StartsWith("Error Reading Configuration from CT424", messages(0))
            Assert.False(form.pnlInputSettings.Enabled)
            Assert.False(form.chktripACh1.Enabled)
            Assert.False(form.UpdateTimer.Enabled)
            Assert.NotEqual("Disconnect", form.btnConnect.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectToAPortWhoseDeviceIsGoneGivesAMessage()
        Dim form As CT424.CT424_Utility
        Using device As New Device()
            form = ShowUtility()
        End Using
        Using form
            Dim messages As List(Of String) = Answering(Sub() form.btnConnect.PerformClick())
            Assert.Single(messages)
            Assert.False(form.pnlInputSettings.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectPutsTheFormBackInItsNoDeviceState()
        Using device As New Device(), form As CT424.CT424_Utility = ConnectedUtility()
            WaitFor(Function() form.FanLED_Lit.Visible)
            Assert.True(form.FanLED_Lit.Visible)
            form.btnConnect.PerformClick()
            Assert.Equal("Detect", form.btnConnect.Text)
            Assert.Equal("-", form.txtIndCh1Temperature.Text)
            Assert.Equal("Fan Relay Status: -", form.txtFanRelayStatus.Text)
            Assert.False(form.FanLED_Lit.Visible)
            Assert.False(form.pnlInputSettings.Enabled)
            Assert.False(form.UpdateTimer.Enabled)
            Assert.Equal(0, form.lstCOMPorts.Items.Count)
        End Using
    End Sub

End Class
