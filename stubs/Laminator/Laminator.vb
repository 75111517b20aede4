''' <summary>
''' Stand-in for the card laminator at the far end of the serial line; no device can be had here.
''' Started for one model (L201, CL50, LXS, L006, OLM, or another name for an unknown device), it
''' listens on a TCP port of this machine, which socat joins to a pseudo-terminal (laminator.sh).
''' A command is ESC + code [+ ";" + value] + CR and is answered with text + CR, after a part that
''' ends in ESC on the L201 family. It keeps a working copy and an EEPROM copy of the settings,
''' answers from that state, and logs what it receives to received.log in its folder. A file named
''' "card" in that folder stands for the operator's card and starts a card run; a file named "jam"
''' stops a running card with the error bit; a file named "mute" stands for a line that drops out. A
''' "$" outside a command enters the bootloader of Form5_FW.
''' </summary>
Module Laminator
    Private Const ESC As Char = ChrW(27)
    Private Const CR As Char = ChrW(13)
    Private Const XON As Char = ChrW(17)
    Private Const PHASE_MS As Integer = 400

    Private Model As String
    Private Folder As String
    Private L201Family As Boolean
    Private L006Family As Boolean
    Private DefaultTag As String
    ' The working copy of the settings, by the code that reads and writes each one, and the copy
    ' in the EEPROM, which SAVE writes and RESET reads back.
    Private ReadOnly Values As New Dictionary(Of String, String)
    Private Eeprom As Dictionary(Of String, String)
    Private Const SAVE As String = "w950"
    Private Const RESET As String = "w940"
    ' EEPROM operations of the System page, each the values it sets in both copies.
    Private ReadOnly EepromActions As New Dictionary(Of String, String) From {
        {"w970", "w951=+ w952=+ w953=-"},
        {"w971", "w951=-"},
        {"w972", "w952=-"},
        {"w973", "w951=- w952=- w953=+ y8a= y8b="},
        {"w974", "w961=0 w962=0 w963=0 w964=0"},
        {"w975", "w965=0 w966=0 w967=0 w968=0"}}
    ' Motors that run while a button is held.
    Private ReadOnly Held As New List(Of String) From {"w941", "w942", "w943", "w944", "w945", "w946", "w947"}
    Private ReadOnly Running As New HashSet(Of String)

    ' The card run: Idle, GotIt, Lami, InPos (held at the front until E), Eject.
    Private Phase As String = "Idle"
    Private PhaseStart As Date
    Private Jammed As Boolean
    Private NextDoubleSided As Boolean
    Private NextCleaning As Boolean
    ' The ribbon: which patch comes next (0 recto, 1 verso), once synchronised.
    Private Patch As Integer
    Private RibbonKnown As Boolean
    Private RibbonBusyUntil As Date

    Private Bootloader As Boolean
    Private BootLines As Integer

    Sub Main(args As String())
        Model = args(0).ToUpperInvariant()
        Folder = args(2)
        Directory.CreateDirectory(Folder)
        L201Family = Model = "L201" Or Model = "CL50"
        L006Family = Model = "L006" Or Model = "OLM"
        DefaultTag = If(L006Family, "7000", If(Model = "CL50", "6020", If(Model = "LXS", "6400", "6000")))
        SetDefaults()
        Eeprom = New Dictionary(Of String, String)(Values)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Do
            Using client = listener.AcceptTcpClient()
                Serve(client.GetStream())
            End Using
        Loop
    End Sub

    Private Sub SetDefaults()
        Dim defaults = "w99T=150 w99G=6 w99D=200 w99C=0 w99H=80 w99L=86 w99N=14 w99P=0 w911=0 " &
            "w912=0 K80=0 K02=0 K20=1 K01=1 K04=0 w913=0 w914=0 K40=0 w915=600 K10=0 w916=0 w917=0 w918=1 " &
            "w921=841 w922=290 w923=10 w924=750 w925=0 w926=2500 w927=2000 w928=2500 " &
            "w931=1300 w932=2200 w933=1300 w934=2200 " &
            "w951=+ w952=+ w953=- w956=01 w957=" & DefaultTag & " w958=1 w959=1 w948=0 " &
            "w961=17 w962=1234 w963=3 w964=250 w965=2 w966=1 w967=0 w968=5"
        Assign(Values, defaults)
        Values("y8a") = "PCB-" & Model & "-0815"
        Values("y8b") = Model & "-004711"
        If Model = "L201" Then Values("w99C") = "30" : Values("w912") = "2"
        If L006Family Then Values("w921") = "116"
    End Sub

    Private Sub Assign(copy As Dictionary(Of String, String), assignments As String)
        For Each pair In assignments.Split(" "c)
            copy(pair.Split("="c)(0)) = pair.Split("="c)(1)
        Next
    End Sub

    Private Function Version() As String
        Select Case Model
            Case "L201" : Return "L201 FW V2.170"
            Case "CL50" : Return "CL50-H FW V1.0"
            Case "LXS" : Return "LXS FW V3.080"
            Case "L006" : Return "L006 FW V1.500"
            Case "OLM" : Return "OLM  FW V1.500"
        End Select
        Return Model & " FW V1.000"
    End Function

    Private Sub Serve(stream As Stream)
        Dim frame As Text.StringBuilder = Nothing
        Dim boot As New Text.StringBuilder()
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Exit Sub
            Dim c = ChrW(b)
            If Bootloader Then
                BootByte(stream, boot, c)
            ElseIf c = ESC Then
                frame = New Text.StringBuilder()
            ElseIf c = CR And frame IsNot Nothing Then
                Dim command = frame.ToString()
                frame = Nothing
                Log("<esc>" & command & "<cr>")
                Dim answer = Respond(command)
                If answer IsNot Nothing AndAlso Not Muted() Then
                    Send(stream, If(L201Family, command & ESC, "") & answer & CR)
                End If
            ElseIf frame IsNot Nothing Then
                frame.Append(c)
            ElseIf c = "$"c Then
                Log("$")
                Bootloader = True
                BootLines = 0
                boot.Clear()
                Send(stream, "^")
            End If
        Loop
    End Sub

    ''' <summary>
    ''' The "mute" file holds how many more answers get through (none when it is empty); after them
    ''' nothing is answered until the file is gone.
    ''' </summary>
    Private Function Muted() As Boolean
        Dim mute = Path.Combine(Folder, "mute")
        If Not File.Exists(mute) Then Return False
        Dim left = Val(File.ReadAllText(mute))
        If left > 0 Then File.WriteAllText(mute, CStr(left - 1))
        Return left <= 0
    End Function

    Private Sub Send(stream As Stream, message As String)
        Dim bytes = Text.Encoding.ASCII.GetBytes(message)
        stream.Write(bytes, 0, bytes.Length)
        stream.Flush()
    End Sub

    Private Sub Log(line As String)
        File.AppendAllText(Path.Combine(Folder, "received.log"), line & vbLf)
    End Sub

    ''' <summary>
    ''' The answer to one command, or Nothing where the device would not answer.
    ''' </summary>
    Private Function Respond(command As String) As String
        Tick()
        Dim parts = command.Split(";"c)
        Dim code = parts(0)
        Dim value = If(parts.Length > 1, parts(1), Nothing)
        If Held.Contains(code) And value IsNot Nothing Then
            If value = "1" Then Running.Add(code) Else Running.Remove(code)
            Return ""
        End If
        If EepromActions.ContainsKey(code) Then
            Assign(Values, EepromActions(code))
            Assign(Eeprom, EepromActions(code))
            Return ""
        End If
        Select Case code
            Case "!v" : Return Version()
            Case "!f" : Return "S" & Hex(CardBits()) & Hex(DeviceBits())
            Case "!r" : Return If(Jammed, "4", If(Busy(), "2", If(Waiting(), "1", "0")))
            Case "!R" : Return If(Now < RibbonBusyUntil, "3", If(RibbonKnown, CStr(1 + Patch), "0"))
            Case "T" : Return Values("w99T")
            Case "w901" : Return DisplayLine()
            Case "w902" : Return If(Values("w913") = "1", "25", Values("w99T"))
            Case "w903" : Return If(Values("w959") = "1", DefaultTag, "----") & " " & Values("w957")
            Case "w905" : Return If(Values("w959") = "1", "TAG OK", "NO RFID")
            Case "w91a" : Return Values("K80")
            Case "w91b" : Return CStr(Patch)
            Case "w930" : Return SensorBits()
            Case "!c"
                Jammed = False
                Phase = "Idle"
                Return ""
            Case "E"
                If Phase = "InPos" Then SetPhase("Eject")
                Return ""
            Case SAVE
                Eeprom = New Dictionary(Of String, String)(Values)
                Return ""
            Case RESET
                For Each key In Eeprom.Keys
                    Values(key) = Eeprom(key)
                Next
                Running.Clear()
                Jammed = False
                Phase = "Idle"
                Return ""
            Case "RB" : NextDoubleSided = True : Return ""
            Case "RC" : NextCleaning = True : Return ""
            Case "RN"
                Patch = 1 - Patch
                Return ""
            Case "RS"
                Patch = 0
                RibbonKnown = True
                RibbonBusyUntil = Now.AddMilliseconds(300)
                Return ""
            Case "K21"
                If value Is Nothing Then Return Nothing
                Values("K20") = value
                Values("K01") = value
                Return ""
        End Select
        If Not Values.ContainsKey(code) Then Return Nothing
        If value Is Nothing Then
            If code >= "w931" And code <= "w934" Then Return Values(code) & " " & Receiver(code)
            Return Values(code)
        End If
        Values(code) = value
        If code = "w912" And (value = "0" Or value = "1") Then Values("K80") = value
        Return ""
    End Function

    Private Sub SetPhase(name As String)
        Phase = name
        PhaseStart = Now
    End Sub

    ''' <summary>
    ''' Takes the operator's card or a jam from the folder and moves the card run on with time.
    ''' </summary>
    Private Sub Tick()
        Dim card = Path.Combine(Folder, "card")
        Dim jam = Path.Combine(Folder, "jam")
        If Phase = "Idle" And Not Jammed And File.Exists(card) Then
            File.Delete(card)
            Log("card")
            SetPhase("GotIt")
        End If
        If Phase <> "Idle" And File.Exists(jam) Then
            File.Delete(jam)
            Log("jam")
            Jammed = True
        End If
        Do Until Jammed
            Dim elapsed = (Now - PhaseStart).TotalMilliseconds
            If Phase = "GotIt" And elapsed >= PHASE_MS Then
                SetPhase("Lami")
            ElseIf Phase = "Lami" And elapsed >= If(NextDoubleSided, 2, 1) * PHASE_MS Then
                Values("w964") = CStr(CInt(Values("w964")) + 1)
                Eeprom("w964") = Values("w964")
                If Values("K02") = "0" Then Patch = 1 - Patch
                SetPhase(If(Not L006Family And Values("K04") = "1", "InPos", "Eject"))
            ElseIf Phase = "Eject" And elapsed >= PHASE_MS Then
                NextDoubleSided = False
                NextCleaning = False
                SetPhase("Idle")
            Else
                Exit Do
            End If
        Loop
    End Sub

    Private Function Busy() As Boolean
        Return Phase = "GotIt" Or Phase = "Lami" Or Phase = "Eject"
    End Function

    Private Function Waiting() As Boolean
        Return Values("w913") = "1"
    End Function

    ' Card bits: 1 got it, 2 lamination, 4 eject, 8 in position at the front.
    Private Function CardBits() As Integer
        Select Case Phase
            Case "GotIt" : Return 1
            Case "Lami" : Return 2
            Case "Eject" : Return 4
            Case "InPos" : Return 8
        End Select
        Return 0
    End Function

    ' Device bits: 1 wait, 2 busy, 4 error.
    Private Function DeviceBits() As Integer
        Return If(Waiting(), 1, 0) + If(Busy(), 2, 0) + If(Jammed, 4, 0)
    End Function

    Private Function DisplayLine() As String
        If Jammed Then Return "ERROR CARD JAM"
        Select Case Phase
            Case "GotIt" : Return "RETRACTING CARD"
            Case "Lami" : Return "LAMINATING"
            Case "InPos" : Return "CARD IN POSITION"
            Case "Eject" : Return "EJECTING CARD"
        End Select
        If Running.Count > 0 Then Return "TEST " & String.Join(" ", Running)
        If Waiting() Then Return "HEATING OFF"
        Return "READY"
    End Function

    ' Light barriers LS1, LS2, LS3 see the card as it passes; the fourth bit is the feeder.
    Private Function SensorBits() As String
        Return If(Phase = "GotIt", "1", "0") & If(Phase = "Lami", "1", "0") &
            If(Phase = "InPos" Or Phase = "Eject", "1", "0") & Values("w916") & "0000"
    End Function

    ' A free light barrier receives three quarters of what its transmitter sends.
    Private Function Receiver(code As String) As String
        Return CStr(CInt(Values(code)) * 3 \ 4)
    End Function

    ''' <summary>
    ''' The bootloader: "@&amp;$" asks for its version, then Intel HEX lines are taken one by one,
    ''' each checked by its checksum ("~" taken, "-" checksum error); the end-of-file record is
    ''' answered with "@" and the firmware starts again.
    ''' </summary>
    Private Sub BootByte(stream As Stream, boot As Text.StringBuilder, c As Char)
        If c = ChrW(10) Or c = CR Then Exit Sub
        boot.Append(c)
        Dim text = boot.ToString()
        If text = "@&$" Then
            boot.Clear()
            Send(stream, "V1.0?" & XON)
            Return
        End If
        If Not text.StartsWith(":") Then
            If Not "@&$".StartsWith(text) Then boot.Clear()
            Return
        End If
        If text.Length < 3 Then Return
        If text.Length < 11 + 2 * Convert.ToInt32(text.Substring(1, 2), 16) Then Return
        boot.Clear()
        Log(text)
        Dim sum = 0
        For i = 1 To text.Length - 2 Step 2
            sum += Convert.ToInt32(text.Substring(i, 2), 16)
        Next
        If (sum And &HFF) <> 0 Then
            Send(stream, "-")
            Bootloader = False
        ElseIf text.Substring(7, 2) = "01" Then
            Log("programmed " & BootLines & " lines")
            Send(stream, "@")
            Bootloader = False
        Else
            BootLines += 1
            Send(stream, "~")
        End If
    End Sub
End Module
