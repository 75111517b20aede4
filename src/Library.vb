' Sends framed commands over Form1.SerialPort1, reads the reply text, and appends a timestamped
' line to a log file on the FTP server. SendCommand_1 and SendCommand do the same round trip:
' clear stale input, write the command, optionally skip up to an ESC, then read up to CR,
' returning "?" on any failure. SendCommand also colours a passed control red or black to show the
' outcome. The two upload routines query the device nameplate first, pick one log file from the
' Form1 variant flags, download it whole, append one line and upload the whole text back.
' Ping_or_Throw turns an unreachable server into an exception that each caller's Catch handles.
Imports System.IO
Imports System.Net
Imports Microsoft.VisualBasic.Interaction
Imports System.Drawing


Module Library

    ' Framing characters of the serial protocol: ESC + command [+ ";" + value] + CR
    Public Const ESC As String = Chr(27)
    Public Const CR As String = Chr(13)
    ''' <summary>
    ''' The same framing characters under s-prefixed names; sSEMIC separates a command from its
    ''' value as described above.
    ''' </summary>
    Public Const sESC As String = ESC
    Public Const sCR As String = CR
    Public Const sSEMIC As String = ";"

    ' General serial write on fix paraneters
    '========================================
    Public Function SendCommand_1(ByVal Command As String) As String

        Dim strReturn As String
        ' Dropping unread input first makes the reply read below belong to this command rather
        ' than to an earlier exchange.
        Form1.SerialPort1.DiscardInBuffer()
        Form1.SerialPort1.Write(Command)

        Try
            ' With _L201_VERSION set, text up to and including an ESC comes before the reply;
            ' ReadTo consumes and drops it, so the result is only the text between that ESC and
            ' the next CR.
            If Form1._L201_VERSION Then
                Form1.SerialPort1.ReadTo(ESC)
            End If
            ' ReadTo returns the text before CR without the CR, so a reply "120" + CR yields
            ' "120"; if the port has a read timeout, a missing CR raises TimeoutException, which
            ' the Catch turns into "?".
            strReturn = Form1.SerialPort1.ReadTo(CR)
            Threading.Thread.Sleep(5)
        Catch ex As Exception
            ' "?" is the only failure marker callers get, so protocol lines and log lines show "?"
            ' for any query that went unanswered.
            strReturn = "?"
        End Try
        Return strReturn
    End Function


    '  General serial write to pass a none-existing parameter
    '--------------------------------------------------------
    Public Function SendCommand(ByVal Command As String, ByVal objPar As Object) As String

        Dim strRet As String
        ' objPar is late-bound, so any object with a ForeColor works; resetting to black first
        ' clears the red left by an earlier failed call.
        objPar.ForeColor = Color.Black
        Form1.SerialPort1.DiscardInBuffer()
        Form1.SerialPort1.Write(Command)

        Try
            If Form1._L201_VERSION Then
                Form1.SerialPort1.ReadTo(ESC)
            End If
            strRet = Form1.SerialPort1.ReadTo(CR)
            Threading.Thread.Sleep(5)

        Catch ex As Exception
            ' Red on the passed control is the only sign of failure besides the "?" return value.
            objPar.ForeColor = Color.Red
            strRet = "?"
        End Try

        Return strRet
    End Function

    ' Upload internet file
    '======================
    Public Sub UploadLineToLogfile(ByVal sNewLine As String)
        Dim myWebClient As New WebClient
        Dim myFileContent As String
        Dim myNewFileContent As String
        ' The nameplate is read over serial before the server is checked; if that query fails the
        ' log line carries "?" in its place.
        Dim NameplateDevice As String = SendCommand_1(ESC + "y8b" + CR)

        Try
            ' A failed ping jumps straight to the Catch, so no download is tried.
            Ping_or_Throw("www.device-service.example")

            ' The first matching flag wins: LXS, then L201 without CL50, then L201 with CL50, then
            ' L006; each selects its own log file.
            If Form1._LXS_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/LXS/LogLXS.txt")

                ' The new line is day-month-year hours:minutes, three spaces, the nameplate, three
                ' spaces, then sNewLine, placed after a line break at the end of the downloaded
                ' text.
                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + NameplateDevice + "   " + sNewLine
                ' The whole file content is uploaded back, replacing the server copy with the
                ' downloaded text plus the new line.
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/LXS/LogLXS.txt", myNewFileContent)

            ElseIf Form1._L201_VERSION And Not Form1._CL50_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/L201/LogL201.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + NameplateDevice + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/L201/LogL201.txt", myNewFileContent)

            ElseIf Form1._L201_VERSION And Form1._CL50_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/CL50/LogCL50.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + NameplateDevice + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/CL50/LogCL50.txt", myNewFileContent)

            ElseIf Form1._L006_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/L006/LogL006.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + NameplateDevice + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/L006/LogL006.txt", myNewFileContent)

            Else
                ' With no variant flag set nothing is downloaded or uploaded.
                MessageBox.Show("+++ invalid Device +++", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            ' Ping, download and upload failures all end here with the same message; nothing is
            ' retried.
            MessageBox.Show("+++ No access to server +++", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Same download-append-upload as UploadLineToLogfile, but the line carries the caller's
    ''' sTypeDevice_old in the nameplate position and no ping runs first, so an unreachable server
    ''' shows up as a download exception.
    ''' </summary>
    Public Sub UploadLineToLogfile_(ByVal sTypeDevice_old As String, ByVal sNewLine As String)
        Dim myWebClient As New WebClient
        Dim myFileContent As String
        Dim myNewFileContent As String
        Dim NameplateDevice As String = SendCommand_1(ESC + "y8b" + CR)

        Try
            If Form1._LXS_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/LXS/LogLXS.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + sTypeDevice_old + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/LXS/LogLXS.txt", myNewFileContent)

            ElseIf Form1._L201_VERSION And Not Form1._CL50_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/L201/LogL201.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + sTypeDevice_old + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/L201/LogL201.txt", myNewFileContent)

            ElseIf Form1._L201_VERSION And Form1._CL50_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/CL50/LogCL50.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + sTypeDevice_old + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/CL50/LogCL50.txt", myNewFileContent)

            ElseIf Form1._L006_VERSION Then
                myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
                myFileContent = myWebClient.DownloadString("ftp://device-service.example/winControl/LamiControl/L006/LogL006.txt")

                myNewFileContent = myFileContent + vbNewLine + Now.ToString("dd-MM-yyyy HH:mm") + "   " + sTypeDevice_old + "   " + sNewLine
                myWebClient.UploadString("ftp://device-service.example/winControl/LamiControl/L006/LogL006.txt", myNewFileContent)

            Else
                MessageBox.Show("+++ invalid Device +++", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show("+++ No access to server +++", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' A host that does not answer throws PingException, so the caller's Catch takes it as it takes
    ''' any other network failure.
    ''' </summary>
    Public Sub Ping_or_Throw(ByVal sHost As String)
        ' My.Computer.Network.Ping returns False when no reply arrives; throwing lets callers
        ' treat that like any other network error.
        If Not My.Computer.Network.Ping(sHost) Then Throw New Net.NetworkInformation.PingException(sHost)
    End Sub

    '  Ping server/ show error-msg/ restart
    '--------------------------------------
    Public Sub Ping_with_Restart()
        Try
            Ping_or_Throw("www.device-service.example")
        Catch ex As Exception
            MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Application.Restart closes this instance and starts a new one, so nothing after this
            ' call runs in the current session.
            Application.Restart()
        End Try
    End Sub
End Module
