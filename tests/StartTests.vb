''' <summary>
''' Checks the main window as first shown with no CT424 connected: the status tab selected, the tab
''' and menu names, the placeholder readings and the locked settings.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensOnItsStatusTabInTheNoDeviceState()
        Using form As CT424.CT424_Utility = ShowUtility()
            Assert.Same(form.statusTab, form.tabs.SelectedTab)
            Assert.Equal({"Status", "Device Configuration", "Alarm Configuration", "Data Logger"}, form.tabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
            Assert.Equal({"File", "Commands", "Help"}, form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
            Assert.Equal("-", form.txtIndCh1Temperature.Text)
            Assert.Equal("-", form.txtIndCJC.Text)
            ' Settings and trip controls stay disabled until a connection unlocks them.
            Assert.False(form.pnlInputSettings.Enabled)
            Assert.False(form.chktripACh1.Enabled)
        End Using
    End Sub

End Class
