''' <summary>
''' Checks the Settings, Device and Setup pages against the laminator. It changes controls, compares
''' the lines the laminator logged, then uses cmdRefresh to make the page read its values back.
''' Numeric controls send a write and then a read-back request; checkboxes send only the write.
''' Giving a "mute" file makes the laminator leave answers out, and each test that does this removes
''' it in Finally, so a failing assert cannot leave later tests without answers. Values the tests
''' change are set back at the end, because every test shares the same laminators.
''' </summary>
Public Class PagesTests

    <Fact>
    Public Sub SettingsPage_ReadsChangesRefreshesAndSetsTheFactorySetting()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("LXS")
                   f.menuSetting.PerformClick()
                   Assert.True(f.panSettings.Visible)
                   Ui.ForgetReceived("LXS")
                   ' Setting the value alone sends the write; no button is involved. The monitor
                   ' shows the command in a different form from the line the laminator logged.
                   f.numTemperature.Value = 140
                   Assert.Contains("<esc>w99T;140<cr>", Ui.Received("LXS"))
                   Assert.EndsWith("<esc>T140<cr>" & vbCrLf, f.txtMonitor.Text)
                   Assert.True(f.cmdSave.Enabled)
                   ' An unsaved change enables Save and turns its text blue.
                   Assert.Equal(Color.Blue, f.cmdSave.ForeColor)
                   ' The speed is changed behind the page's back. The 9 checked after the refresh
                   ' can therefore only have been read from the laminator.
                   Library.SendCommand_1(Library.ESC & "w99G;9" & Library.CR)
                   f.cmdRefresh.PerformClick()
                   Assert.Equal(140D, f.numTemperature.Value)
                   Assert.Equal(9D, f.numLaminationSpeed.Value)
                   ' The factory setting is written as two commands, one for temperature (150) and
                   ' one for speed (6), so both controls change together.
                   f.cmdDefSettings.PerformClick()
                   Assert.Equal(150D, f.numTemperature.Value)
                   Assert.Contains("<esc>w99T;150<cr>", Ui.Received("LXS"))
                   Assert.Contains("<esc>w99G;6<cr>", Ui.Received("LXS"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsPage_ReadBackWithoutAnAnswerKeepsTheValueSent()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("CL50")
                   f.menuSetting.PerformClick()
                   Try
                       ' With the answer muted, the value sent (160) stays in the control, and the
                       ' red forecolour marks that no read-back arrived. The mute is given again
                       ' before the second change.
                       Ui.Give("CL50", "mute", "1")
                       f.numTemperature.Value = 160
                       Assert.Equal(160D, f.numTemperature.Value)
                       Assert.Equal(Color.Red, f.numTemperature.ForeColor)
                       Ui.Give("CL50", "mute", "1")
                       f.numLaminationSpeed.Value = 8
                       Assert.Equal(8D, f.numLaminationSpeed.Value)
                       Assert.True(f.cmdSave.Enabled)
                   Finally
                       Ui.Give("CL50", "mute", Nothing)
                   End Try
                   ' Run after the mute is gone, so that these writes are answered. They put back
                   ' the factory values shown in the previous test.
                   f.numTemperature.Value = 150
                   f.numLaminationSpeed.Value = 6
               End Sub)
    End Sub

    <Fact>
    Public Sub DevicePage_ReadsAndChangesTheRadiosAndBoxesAndSetsTheFactorySetting()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   f.menuDevice.PerformClick()
                   Assert.True(f.panDevice.Visible)
                   ' PerformClick rather than setting Checked, so the radio's click handler runs
                   ' and sends the change.
                   f.radFoilCategory_alt.PerformClick()
                   f.chkStandby.Checked = True
                   Assert.True(f.cmdSave.Enabled)
                   ' Checking standby makes the label show "600s".
                   Assert.Equal("600s", f.labStandby.Text)
                   ' A refresh re-reads both settings from the laminator, so the checks below
                   ' prove the writes took effect.
                   f.cmdRefresh.PerformClick()
                   Assert.True(f.radFoilCategory_alt.Checked)
                   Assert.True(f.chkStandby.Checked)
                   Ui.ForgetReceived("L201")
                   ' The device factory setting is sent as several commands. The log was cleared
                   ' just before, so both lines come from this click.
                   f.cmdDefDevice.PerformClick()
                   Assert.Contains("<esc>w912;2<cr>", Ui.Received("L201"))
                   Assert.Contains("<esc>K40;0<cr>", Ui.Received("L201"))
                   f.cmdRefresh.PerformClick()
                   Assert.True(f.radMenuFoilCategory_auto.Checked)
                   Assert.False(f.chkStandby.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub DevicePage_SensorStatusWithoutAnAnswerStillLoadsThePageAndLetsItSend()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("OLM")
                   Ui.ForgetReceived("OLM")
                   f.menuDevice.PerformClick()
                   Try
                       ' The mute value is the position at which w930 appeared in the log while
                       ' the page loaded. The refresh then runs with that answer left out, and the
                       ' page must still load.
                       Ui.Give("OLM", "mute", CStr(Array.IndexOf(Ui.Received("OLM"), "<esc>w930<cr>")))
                       f.cmdRefresh.PerformClick()
                   Finally
                       Ui.Give("OLM", "mute", Nothing)
                   End Try
                   ' Cleared so that the comparison below sees exactly the two checkbox writes.
                   Ui.ForgetReceived("OLM")
                   f.chkHeatingOff.Checked = True
                   f.chkHeatingOff.Checked = False
                   ' The whole log is compared, so order matters and nothing else may appear: each
                   ' toggle sends one write with 1 or 0 and no read-back request.
                   Assert.Equal({"<esc>w913;1<cr>", "<esc>w913;0<cr>"}, Ui.Received("OLM"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SetupPage_OpensWithServiceRightsOnly_ReadsChangesAndSetsDefaults()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L006")
                   ' Without service rights, the menu item is disabled, and clicking the other
                   ' Setup item leaves the panel hidden.
                   Assert.False(f.menuSetup.Enabled)
                   f.SetupToolStripMenuItem.PerformClick()
                   Assert.False(f.panSetup.Visible)
                   ' Rights only count when connecting, so the test reconnects to the same model
                   ' with service rights instead of just setting a flag.
                   f = Ui.Connect("L006", service:=True)
                   f.SetupToolStripMenuItem.PerformClick()
                   Assert.True(f.panSetup.Visible)
                   Assert.Equal(116D, f.numTofPosition.Value)
                   Assert.False(f.numTofPosition2.Enabled)
                   Ui.ForgetReceived("L006")
                   f.numHeatingCycle.Value = 800
                   ' Exact order: the write with 800 first, then the read-back request with no
                   ' value.
                   Assert.Equal({"<esc>w924;800<cr>", "<esc>w924<cr>"}, Ui.Received("L006"))
                   Assert.True(f.cmdSave.Enabled)
                   f.cmdRefresh.PerformClick()
                   Assert.Equal(800D, f.numHeatingCycle.Value)
                   f.cmdDefHeatingCycle.PerformClick()
                   Assert.Equal(750D, f.numHeatingCycle.Value)
                   Assert.Contains("<esc>w924;750<cr>", Ui.Received("L006"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SetupPage_AnswerOutOfTheControlsRange_SaysNotInValidArea()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("OLM", service:=True)
                   ' A value far outside the control's range is written straight to the laminator
                   ' before the page reads it. Loading the page must then show the message rather
                   ' than stop, and the value is set back in range afterwards.
                   Library.SendCommand_1(Library.ESC & "w923;70000" & Library.CR)
                   f.menuSetup.PerformClick()
                   Assert.Equal("+++ one or more parameter not in valid area +++", f.labMessage.Text)
                   Library.SendCommand_1(Library.ESC & "w923;10" & Library.CR)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetupPage_HeldStepperTestRunsTheStepperUntilReleased()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201", service:=True)
                   f.menuSetup.PerformClick()
                   ' Press holds the button down through a reflection call. While it is held, the
                   ' display shows the stepper test; after Release, it shows READY again.
                   Ui.Press(f.cmdSupTestStepperFP)
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("TEST w944", f.labDisplayLine1.Text)
                   Ui.Release(f.cmdSupTestStepperFP)
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("READY", f.labDisplayLine1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_KeepsAValueThroughAResetThatLosesAnUnsavedOne()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("CL50")
                   f.menuSetting.PerformClick()
                   f.numTemperature.Value = 140
                   ' Saving clears the unsaved state, so Save greys out until the next change.
                   f.cmdSave.PerformClick()
                   Assert.False(f.cmdSave.Enabled)
                   f.numTemperature.Value = 130
                   Assert.True(f.cmdSave.Enabled)
                   ' Reset throws away the unsaved 130 and brings back the saved 140. The w940
                   ' line in the log shows that the reset reached the laminator.
                   f.cmdReset.PerformClick()
                   Assert.Equal(140D, f.numTemperature.Value)
                   Assert.False(f.cmdSave.Enabled)
                   Assert.Contains("<esc>w940<cr>", Ui.Received("CL50"))
                   ' Puts the saved temperature back to 150 for later tests.
                   f.numTemperature.Value = 150
                   f.cmdSave.PerformClick()
               End Sub)
    End Sub

End Class
