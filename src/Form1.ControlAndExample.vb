' Drives the Control and Example panels of the form. Control sends single escape-framed commands
' to the device and reads back four status groups. Example walks the user through two fixed
' lamination sequences step by step. Every command goes through SendCommand_1 as ESC, the command
' text and a carriage return, and is echoed to txtMonitor with <esc> and <cr> placeholders.
' Example steps enable one control at a time; where the device must act, they poll RefreshStatus
' in DoEvents loops until a flag appears in aStatus, the error flag '#' appears or boCancelExample
' is set. Re-clicking menuExample with boTasteRefresh True is the shared way to return every
' example control to its start state.
Imports System.Threading

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Forwards to menuControl so the tool-strip entry and the menu entry share the same guard and
    ''' refresh logic.
    ''' </summary>
    Private Sub ControlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlToolStripMenuItem.Click
        menuControl.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to menuExample so both entry points go through the same guard and full reset of the
    ''' example controls.
    ''' </summary>
    Private Sub ExampleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExampleToolStripMenuItem.Click
        menuExample.PerformClick()
    End Sub

    Private Sub menuControl_Click(sender As Object, e As EventArgs) Handles menuControl.Click
        ' Skips reloading when the Control panel is already shown. Callers force a reload by
        ' setting boTasteRefresh to True before clicking, and the flag is cleared again below.
        If sMenuPosition = "Control" And boTasteRefresh = False Then Exit Sub
        SelectMenu("Control")
        labMessage.Text = ""
        Call Display()
        boTasteRefresh = False
        ' Reads the status, alife, ribbon and foil groups so the radio buttons reflect the device
        ' as the panel opens.
        Call RefreshControl()
    End Sub

    ''' <summary>
    ''' Each refresh sends its own query and exits on its own when the reply starts with '?', so one
    ''' missing reply does not stop the following groups from being read.
    ''' </summary>
    Private Sub RefreshControl()
        Call RefreshStatus()
        Call RefreshAlifeStatus()
        Call RefreshRibbonStatus()
        Call RefreshFoilStatus()
    End Sub

    ''' <summary>
    ''' Each button of the Commands group and each lamination button sends the command its label
    ''' names, shows it in the monitor and refreshes the statuses.
    ''' </summary>
    Private Sub cmdControl_Click(sender As Object, e As EventArgs) Handles cmdE.Click, cmdClear.Click, cmdRB.Click, cmdRN.Click, cmdRS.Click, cmdRC.Click, cmdFrontLamination.Click, cmdBackLamination.Click, cmdNormalLamination.Click
        ' Starts as "E" because cmdE matches none of the tests below, and each test overwrites it
        ' only for its own button, so one command is sent per click. The lamination buttons send
        ' the same K02 codes the examples use: K02;3 for the front side, K02;4 for the back side
        ' and K02;0 for normal.
        Dim sCommand As String = "E"
        If sender Is cmdClear Then sCommand = "!c"
        If sender Is cmdRB Then sCommand = "RB"
        If sender Is cmdRN Then sCommand = "RN"
        If sender Is cmdRS Then sCommand = "RS"
        If sender Is cmdRC Then sCommand = "RC"
        If sender Is cmdFrontLamination Then sCommand = "K02;3"
        If sender Is cmdBackLamination Then sCommand = "K02;4"
        If sender Is cmdNormalLamination Then sCommand = "K02;0"
        ' The reply is not used here; RefreshControl reads the device state afresh after the
        ' command.
        SendCommand_1(ESC + sCommand + vbCr)
        Call Monitor("<esc>" + sCommand + "<cr>")
        Call RefreshControl()
    End Sub

    Private Sub menuExample_Click(sender As Object, e As EventArgs) Handles menuExample.Click
        ' Same guard as the Control menu: the reset below runs only on a first visit or when
        ' boTasteRefresh forces it.
        If sMenuPosition = "Example" And boTasteRefresh = False Then Exit Sub
        SelectMenu("Example")
        labMessage.Text = ""
        Call Display()
        boTasteRefresh = False
        noEvent = True
        labDisplayStatusBits.ForeColor = Color.Black
        ' Setting the cancel flag makes any polling loop still running in an example step leave at
        ' its next check, because those loops keep pumping events while they wait.
        boCancelExample = True
        ' Restores both mode buttons, which the steps of a run may have hidden, and restores the
        ' side-specific captions that cmdE1_1 or cmdE1_2a may have replaced with "next patch".
        cmdE1_2a.Visible = True
        cmdE1_2b.Visible = True
        cmdE1_3.Text = "next patch: front-side"
        cmdE1_8.Text = "next patch: back-side"
        ' Only the start buttons of the two examples are enabled; each later step stays disabled
        ' until the step before it enables it.
        cmdE1_1.Enabled = True
        cmdE1_2a.Enabled = False
        cmdE1_2b.Enabled = False
        cmdE1_3.Enabled = False
        cmdE1_4.Enabled = False
        txtE1_5.Enabled = False
        txtE1_6.Enabled = False
        cmdE1_7.Enabled = False
        cmdE1_8.Enabled = False
        cmdE1_9.Enabled = False
        txtE1_10.Enabled = False
        txtE1_11.Enabled = False
        ' Blue marks clickable steps and OrangeRed marks the waiting text fields; the step
        ' handlers later turn the button of the active foil mode Green.
        cmdE1_1.ForeColor = Color.Blue
        cmdE1_2a.ForeColor = Color.Blue
        cmdE1_2b.ForeColor = Color.Blue
        cmdE1_3.ForeColor = Color.Blue
        cmdE1_4.ForeColor = Color.Blue
        txtE1_5.ForeColor = Color.OrangeRed
        txtE1_6.ForeColor = Color.OrangeRed
        cmdE1_7.ForeColor = Color.Blue
        cmdE1_8.ForeColor = Color.Blue
        cmdE1_9.ForeColor = Color.Blue
        txtE1_10.ForeColor = Color.OrangeRed
        txtE1_11.ForeColor = Color.OrangeRed
        cmdE1_1.Focus()
        ' Example 2 gets the same reset: both mode buttons visible, the default front-side
        ' caption, and only its start button enabled.
        cmdE2_2a.Visible = True
        cmdE2_2b.Visible = True
        cmdE2_3.Text = "  both-sides lamination   starting with: front-side"
        cmdE2_1.Enabled = True
        cmdE2_2a.Enabled = False
        cmdE2_2b.Enabled = False
        cmdE2_3.Enabled = False
        txtE2_4.Enabled = False
        txtE2_5.Enabled = False
        cmdE2_1.ForeColor = Color.Blue
        cmdE2_2a.ForeColor = Color.Blue
        cmdE2_2b.ForeColor = Color.Blue
        cmdE2_3.ForeColor = Color.Blue
        txtE2_4.ForeColor = Color.OrangeRed
        txtE2_5.ForeColor = Color.OrangeRed
        noEvent = False
    End Sub

    Private Sub cmdClearMonitor_Click(sender As Object, e As EventArgs) Handles cmdClearMonitor.Click
        txtMonitor.Text = ""
    End Sub

    Private Sub cmdCancelExample_Click(sender As Object, e As EventArgs) Handles cmdCancelExample.Click
        Call Monitor("cancel example")
        boCancelExample = True
        ' Pumps events, sleeps 200 ms and pumps again, so that a polling loop sleeping through its
        ' 100 ms interval can see boCancelExample and return before the example controls are
        ' reset.
        Application.DoEvents()
        Thread.Sleep(200)
        Application.DoEvents()
        boTasteRefresh = True
        ' Forcing boTasteRefresh makes menuExample_Click run its full reset even though the
        ' Example panel is already showing.
        menuExample.PerformClick()
    End Sub

    '*** EXAMPLE 1 ***

    Private Sub cmdE1_1_Click(sender As Object, e As EventArgs) Handles cmdE1_1.Click
        ' Writes an empty line to separate this run from earlier output in the monitor.
        Call Monitor("")
        Call Monitor("start example 1")
        ' Clearing the flag arms the polling loops of the later steps. Starting one example also
        ' disables the other example's start button, so only one runs at a time.
        boCancelExample = False
        cmdE2_1.Enabled = False
        cmdE1_1.Enabled = False
        cmdE1_2a.Enabled = True
        cmdE1_2b.Enabled = True
        ' Queries the foil mode with K80, the same query RefreshFoilStatus reads, where 0 means
        ' Normal and 1 Alternative. A reply equal to 0 leaves no side to choose, so the front-side
        ' step is skipped and cmdE1_4 is offered at once. Otherwise cmdE1_3 must select the front
        ' side first.
        If SendCommand_1(ESC + "K80" + vbCr) = 0 Then
            cmdE1_2a.ForeColor = Color.Green
            cmdE1_3.Text = "next patch"
            cmdE1_8.Text = "next patch"
            cmdE1_3.Enabled = False
            cmdE1_4.Enabled = True
            cmdE1_4.Focus()
        Else
            cmdE1_2b.ForeColor = Color.Green
            cmdE1_3.Text = "next patch: front-side"
            cmdE1_8.Text = "next patch: back-side"
            cmdE1_4.Enabled = False
            cmdE1_3.Enabled = True
            cmdE1_3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Switches the device to mode 0 and sets the captions and the next step the same way cmdE1_1
    ''' does for a reply of 0.
    ''' </summary>
    Private Sub cmdE1_2a_Click(sender As Object, e As EventArgs) Handles cmdE1_2a.Click
        SendCommand_1(ESC + "K80;0" + vbCr)
        Call Monitor("<esc>K80;0<cr>")
        cmdE1_2a.ForeColor = Color.Green
        cmdE1_2b.ForeColor = Color.Blue
        cmdE1_3.Text = "next patch"
        cmdE1_8.Text = "next patch"
        cmdE1_3.Enabled = False
        cmdE1_4.Enabled = True
        cmdE1_4.Focus()
    End Sub

    ''' <summary>
    ''' Switches the device to mode 1, which requires the front-side selection in cmdE1_3 before
    ''' cmdE1_4 can be used.
    ''' </summary>
    Private Sub cmdE1_2b_Click(sender As Object, e As EventArgs) Handles cmdE1_2b.Click
        SendCommand_1(ESC + "K80;1" + vbCr)
        Call Monitor("<esc>K80;1<cr>")
        cmdE1_2a.ForeColor = Color.Blue
        cmdE1_2b.ForeColor = Color.Green
        cmdE1_3.Text = "next patch: front-side"
        cmdE1_8.Text = "next patch: back-side"
        cmdE1_3.Enabled = True
        cmdE1_3.Focus()
        cmdE1_4.Enabled = False
    End Sub

    Private Sub cmdE1_3_Click(sender As Object, e As EventArgs) Handles cmdE1_3.Click
        ' Selects front-side lamination, the same command as cmdFrontLamination. This step is
        ' reachable only after mode 1 was chosen, so the mode buttons are locked and the mode-0
        ' button is hidden.
        SendCommand_1(ESC + "K02;3" + vbCr)
        Call Monitor("<esc>K02;3<cr>")
        cmdE1_2a.Enabled = False
        cmdE1_2b.Enabled = False
        cmdE1_2a.Visible = False
        cmdE1_3.Enabled = False
        cmdE1_4.Enabled = True
        cmdE1_4.Focus()
    End Sub

    Private Sub cmdE1_4_Click(sender As Object, e As EventArgs) Handles cmdE1_4.Click
        ' Locks the mode buttons and asks K80 again, so only the button of the mode actually in
        ' effect stays visible: a reply of 0 hides cmdE1_2b, any other reply hides cmdE1_2a.
        cmdE1_2a.Enabled = False
        cmdE1_2b.Enabled = False
        If SendCommand_1(ESC + "K80" + vbCr) = 0 Then
            cmdE1_2b.Visible = False
        Else
            cmdE1_2a.Visible = False
        End If
        ' The two loops below wait for status bits to change after K04;1 has been sent.
        SendCommand_1(ESC + "K04;1" + vbCr)
        Call Monitor("<esc>K04;1<cr>")
        cmdE1_4.Enabled = False
        txtE1_5.Enabled = True
        panE1_5.Focus()
        ' Polls every 100 ms until bit 'G' (aStatus(4)) is set, the error bit '#' is set or the
        ' example is cancelled. DoEvents keeps the form responsive, so cmdCancelExample can set
        ' the flag during the wait.
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(4) = "G" Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        ' Cancellation is checked before the error because a cancel has already reset the
        ' controls. An error triggers the same reset through cmdCancelExample.
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE1_5.Enabled = False
        txtE1_6.Enabled = True
        panE1_6.Focus()
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        ' Second wait: the position bit 'I' (aStatus(7)) must appear before cmdE1_7 is offered.
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(7) = "I" Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE1_6.Enabled = False
        cmdE1_7.Enabled = True
        cmdE1_7.Focus()
    End Sub

    Private Sub cmdE1_7_Click(sender As Object, e As EventArgs) Handles cmdE1_7.Click
        ' Sends E, the same command as cmdE, then asks K80 again. In mode 0 the back-side step is
        ' skipped and cmdE1_9 follows; otherwise cmdE1_8 must select the back side first.
        SendCommand_1(ESC + "E" + vbCr)
        Call Monitor("<esc>E<cr>")
        cmdE1_7.Enabled = False
        If SendCommand_1(ESC + "K80" + vbCr) = 0 Then
            cmdE1_9.Enabled = True
            cmdE1_9.Focus()
        Else
            cmdE1_8.Enabled = True
            cmdE1_8.Focus()
        End If
    End Sub

    Private Sub cmdE1_8_Click(sender As Object, e As EventArgs) Handles cmdE1_8.Click
        ' Selects back-side lamination with K02;4, matching cmdBackLamination, and hands on to
        ' cmdE1_9.
        SendCommand_1(ESC + "K02;4" + vbCr)
        Call Monitor("<esc>K02;4<cr>")
        cmdE1_8.Enabled = False
        cmdE1_9.Enabled = True
        cmdE1_9.Focus()
    End Sub

    Private Sub cmdE1_9_Click(sender As Object, e As EventArgs) Handles cmdE1_9.Click
        ' After K04;0 this step waits first for 'G' and then for the busy bit to clear, with
        ' aStatus(1) back to '.'. The status-bit label is shown in OrangeRed during each wait.
        SendCommand_1(ESC + "K04;0" + vbCr)
        Call Monitor("<esc>K04;0<cr>")
        cmdE1_9.Enabled = False
        txtE1_10.Enabled = True
        cmdCancelExample.Focus()
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(4) = "G" Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE1_10.Enabled = False
        txtE1_11.Enabled = True
        cmdCancelExample.Focus()
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(1) = "." Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE1_11.Enabled = False
        ' A completed run resets the example panel the same way a cancel does.
        boTasteRefresh = True
        menuExample.PerformClick()
    End Sub

    '*** EXAMPLE 2 ***

    Private Sub cmdE2_1_Click(sender As Object, e As EventArgs) Handles cmdE2_1.Click
        ' Blank separator line, then the start marker for this run in the monitor.
        Call Monitor("")
        Call Monitor("start example 2")
        ' Unlike example 1, the mode buttons and the lamination step are enabled together, so the
        ' user may change the mode or go straight on.
        boCancelExample = False
        cmdE1_1.Enabled = False
        cmdE2_1.Enabled = False
        cmdE2_2a.Enabled = True
        cmdE2_2b.Enabled = True
        cmdE2_3.Enabled = True
        cmdE2_3.Focus()
        ' A K80 reply of 0 makes the caption say lamination starts with the next patch; any other
        ' reply makes it say the front side.
        If SendCommand_1(ESC + "K80" + vbCr) = 0 Then
            cmdE2_2a.ForeColor = Color.Green
            cmdE2_3.Text = "  both-sides lamination   starting with: next patch"
        Else
            cmdE2_2b.ForeColor = Color.Green
            cmdE2_3.Text = "  both-sides lamination   starting with: front-side"
        End If
    End Sub

    ''' <summary>
    ''' Mode 0: marks cmdE2_2a as active and changes the caption to the next-patch start.
    ''' </summary>
    Private Sub cmdE2_2a_Click(sender As Object, e As EventArgs) Handles cmdE2_2a.Click
        SendCommand_1(ESC + "K80;0" + vbCr)
        Call Monitor("<esc>K80;0<cr>")
        cmdE2_2a.ForeColor = Color.Green
        cmdE2_2b.ForeColor = Color.Blue
        cmdE2_3.Text = "  both-sides lamination   starting with: next patch"
        cmdE2_3.Enabled = True
        cmdE2_3.Focus()
    End Sub

    ''' <summary>
    ''' Mode 1: marks cmdE2_2b as active and changes the caption to the front-side start.
    ''' </summary>
    Private Sub cmdE2_2b_Click(sender As Object, e As EventArgs) Handles cmdE2_2b.Click
        SendCommand_1(ESC + "K80;1" + vbCr)
        Call Monitor("<esc>K80;1<cr>")
        cmdE2_2a.ForeColor = Color.Blue
        cmdE2_2b.ForeColor = Color.Green
        cmdE2_3.Text = "  both-sides lamination   starting with: front-side"
        cmdE2_3.Enabled = True
        cmdE2_3.Focus()
    End Sub

    Private Sub cmdE2_3_Click(sender As Object, e As EventArgs) Handles cmdE2_3.Click
        cmdE2_2a.Enabled = False
        cmdE2_2b.Enabled = False
        ' Same visibility rule as cmdE1_4: only the button of the mode that K80 reports stays
        ' visible.
        If SendCommand_1(ESC + "K80" + vbCr) = 0 Then
            cmdE2_2b.Visible = False
        Else
            cmdE2_2a.Visible = False
        End If
        ' Sends RB, the same command as cmdRB, then waits for 'G' and afterwards for the busy bit
        ' to clear before resetting the panel.
        SendCommand_1(ESC + "RB" + vbCr)
        Call Monitor("<esc>RB<cr>")
        cmdE2_3.Enabled = False
        txtE2_4.Enabled = True
        cmdCancelExample.Focus()
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(4) = "G" Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE2_4.Enabled = False
        txtE2_5.Enabled = True
        cmdCancelExample.Focus()
        labDisplayStatusBits.ForeColor = Color.OrangeRed
        Do
            Call RefreshStatus()
            Application.DoEvents()
            Thread.Sleep(100)
        Loop Until aStatus(1) = "." Or aStatus(2) = "#" Or boCancelExample = True
        labDisplayStatusBits.ForeColor = Color.Black
        If boCancelExample = True Then Exit Sub
        If aStatus(2) = "#" Then
            cmdCancelExample.PerformClick()
            Exit Sub
        End If
        txtE2_5.Enabled = False
        boTasteRefresh = True
        menuExample.PerformClick()
    End Sub

    '*** Subroutines ***

    Public Sub Monitor(sText As String)
        ' Each call appends one line, so an empty argument yields a blank separator line.
        txtMonitor.AppendText(sText & vbCrLf)
    End Sub

    ''' <summary>
    ''' Marks a change the device accepted but has not yet stored in EEPROM.
    ''' </summary>
    Private Sub Speichern()
        cmdSave.ForeColor = Color.Blue
        cmdSave.Enabled = True
    End Sub

    Public Sub SelectMenu(menu As String)
        ' sMenuPosition is what the menu click handlers compare against to skip redundant reloads.
        sMenuPosition = menu
        menuConnection.ForeColor = Color.Black
        menuSetting.ForeColor = Color.Black
        menuDevice.ForeColor = Color.Black
        menuSetup.ForeColor = Color.Black
        menuSensors.ForeColor = Color.Black
        menuTest.ForeColor = Color.Black
        menuSystem.ForeColor = Color.Black
        menuControl.ForeColor = Color.Black
        menuExample.ForeColor = Color.Black
        ' All panels are hidden first, so exactly one is visible after the Select Case.
        panConnection.Visible = False
        panSettings.Visible = False
        panDevice.Visible = False
        panSetup.Visible = False
        panSensors.Visible = False
        panTest.Visible = False
        panSystem.Visible = False
        panControl.Visible = False
        panExample.Visible = False
        Select Case menu
            Case "Setting"
                menuSetting.ForeColor = Color.Blue
                panSettings.Visible = True
            Case "Device"
                menuDevice.ForeColor = Color.Blue
                panDevice.Visible = True
            Case "Setup"
                menuSetup.ForeColor = Color.Blue
                panSetup.Visible = True
            Case "Sensors"
                menuSensors.ForeColor = Color.Blue
                panSensors.Visible = True
            Case "Test"
                menuTest.ForeColor = Color.Blue
                panTest.Visible = True
            Case "System"
                menuSystem.ForeColor = Color.Blue
                panSystem.Visible = True
            Case "Control"
                menuControl.ForeColor = Color.Blue
                panControl.Visible = True
            Case "Example"
                menuExample.ForeColor = Color.Blue
                panExample.Visible = True
            ' Any name not listed, including "Connection", shows the connection panel.
            Case Else
                menuConnection.ForeColor = Color.Blue
                panConnection.Visible = True
        End Select
        MenuStrip1.Focus()
    End Sub

    Public Sub RefreshStatus()
        ' The '!f' reply is read by position, so it needs at least three characters. Character 0
        ' being '?' marks a missing reply; character 1 holds the upper four status flags and
        ' character 2 the lower three.
        labDisplayStatus.Text = SendCommand_1(ESC + "!f" + vbCr)
        If labDisplayStatus.Text(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ status: response is missing +++"
            Exit Sub
        End If
        ' All radio buttons and all eight aStatus slots are cleared first, so a flag absent from
        ' this reply never survives from the previous poll. aStatus(3) has no flag and stays '.'.
        rad_STA_READY.Checked = False
        rad_STA_WAIT.Checked = False
        rad_STA_BUSY.Checked = False
        rad_STA_ERR.Checked = False
        rad_STA_GOTIT.Checked = False
        rad_STA_LAMI.Checked = False
        rad_STA_EJECT.Checked = False
        rad_STA_INPOS.Checked = False
        aStatus(0) = "."c
        aStatus(1) = "."c
        aStatus(2) = "."c
        aStatus(3) = "."c
        aStatus(4) = "."c
        aStatus(5) = "."c
        aStatus(6) = "."c
        aStatus(7) = "."c
        ' Character 2 is a digit whose bit 0 is Wait ('W' in aStatus(0)), bit 1 is Busy ('B' in
        ' aStatus(1)) and bit 2 is Error ('#' in aStatus(2)). For example, '5' is 4+1 and sets
        ' Error and Wait. Only the digits 0 through 7 are mapped.
        Select Case labDisplayStatus.Text(2)
            Case "0"c
                rad_STA_READY.Checked = True
            Case "1"c
                rad_STA_WAIT.Checked = True
                aStatus(0) = "W"c
            Case "2"c
                rad_STA_BUSY.Checked = True
                aStatus(1) = "B"c
            Case "3"c
                rad_STA_BUSY.Checked = True
                rad_STA_WAIT.Checked = True
                aStatus(1) = "B"c
                aStatus(0) = "W"c
            Case "4"c
                rad_STA_ERR.Checked = True
                aStatus(2) = "#"c
            Case "5"c
                rad_STA_ERR.Checked = True
                rad_STA_WAIT.Checked = True
                aStatus(2) = "#"c
                aStatus(0) = "W"c
            Case "6"c
                rad_STA_ERR.Checked = True
                rad_STA_BUSY.Checked = True
                aStatus(2) = "#"c
                aStatus(1) = "B"c
            Case "7"c
                rad_STA_ERR.Checked = True
                rad_STA_BUSY.Checked = True
                rad_STA_WAIT.Checked = True
                aStatus(2) = "#"c
                aStatus(1) = "B"c
                aStatus(0) = "W"c
        End Select
        ' Character 1 is a hexadecimal digit with upper-case A to F. Bit 0 is 'G' (aStatus(4)),
        ' bit 1 'L' (aStatus(5)), bit 2 'E' (aStatus(6)) and bit 3 'I' (aStatus(7)). For example,
        ' 'B' is 8+2+1 and sets I, L and G.
        Select Case labDisplayStatus.Text(1)
            Case "1"c
                rad_STA_GOTIT.Checked = True
                aStatus(4) = "G"c
            Case "2"c
                rad_STA_LAMI.Checked = True
                aStatus(5) = "L"c
            Case "3"c
                rad_STA_LAMI.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(5) = "L"c
                aStatus(4) = "G"c
            Case "4"c
                rad_STA_EJECT.Checked = True
                aStatus(6) = "E"c
            Case "5"c
                rad_STA_EJECT.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(6) = "E"c
                aStatus(4) = "G"c
            Case "6"c
                rad_STA_EJECT.Checked = True
                rad_STA_LAMI.Checked = True
                aStatus(6) = "E"c
                aStatus(5) = "L"c
            Case "7"c
                rad_STA_EJECT.Checked = True
                rad_STA_LAMI.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(6) = "E"c
                aStatus(5) = "L"c
                aStatus(4) = "G"c
            Case "8"c
                rad_STA_INPOS.Checked = True
                aStatus(7) = "I"c
            Case "9"c
                rad_STA_INPOS.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(7) = "I"c
                aStatus(4) = "G"c
            Case "A"c
                rad_STA_INPOS.Checked = True
                rad_STA_LAMI.Checked = True
                aStatus(7) = "I"c
                aStatus(5) = "L"c
            Case "B"c
                rad_STA_INPOS.Checked = True
                rad_STA_LAMI.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(7) = "I"c
                aStatus(5) = "L"c
                aStatus(4) = "G"c
            Case "C"c
                rad_STA_INPOS.Checked = True
                rad_STA_EJECT.Checked = True
                aStatus(7) = "I"c
                aStatus(6) = "E"c
            Case "D"c
                rad_STA_INPOS.Checked = True
                rad_STA_EJECT.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(7) = "I"c
                aStatus(6) = "E"c
                aStatus(4) = "G"c
            Case "E"c
                rad_STA_INPOS.Checked = True
                rad_STA_EJECT.Checked = True
                rad_STA_LAMI.Checked = True
                aStatus(7) = "I"c
                aStatus(6) = "E"c
                aStatus(5) = "L"c
            Case "F"c
                rad_STA_INPOS.Checked = True
                rad_STA_EJECT.Checked = True
                rad_STA_LAMI.Checked = True
                rad_STA_GOTIT.Checked = True
                aStatus(7) = "I"c
                aStatus(6) = "E"c
                aStatus(5) = "L"c
                aStatus(4) = "G"c
        End Select
        labDisplayStatusBits.Text = aStatus(7) & aStatus(6) & aStatus(5) & aStatus(4) & aStatus(3) & aStatus(2) & aStatus(1) & aStatus(0)
        ' DoEvents repaints the labels, which lets the polling loops of the example steps show
        ' each new status while they wait.
        Application.DoEvents()
    End Sub

    Public Sub RefreshAlifeStatus()
        sMessage = SendCommand_1(ESC + "!r" + vbCr)
        ' Only the first character is interpreted: 0, 1, 2 and 4 select Ready, Wait, Busy or
        ' Error, and any other code leaves all four cleared.
        If sMessage(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ alife status: response is missing +++"
            Exit Sub
        End If
        rad_ASTA_READY.Checked = False
        rad_ASTA_WAIT.Checked = False
        rad_ASTA_BUSY.Checked = False
        rad_ASTA_ERROR.Checked = False
        Select Case sMessage(0)
            Case "0"c
                rad_ASTA_READY.Checked = True
            Case "1"c
                rad_ASTA_WAIT.Checked = True
            Case "2"c
                rad_ASTA_BUSY.Checked = True
            Case "4"c
                rad_ASTA_ERROR.Checked = True
        End Select
        Application.DoEvents()
    End Sub

    Public Sub RefreshRibbonStatus()
        sMessage = SendCommand_1(ESC + "!R" + vbCr)
        ' First character 0, 1, 2 or 3 selects unknown, recto, verso or busy; any other code
        ' leaves all four cleared.
        If sMessage(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ ribbon status: response is missing +++"
            Exit Sub
        End If
        rad_RSTA_UNKNOWN.Checked = False
        rad_RSTA_RECTO.Checked = False
        rad_RSTA_VERSO.Checked = False
        rad_RSTA_BUSY.Checked = False
        Select Case sMessage(0)
            Case "0"c
                rad_RSTA_UNKNOWN.Checked = True
            Case "1"c
                rad_RSTA_RECTO.Checked = True
            Case "2"c
                rad_RSTA_VERSO.Checked = True
            Case "3"c
                rad_RSTA_BUSY.Checked = True
        End Select
        Application.DoEvents()
    End Sub

    Public Sub RefreshFoilStatus()
        ' K80 is the same mode query the example steps branch on; 0 checks Normal and 1 checks
        ' Alternative.
        sMessage = SendCommand_1(ESC + "K80" + vbCr)
        ' All three queries report a missing reply with the same w9xx message. An early exit
        ' leaves the later groups showing their previous state.
        If sMessage(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ <esc>w9xx: response is missing +++"
            Exit Sub
        End If
        rad_FSTA_Normal.Checked = False
        rad_FSTA_Alternative.Checked = False
        Select Case sMessage(0)
            Case "0"c
                rad_FSTA_Normal.Checked = True
            Case "1"c
                rad_FSTA_Alternative.Checked = True
        End Select
        ' w91a must be read before w91b, because the side shown for w91b depends on the
        ' rad_FSTA__Alternative button set here.
        sMessage = SendCommand_1(ESC + "w91a" + vbCr)
        If sMessage(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ <esc>w9xx: response is missing +++"
            Exit Sub
        End If
        rad_FSTA__Normal.Checked = False
        rad_FSTA__Alternative.Checked = False
        Select Case sMessage(0)
            Case "0"c
                rad_FSTA__Normal.Checked = True
            Case "1"c
                rad_FSTA__Alternative.Checked = True
        End Select
        sMessage = SendCommand_1(ESC + "w91b" + vbCr)
        If sMessage(0) = "?" Then
            labMessage.ForeColor = Color.Red
            labMessage.Text = "+++ <esc>w9xx: response is missing +++"
            Exit Sub
        End If
        rad_FSTA_Nearest_pannel.Checked = False
        rad_FSTA_Frontside.Checked = False
        rad_FSTA_Backside.Checked = False
        ' With the alternative setting checked, 0 means front side and 1 means back side;
        ' otherwise either value shows the nearest-panel option.
        Select Case sMessage(0)
            Case "0"c
                If rad_FSTA__Alternative.Checked = True Then
                    rad_FSTA_Frontside.Checked = True
                Else
                    rad_FSTA_Nearest_pannel.Checked = True
                End If
            Case "1"c
                If rad_FSTA__Alternative.Checked = True Then
                    rad_FSTA_Backside.Checked = True
                Else
                    rad_FSTA_Nearest_pannel.Checked = True
                End If
        End Select
        Application.DoEvents()
    End Sub

End Class
