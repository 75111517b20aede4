''' <summary>
''' Checks the connected device's firmware against a version file on an FTP server. On request it
''' downloads the matching hex file and sends it line by line to the device's bootloader over
''' Form1's serial port. Load picks one server folder from Form1's device flags, reads the version
''' list and the current version record, and stores the hex file's base name in sNewFilename, which
''' both download buttons need. cmdJumpToBL downloads the file and passes its path to Programmer,
''' which talks to the bootloader through SendToBootloader, SendLineToBootloader and WaitNextChar.
''' Form1 is disabled while this form is open and enabled again when it closes.
''' </summary>
Public Class Form5_FW
    ''' <summary>
    ''' Base name of the hex file, without extension, cut from the server's record in Load; both
    ''' download handlers append ".hex" to it, so they rely on Load having read that record first.
    ''' </summary>
    Dim sNewFilename As String
    ''' <summary>
    ''' Single-byte replies from the bootloader that Programmer dispatches on; 17 and 19 are the
    ''' ASCII XON and XOFF flow-control codes, and the others are the printable characters noted
    ''' beside them.
    ''' </summary>
    Const XON As Integer = 17
    Const XOFF As Integer = 19
    Const LINE_COMPLETE_CHAR As Integer = &H7E '~
    Const CS_ERROR_CHAR As Integer = &H2D '-
    Const PAGE_ERROR_CHAR As Integer = &H25 '%
    Const FILE_COMPLETE_CHAR As Integer = &H40 '@
    ''' <summary>
    ''' The device does not send this value: WaitNextChar returns it itself when a serial read
    ''' fails, so a read timeout ends Programmer's loop the same way as a reported error.
    ''' </summary>
    Const TIMEOUT_CHAR As Integer = &H54 'T

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the user off the parent form while this one is open; FormClosing and cmdExit_Click
        ' both undo it.
        Form1.Enabled = False 'disable parent form

        ' Reset the labels
        labInfo.ForeColor = Color.Black
        labInfo.Text = ""
        labFilename.Text = ""

        ' The update button starts disabled and is enabled only when the server reports a
        ' different version, so an update cannot start before sNewFilename has been read.
        cmdJumpToBL.Enabled = False
        cmdExit.Enabled = True
        ProgressBar1.Visible = False


        ' Read Version of target device
        Form1.txtConInfo.Text = Library.SendCommand(ESC & "!v" & vbCr, Form1.txtConInfo)

        ' Each block below handles one device flag from Form1 and is tested on its own, so if more
        ' than one flag were set each block would run, and the last one to succeed would leave its
        ' labels and sNewFilename in place.
        If Form1._LXS_VERSION Then
            'the server's path to the file
            Dim fileinfo As String = "ftp://firmware.example/winControl/LamiControl/LXS/Versionen.txt"
            Dim NewFile As String = "ftp://firmware.example/winControl/LamiControl/LXS/VersionNew.txt"
            Dim LoadedVersion, NewVersion As String

            Try
                Dim ws As New Net.WebClient()
                Dim response As System.IO.Stream
                Dim reader As System.IO.StreamReader
                'Attach a network credential to the FTP-Request
                ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")


                response = ws.OpenRead(fileinfo)
                reader = New System.IO.StreamReader(response, System.Text.Encoding.UTF7)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                ' Bare line feeds in the version list are turned into Environment.NewLine because
                ' a multiline TextBox only breaks lines on CR LF.
                txtVersion.Text = NewVersion.Replace(vbLf, Environment.NewLine)

                response = ws.OpenRead(NewFile)
                reader = New System.IO.StreamReader(response)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                ' Mid is 1-based: characters 1 to 13 are the version compared with the device's
                ' answer, character 14 is skipped as a separator, and characters 15 to 26 are the
                ' hex base name, so the record splits as 13 + 1 + 12 characters.
                LoadedVersion = Mid(NewVersion, 1, 13)
                sNewFilename = Mid(NewVersion, 15, 12)

                ' Plain string equality, so any difference between the two strings, including
                ' extra trailing characters, is reported as a new firmware.
                If (LoadedVersion = Form1.txtConInfo.Text) Then
                    labInfo.Text = ("firmware is up to date")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdExit.Focus()

                Else
                    labInfo.ForeColor = Color.Red
                    labInfo.Text = ("a new firmware is available")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdJumpToBL.Enabled = True
                    cmdJumpToBL.Focus()

                End If

            Catch ex As Exception
                ' Any failure in either read ends here; the update button then stays disabled and
                ' sNewFilename keeps whatever it held before.
                MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        If Form1._L201_VERSION And Not Form1._CL50_VERSION Then
            'the server's path to the file
            Dim fileinfo As String = "ftp://firmware.example/winControl/LamiControl/L201/Versionen.txt"
            Dim NewFile As String = "ftp://firmware.example/winControl/LamiControl/L201/VersionNew.txt"
            Dim LoadedVersion, NewVersion As String

            Try
                Dim ws As New Net.WebClient()
                Dim response As System.IO.Stream
                Dim reader As System.IO.StreamReader
                'Attach a network credential to the FTP-Request
                ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")


                response = ws.OpenRead(fileinfo)
                reader = New System.IO.StreamReader(response, System.Text.Encoding.UTF7)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                txtVersion.Text = NewVersion.Replace(vbLf, Environment.NewLine)

                response = ws.OpenRead(NewFile)
                reader = New System.IO.StreamReader(response)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                ' Same record layout as the LXS block but one character wider: version in
                ' characters 1 to 14, separator at 15, base name in 16 to 28.
                LoadedVersion = Mid(NewVersion, 1, 14)
                sNewFilename = Mid(NewVersion, 16, 13)

                If (LoadedVersion = Form1.txtConInfo.Text) Then
                    labInfo.Text = ("firmware is up to date")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdExit.Focus()

                Else
                    labInfo.ForeColor = Color.Red
                    labInfo.Text = ("a new firmware is available")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdJumpToBL.Enabled = True
                    cmdJumpToBL.Focus()

                End If

            Catch ex As Exception
                MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


        ' The CL50 flag only counts together with L201: with both set this folder is used, because
        ' the block above requires CL50 to be off.
        If Form1._L201_VERSION And Form1._CL50_VERSION Then
            'the server's path to the file
            Dim fileinfo As String = "ftp://firmware.example/winControl/LamiControl/CL50/Versionen.txt"
            Dim NewFile As String = "ftp://firmware.example/winControl/LamiControl/CL50/VersionNew.txt"
            Dim LoadedVersion, NewVersion As String

            Try
                Dim ws As New Net.WebClient()
                Dim response As System.IO.Stream
                Dim reader As System.IO.StreamReader
                'Attach a network credential to the FTP-Request
                ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")


                response = ws.OpenRead(fileinfo)
                reader = New System.IO.StreamReader(response, System.Text.Encoding.UTF7)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                txtVersion.Text = NewVersion.Replace(vbLf, Environment.NewLine)
                txtVersion.Enabled = False
                txtVersion.Enabled = True

                response = ws.OpenRead(NewFile)
                reader = New System.IO.StreamReader(response)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                LoadedVersion = Mid(NewVersion, 1, 14)
                sNewFilename = Mid(NewVersion, 16, 13)

                If (LoadedVersion = Form1.txtConInfo.Text) Then
                    labInfo.Text = ("firmware is up to date")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdExit.Focus()

                Else
                    labInfo.ForeColor = Color.Red
                    labInfo.Text = ("a new firmware is available")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdJumpToBL.Enabled = True
                    cmdJumpToBL.Focus()
                End If

            Catch ex As Exception
                MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        If Form1._L006_VERSION Then
            'the server's path to the file
            Dim fileinfo As String = "ftp://firmware.example/winControl/LamiControl/L006/Versionen.txt"
            Dim NewFile As String = "ftp://firmware.example/winControl/LamiControl/L006/VersionNew.txt"
            Dim LoadedVersion, NewVersion As String

            Try
                Dim ws As New Net.WebClient()
                Dim response As System.IO.Stream
                Dim reader As System.IO.StreamReader
                'Attach a network credential to the FTP-Request
                ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")


                response = ws.OpenRead(fileinfo)
                reader = New System.IO.StreamReader(response, System.Text.Encoding.UTF7)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                txtVersion.Text = NewVersion.Replace(vbLf, Environment.NewLine)

                response = ws.OpenRead(NewFile)
                reader = New System.IO.StreamReader(response)

                NewVersion = reader.ReadToEnd()
                reader.Close()
                LoadedVersion = Mid(NewVersion, 1, 14)
                sNewFilename = Mid(NewVersion, 16, 13)

                If (LoadedVersion = Form1.txtConInfo.Text) Then
                    labInfo.Text = ("firmware is up to date")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdExit.Focus()

                Else
                    labInfo.ForeColor = Color.Red
                    labInfo.Text = ("a new firmware is available")
                    labFilename.Text = sNewFilename & ".hex"
                    cmdJumpToBL.Enabled = True
                    cmdJumpToBL.Focus()

                End If

            Catch ex As Exception
                MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        ' Runs after every block, so focus ends on Exit even when a block above moved it to the
        ' update button.
        cmdExit.Focus()

    End Sub

    ''' <summary>
    ''' Saves the hex file to a folder the user picks, without programming; the folder choice
    ''' repeats Load's flag checks, and since each If overwrites path, the last matching flag wins.
    ''' </summary>
    Private Sub cmdDownload_Click(sender As Object, e As EventArgs) Handles cmdDownload.Click
        'the server's path to the file
        Dim path As String = "ftp://firmware.example/"
        Dim ws As New Net.WebClient()

        'Attach a network credential to the FTP-Request
        ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")

        'Clear status text
        txtStatus.ForeColor = Color.Black
        txtStatus.Text = ""

        ' Both action buttons stay disabled while the blocking download runs and are enabled again
        ' afterwards whatever the outcome, including a cancelled folder dialog.
        cmdJumpToBL.Enabled = False
        cmdDownload.Enabled = False

        If Form1._LXS_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/LXS/"
        End If

        If Form1._L201_VERSION And Not Form1._CL50_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/L201/"
        End If

        If Form1._L201_VERSION And Form1._CL50_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/CL50/"
        End If

        If Form1._L006_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/L006/"
        End If

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                ' The remote name is the device folder plus sNewFilename plus ".hex", and the
                ' local copy gets the same name inside the chosen folder.
                ws.DownloadFile(path & sNewFilename & ".hex", FolderBrowserDialog1.SelectedPath & "\" & sNewFilename & ".hex")
                MessageBox.Show("Download successfully", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch ex As Exception
                MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        cmdJumpToBL.Enabled = True
        cmdDownload.Enabled = True
        cmdExit.Focus()

    End Sub


    ''' <summary>
    ''' Downloads the hex file into a fixed folder and, if the user agrees, programs it at once.
    ''' Exit is disabled as well, because Programmer runs inside this handler and the form must not
    ''' close during the serial exchange.
    ''' </summary>
    Private Sub cmdJumpToBL_Click(sender As Object, e As EventArgs) Handles cmdJumpToBL.Click
        'the server's path to the file
        Dim path As String = "ftp://firmware.example/"
        Dim ws As New Net.WebClient()
        Dim fullname As String
        Dim favoritenpath As String

        'Attach a network credential to the FTP-Request
        ws.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")

        ' get the path of the Downloads directory for saving the firmware 
        favoritenpath = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        ' The target folder is built by replacing the text "Favorites" in the user's Favorites
        ' path with "Downloads", so the result depends on that word appearing in the path.
        fullname = favoritenpath.Replace("Favorites", "Downloads")

        'Clear status text
        txtStatus.ForeColor = Color.Black
        txtStatus.Text = ""

        cmdJumpToBL.Enabled = False
        cmdDownload.Enabled = False
        cmdExit.Enabled = False

        If Form1._LXS_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/LXS/"
        End If

        If Form1._L201_VERSION And Not Form1._CL50_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/L201/"
        End If

        If Form1._L201_VERSION And Form1._CL50_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/CL50/"
        End If

        If Form1._L006_VERSION Then
            path = "ftp://firmware.example/winControl/LamiControl/L006/"
        End If

        'used a speicific name for the downloaded file
        Try
            ws.DownloadFile(path & sNewFilename & ".hex", fullname & "\" & sNewFilename & ".hex")

            ' Programming starts only after the file is on disk and the user answers Yes;
            ' answering No leaves the downloaded file in place.
            If MessageBox.Show("Download successfully!" & vbCrLf & vbCrLf & "Starting firmware update?", "Info", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                labInfo.Text = ("")
                Programmer(fullname & "\" & sNewFilename & ".hex")
            End If

        Catch ex As Net.WebException
            ' WebException is caught first so that server and network failures get the fixed
            ' message. Any other error, such as a file or serial port problem raised inside
            ' Programmer, shows its own message. Catch clauses are tested in order, so swapping
            ' them would hide the specific case.
            MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        cmdJumpToBL.Enabled = True
        cmdDownload.Enabled = True
        cmdExit.Enabled = True
        ' Repaints after the long blocking call so the status text and buttons show their final
        ' state.
        Me.Refresh()
        cmdExit.Focus()

    End Sub


    ''' <summary>
    ''' Downloads _URL to the local path _SaveAs with a new WebClient and reports success or any
    ''' exception in a message box rather than passing it to the caller.
    ''' </summary>
    Public Sub DownloadFile(_URL As String, _SaveAs As String)
        Try
            Dim ws As New Net.WebClient()
            ws.DownloadFile(_URL, _SaveAs)
            MessageBox.Show("Download successfully", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for closing by the window's close box as well as through cmdExit.
        Form1.Enabled = True 'Enable parent form

    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Form1.Enabled = True 'Enable parent form
        Me.Close()
    End Sub

#Region "Programmer"
    ''' <summary>
    ''' Runs the update exchange with the bootloader. It reads a version string, loads the whole hex
    ''' file into memory, and then sends lines only when the device asks for them. It reacts to one
    ''' reply byte at a time until a completion, error or timeout byte arrives.
    ''' </summary>
    Sub Programmer(filename As String)
        'Version readout, programming procedure and here is the checksum
        Dim LineNumber As Integer
        Dim FileLines() As String
        Dim EndProgram As Integer
        Dim xOKReceived As Boolean = False
        Dim BootloaderVersion As String = ""

        'Clear status text
        txtStatus.ForeColor = Color.Black
        txtStatus.Text = ""


        'Jump to Bootloader
        txtStatus.ForeColor = Color.Black
        txtStatus.Text = "Jump to target bootloader"
        ' The first exchange sends "$" and reads up to "^". Its answer is then replaced by the
        ' second exchange, which sends "@&$" and reads up to "?", so only the second answer is
        ' checked.
        BootloaderVersion = SendToBootloader("$", "^")
        BootloaderVersion = SendToBootloader("@" & "&" & "$", "?")

        ' SendToBootloader returns "-" when its read fails, so this catches a silent bootloader
        ' before the string is indexed below.
        If BootloaderVersion = "-" Then  'see procedure SendToBootloader
            txtStatus.ForeColor = Color.Red
            txtStatus.Text = "No response from target bootloader"
            Exit Sub
        End If

        'Check Version
        If BootloaderVersion(0) <> "V" Then
            txtStatus.ForeColor = Color.Red
            txtStatus.Text = " Version number is missing"
            Exit Sub
        End If

        ' The accepted version string is shown in the form's title.
        Me.Text = "AVR Bootloader " & BootloaderVersion

        'Read HEX File
        FileLines = System.IO.File.ReadAllLines(filename)
        EndProgram = FileLines.Length - 1

        ProgressBar1.Minimum = 0

        If EndProgram > 200 Then
            ProgressBar1.Maximum = EndProgram - 50

        End If

        'Starting with the Line
        LineNumber = 0

        'Programming FLASH
        txtStatus.ForeColor = Color.Black
        txtStatus.Text = " Programming FLASH File"

        ProgressBar1.Visible = True


        ' The loop has no line-count limit of its own and ends only on an error, completion or
        ' timeout byte from WaitNextChar.
        Do
            Select Case WaitNextChar()
                ' XON both allows sending and sends the current line; XOFF only clears the flag,
                ' so the next line is held back until an XON arrives.
                Case XON
                    xOKReceived = True
                    SendLineToBootloader(FileLines(LineNumber))
                Case XOFF
                    xOKReceived = False
                ' The device confirms each line with "~". The index then moves on, and the next
                ' line is sent at once unless an XOFF came earlier.
                Case LINE_COMPLETE_CHAR
                    LineNumber = LineNumber + 1
                    EndProgram = EndProgram - 1


                    ' Keeps ProgressBar1.Value below its Maximum, since a value above Maximum
                    ' raises an exception.
                    If LineNumber < ProgressBar1.Maximum Then
                        ProgressBar1.Value = LineNumber

                    End If

                    ' Pumps the message queue so the form repaints during the long blocking loop.
                    Application.DoEvents()

                    If xOKReceived Then SendLineToBootloader(FileLines(LineNumber))
                Case CS_ERROR_CHAR
                    txtStatus.ForeColor = Color.Red
                    ' LineNumber here is the zero-based index of the line that failed.
                    txtStatus.Text = "Checksum Error at Line " & LineNumber
                    ProgressBar1.Visible = False
                    Exit Do
                Case PAGE_ERROR_CHAR
                    txtStatus.ForeColor = Color.Red
                    txtStatus.Text = "Program Page Error"
                    ProgressBar1.Visible = False
                    Exit Do
                Case FILE_COMPLETE_CHAR
                    ProgressBar1.Visible = False

                    'Programming complete, exit
                    txtStatus.ForeColor = Color.Black
                    txtStatus.Text = "Programming successfully completed "
                    MessageBox.Show("Programming successfully completed!" & vbCrLf & vbCrLf & "Please restart LamiControl Application!", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Application.DoEvents()
                    Exit Do
                Case TIMEOUT_CHAR
                    txtStatus.ForeColor = Color.Red
                    txtStatus.Text = "Communication Timeout Error"
                    ProgressBar1.Visible = False
                    Exit Do
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' Clears stale input, writes Message, and blocks until ReadToChar arrives; the returned text
    ''' excludes ReadToChar. Any read failure, including the port's read timeout, is returned as "-"
    ''' instead of an exception.
    ''' </summary>
    Function SendToBootloader(Message As String, ReadToChar As Char) As String
        'Send a string to the bootloader and return the answer
        Dim Value As String

        'Clear input buffer
        Form1.SerialPort1.DiscardInBuffer()
        'Send command
        Form1.SerialPort1.Write(Message)
        'Wait for answer or error message
        Try
            Value = Form1.SerialPort1.ReadTo(ReadToChar)
        Catch ex As Exception
            Value = "-"
        End Try
        Return Value

    End Function


    ''' <summary>
    ''' Write-only. It clears the input buffer so that the next WaitNextChar sees only replies to
    ''' this line, sends the line, and always returns "0", which the caller does not use.
    ''' </summary>
    Function SendLineToBootloader(Message As String) As String
        ' Sends required information for programming
        'Clear input buffer
        Form1.SerialPort1.DiscardInBuffer()
        'Send command
        Form1.SerialPort1.Write(Message)

        Return "0"

    End Function

    ''' <summary>
    ''' Returns the next received byte. Any exception, such as the port's read timeout, becomes
    ''' TIMEOUT_CHAR, so Programmer's Select Case ends with the timeout message.
    ''' </summary>
    Function WaitNextChar() As Byte
        ' Waits for one character from the bootloader
        Try
            Return Form1.SerialPort1.ReadByte
        Catch ex As Exception
            Return TIMEOUT_CHAR
        End Try

    End Function
#End Region
End Class
