' Builds a plain-text test protocol of the connected device's parameters in a chosen folder and
' uploads it to the FTP server. ParameterUpload asks for the folder, checks the server, reads
' nameplate and firmware, creates the file with one header line, then calls Settings, Device,
' Setup, Sensors and System_ in that order. Each section sends queries one at a time through
' SendCommand_1 and writes results through WriteLine. WriteLine depends on the module fields sPath
' and sFilename, so ParameterUpload must set them before any section runs. The finished file is
' uploaded into the TestProtocol folder of the matching device variant.
Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports Microsoft.VisualBasic.Interaction

Module Parameterlist

    '-- LamiParameterlist WriteLine
    Private sFilename As String
    ''' <summary>
    ''' sFilename holds the nameplate reply and also serves as the protocol's file name.
    ''' </summary>
    Private sFirmware As String
    Private sPath As String

    Sub ParameterUpload()

        Dim myWebClient As New WebClient
        myWebClient.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")

        ' The dialog opens at the folder stored in My.Settings.dynPfad, and a confirmed choice is
        ' stored back; Cancel leaves before the server or device is contacted.
        Form1.FolderBrowserDialog1.SelectedPath = My.Settings.dynPfad
        If Form1.FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            sPath = Form1.FolderBrowserDialog1.SelectedPath
            My.Settings.dynPfad = sPath
        Else
            Exit Sub
        End If

        Try
            ' Checking the server before any device query means no file is created while offline.
            Ping_or_Throw("www.device-service.example")
        Catch ex As Exception
            MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        sFilename = SendCommand_1(ESC + "y8b" + CR)
        sFirmware = SendCommand_1(ESC + "!v" + CR)

        ' Becomes the first line of the file; the first matching flag wins, and with no flag set
        ' the default text is written.
        Dim ParaList() As String = {"Unknown device protocol"}
        If Form1._LXS_VERSION Then
            ParaList = {"LXS device protocol"}
        ElseIf Form1._L006_VERSION Then
            ParaList = {"L006 device protocol"}
        ElseIf Form1._L201_VERSION And Not Form1._CL50_VERSION Then
            ParaList = {"L201 device protocol"}
        ElseIf Form1._L201_VERSION And Form1._CL50_VERSION Then
            ParaList = {"CL50 device protocol"}
        End If

        Try
            ' Without the append flag StreamWriter creates or overwrites the file, so an earlier
            ' protocol for the same nameplate is replaced; every later write appends.
            Using outputFile As New StreamWriter(sPath + "\" + sFilename + ".txt")
                For Each line In ParaList
                    outputFile.WriteLine(line)
                Next
            End Using
        Catch ex As Exception
            ' Any failure to create the file, such as a missing folder or a nameplate reply with
            ' characters not allowed in Windows file names (a "?" reply is one), stops here before
            ' the device is queried further.
            MessageBox.Show("invalid path", "info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try

        ' Header written after the file exists, since WriteLine opens it in append mode.
        WriteLine("====================")
        WriteLine("Device:   " + sFilename)
        WriteLine("Firmware: " + sFirmware)
        WriteLine("Date:     " + Now.ToString("dd-MM-yyyy HH:mm"))
        WriteLine("")

        ' The call order fixes the section order in the file; each section is a chain of serial
        ' round trips.
        Settings()
        Device()
        Setup()
        Sensors()
        System_()

        Try
            ' The server is checked again because the queries above take time.
            Ping_or_Throw("www.device-service.example")
            If Form1._LXS_VERSION Then
                ' The local file goes to the variant's TestProtocol folder under the same name;
                ' the success message appears only if UploadFile returns without an exception.
                myWebClient.UploadFile("ftp://device-service.example/winControl/LamiControl/LXS/TestProtocol/\" + sFilename + ".txt", sPath + "\" + sFilename + ".txt")
                MessageBox.Show("Test protocol successfully created", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf Form1._L006_VERSION Then
                myWebClient.UploadFile("ftp://device-service.example/winControl/LamiControl/L006/TestProtocol/\" + sFilename + ".txt", sPath + "\" + sFilename + ".txt")
                MessageBox.Show("Test protocol successfully created", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf Form1._L201_VERSION And Not Form1._CL50_VERSION Then
                myWebClient.UploadFile("ftp://device-service.example/winControl/LamiControl/L201/TestProtocol/\" + sFilename + ".txt", sPath + "\" + sFilename + ".txt")
                MessageBox.Show("Test protocol successfully created", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf Form1._L201_VERSION And Form1._CL50_VERSION Then
                myWebClient.UploadFile("ftp://device-service.example/winControl/LamiControl/CL50/TestProtocol/\" + sFilename + ".txt", sPath + "\" + sFilename + ".txt")
                MessageBox.Show("Test protocol successfully created", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' With no variant flag set, the protocol stays only in the local folder.
                MessageBox.Show("+++ invalid Device +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show("+++ No access to server +++", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub WriteLine(sNextLine As String)
        ' Opens, appends one line and closes on each call, so no handle stays open and lines
        ' already written remain on disk if a later step throws.
        Using outputFile As New StreamWriter(sPath + "\" + sFilename + ".txt", True)
            outputFile.WriteLine(sNextLine)
        End Using
    End Sub

    Sub Settings()
        WriteLine("Settings:")
        WriteLine("--------")
        Dim sResult As String
        ' Raw replies are written as they come back, so an unanswered query appears as "?".
        sResult = SendCommand_1(ESC + "w99T" + CR)
        WriteLine("Temperature: .............. " + sResult)
        sResult = SendCommand_1(ESC + "w99G" + CR)
        WriteLine("Lamination Speed: ......... " + sResult)
        sResult = SendCommand_1(ESC + "w99D" + CR)
        WriteLine("Delay Heatroller: ......... " + sResult)
        ' Cool Down Time is only queried for L201 without CL50.
        If Form1._L201_VERSION And Not Form1._CL50_VERSION Then
            sResult = SendCommand_1(ESC + "w99C" + CR)
            WriteLine("Cool Down Time: ........... " + sResult)
        End If
        sResult = SendCommand_1(ESC + "w99H" + CR)
        WriteLine("Transport Speed: .......... " + sResult)
        sResult = SendCommand_1(ESC + "w99L" + CR)
        WriteLine("Lamination Length: ........ " + sResult)
        sResult = SendCommand_1(ESC + "w99N" + CR)
        WriteLine("Foil Further Move: ........ " + sResult)
        sResult = SendCommand_1(ESC + "w99P" + CR)
        WriteLine("Foil Position: ............ " + sResult)
        ' Foil Position 2 is left out for L006.
        If Not Form1._L006_VERSION Then
            sResult = SendCommand_1(ESC + "w911" + CR)
            WriteLine("Foil Position 2: .......... " + sResult)
        End If
    End Sub

    Sub Device()
        WriteLine("")
        WriteLine("Device:")
        WriteLine("------")
        Dim sResult, sResult2 As String
        sResult = SendCommand_1(ESC + "w912" + CR)
        ' Only "0", "1" and "2" produce a Foil category line; any other reply, including "?",
        ' writes nothing.
        If sResult = "0" Then
            WriteLine("Foil category: ............ manually - normal foil")
        ElseIf sResult = "1" Then
            WriteLine("Foil category: ............ manually - alternative foil")
        ElseIf sResult = "2" Then
            WriteLine("Foil category: ............ automatically (if RFID active)")
        End If
        ' Both values are read before deciding: Patch needs K20 and K01 both "1"; K20 other than
        ' "1", including "?", gives Thinfilm with Index no.
        Dim sIndex As String = SendCommand_1(ESC + "K20" + CR)
        Dim sPatch As String = SendCommand_1(ESC + "K01" + CR)
        If sIndex = "1" Then
            If sPatch = "1" Then
                WriteLine("Foil type: ................ Patch")
            Else : WriteLine("Foil type: ................ Thinfilm - Index = yes")
            End If
        Else : WriteLine("Foil type: ................ Thinfilm - Index = no")
        End If
        sResult = SendCommand_1(ESC + "K02" + CR)
        ' Only exactly "0" counts as normal, so a failed query reports skip lamination.
        If sResult = "0" Then
            WriteLine("Operation mode: ........... normal")
        Else : WriteLine("Operation mode: ........... skip lamination")
        End If
        sResult = SendCommand_1(ESC + "K04" + CR)
        sResult2 = SendCommand_1(ESC + "w914" + CR)
        ' K04 = "1" means front; otherwise w914 = "1" selects the rotating backside text, and any
        ' other value plain backside.
        If sResult = "1" Then
            WriteLine("Eject direction: .......... frontside")
        Else
            If sResult2 = "1" Then
                WriteLine("Eject direction: .......... backside (rotate)")
            Else : WriteLine("Eject direction: .......... backside")
            End If
        End If
        sResult = SendCommand_1(ESC + "w913" + CR)
        ' Here and for Standby and double-sided, only "1" means yes; "?" is written as no.
        If sResult = "1" Then
            WriteLine("Heating off: .............. yes")
        Else : WriteLine("Heating off: .............. no")
        End If
        sResult = SendCommand_1(ESC + "K40" + CR)
        If sResult = "1" Then
            WriteLine("Standby: .................. yes")
        Else : WriteLine("Standby: .................. no")
        End If
        sResult = SendCommand_1(ESC + "K10" + CR)
        If sResult = "1" Then
            WriteLine("double-sided: ............. yes")
        Else : WriteLine("double-sided: ............. no")
        End If
    End Sub

    Sub Setup()
        WriteLine("")
        WriteLine("Setup:")
        WriteLine("-----")
        Dim sResult As String
        sResult = SendCommand_1(ESC + "w921" + CR)
        WriteLine("Card position: ............ " + sResult)
        ' Card position 2 is left out for L006, as with Foil Position 2.
        If Not Form1._L006_VERSION Then
            sResult = SendCommand_1(ESC + "w922" + CR)
            WriteLine("Card position 2: .......... " + sResult)
        End If
        sResult = SendCommand_1(ESC + "w923" + CR)
        WriteLine("Lami length correction: ... " + sResult)
        sResult = SendCommand_1(ESC + "w924" + CR)
        WriteLine("Heating cycle: ............ " + sResult)
        sResult = SendCommand_1(ESC + "w925" + CR)
        WriteLine("Heating offset: ........... " + sResult)
        sResult = SendCommand_1(ESC + "w926" + CR)
        WriteLine("U(Ref) Stepper FP: ........ " + sResult)
        sResult = SendCommand_1(ESC + "w927" + CR)
        WriteLine("U(Ref) Stepper HP: ........ " + sResult)
        sResult = SendCommand_1(ESC + "w928" + CR)
        WriteLine("U(Ref) DC-forward: ........ " + sResult)
    End Sub

    Sub Sensors()
        WriteLine("")
        WriteLine("Sensors:")
        WriteLine("-------")
        Dim sResult As String
        ' Sensor replies are written raw, with no interpretation.
        sResult = SendCommand_1(ESC + "w931" + CR)
        WriteLine("Sensor LS1: ............... " + sResult)
        sResult = SendCommand_1(ESC + "w932" + CR)
        WriteLine("Sensor LS2: ............... " + sResult)
        sResult = SendCommand_1(ESC + "w933" + CR)
        WriteLine("Sensor LS3: ............... " + sResult)
        sResult = SendCommand_1(ESC + "w934" + CR)
        WriteLine("Sensor INDEX: ............. " + sResult)
    End Sub

    Sub System_()
        WriteLine("")
        WriteLine("System:")
        WriteLine("------")
        Dim sResult, sResult2, sResult3, sResult4 As String
        sResult = SendCommand_1(ESC + "w952" + CR)
        ' Only "+" counts as okay; any other reply, including "?", reads not available.
        If sResult = "+" Then
            WriteLine("Setup: .................... okay")
        Else : WriteLine("Setup: .................... not available")
        End If
        sResult = SendCommand_1(ESC + "w951" + CR)
        If sResult = "+" Then
            WriteLine("Macro: .................... okay")
        Else : WriteLine("Macro: .................... not available")
        End If
        ' The meaning is reversed here: "+" reports erased, any other reply okay.
        sResult = SendCommand_1(ESC + "w953" + CR)
        If sResult = "+" Then
            WriteLine("EEPROM: ................... erased")
        Else : WriteLine("EEPROM: ................... okay")
        End If
        sResult = SendCommand_1(ESC + "y8a" + CR)
        WriteLine("Nameplate board: .......... " + sResult)
        sResult = SendCommand_1(ESC + "y8b" + CR)
        WriteLine("Nameplate device: ......... " + sResult)
        ' Eight counters are read one by one and written four per line, space-separated; replies
        ' 5, 0, 7 and a failure give "5 0 7 ?".
        sResult = SendCommand_1(ESC + "w961" + CR)
        sResult2 = SendCommand_1(ESC + "w962" + CR)
        sResult3 = SendCommand_1(ESC + "w963" + CR)
        sResult4 = SendCommand_1(ESC + "w964" + CR)
        WriteLine("Counter 1-4: .............. " + sResult + " " + sResult2 + " " + sResult3 + " " + sResult4)
        sResult = SendCommand_1(ESC + "w965" + CR)
        sResult2 = SendCommand_1(ESC + "w966" + CR)
        sResult3 = SendCommand_1(ESC + "w967" + CR)
        sResult4 = SendCommand_1(ESC + "w968" + CR)
        WriteLine("Counter 5-8: .............. " + sResult + " " + sResult2 + " " + sResult3 + " " + sResult4)
        sResult = SendCommand_1(ESC + "w959" + CR)
        ' The RDK1 module line is written only for "1" or "0"; any other reply leaves it out.
        If sResult = "1" Then
            WriteLine("RDK1 module: .............. on")
        ElseIf sResult = "0" Then
            WriteLine("RDK1 module: .............. off")
        End If
        sResult = SendCommand_1(ESC + "w956" + CR)
        WriteLine("RDK1 address: ............. " + sResult)
        sResult = SendCommand_1(ESC + "w957" + CR)
        WriteLine("Tag identification: ....... " + sResult)
        sResult = SendCommand_1(ESC + "w958" + CR)
        WriteLine("Tag fault tolerance: ...... " + sResult)
    End Sub

End Module
