''' <summary>
''' Checks connecting, disconnecting and the display panel of the form against the Laminator module,
''' one model name at a time. The expected texts follow from that module's answers, such as its
''' firmware string, its serial name y8b, its default tag 6000 for the L201 and its READY line while
''' no card runs. Each test runs its body through Ui.Run, and every later step relies on the connect
''' made earlier in the same body.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub Connect_NamesEachModelAndLocksTheOtherFamiliesFields()
        Ui.Run(Sub()
                   ' These are the five models the Laminator module knows by name; any other name
                   ' gets the generic firmware string, which the X100 test below expects the form
                   ' to refuse.
                   For Each model In {"L201", "CL50", "LXS", "L006", "OLM"}
                       Ui.Fresh()
                       Dim f = Ui.Connect(model)
                       Assert.True(f.boConnected, model)
                       ' CL50 and LXS show names that differ from the model code, so the expected
                       ' device name is looked up per model.
                       Assert.Equal(New Dictionary(Of String, String) From {{"L201", "L201"}, {"CL50", "CL50-H"}, {"LXS", "LXS II"}, {"L006", "L006"}, {"OLM", "OLM"}}(model), f.txtConDevice.Text)
                       Assert.Contains(" FW V", f.txtConInfo.Text)
                       ' The module's firmware strings begin with the model code, e.g. "CL50-H FW
                       ' V1.0"; comparing three letters lets the three-letter OLM pass the same
                       ' check.
                       Assert.StartsWith(Left(model, 3), f.txtConInfo.Text)
                       Assert.Equal(model = "L201", f.numCoolDownTime.Enabled)
                       Assert.Equal(model <> "CL50", f.panFoilCategory.Enabled)
                       Assert.Equal(model = "L201" Or model = "LXS", f.panEjectDirection.Enabled)
                       ' The second foil and TOF positions stay locked for the L006 family, the
                       ' models for which the module also lowers w921 to 116.
                       Assert.Equal(model <> "L006" And model <> "OLM", f.numFoilPosition2.Enabled)
                       Assert.Equal(model <> "L006" And model <> "OLM", f.numTofPosition2.Enabled)
                       Assert.Equal(model = "CL50", f.PictureBoxCL50.Visible)
                       Assert.True(f.menuSetting.Enabled And f.menuDevice.Enabled And f.menuControl.Enabled And f.menuExample.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Connect_PortWithoutDevice_SaysDeviceNotFound()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("NONE")
                   ' The message begins with the port name, so the expected text is built from the
                   ' same port.
                   Assert.Equal(Ui.Port("NONE") & ": device not found", f.labMessage.Text)
                   Assert.False(f.boConnected)
                   Assert.False(f.SerialPort1.IsOpen)
                   Assert.True(f.cmdConnect.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Connect_UnknownDevice_SaysInvalidDevice()
        Ui.Run(Sub()
                   ' X100 is not a named model, so the module answers "X100 FW V1.000"; the form
                   ' must still refuse it and leave the port closed.
                   Dim f = Ui.Connect("X100")
                   Assert.Equal(Ui.Port("X100") & ": invalid device", f.labMessage.Text)
                   Assert.False(f.boConnected)
                   Assert.False(f.SerialPort1.IsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub Disconnect_ClosesThePortAndClearsTheDisplay()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   Assert.True(f.SerialPort1.IsOpen)
                   f.cmdDisconnect.PerformClick()
                   Assert.False(f.SerialPort1.IsOpen)
                   Assert.False(f.boConnected)
                   Assert.Equal("", f.txtConDevice.Text)
                   Assert.Equal("-----", f.labDisplayIstTemp.Text)
                   Assert.True(f.cmbCOM.Enabled And f.cmdConnect.Enabled)
                   Assert.False(f.menuSetting.Enabled Or f.cmdDisplayRefresh.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub DisplayPanel_ShowsTheStandInsStateAndTheF1Page()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("READY", f.labDisplayLine1.Text)
                   Assert.EndsWith(Chr(176) & "C", f.labDisplaySollTemp.Text)
                   Assert.Equal(f.labDisplaySollTemp.Text, f.labDisplayIstTemp.Text)
                   ' With no card running and w913 at 0, CardBits and DeviceBits are both 0, so
                   ' the answer to !f is "S" and two zero hex digits.
                   Assert.Equal("S00", f.labDisplayStatus.Text)
                   Assert.Equal("........", f.labDisplayStatusBits.Text)
                   f.cmdDisplayF1.PerformClick()
                   Assert.True(f.panDisplayF1.Visible)
                   Assert.Equal("L201-004711", f.labDisplayTypeDevice.Text)
                   ' For the L201 the w903 answer is 6000 twice, the read tag and w957, because
                   ' w959 starts at 1.
                   Assert.Equal("6000", f.labDisplayTagKennungIst.Text)
                   Assert.Equal("(6000)", f.labDisplayTagKennungSoll.Text)
                   Assert.Equal("TAG OK", f.labDisplayTagInfo.Text)
                   ' The counter is w964, which starts at 250 and grows with each laminated card,
                   ' so only digits are checked.
                   Assert.Matches("^[0-9]+$", f.labDisplayCounter.Text)
                   f.cmdDisplayF1.PerformClick()
                   Assert.True(f.panDisplayStandard.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DisplayPanel_HeldFFRunsTheTransportUntilReleased()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   Ui.Press(f.cmdDisplayFF)
                   f.cmdDisplayRefresh.PerformClick()
                   ' Pressing FF sends w941;1, which adds w941 to the running motors; the display
                   ' line lists them after TEST until w941;0 removes it.
                   Assert.Equal("TEST w941", f.labDisplayLine1.Text)
                   Ui.Release(f.cmdDisplayFF)
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("READY", f.labDisplayLine1.Text)
                   Assert.Contains("<esc>w941;1<cr>", Ui.Received("L201"))
                   Assert.Contains("<esc>w941;0<cr>", Ui.Received("L201"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DisplayPanel_ClearEndsAJammedCard()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   Ui.Give("L201", "card")
                   ' This refresh matters: the module takes the card only when a command arrives,
                   ' and takes the jam only once the card run has left Idle.
                   f.cmdDisplayRefresh.PerformClick()
                   Ui.Give("L201", "jam")
                   f.cmdDisplayRefresh.PerformClick()
                   Assert.Equal("ERROR CARD JAM", f.labDisplayLine1.Text)
                   Assert.Equal("#", Mid(f.labDisplayStatusBits.Text, 6, 1))
                   ' !c clears the jam and returns the run to Idle, so the line goes back to READY
                   ' and every status bit back to a dot.
                   f.cmdDisplayClear.PerformClick()
                   Assert.Equal("READY", f.labDisplayLine1.Text)
                   Assert.Equal("........", f.labDisplayStatusBits.Text)
                   ' The monitor's last line must be the clear command itself, followed by CR LF.
                   Assert.EndsWith("<esc>!c<cr>" & vbCrLf, f.txtMonitor.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DisplayPanel_LiveRefreshForTheAdministratorEndsOnTheFourthClick()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201", admin:=True)
                   Assert.True(f.cmdDisplayRefreshLive.Enabled)
                   Dim colours As New List(Of Color)
                   ' Each delayed step reads a colour just before its click; with the direct click
                   ' below counted first, the one at 1500 ms is the fourth, which ends the live
                   ' refresh.
                   Ui.Later(300, Sub()
                                     colours.Add(f.labDisplayIstTemp.ForeColor)
                                     f.cmdDisplayRefreshLive.PerformClick()
                                 End Sub)
                   Ui.Later(900, Sub()
                                     colours.Add(f.labDisplayIstTemp.ForeColor)
                                     f.cmdDisplayRefreshLive.PerformClick()
                                 End Sub)
                   Ui.Later(1500, Sub()
                                      colours.Add(f.labDisplayLine1.ForeColor)
                                      f.cmdDisplayRefreshLive.PerformClick()
                                  End Sub)
                   ' Clearing what was received leaves only the live refresh's commands for the
                   ' counts below.
                   Ui.ForgetReceived("L201")
                   f.cmdDisplayRefreshLive.PerformClick()
                   ' The reading at 300 ms is expected not to be OrangeRed, the two later ones
                   ' OrangeRed.
                   Assert.Equal({False, True, True}, colours.Select(Function(c) c = Color.OrangeRed))
                   Assert.Equal(Color.Black, f.labDisplayIstTemp.ForeColor)
                   ' At least three status polls must arrive within the roughly 1.5 s the refresh
                   ' runs.
                   Assert.True(Ui.Received("L201").Count(Function(l) l = "<esc>!f<cr>") >= 3)
                   Assert.Contains("<esc>w901<cr>", Ui.Received("L201"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DisplayPanel_DisconnectDuringTheLiveRefreshEndsItAndDisablesTheButton()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201", admin:=True)
                   ' The disconnect comes while the refresh started below is still running, so the
                   ' refresh must end on its own with the port closed.
                   Ui.Later(500, Sub() f.cmdDisconnect.PerformClick())
                   f.cmdDisplayRefreshLive.PerformClick()
                   Assert.False(f.SerialPort1.IsOpen)
                   Assert.False(f.cmdDisplayRefreshLive.Enabled)
                   Assert.Equal(Color.Black, f.labDisplayStatus.ForeColor)
                   ' A click after the disconnect must leave the button grey rather than start a
                   ' new refresh.
                   f.cmdDisplayRefreshLive.PerformClick()
                   Assert.Equal(Color.LightGray, f.cmdDisplayRefreshLive.BackColor)
               End Sub)
    End Sub

End Class
