' Runs the form's serial link to the connected device and fills its display and settings pages.
' Each command is sESC, a code and sCR, sent through SendCommand, SendCommand_1 or a direct
' SerialPort1 write, and the replies fill labels and controls. cmdConnect_Click opens the port,
' identifies the model from the identification reply and sets the _..._VERSION flags. Later steps
' use those flags to choose which parameters to read and which version file to compare against.
' The shared noEvent flag must stay True while code fills controls, so that the ValueChanged
' handlers do not send those values back to the device.
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one of two display panels, chosen by boF1, with fresh replies from the device. The
    ''' standard panel shows two text lines, the target and actual temperature with a degree sign
    ''' (Chr(176)), and the status refreshed by RefreshStatus. The F1 panel shows device type,
    ''' counter and tag data.
    ''' </summary>
    Public Sub Display()

        If boF1 = False Then
            panDisplayF1.Visible = False
            panDisplayStandard.Visible = True
            labDisplayLine1.Text = SendCommand_1(sESC & "w901" & sCR)
            labDisplaySollTemp.Text = SendCommand(sESC & "T" & sCR, labDisplaySollTemp) & Chr(176) & "C"
            labDisplayIstTemp.Text = SendCommand_1(sESC & "w902" & sCR) & Chr(176) & "C"
            RefreshStatus()
        Else
            panDisplayStandard.Visible = False
            panDisplayF1.Visible = True
            labDisplayTypeDevice.Text = SendCommand(sESC & "y8b" & sCR, labDisplayTypeDevice)
            labDisplayCounter.Text = SendCommand(sESC & "w964" & sCR, labDisplayCounter)
            ' The w903 reply is requested twice, once per label, so it costs two round trips.
            ' Characters 1 to 4 go to the actual label and characters 6 to 9, wrapped in
            ' parentheses, go to the target label. For a reply "1234 5678" this gives "1234" and
            ' "(5678)".
            labDisplayTagKennungIst.Text = Mid(SendCommand(sESC & "w903" & sCR, labDisplayTagKennungIst), 1, 4)
            labDisplayTagKennungSoll.Text = "(" & Mid(SendCommand(sESC & "w903" & sCR, labDisplayTagKennungSoll), 6, 4) & ")"
            labDisplayTagInfo.Text = SendCommand(sESC & "w905" & sCR, labDisplayTagInfo)
        End If

    End Sub

    Private Sub cmdDisplayRefresh_Click(sender As Object, e As EventArgs) Handles cmdDisplayRefresh.Click
        Call Display()
    End Sub

    ''' <summary>
    ''' Each click moves bDisplaySelLive through 1, 2, 3 and back to 0. Level 1 polls only the
    ''' status, level 2 adds the actual temperature, and level 3 adds the first display line. The
    ''' affected labels turn orange-red while polling is active.
    ''' </summary>
    Private Sub cmdDisplayRefreshLive_Click(sender As Object, e As EventArgs) Handles cmdDisplayRefreshLive.Click

        bDisplaySelLive = bDisplaySelLive + 1
        If bDisplaySelLive = 4 Then bDisplaySelLive = 0
        cmdDisplayRefreshLive.BackColor = Color.OrangeRed
        labDisplayStatus.ForeColor = Color.OrangeRed
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        If bDisplaySelLive >= 2 Then labDisplayIstTemp.ForeColor = Color.OrangeRed
        If bDisplaySelLive >= 3 Then labDisplayLine1.ForeColor = Color.OrangeRed

        ' Application.DoEvents inside the loop lets a later click re-enter this handler, which
        ' starts a nested loop at the new level. The fourth click sets the counter to 0. Its own
        ' loop then runs once and ends, and each outer loop also ends at its next check.
        ' cmdDisconnect_Click resetting the counter to 0 ends the loops the same way.
        Do
            Call RefreshStatus()
            If bDisplaySelLive >= 2 Then labDisplayIstTemp.Text = SendCommand_1(sESC & "w902" & sCR) & Chr(176) & "C"
            If bDisplaySelLive >= 3 Then labDisplayLine1.Text = SendCommand_1(sESC & "w901" & sCR)
            ' Without DoEvents the form would stay frozen and no click could ever end the loop.
            ' The 300 ms sleep sets the polling rate.
            Application.DoEvents()
            Thread.Sleep(300)
        Loop Until bDisplaySelLive = 0

        cmdDisplayRefreshLive.BackColor = Color.LightGray
        labDisplayStatus.ForeColor = Color.Black
        labDisplayStatusBits.ForeColor = Color.Black
        labDisplayIstTemp.ForeColor = Color.Black
        labDisplayLine1.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' The button acts as a hold-to-run switch: MouseDown sends w941 with ";1" and MouseUp sends
    ''' ";0". No reply is read; the input buffer is cleared before and after the write so that no
    ''' stray answer reaches the next SendCommand.
    ''' </summary>
    Private Sub cmdDisplayFF_MouseDown(sender As Object, e As EventArgs) Handles cmdDisplayFF.MouseDown
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write(sESC & "w941" & sSEMIC & "1" & sCR)
        SerialPort1.DiscardInBuffer()
        Thread.Sleep(200)
    End Sub

    Private Sub cmdDisplayFF_MouseUp(sender As Object, e As EventArgs) Handles cmdDisplayFF.MouseUp
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write(sESC & "w941" & sSEMIC & "0" & sCR)
        SerialPort1.DiscardInBuffer()
        Thread.Sleep(200)
    End Sub

    ''' <summary>
    ''' Same press and release pattern as the FF button, using w943, but without the 200 ms pause
    ''' after the write.
    ''' </summary>
    Private Sub cmdDisplayDC_MouseDown(sender As Object, e As EventArgs) Handles cmdDisplayDC.MouseDown
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write(sESC & "w943" & sSEMIC & "1" & sCR)
        SerialPort1.DiscardInBuffer()
    End Sub

    Private Sub cmdDisplayDC_MouseUp(sender As Object, e As EventArgs) Handles cmdDisplayDC.MouseUp
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write(sESC & "w943" & sSEMIC & "0" & sCR)
        SerialPort1.DiscardInBuffer()
    End Sub

    Private Sub cmdDisplayClear_Click(sender As Object, e As EventArgs) Handles cmdDisplayClear.Click

        ' After the clear command the status is polled every 200 ms. Do...Loop While runs the body
        ' at least once, so the status is read before rad_STA_BUSY is checked. Display is called
        ' only after the busy indicator clears.
        SendCommand_1(sESC & "!c" & sCR)
        Call Monitor("<esc>!c<cr>")
        Do
            Thread.Sleep(200)
            Call RefreshStatus()
        Loop While rad_STA_BUSY.Checked = True

        Call Display()

    End Sub

    ''' <summary>
    ''' Toggles boF1 and redraws, so the same button switches between the standard and the F1
    ''' display panel.
    ''' </summary>
    Private Sub cmdDisplayF1_Click(sender As Object, e As EventArgs) Handles cmdDisplayF1.Click

        If boF1 = True Then
            boF1 = False
        Else
            boF1 = True
        End If

        Call Display()

    End Sub

    Private Sub ConnectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConnectionToolStripMenuItem.Click
        menuConnection.PerformClick()
    End Sub

    Private Sub menuConnection_Click(sender As Object, e As EventArgs) Handles menuConnection.Click

        ' Opening the page again does nothing unless boTasteRefresh asks for a forced reload, and
        ' that flag is cleared once the reload starts.
        If sMenuPosition = "Connection" And boTasteRefresh = False Then Exit Sub

        Call SelectMenu("Connection")

        boTasteRefresh = False
        ' While noEvent is True, control changes made by InitFields and by the reads below are not
        ' sent back to the device. It returns to False only in the accepted-device branch at the
        ' end.
        noEvent = True

        _LXS_VERSION = False
        _L006_VERSION = False
        _L201_VERSION = False
        _CL50_VERSION = False

        InitFields.SetFieldColor(Color.Gray)
        InitFields.SetFieldDefault()

        ' DoEvents lets the grayed default fields paint. The half-second pause then keeps them
        ' visible before they turn black again.
        Application.DoEvents()
        Thread.Sleep(500)

        InitFields.SetFieldColor(Color.Black)

        Try
            SerialPort1.DiscardInBuffer()
            SerialPort1.Write(sESC & "!v" & sCR)
            ' ReadTo waits for sCR within the 1000 ms ReadTimeout set in cmdConnect_Click. If no
            ' reply arrives, the exception lands in the Catch and the port is disconnected as
            ' "device not found".
            sMessage = SerialPort1.ReadTo(sCR)
            ' Each marker is tested with its own If, not ElseIf, so a reply that contains several
            ' markers applies every matching block, and the last match sets txtConDevice. Each
            ' block also disables the controls that do not apply to that model.
            If sMessage.Contains("L201") Then
                _L201_VERSION = True
                txtConDevice.Text = "L201"
                PictureBoxVeldatro.Visible = True
            End If
            ' _CL50_VERSION is always set together with _L201_VERSION. Later code separates the
            ' two cases by testing _CL50_VERSION as well.
            If sMessage.Contains("CL50") Then
                _L201_VERSION = True
                _CL50_VERSION = True
                txtConDevice.Text = "CL50-H"
                PictureBoxCL50.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                panFoilCategory.Enabled = False
                labFoilCategory.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
            End If
            If sMessage.Contains("LXS") Then
                _LXS_VERSION = True
                txtConDevice.Text = "LXS II"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
            End If
            If sMessage.Contains("L006") Then
                _L006_VERSION = True
                txtConDevice.Text = "L006"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                numFoilPosition2.Enabled = False
                labFoilPosition2.Enabled = False
                labFoilPosition2_.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
                numTofPosition2.Enabled = False
                labTofPosition2.Enabled = False
                labTofPosition2_.Enabled = False
            End If
            ' This reply marker sets the same _L006_VERSION flag and disables the same controls as
            ' the block before it; only the device name differs.
            If sMessage.Contains("OLM") Then
                _L006_VERSION = True
                txtConDevice.Text = "OLM"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                numFoilPosition2.Enabled = False
                labFoilPosition2.Enabled = False
                labFoilPosition2_.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
                numTofPosition2.Enabled = False
                labTofPosition2.Enabled = False
                labTofPosition2_.Enabled = False
            End If
            InitFields.SetValueDefault()
        Catch ex As Exception
            labMessage.ForeColor = Color.Red
            labMessage.Text = SerialPort1.PortName & ": device not found"
            Application.DoEvents()
            cmdDisconnect.PerformClick()
            Exit Sub
        End Try

        ' Only three flags are tested, because _CL50_VERSION never becomes True without
        ' _L201_VERSION. A reply with no known marker is rejected.
        If _L201_VERSION = False And _LXS_VERSION = False And _L006_VERSION = False Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = SerialPort1.PortName & ": invalid device"
            Application.DoEvents()
            ' The two-second pause keeps the "invalid device" message on screen before
            ' disconnecting clears the form state.
            Thread.Sleep(2000)
            cmdDisconnect.PerformClick()
        Else
            txtConInfo.Text = SendCommand(sESC & "!v" & sCR, txtConInfo)
            noEvent = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the port chosen in the combo boxes and identifies the device. It then unlocks the
    ''' menus for the current password level and checks online for newer application and firmware
    ''' versions. Any failure to open the port or to read a reply goes through
    ''' cmdDisconnect.PerformClick.
    ''' </summary>
    Private Sub cmdConnect_Click(sender As Object, e As EventArgs) Handles cmdConnect.Click

        labMessage.Text = ""

        Try
            ' CInt throws on non-numeric baud text. Like a failed Open, this is caught below and
            ' shown as a port error.
            SerialPort1.PortName = cmbCOM.Text
            SerialPort1.BaudRate = CInt(cmbBaud.Text)
            SerialPort1.Open()
            SerialPort1.DiscardInBuffer()
            ' The timeout is set after Open and before the first ReadTo, so that a silent port
            ' raises an exception instead of blocking.
            SerialPort1.ReadTimeout = 1000
            _LXS_VERSION = False
            _L006_VERSION = False
            _L201_VERSION = False
            _CL50_VERSION = False
            cmbCOM.Enabled = False
            cmbBaud.Enabled = False
            cmdConnect.Enabled = False
            cmdDisconnect.Enabled = True
            MenuStrip1.Focus()
            InitFields.SetFieldColor(Color.Black)
        Catch ex As Exception
            MsgBox("Error encountered while accessing the com port", vbExclamation, "Message")
            Application.DoEvents()
            cmdDisconnect.PerformClick()
            Exit Sub
        End Try

        Try
            ' Same identification and control-disabling sequence as in menuConnection_Click, here
            ' run right after the port opens.
            SerialPort1.Write(sESC & "!v" & sCR)
            sMessage = SerialPort1.ReadTo(sCR)
            If sMessage.Contains("L201") Then
                _L201_VERSION = True
                txtConDevice.Text = "L201"
                PictureBoxVeldatro.Visible = True
            End If
            If sMessage.Contains("CL50") Then
                _L201_VERSION = True
                _CL50_VERSION = True
                txtConDevice.Text = "CL50-H"
                PictureBoxCL50.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                panFoilCategory.Enabled = False
                labFoilCategory.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
            End If
            If sMessage.Contains("LXS") Then
                _LXS_VERSION = True
                txtConDevice.Text = "LXS II"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
            End If
            If sMessage.Contains("L006") Then
                _L006_VERSION = True
                txtConDevice.Text = "L006"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                numFoilPosition2.Enabled = False
                labFoilPosition2.Enabled = False
                labFoilPosition2_.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
                numTofPosition2.Enabled = False
                labTofPosition2.Enabled = False
                labTofPosition2_.Enabled = False
            End If
            If sMessage.Contains("OLM") Then
                _L006_VERSION = True
                txtConDevice.Text = "OLM"
                PictureBoxVeldatro.Visible = True
                numCoolDownTime.Enabled = False
                labCoolDownTime.Enabled = False
                labCoolDownTime_.Enabled = False
                numFoilPosition2.Enabled = False
                labFoilPosition2.Enabled = False
                labFoilPosition2_.Enabled = False
                panEjectDirection.Enabled = False
                labEjectDirection.Enabled = False
                numTofPosition2.Enabled = False
                labTofPosition2.Enabled = False
                labTofPosition2_.Enabled = False
            End If
            InitFields.SetValueDefault()
        Catch ex As Exception
            labMessage.ForeColor = Color.Red
            labMessage.Text = SerialPort1.PortName & ": device not found"
            Application.DoEvents()
            cmdDisconnect.PerformClick()
            Exit Sub
        End Try

        If _L201_VERSION = False And _LXS_VERSION = False And _L006_VERSION = False Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = SerialPort1.PortName & ": invalid device"
            Application.DoEvents()
            cmdDisconnect.PerformClick()
            Exit Sub
        End If

        menuConnection.Enabled = True
        menuSetting.Enabled = True
        menuDevice.Enabled = True
        menuControl.Enabled = True
        menuExample.Enabled = True
        ConnectionToolStripMenuItem.Enabled = True
        SettingsToolStripMenuItem.Enabled = True
        DeviceToolStripMenuItem.Enabled = True
        ControlToolStripMenuItem.Enabled = True
        ExampleToolStripMenuItem.Enabled = True
        FirmwareUpdateToolStripMenuItem.Enabled = True
        ManualLaminatorToolStripMenuItem.Enabled = True
        ParameterUploadToolStripMenuItem.Enabled = True

        ' The service level unlocks setup, sensors and test. The admin level unlocks those plus
        ' system and the live-refresh button. Without either level those menus keep their current
        ' state.
        If boPasswordService = True Then
            menuSetup.Enabled = True
            menuSensors.Enabled = True
            menuTest.Enabled = True
            SetupToolStripMenuItem.Enabled = True
            SensorsToolStripMenuItem.Enabled = True
            TestToolStripMenuItem.Enabled = True
        End If
        If boPasswordAdmin = True Then
            menuSetup.Enabled = True
            menuSensors.Enabled = True
            menuTest.Enabled = True
            menuSystem.Enabled = True
            SetupToolStripMenuItem.Enabled = True
            SensorsToolStripMenuItem.Enabled = True
            TestToolStripMenuItem.Enabled = True
            SystemToolStripMenuItem.Enabled = True
            cmdDisplayRefreshLive.Enabled = True
        End If

        ' The identification query is sent a second time, this time through SendCommand. Its reply
        ' becomes the device's firmware text and is compared with the version files below.
        txtConInfo.Text = SendCommand(sESC & "!v" & sCR, txtConInfo)

        ' SendCommand's "?" result is treated as no reply. In that case the display buttons stay
        ' disabled, boConnected stays False and Display is not called.
        If txtConInfo.Text = "?" Then
            txtConInfo.Text = ""
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ response is missing +++"
        Else
            cmdRefresh.Enabled = True
            cmdReset.Enabled = True
            cmdDisplayRefresh.Enabled = True
            cmdDisplayFF.Enabled = True
            cmdDisplayDC.Enabled = True
            cmdDisplayF1.Enabled = True
            cmdDisplayClear.Enabled = True
            boConnected = True
            Call Display()
        End If

        labVersionsCheckFW.ForeColor = Color.Black
        labVersionsCheckFW.Text = ""
        labVersionsCheckLC.ForeColor = Color.Black
        labVersionsCheckLC.Text = ""

        ' Each version check has its own Try with an empty Catch. Any exception from
        ' Ping_or_Throw, the FTP download or the reading leaves the label empty and does not
        ' affect the connection.
        Try
            Ping_or_Throw("www.vendor.example")
            Dim request As String = "ftp://vendor.example/winControl/LamiControl/VersionNew.txt"
            Dim requestFTP As System.Net.WebClient = New System.Net.WebClient()
            requestFTP.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
            Dim newVersionBez, newVersion As String
            Dim reader As New IO.StreamReader(requestFTP.OpenRead(request))
            newVersion = reader.ReadToEnd
            reader.Close()
            ' Only the first 17 characters of the downloaded file are compared with
            ' Form6_LC.sActFilename. A match leaves the label empty, while any difference shows
            ' the red notice.
            newVersionBez = Mid(newVersion, 1, 17)
            If newVersionBez <> Form6_LC.sActFilename Then
                labVersionsCheckLC.ForeColor = Color.Red
                labVersionsCheckLC.Text = "new LamiControl application available!"
            End If
        Catch ex As Exception

        End Try

        ' The firmware file is chosen by model flag. The blocks are independent Ifs, so if more
        ' than one flag is set, the last block that runs decides the label text.
        If _LXS_VERSION = True Then
            Try
                Ping_or_Throw("www.vendor.example")
                Dim request As String = "ftp://vendor.example/winControl/LamiControl/LXS/VersionNew.txt"
                Dim requestFTP As System.Net.WebClient = New System.Net.WebClient()
                requestFTP.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
                Dim newVersionBez, newVersion As String
                Dim reader As New IO.StreamReader(requestFTP.OpenRead(request))
                newVersion = reader.ReadToEnd
                reader.Close()
                ' Mid takes at most the first 13 characters (14 in the other blocks). A shorter
                ' file is compared whole, and anything after the cut, such as a line break, is
                ' ignored. Equality must be exact with txtConInfo.Text.
                newVersionBez = Mid(newVersion, 1, 13)
                If newVersionBez <> txtConInfo.Text Then
                    labVersionsCheckFW.ForeColor = Color.Red
                    labVersionsCheckFW.Text = "new version available"
                Else
                    labVersionsCheckFW.Text = "up to date!"
                End If
            Catch ex As Exception

            End Try
        End If

        If _L006_VERSION = True Then
            Try
                Ping_or_Throw("www.vendor.example")
                Dim request As String = "ftp://vendor.example/winControl/LamiControl/L006/VersionNew.txt"
                Dim requestFTP As System.Net.WebClient = New System.Net.WebClient()
                requestFTP.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
                Dim newVersionBez, newVersion As String
                Dim reader As New IO.StreamReader(requestFTP.OpenRead(request))
                newVersion = reader.ReadToEnd
                reader.Close()
                newVersionBez = Mid(newVersion, 1, 14)
                If newVersionBez <> txtConInfo.Text Then
                    labVersionsCheckFW.ForeColor = Color.Red
                    labVersionsCheckFW.Text = "new version available"
                Else
                    labVersionsCheckFW.Text = "up to date!"
                End If
            Catch ex As Exception

            End Try
        End If

        ' The two _L201_VERSION blocks are told apart by _CL50_VERSION, so exactly one of them
        ' runs for such a device.
        If _L201_VERSION = True And _CL50_VERSION = False Then
            Try
                Ping_or_Throw("www.vendor.example")
                Dim request As String = "ftp://vendor.example/winControl/LamiControl/L201/VersionNew.txt"
                Dim requestFTP As System.Net.WebClient = New System.Net.WebClient()
                requestFTP.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
                Dim newVersionBez, newVersion As String
                Dim reader As New IO.StreamReader(requestFTP.OpenRead(request))
                newVersion = reader.ReadToEnd
                reader.Close()
                newVersionBez = Mid(newVersion, 1, 14)
                If newVersionBez <> txtConInfo.Text Then
                    labVersionsCheckFW.ForeColor = Color.Red
                    labVersionsCheckFW.Text = "new version available!"
                Else
                    labVersionsCheckFW.Text = "up to date!"
                End If
            Catch ex As Exception

            End Try
        End If

        If _L201_VERSION = True And _CL50_VERSION = True Then
            Try
                Ping_or_Throw("www.vendor.example")
                Dim request As String = "ftp://vendor.example/winControl/LamiControl/CL50/VersionNew.txt"
                Dim requestFTP As System.Net.WebClient = New System.Net.WebClient()
                requestFTP.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
                Dim newVersionBez, newVersion As String
                Dim reader As New IO.StreamReader(requestFTP.OpenRead(request))
                newVersion = reader.ReadToEnd
                reader.Close()
                newVersionBez = Mid(newVersion, 1, 14)
                If newVersionBez <> txtConInfo.Text Then
                    labVersionsCheckFW.ForeColor = Color.Red
                    labVersionsCheckFW.Text = "new version available!"
                Else
                    labVersionsCheckFW.Text = "up to date!"
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' If cmdSave is enabled, a setting was changed but not saved. Cancel in the prompt aborts the
    ''' disconnect and leaves the port open.
    ''' </summary>
    Private Sub cmdDisconnect_Click(sender As Object, e As EventArgs) Handles cmdDisconnect.Click
        If cmdSave.Enabled = True Then
            If MsgBox("Data were not stored in EEPROM!", vbOKCancel Or vbCritical Or vbQuestion, "Info") = vbCancel Then
                Exit Sub
            End If
        End If
        txtConInfo.Text = ""
        txtConDevice.Text = ""
        labVersionsCheckFW.Text = ""
        labVersionsCheckLC.Text = ""
        labDisplayIstTemp.Text = "-----"
        labDisplaySollTemp.Text = "-----"
        labDisplayLine1.Text = "----------------"
        labDisplayStatus.Text = "------"
        labDisplayStatusBits.Text = "--------"
        boConnected = False
        _LXS_VERSION = False
        _L201_VERSION = False
        _CL50_VERSION = False
        ' The port is closed only if it is open, because this handler also runs after a failed
        ' Open.
        If SerialPort1.IsOpen = True Then SerialPort1.Close()
        menuSetting.Enabled = False
        menuDevice.Enabled = False
        menuSetup.Enabled = False
        menuSensors.Enabled = False
        menuTest.Enabled = False
        menuSystem.Enabled = False
        menuControl.Enabled = False
        menuExample.Enabled = False
        FirmwareUpdateToolStripMenuItem.Enabled = False
        ManualLaminatorToolStripMenuItem.Enabled = False
        ParameterUploadToolStripMenuItem.Enabled = False
        cmbCOM.Enabled = True
        cmbBaud.Enabled = True
        cmdConnect.Enabled = True
        cmdDisconnect.Enabled = False
        cmdSave.Enabled = False
        cmdExit.Enabled = True
        cmdRefresh.Enabled = False
        cmdReset.Enabled = False
        cmdDisplayRefresh.Enabled = False
        cmdDisplayFF.Enabled = False
        cmdDisplayDC.Enabled = False
        cmdDisplayF1.Enabled = False
        cmdDisplayClear.Enabled = False
        cmdDisplayRefreshLive.Enabled = False
        ' Resetting the live level to 0 makes any running cmdDisplayRefreshLive loop end at its
        ' next check.
        bDisplaySelLive = 0
    End Sub

    ''' <summary>
    ''' Stores the selected port in My.Settings, except while noEvent marks a programmatic fill.
    ''' </summary>
    Private Sub cmbCOM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCOM.SelectedIndexChanged
        If noEvent = True Then Exit Sub
        My.Settings.dynComPort = cmbCOM.Text
    End Sub

    Private Sub cmbBaud_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBaud.SelectedIndexChanged
        If noEvent = True Then Exit Sub
        My.Settings.dynBaudrate = cmbBaud.Text
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        menuSetting.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads the current parameters from the device into the settings controls, using the same page
    ''' guard and gray/black reset as menuConnection_Click.
    ''' </summary>
    Private Sub menuSetting_Click(sender As Object, e As EventArgs) Handles menuSetting.Click

        If sMenuPosition = "Setting" And boTasteRefresh = False Then Exit Sub

        Call SelectMenu("Setting")
        labMessage.Text = ""
        Display()

        boTasteRefresh = False
        noEvent = True

        InitFields.SetFieldColor(Color.Gray)
        InitFields.SetFieldDefault()

        Application.DoEvents()
        Thread.Sleep(500)

        InitFields.SetFieldColor(Color.Black)

        ' SendCommand receives the target control along with the read command. Its return string
        ' is kept in the matching s... field and applied to the control further down.
        sTemperature = SendCommand(sESC & "w99T" & sCR, numTemperature)
        sLaminationSpeed = SendCommand(sESC & "w99G" & sCR, numLaminationSpeed)
        sDelayHeatroller = SendCommand(sESC & "w99D" & sCR, numDelayHeatroller)
        ' The cool-down time is read only for a non-CL50 device with _L201_VERSION. Other models
        ' keep "0", which also fills the disabled control.
        sCoolDownTime = "0"
        If _L201_VERSION = True And _CL50_VERSION = False Then sCoolDownTime = SendCommand(sESC & "w99C" & sCR, numCoolDownTime)
        sTransportSpeed = SendCommand(sESC & "w99H" & sCR, cmbTransportSpeed)
        sLaminationLength = SendCommand(sESC & "w99L" & sCR, numLaminationLength)
        sFoilFurtherMove = SendCommand(sESC & "w99N" & sCR, numFoilFurtherMove)
        sFoilPosition = SendCommand(sESC & "w99P" & sCR, numFoilPosition)
        ' Foil position 2 is skipped for devices with _L006_VERSION, whose foil position 2 control
        ' was disabled at connect time.
        sFoilPosition2 = "0"
        If _L006_VERSION = False Then sFoilPosition2 = SendCommand(sESC & "w911" & sCR, numFoilPosition2)

        ' A "?" (no reply) is replaced by the InitFields default, so each control gets a value
        ' before CDec converts it.
        If sTemperature = "?" Then sTemperature = InitFields.sDef_TEMPERATURE
        If sLaminationSpeed = "?" Then sLaminationSpeed = InitFields.sDef_LAMINATION_SPEED
        If sDelayHeatroller = "?" Then sDelayHeatroller = InitFields.sDef_DELAY_HEATROLLER
        If sCoolDownTime = "?" Then sCoolDownTime = InitFields.sDef_COOL_DOWN_DELAY
        If sTransportSpeed = "?" Then sTransportSpeed = InitFields.sDef_TRANSPORT_SPEED
        If sLaminationLength = "?" Then sLaminationLength = InitFields.sDef_LAMINATION_LENGTH
        If sFoilFurtherMove = "?" Then sFoilFurtherMove = InitFields.sDef_FOIL_FURTHER_MOVE
        If sFoilPosition = "?" Then sFoilPosition = InitFields.sDef_FOIL_POSITION
        If sFoilPosition2 = "?" Then sFoilPosition2 = InitFields.sDef_FOIL_POSITION2

        ' These assignments run while noEvent is True, so the ValueChanged handlers do not send
        ' the loaded values back to the device.
        numTemperature.Value = CDec(sTemperature)
        numLaminationSpeed.Value = CDec(sLaminationSpeed)
        numDelayHeatroller.Value = CDec(sDelayHeatroller)
        numCoolDownTime.Value = CDec(sCoolDownTime)
        cmbTransportSpeed.Text = sTransportSpeed
        numLaminationLength.Value = CDec(sLaminationLength)
        numFoilFurtherMove.Value = CDec(sFoilFurtherMove)
        numFoilPosition.Value = CDec(sFoilPosition)
        numFoilPosition2.Value = CDec(sFoilPosition2)

        noEvent = False

    End Sub

    ''' <summary>
    ''' Writes the new temperature with w99T and ";" plus the value, then reads the stored value
    ''' back. Once a change is accepted, cmdSave turns blue and is enabled until the data is saved.
    ''' </summary>
    Private Sub numTemperature_ValueChanged(sender As Object, e As EventArgs) Handles numTemperature.ValueChanged
        If noEvent = True Then Exit Sub
        ' An empty reply counts as accepted. The value is then read back so the control shows what
        ' the device stored; without an answer it keeps the value sent. If that differs, assigning
        ' it raises ValueChanged again and sends it once more; an equal value raises no event.
        If SendCommand(sESC & "w99T" & sSEMIC & CStr(numTemperature.Value) & sCR, numTemperature) = "" Then
            sTemperature = SendCommand(sESC & "w99T" & sCR, numTemperature)
            If sTemperature <> "?" Then numTemperature.Value = CDec(sTemperature)
            Call Monitor("<esc>T" & CStr(numTemperature.Value) & "<cr>")
            Display()
            ' An enabled cmdSave is what cmdDisconnect_Click uses to warn about unsaved data.
            cmdSave.ForeColor = Color.Blue
            cmdSave.Enabled = True
            cmdSave.Focus()
        End If
        ' Focus ends on cmdExit in every case, so it leaves the numeric control even after cmdSave
        ' briefly took it.
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Same write and read-back flow as numTemperature_ValueChanged, using w99G, except that
    ''' Display is not refreshed afterwards.
    ''' </summary>
    Private Sub numLaminationSpeed_ValueChanged(sender As Object, e As EventArgs) Handles numLaminationSpeed.ValueChanged
        If noEvent = True Then Exit Sub
        If SendCommand(sESC & "w99G" & sSEMIC & CStr(numLaminationSpeed.Value) & sCR, numLaminationSpeed) = "" Then
            sLaminationSpeed = SendCommand(sESC & "w99G" & sCR, numLaminationSpeed)
            If sLaminationSpeed <> "?" Then numLaminationSpeed.Value = CDec(sLaminationSpeed)
            Call Monitor("<esc>G" & CStr(numLaminationSpeed.Value) & "<cr>")
            cmdSave.ForeColor = Color.Blue
            cmdSave.Enabled = True
            cmdSave.Focus()
        End If
        cmdExit.Focus()
    End Sub

End Class
