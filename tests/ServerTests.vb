''' <summary>
''' Checks what the program does with the file server: the version check run on connect, the
''' firmware window Form5_FW with its download and bootloader programming, and the test-protocol
''' upload. Served is the folder the server hands out, so a test can read the expected files there
''' and change them. Any test that rewrites a served file, or stops the server, undoes this in
''' Finally so later tests see the server as before.
''' </summary>
Public Class ServerTests

    ''' <summary>
    ''' This is the server's file tree as seen from the test machine. Firmware images, version files
    ''' and uploaded protocols all sit below it.
    ''' </summary>
    Private Const Served As String = "/tmp/lamicontrol/ftp/winControl/LamiControl/"

    <Fact>
    Public Sub Connect_ChecksTheVersionsAgainstTheServer()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   Assert.Equal("up to date!", f.labVersionsCheckFW.Text)
                   ' With no newer application listed on the server, this label stays empty.
                   Assert.Equal("", f.labVersionsCheckLC.Text)
                   f = Ui.Connect("L006")
                   Assert.Equal("new version available", f.labVersionsCheckFW.Text)
                   Assert.Equal(Color.Red, f.labVersionsCheckFW.ForeColor)
                   ' Listing a higher application version on the server makes the next connect
                   ' report a new application. Finally writes the old text back.
                   IO.File.WriteAllText(Served & "VersionNew.txt", "LamiControl_v1.43")
                   Try
                       f = Ui.Connect("L201")
                       Assert.Equal("new LamiControl application available!", f.labVersionsCheckLC.Text)
                   Finally
                       IO.File.WriteAllText(Served & "VersionNew.txt", "LamiControl_v1.42")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareUpdate_ShowsTheVersionsAndDownloadsTheHex()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   f.FirmwareUpdateToolStripMenuItem.PerformClick()
                   Dim fw = My.MyProject.Forms.Form5_FW
                   ' While the firmware window is open, the main window is disabled; cmdExit
                   ' enables it again.
                   Assert.False(f.Enabled)
                   Assert.Equal("firmware is up to date", fw.labInfo.Text)
                   Assert.Equal("L201_FW_V2170.hex", fw.labFilename.Text)
                   Assert.False(fw.cmdJumpToBL.Enabled)
                   Assert.Contains("firmware of the stand-in", fw.txtVersion.Text)
                   Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "lamicontrol-download")
                   IO.Directory.CreateDirectory(folder)
                   fw.FolderBrowserDialog1.SelectedPath = folder
                   ' Answers the download's completion message box with OK and keeps its text, so
                   ' that the last message can be checked.
                   Using box As New Ui.Answer(DialogResult.OK)
                       fw.cmdDownload.PerformClick()
                       Assert.Equal("Download successfully", box.Texts.Last())
                   End Using
                   ' The downloaded copy must match the served file text for text.
                   Assert.Equal(IO.File.ReadAllText(Served & "L201/L201_FW_V2170.hex"), IO.File.ReadAllText(IO.Path.Combine(folder, "L201_FW_V2170.hex")))
                   fw.cmdExit.PerformClick()
                   Assert.True(f.Enabled)
                   f = Ui.Connect("L006")
                   f.FirmwareUpdateToolStripMenuItem.PerformClick()
                   fw = My.MyProject.Forms.Form5_FW
                   Assert.Equal("a new firmware is available", fw.labInfo.Text)
                   ' Jumping to the bootloader is enabled only when newer firmware is available,
                   ' as it is for L006 and not for L201.
                   Assert.True(fw.cmdJumpToBL.Enabled)
                   fw.cmdExit.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareUpdate_ProgramsTheLaminatorThroughItsBootloader()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L006")
                   f.FirmwareUpdateToolStripMenuItem.PerformClick()
                   Dim fw = My.MyProject.Forms.Form5_FW
                   ' Yes answers each question box during programming; the last text kept is the
                   ' final report.
                   Using box As New Ui.Answer(DialogResult.Yes)
                       fw.cmdJumpToBL.PerformClick()
                       Assert.StartsWith("Programming successfully completed!", box.Texts.Last())
                   End Using
                   Assert.Equal("Programming successfully completed ", fw.txtStatus.Text)
                   Assert.Equal("AVR Bootloader V1.0", fw.Text)
                   ' The laminator writes the number of lines it was programmed with into its log.
                   Assert.Contains("programmed 24 lines", Ui.Received("L006"))
                   fw.cmdExit.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareUpdate_LineWithAWrongChecksum_EndsInChecksumError()
        Ui.Run(Sub()
                   Dim hex = Served & "L006/L006_FW_V1600.hex"
                   Dim good = IO.File.ReadAllText(hex)
                   Dim lines = good.Split({vbCrLf}, StringSplitOptions.None)
                   lines(5) = lines(5).Substring(0, lines(5).Length - 2) & "00"
                   IO.File.WriteAllText(hex, String.Join(vbCrLf, lines))
                   Try
                       Dim f = Ui.Connect("L006")
                       f.FirmwareUpdateToolStripMenuItem.PerformClick()
                       Dim fw = My.MyProject.Forms.Form5_FW
                       Using New Ui.Answer(DialogResult.Yes)
                           fw.cmdJumpToBL.PerformClick()
                       End Using
                       Assert.Equal("Checksum Error at Line 5", fw.txtStatus.Text)
                       fw.cmdExit.PerformClick()
                   Finally
                       ' Puts the unchanged image back whatever the outcome, because later tests
                       ' program with the same file.
                       IO.File.WriteAllText(hex, good)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareUpdate_ServerNotAnswering_SaysNoAccess()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   ' Stops the server process before the menu is clicked, so the window's first
                   ' server access fails.
                   Process.Start("pkill", "-f pyftpdlib-stand-in").WaitForExit()
                   Try
                       Using box As New Ui.Answer(DialogResult.OK)
                           f.FirmwareUpdateToolStripMenuItem.PerformClick()
                           ' Exactly one message box is expected, carrying the no-access text.
                           Assert.Equal({"+++ No access to server +++"}, box.Texts)
                       End Using
                       My.MyProject.Forms.Form5_FW.cmdExit.PerformClick()
                   Finally
                       ' Starts the server again with the same script, so later tests can reach
                       ' it.
                       Process.Start("bash", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/ftp.sh")).WaitForExit()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ParameterUpload_WritesTheTestProtocolAndUploadsIt()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "lamicontrol-protocol")
                   IO.Directory.CreateDirectory(folder)
                   ' Points the program's local output path at a temp folder, where the protocol
                   ' file can be read back.
                   My.Settings.dynPfad = folder
                   Using box As New Ui.Answer(DialogResult.OK)
                       f.ParameterUploadToolStripMenuItem.PerformClick()
                       Assert.Equal("Test protocol successfully created", box.Texts.Last())
                   End Using
                   ' The file is named after the nameplate shown in the protocol, model and
                   ' number.
                   Dim protocol = IO.File.ReadAllLines(IO.Path.Combine(folder, "L201-004711.txt"))
                   Assert.Equal("L201 device protocol", protocol(0))
                   Assert.Contains("Firmware: L201 FW V2.170", protocol)
                   Assert.Contains("Nameplate device: ......... L201-004711", protocol)
                   ' The uploaded copy on the server must be identical to the local file, line by
                   ' line.
                   Assert.Equal(protocol, IO.File.ReadAllLines(Served & "L201/TestProtocol/L201-004711.txt"))
               End Sub)
    End Sub

End Class
