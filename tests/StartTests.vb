''' <summary>
''' Checks the window as it first opens, and both ways of closing it. Ui.Fresh closes and recreates
''' Form1 each time, so each check starts from a new window that has no connection.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_ShowsTheConnectionPageInThePageAreaDisconnected()
        Ui.Run(Sub()
                   Dim f = Ui.Fresh()
                   Assert.True(f.panConnection.Visible)
                   For Each pan In {f.panSettings, f.panDevice, f.panSetup, f.panSensors, f.panTest, f.panSystem, f.panControl, f.panExample}
                       Assert.False(pan.Visible)
                       ' Every page panel sits at the same location as panSystem, so they share
                       ' one page area and are told apart only by which one is visible.
                       Assert.Equal(f.panSystem.Location, pan.Location)
                   Next
                   Assert.Equal(f.panSystem.Location, f.panConnection.Location)
                   ' The port list is expected to hold exactly the serial ports the system
                   ' reports.
                   Assert.Equal(IO.Ports.SerialPort.GetPortNames().Length, f.cmbCOM.Items.Count)
                   Assert.Equal(My.Settings.dynBaudrate, f.cmbBaud.Text)
                   Assert.True(f.cmdConnect.Enabled)
                   Assert.False(f.cmdDisconnect.Enabled)
                   Assert.False(f.cmdSave.Enabled)
                   Assert.False(f.cmdDisplayRefreshLive.Enabled)
                   ' With no connection, every page menu item, the firmware update and the
                   ' parameter upload are disabled.
                   For Each item In {f.menuSetting, f.menuDevice, f.menuSetup, f.menuSensors, f.menuTest, f.menuSystem, f.menuControl, f.menuExample, f.FirmwareUpdateToolStripMenuItem, f.ParameterUploadToolStripMenuItem}
                       Assert.False(item.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitButtonAndFileExit_CloseTheWindow()
        Ui.Run(Sub()
                   Dim f = Ui.Fresh()
                   ' Closing disposes the window, so a new one is made with Fresh before trying
                   ' the File menu's exit.
                   f.cmdExit.PerformClick()
                   Assert.True(f.IsDisposed)
                   f = Ui.Fresh()
                   f.BeendenToolStripMenuItem.PerformClick()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

End Class
