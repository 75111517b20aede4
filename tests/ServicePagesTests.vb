''' <summary>
''' Checks the Sensors, Test and System pages, which open only with the service or administrator
''' rights given to Ui.Connect. Each test reads what a page loaded from the laminator, then changes
''' controls and compares the exact lines logged. Any state a test changes on the shared laminator
''' is put back at the end or in Finally, so later tests see the laminator as before.
''' </summary>
Public Class ServicePagesTests

    <Fact>
    Public Sub SensorsPage_ReadsEachLightBarrierAndItsStatusAndSendsANewTransmitterValue()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("LXS", service:=True)
                   ' Sent before the page opens, so that the page loads with the sensor statuses
                   ' checked below. Finally sends the 0 form whatever the outcome.
                   Library.SendCommand_1(Library.ESC & "w916;1" & Library.CR)
                   Try
                       f.SensorsToolStripMenuItem.PerformClick()
                       Assert.True(f.panSensors.Visible)
                       Assert.Equal(1300D, f.numUrefTSensorLS1.Value)
                       ' In each case the expected R value is three quarters of the Uref value:
                       ' 1300 → 975 and 2200 → 1650, and later 2000 → 1500.
                       Assert.Equal("975", f.txtRSensorLS1.Text)
                       Assert.Equal(2200D, f.numUrefTSensorINDEX.Value)
                       Assert.Equal("1650", f.txtRSensorINDEX.Text)
                       ' Eight status radios, read in order; only sensor 4 is expected to be set.
                       Assert.Equal({False, False, False, True, False, False, False, False},
                                    {f.radStaSensor1, f.radStaSensor2, f.radStaSensor3, f.radStaSensor4, f.radStaSensor5, f.radStaSensor6, f.radStaSensor7, f.radStaSensor8}.Select(Function(r) r.Checked))
                       f.radStaSensor2.Checked = True
                       ' The page does not keep a status set from outside; the radio only shows
                       ' what the laminator reports.
                       Assert.False(f.radStaSensor2.Checked)
                       Ui.ForgetReceived("LXS")
                       f.numUrefTSensorLS2.Value = 2000
                       ' One change sends three lines in a fixed order: the write, its read-back
                       ' request, and a fresh w930 status read.
                       Assert.Equal({"<esc>w932;2000<cr>", "<esc>w932<cr>", "<esc>w930<cr>"}, Ui.Received("LXS"))
                       Assert.Equal("1500", f.txtRSensorLS2.Text)
                       Assert.True(f.cmdSave.Enabled)
                       ' Restores the loaded value of 2200.
                       f.numUrefTSensorLS2.Value = 2200
                   Finally
                       Library.SendCommand_1(Library.ESC & "w916;0" & Library.CR)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TestPage_HeldFeederRunsUntilReleasedAndTheFlipperTurns()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L006", service:=True)
                   f.TestToolStripMenuItem.PerformClick()
                   Assert.True(f.panTest.Visible)
                   ' While the feeder button is held, the display reports the feeder test; after
                   ' Release, it shows READY again.
                   Ui.Press(f.cmdTestDCfeeder)
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("TEST w946", f.labDisplayLine1.Text)
                   Ui.Release(f.cmdTestDCfeeder)
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("READY", f.labDisplayLine1.Text)
                   Ui.ForgetReceived("L006")
                   f.cmdTestFlipperRotate.PerformClick()
                   f.cmdTestFlipperHome.PerformClick()
                   ' The log was just cleared, so only the two flipper commands may appear, in
                   ' click order. The monitor echoes them in the same order.
                   Assert.Equal({"<esc>w948;180<cr>", "<esc>w948;0<cr>"}, Ui.Received("L006"))
                   Assert.EndsWith("<esc>w948;180<cr>" & vbCrLf & "<esc>w948;0<cr>" & vbCrLf, f.txtMonitor.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SystemPage_ReadsTheEepromNameplatesCountersAndChangesTheRfidOptions()
        Ui.Run(Sub()
                   ' The System page needs administrator rights, and they must be given when
                   ' connecting.
                   Dim f = Ui.Connect("LXS", admin:=True)
                   f.SystemToolStripMenuItem.PerformClick()
                   Assert.True(f.panSystem.Visible)
                   Assert.True(f.chkMakro.Checked And f.chkSetup.Checked)
                   Assert.False(f.chkEEPROM.Checked)
                   Assert.Equal("PCB-LXS-0815", f.txtTypeBoard.Text)
                   Assert.Equal("LXS-004711", f.txtTypeDevice.Text)
                   Assert.Equal({"17", "1234", "3", "250", "2", "1", "0", "5"},
                                {f.txtCtrPowerOn, f.txtCtrBSZ, f.txtCtrRetract, f.txtCtrLaminate, f.txtCtrErrLaminate, f.txtCtrErrRFID1, f.txtCtrErrRFID2, f.txtCtrTest}.Select(Function(t) t.Text))
                   Assert.True(f.chkRFID_Modul.Checked)
                   Assert.Equal("01", f.txtAdrRDK1.Text)
                   Assert.Equal(6400D, f.numTagKennung.Value)
                   Assert.Equal("1", f.cmbFehlertoleranz.Text)
                   Ui.ForgetReceived("LXS")
                   f.chkRFID_Modul.Checked = False
                   f.numTagKennung.Value = 6410
                   f.cmbFehlertoleranz.SelectedItem = "3"
                   ' Each kind of control sends in its own way: the checkbox sends only a write,
                   ' the numeric sends a write then a read-back request, and the combo sends only
                   ' a write. Order follows the changes made above.
                   Assert.Equal({"<esc>w959;0<cr>", "<esc>w957;6410<cr>", "<esc>w957<cr>", "<esc>w958;3<cr>"}, Ui.Received("LXS"))
                   f.cmdRefresh.PerformClick()
                   Assert.False(f.chkRFID_Modul.Checked)
                   Assert.Equal(6410D, f.numTagKennung.Value)
                   Assert.Equal("3", f.cmbFehlertoleranz.Text)
                   ' Puts the three RFID settings back to the values read at the start.
                   f.chkRFID_Modul.Checked = True
                   f.numTagKennung.Value = 6400
                   f.cmbFehlertoleranz.SelectedItem = "1"
               End Sub)
    End Sub

    <Fact>
    Public Sub SystemPage_ClearsAndInitialisesTheEepromAndLogsEachOnTheServer()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("OLM", admin:=True)
                   Dim log = "/tmp/lamicontrol/ftp/winControl/LamiControl/L006/LogL006.txt"
                   ' The log is re-read on every call, so each check sees the newest line written
                   ' by the click just before it.
                   Dim lastLog = Function() IO.File.ReadAllLines(log).Last()
                   f.menuSystem.PerformClick()
                   Using box As New Ui.Answer(DialogResult.OK)
                       f.cmdClearMacro.PerformClick()
                       Assert.False(f.chkMakro.Checked)
                       Assert.EndsWith("   OLM-004711   Clear Macro", lastLog())
                       ' Clearing the EEPROM sets chkEEPROM and empties the device nameplate.
                       f.cmdClearEEPROM.PerformClick()
                       Assert.True(f.chkEEPROM.Checked)
                       Assert.Equal("", f.txtTypeDevice.Text)
                       Assert.EndsWith("   OLM-004711   Clear EEPROM", lastLog())
                       f.cmdInit.PerformClick()
                       Assert.False(f.chkEEPROM.Checked)
                       Assert.True(f.chkMakro.Checked)
                       Assert.EndsWith("   Init", lastLog())
                       f.cmdINIT1.PerformClick()
                       ' INIT1 zeroes the first four counters but leaves the error counter at 2.
                       Assert.Equal({"0", "0", "0", "0", "2"}, {f.txtCtrPowerOn, f.txtCtrBSZ, f.txtCtrRetract, f.txtCtrLaminate, f.txtCtrErrLaminate}.Select(Function(t) t.Text))
                       f.cmdINIT2.PerformClick()
                       Assert.Equal("0", f.txtCtrTest.Text)
                       Assert.EndsWith("   INIT counter 5-8", lastLog())
                       ' The Answer stayed active the whole time, but none of these actions opened
                       ' a modal dialog.
                       Assert.Empty(box.Texts)
                   End Using
               End Sub)
    End Sub

End Class
