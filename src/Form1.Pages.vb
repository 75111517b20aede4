' Event handlers for the pages of a form that sets up a serial-connected device with escape
' commands (ESC + code + CR), mostly through Library.SendCommand; an empty reply is taken as
' acceptance of a write. Each page's menu handler records the page with SelectMenu, greys and
' resets the fields, then queries the device and fills the controls while noEvent is True. The
' handlers that write a changed control check noEvent first, so those fills are not written back.
' Once noEvent is False, a user edit writes code;value, often reads it back, and then marks
' cmdSave or calls Speichern. boTasteRefresh makes a menu handler reload the page it already
' shows.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Eventhandler for Temp Settings"
    ''' <summary>
    ''' Writes the delay with w99D;value and, on an empty reply, reads w99D back into the control.
    ''' The reply string is converted to Decimal on assignment, so it has to be numeric text. A
    ''' read-back that differs from the sent value raises ValueChanged again, and that value is
    ''' written in turn. An equal one raises no event, because NumericUpDown fires only on a real
    ''' change.
    ''' </summary>
    Private Sub numDelayHeatroller_ValueChanged(sender As Object, e As EventArgs) Handles numDelayHeatroller.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99D;" & numDelayHeatroller.Value & CR, numDelayHeatroller) = "" Then
                numDelayHeatroller.Value = Library.SendCommand(ESC + "w99D" + CR, numDelayHeatroller)
                ' Monitor gets a readable form of the write, carrying the value read back rather
                ' than the one typed.
                Monitor("<esc>D" & numDelayHeatroller.Value & "<cr>")
                ' Blue text and an enabled cmdSave mark a change not yet stored with w950;
                ' cmdSave_Click and cmdReset_Click disable the button again.
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            ' Runs after cmdSave took focus, so focus ends on cmdExit whether the write was
            ' accepted or not.
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same write, read-back and save marking as numDelayHeatroller_ValueChanged, with the code
    ''' w99C.
    ''' </summary>
    Private Sub numCoolDownTime_ValueChanged(sender As Object, e As EventArgs) Handles numCoolDownTime.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99C;" & numCoolDownTime.Value & CR, numCoolDownTime) = "" Then
                numCoolDownTime.Value = Library.SendCommand(ESC + "w99C" + CR, numCoolDownTime)
                Monitor("<esc>C" & numCoolDownTime.Value & "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sends the combo box Text, not an index, with w99H, and puts the read-back reply into Text as
    ''' a string, so no numeric conversion takes place.
    ''' </summary>
    Private Sub cmbTransportSpeed_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTransportSpeed.SelectedIndexChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99H;" + cmbTransportSpeed.Text + CR, cmbTransportSpeed) = "" Then
                cmbTransportSpeed.Text = Library.SendCommand(ESC + "w99H" + CR, cmbTransportSpeed)
                Monitor("<esc>H" + cmbTransportSpeed.Text + "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence with w99L for the lamination length.
    ''' </summary>
    Private Sub numLaminationLength_ValueChanged(sender As Object, e As EventArgs) Handles numLaminationLength.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99L;" & numLaminationLength.Value & CR, numLaminationLength) = "" Then
                numLaminationLength.Value = Library.SendCommand(ESC + "w99L" + CR, numLaminationLength)
                Monitor("<esc>L" & numLaminationLength.Value & "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence with w99N.
    ''' </summary>
    Private Sub numFoilFurtherMove_ValueChanged(sender As Object, e As EventArgs) Handles numFoilFurtherMove.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99N;" & numFoilFurtherMove.Value & CR, numFoilFurtherMove) = "" Then
                numFoilFurtherMove.Value = Library.SendCommand(ESC + "w99N" + CR, numFoilFurtherMove)
                Monitor("<esc>N" & numFoilFurtherMove.Value & "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence with w99P.
    ''' </summary>
    Private Sub numFoilPosition_ValueChanged(sender As Object, e As EventArgs) Handles numFoilPosition.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w99P;" & numFoilPosition.Value & CR, numFoilPosition) = "" Then
                numFoilPosition.Value = Library.SendCommand(ESC + "w99P" + CR, numFoilPosition)
                Monitor("<esc>P" & numFoilPosition.Value & "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The second foil position uses the code w911 rather than one of the w99 letter codes of the
    ''' handlers above.
    ''' </summary>
    Private Sub numFoilPosition2_ValueChanged(sender As Object, e As EventArgs) Handles numFoilPosition2.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w911;" & numFoilPosition2.Value & CR, numFoilPosition2) = "" Then
                numFoilPosition2.Value = Library.SendCommand(ESC + "w911" + CR, numFoilPosition2)
                Monitor("<esc>?;" & numFoilPosition2.Value & "<cr>")
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each assignment goes through its control's change handler. When noEvent is False, every
    ''' default that differs from the shown value is written to the device and marks cmdSave. A
    ''' control already at its default raises no event and sends nothing. Display runs only after
    ''' all writes.
    ''' </summary>
    Private Sub cmdDefSettings_Click(sender As Object, e As EventArgs) Handles cmdDefSettings.Click
        numTemperature.Value = sDef_TEMPERATURE
        numLaminationSpeed.Value = sDef_LAMINATION_SPEED
        numDelayHeatroller.Value = sDef_DELAY_HEATROLLER
        numCoolDownTime.Value = sDef_COOL_DOWN_DELAY
        cmbTransportSpeed.Text = sDef_TRANSPORT_SPEED
        numLaminationLength.Value = sDef_LAMINATION_LENGTH
        numFoilFurtherMove.Value = sDef_FOIL_FURTHER_MOVE
        numFoilPosition.Value = sDef_FOIL_POSITION
        numFoilPosition2.Value = sDef_FOIL_POSITION2
        Display()
    End Sub

    ''' <summary>
    ''' Writes to SerialPort1 directly instead of through Library.SendCommand. The input buffer is
    ''' emptied before and after the write, so any reply to w941;1 is dropped and cannot be read as
    ''' the answer to a later query. The 200 ms sleep blocks the UI thread.
    ''' </summary>
    Private Sub cmdTestTransportSpeed_MouseDown(sender As Object, e As EventArgs) Handles cmdTestTransportSpeed.MouseDown
        With SerialPort1
            .DiscardInBuffer()
            .Write(ESC + "w941;1" + CR)
            .DiscardInBuffer()
            Thread.Sleep(200)
        End With
    End Sub

    ''' <summary>
    ''' Releasing the button writes w941;0, with the same buffer discards and pause as the press.
    ''' </summary>
    Private Sub cmdTestTransportSpeed_MouseUp(sender As Object, e As EventArgs) Handles cmdTestTransportSpeed.MouseUp
        With SerialPort1
            .DiscardInBuffer()
            .Write(ESC + "w941;0" + CR)
            .DiscardInBuffer()
            Thread.Sleep(200)
        End With

    End Sub

    ''' <summary>
    ''' Same as the transport test but with w942, and with no pause after the write.
    ''' </summary>
    Private Sub cmdTestLaminateSpeed_MouseDown(sender As Object, e As EventArgs) Handles cmdTestLaminateSpeed.MouseDown
        With SerialPort1
            .DiscardInBuffer()
            .Write(ESC + "w942;1" + CR)
            .DiscardInBuffer()
        End With
    End Sub

    Private Sub cmdTestLaminateSpeed_MouseUp(sender As Object, e As EventArgs) Handles cmdTestLaminateSpeed.MouseUp
        With SerialPort1
            .DiscardInBuffer()
            .Write(ESC + "w942;0" + CR)
            .DiscardInBuffer()
        End With
    End Sub
#End Region

#Region "Eventhandler for Device Settings"
    ''' <summary>
    ''' Forwards to menuDevice, so the menu strip item and the page button share one load path.
    ''' </summary>
    Private Sub DeviceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeviceToolStripMenuItem.Click
        menuDevice.PerformClick()
    End Sub

    Private Sub menuDevice_Click(sender As Object, e As EventArgs) Handles menuDevice.Click
        ' Returns at once when the Device page is already shown, unless boTasteRefresh is set, as
        ' cmdRefresh and the system commands set it. The flag is cleared straight away, so the
        ' next plain click returns early again.
        If sMenuPosition = "Device" And Not boTasteRefresh Then Exit Sub
        SelectMenu("Device")
        labMessage.Text = ""
        Display()
        boTasteRefresh = False

        ' Held True until the end, so the Checked and Value assignments below reach no write
        ' handler; each of those returns at once while noEvent is set.
        noEvent = True

        ' Grey fields, reset values, a repaint through DoEvents and a 500 ms sleep on the UI
        ' thread run before any device value is read.
        SetFieldColor(Color.Gray)
        SetFieldDefault()
        Application.DoEvents()
        Thread.Sleep(500)
        SetFieldColor(Color.Black)

        sMenuFoilCategory = Library.SendCommand(ESC + "w912" + CR, radMenuFoilCategory_normal)
        sFoilCategory = Library.SendCommand(ESC + "K80" + CR, radFoilCategory_normal)
        sOperationMode = Library.SendCommand(ESC + "K02" + CR, radOperationMode_Normal)
        sFoilType_bar = Library.SendCommand(ESC + "K20" + CR, radFoilType_Patch)
        sFoilType_foil = Library.SendCommand(ESC + "K01" + CR, radFoilType_Patch)
        sEjectDirection = "?"
        ' And binds tighter than Or, so the query runs when (_L201_VERSION And Not _CL50_VERSION)
        ' Or _LXS_VERSION. An LXS build always asks; an L201 build asks only when it is not CL50.
        ' Otherwise sEjectDirection stays "?" and the Backside radio is chosen below.
        If _L201_VERSION And Not _CL50_VERSION Or _LXS_VERSION Then sEjectDirection = Library.SendCommand(ESC + "K04" + CR, radEjectDirection_Frontside)
        sHeatingOff = Library.SendCommand(ESC + "w913" + CR, chkHeatingOff)
        sEjectRotate = Library.SendCommand(ESC + "w914" + CR, chkEjectRotate)
        sStandby = Library.SendCommand(ESC + "K40" + CR, chkStandby)
        ' On the L006 the double-sided flag is read with K04, the code used elsewhere for the
        ' eject direction, and the feeder with K10. Other models use K10 and w916.
        If _L006_VERSION Then
            sDoubleSided = Library.SendCommand(ESC + "K04" + CR, chkDoubleSided)
        Else
            sDoubleSided = Library.SendCommand(ESC + "K10" + CR, chkDoubleSided)
        End If
        If _L006_VERSION Then
            sFeeder = Library.SendCommand(ESC + "K10" + CR, chkStaFeeder)
        Else
            sFeeder = Library.SendCommand(ESC + "w916" + CR, chkStaFeeder)
        End If
        sFlipper = Library.SendCommand(ESC + "w917" + CR, chkStaFlipper)
        sRFID = Library.SendCommand(ESC + "w918" + CR, chkStaRFID)

        ' Only the listed replies select a radio; any other reply, such as "?", leaves the group
        ' unchanged.
        If sMenuFoilCategory = "0" Then
            radMenuFoilCategory_normal.Checked = True
        ElseIf sMenuFoilCategory = "1" Then
            radMenuFoilCategory_alt.Checked = True
        ElseIf sMenuFoilCategory = "2" Then
            radMenuFoilCategory_auto.Checked = True
        End If
        If sFoilCategory = "0" Then
            radFoilCategory_normal.Checked = True
        ElseIf sFoilCategory = "1" Then
            radFoilCategory_alt.Checked = True
        End If
        ' Two flags pick one of three types. Bar "1" with foil "1" is Patch, and bar "1" with any
        ' other foil reply is HologramIndex. A bar reply other than "1" is Hologram, whatever the
        ' foil reply.
        If sFoilType_bar = "1" Then
            If sFoilType_foil = "1" Then
                radFoilType_Patch.Checked = True
            Else
                radFoilType_HologramIndex.Checked = True
            End If
        Else
            radFoilType_Hologram.Checked = True
        End If
        ' chkEjectRotate ends visible only when the mode reply is "0" and the eject reply is not
        ' "1". Mode "0" with direction "1" hides it again below, and mode "1" keeps it hidden
        ' whatever the direction.
        If sOperationMode = "0" Then
            radOperationMode_Normal.Checked = True
            chkEjectRotate.Visible = True
        Else
            radOperationMode_Test_skip.Checked = True
            chkEjectRotate.Visible = False
        End If
        If sEjectDirection = "1" Then
            radEjectDirection_Frontside.Checked = True
            chkEjectRotate.Visible = False
        Else
            radEjectDirection_Backside.Checked = True
            If sOperationMode = "0" Then chkEjectRotate.Visible = True
        End If

        ' Boxes are only ever checked here; a reply other than "1" leaves a box as it was.
        If sHeatingOff = "1" Then chkHeatingOff.Checked = True
        If sEjectRotate = "1" Then chkEjectRotate.Checked = True
        If sStandby = "1" Then
            chkStandby.Checked = True
            ' The standby time is queried only when standby is on, and it is shown with an "s"
            ' appended.
            labStandby.Text = Library.SendCommand(ESC + "w915" + CR, chkStandby) + "s"
        End If
        If sDoubleSided = "1" Then chkDoubleSided.Checked = True
        If sFeeder = "1" Then chkStaFeeder.Checked = True
        sSensorStatus = Library.SendCommand_1(ESC + "w930" + CR)
        ' The fourth character of the sensor reply is the feeder's bit (a shorter reply has none). A
        ' "1" there checks the feeder even when the feeder setting reads "0".
        If Mid(sSensorStatus, 4, 1) = "1" Then chkStaFeeder.Checked = True
        If sFlipper = "1" Then chkStaFlipper.Checked = True
        If sRFID = "1" Then chkStaRFID.Checked = True

        ' Cleared last, once every control holds the device's values, so later user edits are
        ' written.
        noEvent = False
    End Sub

    ''' <summary>
    ''' Writes menu foil category 0 and, if the write is accepted, logs it and calls Speichern. K80
    ''' is read back whether or not the write was accepted, so the foil category radios show the
    ''' device's current value.
    ''' </summary>
    Private Sub radMenuFoilCategory_normal_Click(sender As Object, e As EventArgs) Handles radMenuFoilCategory_normal.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "w912;0" + CR, radMenuFoilCategory_normal) = "" Then
            Monitor("<esc>...<cr>")
            Speichern()
        End If
        ' noEvent is held True around the radio updates, as during page load, and cleared
        ' afterwards.
        noEvent = True
        sFoilCategory = Library.SendCommand(ESC + "K80" + CR, radFoilCategory_normal)
        If sFoilCategory = "0" Then
            radFoilCategory_normal.Checked = True
        ElseIf sFoilCategory = "1" Then
            radFoilCategory_alt.Checked = True
        End If
        noEvent = False
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Same sequence as the normal handler; only the written value, 1, differs.
    ''' </summary>
    Private Sub radMenuFoilCategory_alt_Click(sender As Object, e As EventArgs) Handles radMenuFoilCategory_alt.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "w912;1" + CR, radMenuFoilCategory_alt) = "" Then
            Monitor("<esc>...<cr>")
            Speichern()
        End If
        noEvent = True
        sFoilCategory = Library.SendCommand(ESC + "K80" + CR, radFoilCategory_normal)
        If sFoilCategory = "0" Then
            radFoilCategory_normal.Checked = True
        ElseIf sFoilCategory = "1" Then
            radFoilCategory_alt.Checked = True
        End If
        noEvent = False
        cmdExit.Focus()
    End Sub
    ''' <summary>
    ''' Same sequence again, writing 2 for the automatic category.
    ''' </summary>
    Private Sub radMenuFoilCategory_auto_Click(sender As Object, e As EventArgs) Handles radMenuFoilCategory_auto.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "w912;2" + CR, radMenuFoilCategory_auto) = "" Then
            Monitor("<esc>...<cr>")
            Speichern()
        End If
        noEvent = True
        sFoilCategory = Library.SendCommand(ESC + "K80" + CR, radFoilCategory_normal)
        If sFoilCategory = "0" Then
            radFoilCategory_normal.Checked = True
        ElseIf sFoilCategory = "1" Then
            radFoilCategory_alt.Checked = True
        End If
        noEvent = False
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' A direct category choice writes K80 without reading it back; the reply only decides whether
    ''' Monitor and Speichern run.
    ''' </summary>
    Private Sub radFoilCategory_normal_Click(sender As Object, e As EventArgs) Handles radFoilCategory_normal.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K80;0" + CR, radFoilCategory_normal) = "" Then
            Monitor("<esc>K80;0<cr>")
            Speichern()
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Same as the normal choice, writing K80;1.
    ''' </summary>
    Private Sub radFoilCategory_alt_Click(sender As Object, e As EventArgs) Handles radFoilCategory_alt.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K80;1" + CR, radFoilCategory_alt) = "" Then
            Monitor("<esc>K80;1<cr>")
            Speichern()
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' The eject direction panel and the rotate box are shown only once the device accepts K02;0; a
    ''' rejected write leaves them as they were.
    ''' </summary>
    Private Sub radOperationMode_Normal_Click(sender As Object, e As EventArgs) Handles radOperationMode_Normal.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K02;0" + CR, radOperationMode_Normal) = "" Then
            Monitor("<esc>K02;0<cr>")
            Speichern()
            panEjectDirection.Visible = True
            chkEjectRotate.Visible = True
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Hides both when test-skip mode is accepted, as the page load hides chkEjectRotate for a mode
    ''' other than "0".
    ''' </summary>
    Private Sub radOperationMode_Test_skip_Click(sender As Object, e As EventArgs) Handles radOperationMode_Test_skip.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K02;1" + CR, radOperationMode_Test_skip) = "" Then
            Monitor("<esc>K02;1<cr>")
            Speichern()
            panEjectDirection.Visible = False
            chkEjectRotate.Visible = False
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Patch and Hologram are each written with a single K21 value, 1 or 0.
    ''' </summary>
    Private Sub radFoilType_Patch_Click(sender As Object, e As EventArgs) Handles radFoilType_Patch.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K21;1" + CR, radFoilType_Patch) = "" Then
            Monitor("<esc>K21;1<cr>")
            Speichern()
        End If
        cmdExit.Focus()
    End Sub

    Private Sub radFoilType_Hologram_Click(sender As Object, e As EventArgs) Handles radFoilType_Hologram.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K21;0" + CR, radFoilType_Hologram) = "" Then
            Monitor("<esc>K21;0<cr>")
            Speichern()
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Two writes: K20;1, whose reply is ignored, then K01;0, whose empty reply alone triggers
    ''' Speichern. At page load, bar "1" with foil "0" selects this radio.
    ''' </summary>
    Private Sub radFoilType_HologramIndex_Click(sender As Object, e As EventArgs) Handles radFoilType_HologramIndex.Click
        If noEvent Then Exit Sub
        Library.SendCommand(ESC + "K20;1" + CR, radFoilType_HologramIndex)
        Monitor("<esc>K20;1<cr>")
        If Library.SendCommand(ESC + "K01;0" + CR, radFoilType_HologramIndex) = "" Then
            Monitor("<esc>K01;0<cr>")
            Speichern()
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' The rotate box is shown on every click, even when the device does not accept K04;0.
    ''' </summary>
    Private Sub radEjectDirection_Backside_Click(sender As Object, e As EventArgs) Handles radEjectDirection_Backside.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K04;0" + CR, radEjectDirection_Backside) = "" Then
            Monitor("<esc>K04;0<cr>")
            Speichern()
        End If
        chkEjectRotate.Visible = True
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' The rotate box is hidden on every click, whatever the reply to K04;1.
    ''' </summary>
    Private Sub radEjectDirection_Frontside_Click(sender As Object, e As EventArgs) Handles radEjectDirection_Frontside.Click
        If noEvent Then Exit Sub
        If Library.SendCommand(ESC + "K04;1" + CR, radEjectDirection_Frontside) = "" Then
            Monitor("<esc>K04;1<cr>")
            Speichern()
        End If
        chkEjectRotate.Visible = False
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' The reply is not checked; Speichern runs after either write.
    ''' </summary>
    Private Sub chkHeatingOff_CheckedChanged(sender As Object, e As EventArgs) Handles chkHeatingOff.CheckedChanged
        If noEvent Then Exit Sub
        If chkHeatingOff.Checked Then
            Library.SendCommand(ESC + "w913;1" + CR, chkHeatingOff)
        Else
            Library.SendCommand(ESC + "w913;0" + CR, chkHeatingOff)
        End If
        Speichern()
    End Sub

    ''' <summary>
    ''' Same pattern with w914: the reply is ignored and Speichern always follows.
    ''' </summary>
    Private Sub chkEjectRotate_CheckedChanged(sender As Object, e As EventArgs) Handles chkEjectRotate.CheckedChanged
        If noEvent Then Exit Sub
        If chkEjectRotate.Checked Then
            Library.SendCommand(ESC + "w914;1" + CR, chkEjectRotate)
        Else
            Library.SendCommand(ESC + "w914;0" + CR, chkEjectRotate)
        End If
        Speichern()
    End Sub

    ''' <summary>
    ''' Checking writes K40;1 and queries w915 for the standby time, shown with "s". Unchecking
    ''' shows "...." instead. Speichern follows either way.
    ''' </summary>
    Private Sub chkStandby_CheckedChanged(sender As Object, e As EventArgs) Handles chkStandby.CheckedChanged
        If noEvent Then Exit Sub
        If chkStandby.Checked Then
            Library.SendCommand(ESC + "K40;1" + CR, chkStandby)
            Monitor("<esc>K40;1<cr>")
            labStandby.Text = Library.SendCommand(ESC + "w915" + CR, chkStandby) + "s"
        Else
            Library.SendCommand(ESC + "K40;0" + CR, chkStandby)
            Monitor("<esc>K40;0<cr>")
            labStandby.Text = "...."
        End If
        Speichern()
    End Sub

    ''' <summary>
    ''' Uses the same model split as the page load: K04 on the L006, K10 on other models. Replies
    ''' are ignored.
    ''' </summary>
    Private Sub chkDoubleSided_CheckedChanged(sender As Object, e As EventArgs) Handles chkDoubleSided.CheckedChanged
        If noEvent Then Exit Sub
        If chkDoubleSided.Checked Then
            If _L006_VERSION Then
                Library.SendCommand(ESC + "K04;1" + CR, chkDoubleSided)
                Monitor("<esc>K04;1<cr>")
            Else
                Library.SendCommand(ESC + "K10;1" + CR, chkDoubleSided)
                Monitor("<esc>K10;1<cr>")
            End If
        Else
            If _L006_VERSION Then
                Library.SendCommand(ESC + "K04;0" + CR, chkDoubleSided)
                Monitor("<esc>K04;0<cr>")
            Else
                Library.SendCommand(ESC + "K10;0" + CR, chkDoubleSided)
                Monitor("<esc>K10;0<cr>")
            End If
        End If
        Speichern()
    End Sub

    ''' <summary>
    ''' Writes K10 with the box state; the reply is ignored and Speichern always runs.
    ''' </summary>
    Private Sub chkStaFeeder_CheckedChanged(sender As Object, e As EventArgs) Handles chkStaFeeder.CheckedChanged
        If noEvent Then Exit Sub
        If chkStaFeeder.Checked Then
            Library.SendCommand(ESC + "K10;1" + CR, chkStaFeeder)
            Monitor("<esc>K10;1<cr>")
        Else
            Library.SendCommand(ESC + "K10;0" + CR, chkStaFeeder)
            Monitor("<esc>K10;0<cr>")
        End If
        Speichern()
    End Sub

    Private Sub cmdDefDevice_Click(sender As Object, e As EventArgs) Handles cmdDefDevice.Click
        ' noEvent is cleared first so the clicks and Checked changes below reach their handlers
        ' and write each default. A Checked assignment raises CheckedChanged only when the box
        ' actually changes, so a box already clear sends nothing. A sDef_MENU_FOIL_CATEGORY other
        ' than "0", "1" or "2" skips that group.
        noEvent = False
        If sDef_MENU_FOIL_CATEGORY = "0" Then
            radMenuFoilCategory_normal.PerformClick()
        ElseIf sDef_MENU_FOIL_CATEGORY = "1" Then
            radMenuFoilCategory_alt.PerformClick()
        ElseIf sDef_MENU_FOIL_CATEGORY = "2" Then
            radMenuFoilCategory_auto.PerformClick()
        End If
        ' Patch, Normal and Backside are fixed defaults. chkStaFeeder and the other status boxes
        ' are not reset here.
        radFoilType_Patch.PerformClick()
        radOperationMode_Normal.PerformClick()
        radEjectDirection_Backside.PerformClick()
        chkEjectRotate.Checked = False
        chkHeatingOff.Checked = False
        chkStandby.Checked = False
        chkDoubleSided.Checked = False
    End Sub
#End Region

#Region "Eventhandler for Setup"
    ''' <summary>
    ''' Forwards to menuSetup, like the Device menu item.
    ''' </summary>
    Private Sub SetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetupToolStripMenuItem.Click
        menuSetup.PerformClick()
    End Sub

    Private Sub menuSetup_Click(sender As Object, e As EventArgs) Handles menuSetup.Click
        ' Same early return, flag clearing and field reset as menuDevice_Click.
        If sMenuPosition = "Setup" And Not boTasteRefresh Then Exit Sub
        SelectMenu("Setup")
        labMessage.Text = ""
        Display()
        boTasteRefresh = False

        noEvent = True

        SetFieldColor(Color.Gray)
        SetFieldDefault()
        Application.DoEvents()
        Thread.Sleep(500)
        SetFieldColor(Color.Black)

        ' Queries w921 to w928 in turn; below, each "?" reply is replaced by the matching default.
        sTofPosition = Library.SendCommand(ESC + "w921" + CR, numTofPosition)
        sTofPosition2 = "0"
        ' On the L006, w922 is not queried and the second position is set to "0".
        If Not _L006_VERSION Then sTofPosition2 = Library.SendCommand(ESC + "w922" + CR, numTofPosition2)
        sLamiLengthCorr = Library.SendCommand(ESC + "w923" + CR, numLamiLengthCorr)
        sHeatingCycle = Library.SendCommand(ESC + "w924" + CR, numHeatingCycle)
        sHeatingOffset = Library.SendCommand(ESC + "w925" + CR, numHeatingOffset)
        sUrefStepperFP = Library.SendCommand(ESC + "w926" + CR, numUrefStepperFP)
        sUrefStepperHP = Library.SendCommand(ESC + "w927" + CR, numUrefStepperHP)
        sUrefAufwickler = Library.SendCommand(ESC + "w928" + CR, numUrefAufwickler)

        ' Only the exact text "?" falls back to a default; any other non-numeric reply reaches
        ' CDec below.
        If sTofPosition = "?" Then sTofPosition = sDef_TOF_POSITION
        If sTofPosition2 = "?" Then sTofPosition2 = sDef_TOF_POSITION2
        If sLamiLengthCorr = "?" Then sLamiLengthCorr = sDef_LAMI_LENGTH_CORR
        If sHeatingCycle = "?" Then sHeatingCycle = CStr(HEATING_CYCLE)
        If sHeatingOffset = "?" Then sHeatingOffset = CStr(HEATING_OFFSET)
        If sUrefStepperFP = "?" Then sUrefStepperFP = CStr(T_STEPPER_FP)
        If sUrefStepperHP = "?" Then sUrefStepperHP = CStr(T_STEPPER_HP)
        If sUrefAufwickler = "?" Then sUrefAufwickler = CStr(T_AUFWICKLER)

        ' One Try covers all eight controls. CDec of non-numeric text throws, and so does a value
        ' outside a control's Minimum to Maximum. The controls after the failing one keep their
        ' previous values while the red message shows.
        Try
            numTofPosition.Value = CDec(sTofPosition)
            numTofPosition2.Value = CDec(sTofPosition2)
            numLamiLengthCorr.Value = CDec(sLamiLengthCorr)
            numHeatingCycle.Value = CDec(sHeatingCycle)
            numHeatingOffset.Value = CDec(sHeatingOffset)
            numUrefStepperFP.Value = CDec(sUrefStepperFP)
            numUrefStepperHP.Value = CDec(sUrefStepperHP)
            numUrefAufwickler.Value = CDec(sUrefAufwickler)
        Catch ex As Exception
            labMessage.ForeColor = Color.Red : labMessage.Text = "+++ one or more parameter not in valid area +++"
        End Try

        ' Reached even after a failed conversion, because the Catch does not leave the method.
        noEvent = False
    End Sub

    ''' <summary>
    ''' Like numDelayHeatroller_ValueChanged with w921, but no Monitor line is written.
    ''' </summary>
    Private Sub numTofPosition_ValueChanged(sender As Object, e As EventArgs) Handles numTofPosition.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w921;" & numTofPosition.Value & CR, numTofPosition) = "" Then
                numTofPosition.Value = Library.SendCommand(ESC + "w921" + CR, numTofPosition)
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence with w922, which menuSetup_Click reads only on models other than L006.
    ''' </summary>
    Private Sub numTofPosition2_ValueChanged(sender As Object, e As EventArgs) Handles numTofPosition2.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w922;" & numTofPosition2.Value & CR, numTofPosition2) = "" Then
                numTofPosition2.Value = Library.SendCommand(ESC + "w922" + CR, numTofPosition2)
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence with w923.
    ''' </summary>
    Private Sub numLamiLengthCorr_ValueChanged(sender As Object, e As EventArgs) Handles numLamiLengthCorr.ValueChanged
        If Not noEvent Then
            If Library.SendCommand(ESC + "w923;" & numLamiLengthCorr.Value & CR, numLamiLengthCorr) = "" Then
                numLamiLengthCorr.Value = Library.SendCommand(ESC + "w923" + CR, numLamiLengthCorr)
                Me.cmdSave.ForeColor = Color.Blue
                Me.cmdSave.Enabled = True
                Me.cmdSave.Focus()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same write and read-back sequence as numTofPosition_ValueChanged; the controls are read
    ''' and written with w924 to w928 in this order.
    ''' </summary>
    Private Sub numSetupValue_ValueChanged(sender As Object, e As EventArgs) Handles numHeatingCycle.ValueChanged, numHeatingOffset.ValueChanged, numUrefStepperFP.ValueChanged, numUrefStepperHP.ValueChanged, numUrefAufwickler.ValueChanged
        If Not noEvent Then
            Dim num As NumericUpDown = sender
            ' The code comes from the sender's place in the array. numHeatingCycle is index 0,
            ' giving "w92" & "4" = "w924"; numUrefAufwickler is index 4, giving "w928".
            Dim sCode As String = "w92" & CStr(4 + Array.IndexOf({numHeatingCycle, numHeatingOffset, numUrefStepperFP, numUrefStepperHP, numUrefAufwickler}, num))
            If Library.SendCommand(ESC + sCode + ";" & num.Value & CR, num) = "" Then
                num.Value = Library.SendCommand(ESC + sCode + CR, num)
                ' An accepted write calls Speichern here instead of marking cmdSave, unlike
                ' numTofPosition_ValueChanged.
                Speichern()
            End If
            cmdExit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each Default button sets its control's default; the control's change handler sends it.
    ''' </summary>
    Private Sub cmdDefTofPosition_Click(sender As Object, e As EventArgs) Handles cmdDefTofPosition.Click
        ' sDef_TOF_POSITION is converted to Decimal on assignment. If it equals the current value,
        ' no event fires and nothing is sent.
        numTofPosition.Value = sDef_TOF_POSITION
    End Sub

    Private Sub cmdDefTofPosition2_Click(sender As Object, e As EventArgs) Handles cmdDefTofPosition2.Click
        numTofPosition2.Value = sDef_TOF_POSITION2
    End Sub

    Private Sub cmdDefLamiLengthCorr_Click(sender As Object, e As EventArgs) Handles cmdDefLamiLengthCorr.Click
        numLamiLengthCorr.Value = sDef_LAMI_LENGTH_CORR
    End Sub

    Private Sub cmdDefHeatingCycle_Click(sender As Object, e As EventArgs) Handles cmdDefHeatingCycle.Click
        ' HEATING_CYCLE is the same constant menuSetup_Click falls back to on a "?" reply.
        numHeatingCycle.Value = HEATING_CYCLE
    End Sub

    Private Sub cmdDefHeatingOffset_Click(sender As Object, e As EventArgs) Handles cmdDefHeatingOffset.Click
        ' Likewise HEATING_OFFSET, the fallback for w925.
        numHeatingOffset.Value = HEATING_OFFSET
    End Sub

    Private Sub cmdDefUrefStepperFP_Click(sender As Object, e As EventArgs) Handles cmdDefUrefStepperFP.Click
        numUrefStepperFP.Value = T_STEPPER_FP
    End Sub

    Private Sub cmdDefUrefStepperHP_Click(sender As Object, e As EventArgs) Handles cmdDefUrefStepperHP.Click
        numUrefStepperHP.Value = T_STEPPER_HP
    End Sub

    Private Sub cmdDefUrefAufwickler_Click(sender As Object, e As EventArgs) Handles cmdDefUrefAufwickler.Click
        numUrefAufwickler.Value = T_AUFWICKLER
    End Sub

    ''' <summary>
    ''' A test button runs its motor while held: ";1" on press, ";0" on release, as
    ''' cmdTestTransportSpeed does.
    ''' </summary>
    Private Sub cmdHeldTest_MouseDown(sender As Object, e As EventArgs) Handles cmdSupTestStepperFP.MouseDown, cmdSupTestStepperHP.MouseDown, cmdSupTestDC.MouseDown,
            cmdTestStepperFP.MouseDown, cmdTestStepperHP.MouseDown, cmdTestDCfeeder.MouseDown, cmdTestFlipperTransport.MouseDown
        HeldTest(sender, "1")
    End Sub

    Private Sub cmdHeldTest_MouseUp(sender As Object, e As EventArgs) Handles cmdSupTestStepperFP.MouseUp, cmdSupTestStepperHP.MouseUp, cmdSupTestDC.MouseUp,
            cmdTestStepperFP.MouseUp, cmdTestStepperHP.MouseUp, cmdTestDCfeeder.MouseUp, cmdTestFlipperTransport.MouseUp
        HeldTest(sender, "0")
    End Sub

    Private Sub HeldTest(button As Object, sState As String)
        ' w944 runs the stepper at full power, w945 at half power, w943 the DC motor, w946 the
        ' feeder and w947 the flipper's transport.
        Dim sCode As String = "w943"
        ' w943 is the starting value, so cmdSupTestDC, the one handled button that none of these
        ' tests matches, runs the DC motor. The other six buttons each overwrite it here.
        If button Is cmdSupTestStepperFP Or button Is cmdTestStepperFP Then sCode = "w944"
        If button Is cmdSupTestStepperHP Or button Is cmdTestStepperHP Then sCode = "w945"
        If button Is cmdTestDCfeeder Then sCode = "w946"
        If button Is cmdTestFlipperTransport Then sCode = "w947"
        ' Written straight to SerialPort1 with both buffer discards, as in cmdTestTransportSpeed,
        ' but with no pause; the device's reply is never read.
        With SerialPort1
            .DiscardInBuffer()
            .Write(ESC + sCode + ";" + sState + CR)
            .DiscardInBuffer()
        End With
    End Sub

#End Region

#Region "Eventhandler for Sensors"
    ''' <summary>
    ''' Forwards to menuSensors, like the other menu items.
    ''' </summary>
    Private Sub SensorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SensorsToolStripMenuItem.Click
        menuSensors.PerformClick()
    End Sub

    Private Sub menuSensors_Click(sender As Object, e As EventArgs) Handles menuSensors.Click
        ' Same early return and reload sequence as menuSetup_Click.
        If sMenuPosition = "Sensors" And Not boTasteRefresh Then Exit Sub
        SelectMenu("Sensors")
        labMessage.Text = ""
        Display()
        boTasteRefresh = False

        noEvent = True

        SetFieldColor(Color.Gray)
        SetFieldDefault()
        Application.DoEvents()
        Thread.Sleep(500)
        SetFieldColor(Color.Black)

        ' The four barriers share one Try. The first reply that fails to convert, lacks a second
        ' part or lies outside a control's range stops the barriers after it. ReadSensorStatus is
        ' outside the Try, so it still runs.
        Try
            ReadSensor("w931", numUrefTSensorLS1, txtRSensorLS1, sUrefSensorLS1, decUrefTSensorLS1, decUrefRSensorLS1)
            ReadSensor("w932", numUrefTSensorLS2, txtRSensorLS2, sUrefSensorLS2, decUrefTSensorLS2, decUrefRSensorLS2)
            ReadSensor("w933", numUrefTSensorLS3, txtRSensorLS3, sUrefSensorLS3, decUrefTSensorLS3, decUrefRSensorLS3)
            ReadSensor("w934", numUrefTSensorINDEX, txtRSensorINDEX, sUrefSensorINDEX, decUrefTSensorINDEX, decUrefRSensorINDEX)
        Catch ex As Exception
            labMessage.ForeColor = Color.Red : labMessage.Text = "+++ one or more parameter not in valid area +++"
        End Try
        ReadSensorStatus()

        noEvent = False
    End Sub

    ''' <summary>
    ''' A light barrier answers "transmitter receiver": the transmitter value goes to its numUrefTSensor
    ''' control, the receiver reading to its txtRSensor box. A missing answer leaves both as they are.
    ''' </summary>
    Private Sub ReadSensor(sCode As String, num As NumericUpDown, txt As TextBox, ByRef sReply As String, ByRef decT As Decimal, ByRef decR As Decimal)
        ' Split with no separator splits at spaces, so a reply "120 845" sets decT to 120 and decR
        ' to 845. A reply without a space has no element 1 and throws. sReply keeps the raw reply,
        ' "?" included.
        sReply = Library.SendCommand(ESC + sCode + CR, num)
        If sReply = "?" Then Exit Sub
        decT = CDec(Split(sReply)(0))
        decR = CDec(Split(sReply)(1))
        ' With noEvent False, as on a Go click, a changed transmitter value raises
        ' numUrefTSensor_ValueChanged, which writes it to the device.
        num.Value = decT
        txt.Text = CStr(decR)
    End Sub

    ''' <summary>
    ''' The eight characters of the w930 answer are the status bits of the sensors 1 to 8.
    ''' </summary>
    Private Sub ReadSensorStatus()
        sSensorStatus = Library.SendCommand_1(ESC + "w930" + CR)
        Dim radios() As RadioButton = {radStaSensor1, radStaSensor2, radStaSensor3, radStaSensor4, radStaSensor5, radStaSensor6, radStaSensor7, radStaSensor8}
        ' Mid past the end of the reply returns an empty string. A short reply such as "101"
        ' therefore checks sensors 1 and 3 and clears 4 to 8.
        For i = 0 To 7
            radios(i).Checked = Mid(sSensorStatus, i + 1, 1) = "1"
        Next
    End Sub

    ''' <summary>
    ''' The status radio shows the device's bit; a click on it does not change it.
    ''' </summary>
    Private Sub radStaSensor2_CheckedChanged(sender As Object, e As EventArgs) Handles radStaSensor2.CheckedChanged
        ' Setting Checked inside its own handler raises CheckedChanged again only if the value
        ' changes; that second run assigns the same value and stops.
        radStaSensor2.Checked = Mid(sSensorStatus, 2, 1) = "1"
    End Sub

    ''' <summary>
    ''' A new transmitter value is sent (w931 to w934 for LS1, LS2, LS3, INDEX), then the light
    ''' barrier is read again through its Go button.
    ''' </summary>
    Private Sub numUrefTSensor_ValueChanged(sender As Object, e As EventArgs) Handles numUrefTSensorLS1.ValueChanged, numUrefTSensorLS2.ValueChanged, numUrefTSensorLS3.ValueChanged, numUrefTSensorINDEX.ValueChanged
        ' Index 0 to 3 picks both the code and the Go button. For numUrefTSensorLS3, index 2,
        ' w933;value is sent and cmdGoSensorLS3 is clicked. sender is used late-bound as Object
        ' for its Value. AndAlso skips the send entirely while noEvent is True.
        Dim i As Integer = Array.IndexOf({numUrefTSensorLS1, numUrefTSensorLS2, numUrefTSensorLS3, numUrefTSensorINDEX}, sender)
        If Not noEvent AndAlso Library.SendCommand(ESC + "w93" & CStr(i + 1) & ";" & sender.Value & CR, sender) = "" Then
            Call {cmdGoSensorLS1, cmdGoSensorLS2, cmdGoSensorLS3, cmdGoSensorINDEX}(i).PerformClick()
            Speichern()
        End If
    End Sub

    ''' <summary>
    ''' Go reads the light barrier and the status bits anew.
    ''' </summary>
    Private Sub cmdGoSensorLS1_Click(sender As Object, e As EventArgs) Handles cmdGoSensorLS1.Click
        ' ReadSensor sets this barrier's transmitter control and receiver box, then
        ' ReadSensorStatus refreshes all eight status radios.
        ReadSensor("w931", numUrefTSensorLS1, txtRSensorLS1, sUrefSensorLS1, decUrefTSensorLS1, decUrefRSensorLS1)
        ReadSensorStatus()
    End Sub

    Private Sub cmdGoSensorLS2_Click(sender As Object, e As EventArgs) Handles cmdGoSensorLS2.Click
        ' Same as cmdGoSensorLS1_Click, with w932 and the LS2 controls.
        ReadSensor("w932", numUrefTSensorLS2, txtRSensorLS2, sUrefSensorLS2, decUrefTSensorLS2, decUrefRSensorLS2)
        ReadSensorStatus()
    End Sub

    Private Sub cmdGoSensorLS3_Click(sender As Object, e As EventArgs) Handles cmdGoSensorLS3.Click
        ' Same as cmdGoSensorLS1_Click, with w933 and the LS3 controls.
        ReadSensor("w933", numUrefTSensorLS3, txtRSensorLS3, sUrefSensorLS3, decUrefTSensorLS3, decUrefRSensorLS3)
        ReadSensorStatus()
    End Sub

    Private Sub cmdGoSensorINDEX_Click(sender As Object, e As EventArgs) Handles cmdGoSensorINDEX.Click
        ' Same as cmdGoSensorLS1_Click, with w934 and the INDEX controls.
        ReadSensor("w934", numUrefTSensorINDEX, txtRSensorINDEX, sUrefSensorINDEX, decUrefTSensorINDEX, decUrefRSensorINDEX)
        ReadSensorStatus()
    End Sub
#End Region

#Region "Eventhandler for Test"
    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
        menuTest.PerformClick()
    End Sub

    Private Sub menuTest_Click(sender As Object, e As EventArgs) Handles menuTest.Click
        ' The Test page loads no device values, so unlike the other menus it leaves noEvent and
        ' the fields untouched.
        If sMenuPosition = "Test" And Not boTasteRefresh Then Exit Sub
        SelectMenu("Test")
        labMessage.Text = ""
        Display()
        boTasteRefresh = False
    End Sub

    ''' <summary>
    ''' w948 turns the flipper to 0 or 180 degrees.
    ''' </summary>
    Private Sub cmdTestFlipper_Click(sender As Object, e As EventArgs) Handles cmdTestFlipperHome.Click, cmdTestFlipperRotate.Click
        ' cmdTestFlipperRotate sends 180, and cmdTestFlipperHome, the only other handled button,
        ' sends 0. The command is logged only when the reply is empty.
        Dim sAngle As String = If(sender Is cmdTestFlipperRotate, "180", "0")
        If Library.SendCommand(ESC + "w948;" + sAngle + CR, sender) = "" Then Monitor("<esc>w948;" + sAngle + "<cr>")
    End Sub
#End Region

#Region "Eventhandler for System"
    Private Sub SystemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SystemToolStripMenuItem.Click
        menuSystem.PerformClick()
    End Sub

    Private Sub menuSystem_Click(sender As Object, e As EventArgs) Handles menuSystem.Click
        ' Same early return, flag clearing and field reset as the other pages.
        If sMenuPosition = "System" And Not boTasteRefresh Then Exit Sub
        SelectMenu("System")
        labMessage.Text = ""
        Display()
        boTasteRefresh = False

        noEvent = True

        SetFieldColor(Color.Gray)
        SetFieldDefault()
        Application.DoEvents()
        Thread.Sleep(500)
        SetFieldColor(Color.Black)

        ' "+" marks a present macro or setup, and an erased EEPROM.
        sStatusMakro = Library.SendCommand(ESC + "w951" + CR, chkMakro)
        sStatusSetup = Library.SendCommand(ESC + "w952" + CR, chkSetup)
        sStatusEEPROM = Library.SendCommand(ESC + "w953" + CR, chkEEPROM)
        ' Any reply other than "+", "?" included, leaves the box clear.
        chkMakro.Checked = sStatusMakro = "+"
        chkSetup.Checked = sStatusSetup = "+"
        chkEEPROM.Checked = sStatusEEPROM = "+"
        ' The board and device type plates come from y8a and y8b; the device plate is also kept in
        ' sStatusTypenschild.
        txtTypeBoard.Text = Library.SendCommand(ESC + "y8a" + CR, txtTypeBoard)
        sStatusTypenschild = Library.SendCommand(ESC + "y8b" + CR, txtTypeDevice)
        txtTypeDevice.Text = sStatusTypenschild

        ' The eight counters, w961 to w968, are first stored in their fields and then shown.
        sCtrPowerOn = Library.SendCommand(ESC + "w961" + CR, txtCtrPowerOn)
        sCtrBSZ = Library.SendCommand(ESC + "w962" + CR, txtCtrBSZ)
        sCtrRetract = Library.SendCommand(ESC + "w963" + CR, txtCtrRetract)
        sCtrLaminate = Library.SendCommand(ESC + "w964" + CR, txtCtrLaminate)
        sCtrErrLaminate = Library.SendCommand(ESC + "w965" + CR, txtCtrErrLaminate)
        sCtrErrRFID1 = Library.SendCommand(ESC + "w966" + CR, txtCtrErrRFID1)
        sCtrErrRFID2 = Library.SendCommand(ESC + "w967" + CR, txtCtrErrRFID2)
        sCtrTest = Library.SendCommand(ESC + "w968" + CR, txtCtrTest)
        txtCtrPowerOn.Text = sCtrPowerOn
        txtCtrBSZ.Text = sCtrBSZ
        txtCtrRetract.Text = sCtrRetract
        txtCtrLaminate.Text = sCtrLaminate
        txtCtrErrLaminate.Text = sCtrErrLaminate
        txtCtrErrRFID1.Text = sCtrErrRFID1
        txtCtrErrRFID2.Text = sCtrErrRFID2
        txtCtrTest.Text = sCtrTest

        sRFID_Modul = Library.SendCommand(ESC + "w959" + CR, chkRFID_Modul)
        ' The RFID module box is checked only on a "1" reply.
        chkRFID_Modul.Checked = sRFID_Modul = "1"
        ' The w956 and w958 replies go straight into Text. With noEvent True, the combo box
        ' assignment writes nothing back.
        txtAdrRDK1.Text = Library.SendCommand(ESC + "w956" + CR, txtAdrRDK1)
        cmbFehlertoleranz.Text = Library.SendCommand(ESC + "w958" + CR, cmbFehlertoleranz)
        ' The integrated flipper is an option of the L006 only; it is the flipper that w917 reports.
        If _L006_VERSION Then
            sFlipL006 = Library.SendCommand(ESC + "w917" + CR, chkFlipL006)
            chkFlipL006.Checked = sFlipL006 = "1"
        End If
        ' Only the w957 conversion is guarded. A reply that is not numeric or lies out of range
        ' shows the red message and leaves the control as it was.
        Try
            numTagKennung.Value = CDec(Library.SendCommand(ESC + "w957" + CR, numTagKennung))
        Catch ex As Exception
            labMessage.ForeColor = Color.Red : labMessage.Text = "+++ one or more parameter not in valid area +++"
        End Try

        noEvent = False
    End Sub

    Private Sub chkRFID_Modul_CheckedChanged(sender As Object, e As EventArgs) Handles chkRFID_Modul.CheckedChanged
        If noEvent Then Exit Sub
        ' The box state becomes ";1" or ";0", and Speichern runs only on an empty reply.
        If Library.SendCommand(ESC + "w959;" + If(chkRFID_Modul.Checked, "1", "0") + CR, chkRFID_Modul) = "" Then Speichern()
    End Sub

    Private Sub numTagKennung_ValueChanged(sender As Object, e As EventArgs) Handles numTagKennung.ValueChanged
        If noEvent Then Exit Sub
        ' Writes w957 and reads it back, like the Setup handlers, then calls Speichern.
        If Library.SendCommand(ESC + "w957;" & numTagKennung.Value & CR, numTagKennung) = "" Then
            numTagKennung.Value = Library.SendCommand(ESC + "w957" + CR, numTagKennung)
            Speichern()
        End If
    End Sub

    Private Sub cmbFehlertoleranz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFehlertoleranz.SelectedIndexChanged
        If noEvent Then Exit Sub
        ' Sends the combo box Text with w958 and calls Speichern when accepted; nothing is read
        ' back.
        If Library.SendCommand(ESC + "w958;" + cmbFehlertoleranz.Text + CR, cmbFehlertoleranz) = "" Then Speichern()
    End Sub

    ''' <summary>
    ''' Each EEPROM operation is logged in the model's log on the server, and the page is read again.
    ''' w971 clears the macro, w972 the setup, w970 initialises the EEPROM, w974 and w975 set the
    ''' counters 1-4 and 5-8 to zero.
    ''' </summary>
    Private Sub cmdClearMacro_Click(sender As Object, e As EventArgs) Handles cmdClearMacro.Click
        SystemCommand("w971", "Clear Macro")
    End Sub

    Private Sub cmdClearSetup_Click(sender As Object, e As EventArgs) Handles cmdClearSetup.Click
        SystemCommand("w972", "Clear Setup")
    End Sub

    Private Sub cmdInit_Click(sender As Object, e As EventArgs) Handles cmdInit.Click
        SystemCommand("w970", "Init")
    End Sub

    Private Sub cmdINIT1_Click(sender As Object, e As EventArgs) Handles cmdINIT1.Click
        SystemCommand("w974", "INIT counter 1-4")
    End Sub

    Private Sub cmdINIT2_Click(sender As Object, e As EventArgs) Handles cmdINIT2.Click
        SystemCommand("w975", "INIT counter 5-8")
    End Sub

    Private Sub SystemCommand(sCode As String, sLogLine As String)
        ' The reply is not checked. The command is logged, a line goes to UploadLineToLogfile, and
        ' boTasteRefresh makes menuSystem_Click reload the page it already shows, with fresh
        ' status and counters.
        Library.SendCommand_1(ESC + sCode + CR)
        Monitor("<esc>" + sCode + "<cr>")
        UploadLineToLogfile(sLogLine)
        boTasteRefresh = True
        menuSystem.PerformClick()
    End Sub

    ''' <summary>
    ''' w973 clears the EEPROM, nameplate included: the server is made sure of first, and the line is
    ''' logged with the nameplate from before the clear.
    ''' </summary>
    Private Sub cmdClearEEPROM_Click(sender As Object, e As EventArgs) Handles cmdClearEEPROM.Click
        Ping_with_Restart()
        ' Must be read before w973 is sent. UploadLineToLogfile_ takes this plate as an extra
        ' argument, unlike UploadLineToLogfile in SystemCommand.
        Dim sTypeDevice_old As String = Library.SendCommand_1(ESC + "y8b" + CR)
        Library.SendCommand_1(ESC + "w973" + CR)
        Monitor("<esc>w973<cr>")
        UploadLineToLogfile_(sTypeDevice_old, "Clear EEPROM")
        ' As in SystemCommand, the flag forces the System page to reload and show the state after
        ' the clear.
        boTasteRefresh = True
        menuSystem.PerformClick()
    End Sub
#End Region

#Region "Eventhandler for Save, Refresh and Reset"
    ''' <summary>
    ''' w950 stores the device's settings in its EEPROM; nothing is unsaved afterwards.
    ''' </summary>
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' On a reply other than empty, the button stays enabled. Its blue colour is not reset here
        ' in either case.
        If Library.SendCommand(ESC + "w950" + CR, cmdSave) = "" Then
            Monitor("<esc>w950<cr>")
            cmdSave.Enabled = False
        End If
        cmdExit.Focus()
    End Sub

    ''' <summary>
    ''' Reloads the page that is showing: each page's menu item is named "menu" + its position.
    ''' </summary>
    Private Sub cmdRefresh_Click(sender As Object, e As EventArgs) Handles cmdRefresh.Click
        ' The flag stops the menu handler's early return. With sMenuPosition "Setup", the item
        ' "menuSetup" is clicked. A position that names no item in MenuStrip1 gives Nothing from
        ' the string indexer.
        boTasteRefresh = True
        MenuStrip1.Items("menu" + sMenuPosition).PerformClick()
    End Sub

    ''' <summary>
    ''' w940 resets the device, which takes its settings from the EEPROM again, so the page is
    ''' reloaded and no change is left unsaved.
    ''' </summary>
    Private Sub cmdReset_Click(sender As Object, e As EventArgs) Handles cmdReset.Click
        ' The reply is ignored. cmdSave is disabled before the refresh, which sets boTasteRefresh
        ' and reloads the current page from the device.
        Library.SendCommand_1(ESC + "w940" + CR)
        Monitor("<esc>w940<cr>")
        cmdSave.Enabled = False
        cmdRefresh.PerformClick()
    End Sub
#End Region

End Class

