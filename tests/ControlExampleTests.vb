''' <summary>
''' Drives the Control and Example pages of the main window the way a user would, through button
''' clicks, and checks two things: the status radios the window shows and the command lines the
''' laminator wrote to its received log. Each body runs on Ui's single window thread, where the
''' program's own waits keep the message loop turning, so timers from Ui.Later and Ui.Answer can
''' fire inside a click. Several tests finish by sending commands straight through
''' Library.SendCommand_1, outside the window, to the laminator that later tests reach on the same
''' port.
''' </summary>
Public Class ControlExampleTests

    <Fact>
    Public Sub ControlPage_ShowsTheStatusesThatItsCommandsChange()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   f.ControlToolStripMenuItem.PerformClick()
                   Assert.True(f.panControl.Visible)
                   Assert.True(f.rad_STA_READY.Checked)
                   Assert.True(f.rad_ASTA_READY.Checked)
                   Assert.True(f.rad_FSTA_Normal.Checked Or f.rad_FSTA_Alternative.Checked)
                   ' Emptying the log here means the Contains checks below can only match lines
                   ' sent by the clicks that follow, not lines sent while connecting or opening
                   ' the page.
                   Ui.ForgetReceived("L201")
                   f.cmdRS.PerformClick()
                   Assert.True(f.rad_RSTA_BUSY.Checked)
                   ' cmdRS shows BUSY straight away, but the test expects RECTO by the next
                   ' refresh. The 400 ms pause gives the laminator time to move on before
                   ' cmdRefresh reads the status again.
                   System.Threading.Thread.Sleep(400)
                   f.cmdRefresh.PerformClick()
                   Assert.True(f.rad_RSTA_RECTO.Checked)
                   f.cmdRN.PerformClick()
                   Assert.True(f.rad_RSTA_VERSO.Checked)
                   f.cmdBackLamination.PerformClick()
                   f.cmdNormalLamination.PerformClick()
                   ' These checks only test whether each command is present, not their order. Line
                   ' order is checked against the monitor below.
                   For Each line In {"<esc>RS<cr>", "<esc>RN<cr>", "<esc>K02;4<cr>", "<esc>K02;0<cr>"}
                       Assert.Contains(line, Ui.Received("L201"))
                   Next
                   ' The monitor adds vbCrLf after each command it echoes. Matching the end of its
                   ' text proves the back-lamination command went out before the normal one and
                   ' that nothing was sent after them.
                   Assert.EndsWith("<esc>K02;4<cr>" & vbCrLf & "<esc>K02;0<cr>" & vbCrLf, f.txtMonitor.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Example1_RunsToItsEndWithBothFoils()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L201")
                   f.ExampleToolStripMenuItem.PerformClick()
                   Assert.True(f.panExample.Visible)
                   ' Runs example 1 twice. The first pass (False) takes step 2a. The second pass
                   ' (True) takes steps 2b and 3, and only that pass expects cmdE1_8 to be enabled
                   ' after step 7.
                   For Each alternative In {False, True}
                       f.cmdE1_1.PerformClick()
                       If alternative Then
                           f.cmdE1_2b.PerformClick()
                           f.cmdE1_3.PerformClick()
                       Else
                           f.cmdE1_2a.PerformClick()
                       End If
                       ' The card file must exist before cmdE1_4 is clicked. PerformClick does not
                       ' return until the step is over, so nothing in this body could supply the
                       ' card later.
                       Ui.Give("L201", "card")
                       f.cmdE1_4.PerformClick()
                       Assert.True(f.rad_STA_INPOS.Checked)
                       Assert.True(f.cmdE1_7.Enabled)
                       f.cmdE1_7.PerformClick()
                       Assert.Equal(alternative, f.cmdE1_8.Enabled)
                       If alternative Then f.cmdE1_8.PerformClick()
                       ' Step 9 needs a second card, so each pass gives two.
                       Ui.Give("L201", "card")
                       f.cmdE1_9.PerformClick()
                       Assert.False(f.rad_STA_BUSY.Checked)
                       Assert.True(f.cmdE1_1.Enabled And f.cmdE2_1.Enabled)
                       Assert.False(f.cmdE1_9.Enabled)
                   Next
                   ' The test expects one such line per pass, so the total is 2.
                   Assert.Equal(2, Ui.Received("L201").Count(Function(l) l = "<esc>K04;1<cr>"))
                   ' The test expects one "card" line for each of the two cards given per pass: 2
                   ' × 2 = 4.
                   Assert.Equal(4, Ui.Received("L201").Count(Function(l) l = "card"))
                   Assert.Contains("<esc>K02;3<cr>", Ui.Received("L201"))
                   ' Sent after the window's runs are over, straight to the laminator.
                   Library.SendCommand_1(Library.ESC & "K80;0" & Library.CR)
                   Library.SendCommand_1(Library.ESC & "K02;0" & Library.CR)
               End Sub)
    End Sub

    <Fact>
    Public Sub Example2_RunsToItsEndWithACard()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("CL50")
                   f.menuExample.PerformClick()
                   f.cmdE2_1.PerformClick()
                   ' Starting example 2 disables the start of example 1, so only one example can
                   ' run at a time.
                   Assert.False(f.cmdE1_1.Enabled)
                   f.cmdE2_2b.PerformClick()
                   Ui.Give("CL50", "card")
                   f.cmdE2_3.PerformClick()
                   Assert.True(f.cmdE2_1.Enabled)
                   Assert.False(f.cmdE2_3.Enabled)
                   Assert.Contains("<esc>RB<cr>", Ui.Received("CL50"))
                   Assert.Contains("card", Ui.Received("CL50"))
                   ' This pins the order in which the run logs its steps to the monitor: its start
                   ' text, then the K80 command, then RB.
                   Assert.Contains("start example 2" & vbCrLf & "<esc>K80;1<cr>" & vbCrLf & "<esc>RB<cr>" & vbCrLf, f.txtMonitor.Text)
                   Library.SendCommand_1(Library.ESC & "K80;0" & Library.CR)
               End Sub)
    End Sub

    <Fact>
    Public Sub Example_CancelWhileWaitingForTheCard_ResetsThePage()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("LXS")
                   f.menuExample.PerformClick()
                   f.cmdE1_1.PerformClick()
                   f.cmdE1_2a.PerformClick()
                   ' No card is given, so the click on cmdE1_4 below waits and does not return.
                   ' The timer is set up first so that it fires 500 ms later inside that wait and
                   ' clicks cancel.
                   Ui.Later(500, Sub() f.cmdCancelExample.PerformClick())
                   f.cmdE1_4.PerformClick()
                   Assert.EndsWith("cancel example" & vbCrLf, f.txtMonitor.Text)
                   Assert.True(f.cmdE1_1.Enabled)
                   ' After a cancel, only the first step is enabled again, and the waiting steps
                   ' are greyed out.
                   Assert.False(f.cmdE1_4.Enabled Or f.cmdE1_7.Enabled)
                   f.cmdClearMonitor.PerformClick()
                   Assert.Equal("", f.txtMonitor.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Example_JamDuringTheRun_EndsItWithTheErrorWhichClearClears()
        Ui.Run(Sub()
                   Dim f = Ui.Connect("L006")
                   f.menuExample.PerformClick()
                   f.cmdE2_1.PerformClick()
                   Ui.Give("L006", "card")
                   ' The card is there from the start, so the run gets past its card wait. The jam
                   ' file then appears 700 ms into cmdE2_3, while that step is still running.
                   Ui.Later(700, Sub() Ui.Give("L006", "jam"))
                   f.cmdE2_3.PerformClick()
                   Assert.True(f.rad_STA_ERR.Checked)
                   Assert.EndsWith("cancel example" & vbCrLf, f.txtMonitor.Text)
                   Assert.True(f.cmdE2_1.Enabled)
                   ' The ASTA radios live on the Control page, so the test opens it to see the
                   ' error state there.
                   f.menuControl.PerformClick()
                   Assert.True(f.rad_ASTA_ERROR.Checked)
                   f.cmdClear.PerformClick()
                   Assert.True(f.rad_STA_READY.Checked)
                   Assert.True(f.rad_ASTA_READY.Checked)
               End Sub)
    End Sub

End Class
