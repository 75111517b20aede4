''' <summary>
''' Holds default values for the settings shown on Form1 and writes them, with fixed text and
''' cleared states, into that form's controls. SetValueDefault picks the sDef_ values from Form1's
''' model flags (_L006_VERSION, _L201_VERSION, _CL50_VERSION, _LXS_VERSION). SetFieldDefault then
''' copies those values and the fixed module fields into the controls and clears the status
''' indicators. So the flags must be set and SetValueDefault must have run before SetFieldDefault.
''' SetFieldColor recolors the same controls and, depending on whether the color is Color.Gray,
''' disables or re-enables the option controls. All shared state lives in the public module fields
''' and Form1's controls.
''' </summary>
Module InitFields
    ''' <summary>
    ''' The sDef_ fields are declared as String but get integer literals in SetValueDefault, so each
    ''' holds the number's text (for example "150"). That text is converted back to a number
    ''' wherever it feeds a NumericUpDown Value or is compared with a number.
    ''' </summary>
    Public sDef_TEMPERATURE As String
    Public sDef_LAMINATION_SPEED As String
    Public sDef_DELAY_HEATROLLER As String
    Public sDef_COOL_DOWN_DELAY As String
    Public sDef_TRANSPORT_SPEED As String
    Public sDef_LAMINATION_LENGTH As String
    Public sDef_FOIL_FURTHER_MOVE As String
    Public sDef_FOIL_POSITION As String
    Public sDef_FOIL_POSITION2 As String
    Public sDef_MENU_FOIL_CATEGORY As String
    Public sDef_TOF_POSITION As String
    Public sDef_TOF_POSITION2 As String
    Public sDef_LAMI_LENGTH_CORR As String
    Public sDef_RFID_TAG_KENNUNG As String

    ''' <summary>
    ''' These fields have no As clause, so they are Object fields holding boxed Integer values.
    ''' Unlike the sDef_ fields they do not depend on any model flag, and SetFieldDefault writes
    ''' them unchanged into their matching numeric controls.
    ''' </summary>
    Public HEATING_CYCLE = 750
    Public HEATING_OFFSET = 0
    Public T_STEPPER_FP = 2500
    Public T_STEPPER_HP = 2000
    Public T_AUFWICKLER = 2500
    Public T_SENSOR_LS1 = 1300
    Public T_SENSOR_LS2 = 2200
    Public T_SENSOR_LS3 = 1300
    Public T_SENSOR_INDEX = 2200
    Public RFID_FEHLERTOLERANZ = 1


    ''' <summary>
    ''' Fills the sDef_ fields from Form1's model flags and touches no control. Calling it again
    ''' after a flag change has no visible effect until SetFieldDefault runs.
    ''' </summary>
    Public Sub SetValueDefault()

        ' The _L006_VERSION set differs from the other mainly in the TOF positions (116/0 instead
        ' of 841/290) and the tag value (7000). No further flag adjusts cool-down, foil category
        ' or tag value in this branch.
        If Form1._L006_VERSION = True Then
            sDef_TEMPERATURE = 150
            sDef_LAMINATION_SPEED = 6
            sDef_DELAY_HEATROLLER = 200
            sDef_COOL_DOWN_DELAY = 0
            sDef_TRANSPORT_SPEED = 80
            sDef_LAMINATION_LENGTH = 86
            sDef_FOIL_FURTHER_MOVE = 14
            sDef_FOIL_POSITION = 0
            sDef_FOIL_POSITION2 = 0
            sDef_MENU_FOIL_CATEGORY = 0
            sDef_TOF_POSITION = 116
            sDef_TOF_POSITION2 = 0
            sDef_LAMI_LENGTH_CORR = 10
            sDef_RFID_TAG_KENNUNG = 7000
        Else
            sDef_TEMPERATURE = 150
            sDef_LAMINATION_SPEED = 6
            sDef_DELAY_HEATROLLER = 200
            sDef_COOL_DOWN_DELAY = 0
            ' Cool-down rises from 0 to 30 only for _L201 without _CL50. Both operands of And are
            ' always evaluated, which makes no difference here because they are plain flags.
            If Form1._L201_VERSION = True And Form1._CL50_VERSION = False Then
                sDef_COOL_DOWN_DELAY = 30
            End If
            sDef_TRANSPORT_SPEED = 80
            sDef_LAMINATION_LENGTH = 86
            sDef_FOIL_FURTHER_MOVE = 14
            sDef_FOIL_POSITION = 0
            sDef_FOIL_POSITION2 = 0
            If Form1._L006_VERSION = False Then
                sDef_FOIL_POSITION2 = 0
            End If
            sDef_MENU_FOIL_CATEGORY = 0
            ' Same flag combination as the cool-down case: value 2 later makes SetFieldDefault
            ' check radMenuFoilCategory_auto instead of _normal.
            If Form1._L201_VERSION = True And Form1._CL50_VERSION = False Then
                sDef_MENU_FOIL_CATEGORY = 2
            End If
            sDef_TOF_POSITION = 841
            sDef_TOF_POSITION2 = 290
            sDef_LAMI_LENGTH_CORR = 10
            ' Later checks overwrite earlier ones. With both _CL50_VERSION and _LXS_VERSION set
            ' the result is 6400, with only _CL50_VERSION it is 6020, otherwise 6000.
            sDef_RFID_TAG_KENNUNG = 6000
            If Form1._CL50_VERSION = True Then
                sDef_RFID_TAG_KENNUNG = 6020
            End If
            If Form1._LXS_VERSION = True Then
                sDef_RFID_TAG_KENNUNG = 6400
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes defaults into every settings control and resets status, counter and info controls. It
    ''' reads the sDef_ fields as they stand, so it shows the flag-specific values only after
    ''' SetValueDefault has run.
    ''' </summary>
    Public Sub SetFieldDefault()

        'Fields ...
        Form1.labMessage.Text = ""
        Form1.txtConInfo.Text = "*******************"
        Form1.txtConDevice.Text = "********"
        Form1.labVersionsCheckFW.Text = ""
        Form1.labVersionsCheckLC.Text = ""

        ' Each assignment converts the sDef_ text to Decimal. A NumericUpDown throws
        ' ArgumentOutOfRangeException when the value lies outside its Minimum..Maximum, so a
        ' changed default must fit the control's range.
        Form1.numTemperature.Value = sDef_TEMPERATURE
        Form1.numLaminationSpeed.Value = sDef_LAMINATION_SPEED
        Form1.numDelayHeatroller.Value = sDef_DELAY_HEATROLLER
        Form1.numCoolDownTime.Value = sDef_COOL_DOWN_DELAY
        Form1.cmbTransportSpeed.Text = sDef_TRANSPORT_SPEED
        Form1.numLaminationLength.Value = sDef_LAMINATION_LENGTH
        Form1.numFoilFurtherMove.Value = sDef_FOIL_FURTHER_MOVE
        Form1.numFoilPosition.Value = sDef_FOIL_POSITION
        Form1.numFoilPosition2.Value = sDef_FOIL_POSITION2

        ' The string is compared numerically, so "2" equals 2. Values other than 0, 1 or 2 leave
        ' all three menu radio buttons untouched; SetValueDefault itself only produces 0 or 2.
        If sDef_MENU_FOIL_CATEGORY = 0 Then
            Form1.radMenuFoilCategory_normal.Checked = True
        ElseIf sDef_MENU_FOIL_CATEGORY = 1 Then
            Form1.radMenuFoilCategory_alt.Checked = True
        ElseIf sDef_MENU_FOIL_CATEGORY = 2 Then
            Form1.radMenuFoilCategory_auto.Checked = True
        End If

        ' These operating choices get fixed defaults that no model flag changes.
        Form1.radFoilCategory_normal.Checked = True
        Form1.radOperationMode_Normal.Checked = True
        Form1.radFoilType_Patch.Checked = True
        Form1.radEjectDirection_Backside.Checked = True
        Form1.chkEjectRotate.Checked = False
        Form1.chkHeatingOff.Checked = False
        Form1.chkStandby.Checked = False
        Form1.labStandby.Text = "...."
        Form1.chkDoubleSided.Checked = False

        Form1.chkStaFeeder.Checked = False
        Form1.chkStaFlipper.Checked = False
        Form1.chkStaRFID.Checked = False

        Form1.numTofPosition.Value = sDef_TOF_POSITION
        Form1.numTofPosition2.Value = sDef_TOF_POSITION2

        Form1.numLamiLengthCorr.Value = sDef_LAMI_LENGTH_CORR

        Form1.numHeatingCycle.Value = HEATING_CYCLE
        Form1.numHeatingOffset.Value = HEATING_OFFSET
        Form1.numUrefStepperFP.Value = T_STEPPER_FP
        Form1.numUrefStepperHP.Value = T_STEPPER_HP
        Form1.numUrefAufwickler.Value = T_AUFWICKLER
        Form1.numUrefTSensorLS1.Value = T_SENSOR_LS1
        Form1.numUrefTSensorLS2.Value = T_SENSOR_LS2
        Form1.numUrefTSensorLS3.Value = T_SENSOR_LS3
        Form1.numUrefTSensorINDEX.Value = T_SENSOR_INDEX
        Form1.txtRSensorLS1.Text = ""
        Form1.txtRSensorLS2.Text = ""
        Form1.txtRSensorLS3.Text = ""
        Form1.txtRSensorINDEX.Text = ""

        ' Every status radio button is set to False, so after a reset none of them shows as
        ' active.
        Form1.rad_STA_READY.Checked = False
        Form1.rad_STA_WAIT.Checked = False
        Form1.rad_STA_BUSY.Checked = False
        Form1.rad_STA_ERR.Checked = False
        Form1.rad_STA_GOTIT.Checked = False
        Form1.rad_STA_LAMI.Checked = False
        Form1.rad_STA_EJECT.Checked = False
        Form1.rad_STA_INPOS.Checked = False
        Form1.rad_ASTA_READY.Checked = False
        Form1.rad_ASTA_WAIT.Checked = False
        Form1.rad_ASTA_BUSY.Checked = False
        Form1.rad_ASTA_ERROR.Checked = False
        Form1.rad_RSTA_UNKNOWN.Checked = False
        Form1.rad_RSTA_RECTO.Checked = False
        Form1.rad_RSTA_VERSO.Checked = False
        Form1.rad_RSTA_BUSY.Checked = False

        Form1.rad_FSTA_Normal.Checked = False
        Form1.rad_FSTA_Alternative.Checked = False
        Form1.rad_FSTA__Normal.Checked = False
        Form1.rad_FSTA__Alternative.Checked = False
        Form1.rad_FSTA_Nearest_pannel.Checked = False
        Form1.rad_FSTA_Frontside.Checked = False
        Form1.rad_FSTA_Backside.Checked = False

        Form1.chkMakro.Checked = False
        Form1.chkSetup.Checked = False
        Form1.chkEEPROM.Checked = False

        Form1.txtTypeBoard.Text = "*******************"
        Form1.txtTypeDevice.Text = "*******************"

        Form1.txtCtrPowerOn.Text = "*******"
        Form1.txtCtrBSZ.Text = "*******"
        Form1.txtCtrRetract.Text = "*******"
        Form1.txtCtrLaminate.Text = "*******"
        Form1.txtCtrErrLaminate.Text = "*******"
        Form1.txtCtrErrRFID1.Text = "*******"
        Form1.txtCtrErrRFID2.Text = "*******"
        Form1.txtCtrTest.Text = "*******"

        ' The tag value and tolerance are written through Text rather than Value, so the stored
        ' values are converted to text.
        Form1.numTagKennung.Text = sDef_RFID_TAG_KENNUNG
        Form1.cmbFehlertoleranz.Text = RFID_FEHLERTOLERANZ
        Form1.chkRFID_Modul.Checked = True
        Form1.txtAdrRDK1.Text = "**"
        Form1.chkFlipL006.Checked = False

    End Sub

    ''' <summary>
    ''' Sets sColor as the text color of the settings controls. Color.Gray additionally acts as a
    ''' locked state for the option controls, and any other color unlocks them.
    ''' </summary>
    Public Sub SetFieldColor(ByVal sColor As System.Drawing.Color)

        Form1.labMessage.ForeColor = sColor
        Form1.txtConInfo.ForeColor = sColor
        Form1.txtConDevice.ForeColor = sColor

        Form1.numTemperature.ForeColor = sColor
        Form1.numLaminationSpeed.ForeColor = sColor
        Form1.numDelayHeatroller.ForeColor = sColor
        Form1.numCoolDownTime.ForeColor = sColor
        Form1.cmbTransportSpeed.ForeColor = sColor
        Form1.numLaminationLength.ForeColor = sColor
        Form1.numFoilFurtherMove.ForeColor = sColor
        Form1.numFoilPosition.ForeColor = sColor
        Form1.numFoilPosition2.ForeColor = sColor


        ' Color equality also compares name and known-color state, not only ARGB. A gray built
        ' with Color.FromArgb therefore takes the Else branch.
        If sColor = Color.Gray Then
            Form1.radMenuFoilCategory_normal.Enabled = False
            Form1.radMenuFoilCategory_alt.Enabled = False
            Form1.radMenuFoilCategory_auto.Enabled = False

            Form1.radFoilCategory_normal.Enabled = False
            Form1.radFoilCategory_alt.Enabled = False

            Form1.radOperationMode_Normal.Enabled = False
            Form1.radOperationMode_Test_skip.Enabled = False

            Form1.radFoilType_Patch.Enabled = False
            Form1.radFoilType_Hologram.Enabled = False
            Form1.radFoilType_HologramIndex.Enabled = False

            Form1.radEjectDirection_Backside.Enabled = False
            Form1.radEjectDirection_Frontside.Enabled = False

            ' In this branch the option controls are disabled and chkEjectRotate is hidden, but
            ' their ForeColor is not changed.
            Form1.chkEjectRotate.Visible = False
            Form1.chkHeatingOff.Enabled = False
            Form1.chkStandby.Enabled = False
            Form1.chkDoubleSided.Enabled = False
            Form1.chkStaFeeder.Enabled = False
            Form1.chkStaFlipper.Enabled = False
            Form1.chkStaRFID.Enabled = False

        Else
            Form1.radMenuFoilCategory_normal.Enabled = True
            Form1.radMenuFoilCategory_alt.Enabled = True
            Form1.radMenuFoilCategory_auto.Enabled = True

            Form1.radFoilCategory_normal.Enabled = True
            Form1.radFoilCategory_alt.Enabled = True

            Form1.radOperationMode_Normal.Enabled = True
            Form1.radOperationMode_Test_skip.Enabled = True

            Form1.radFoilType_Patch.Enabled = True
            Form1.radFoilType_Hologram.Enabled = True
            Form1.radFoilType_HologramIndex.Enabled = True

            ' Backside eject is re-enabled only when _CL50_VERSION is off. On _CL50 it keeps its
            ' previous Enabled state, for example False after an earlier Gray call.
            If Form1._CL50_VERSION = False Then Form1.radEjectDirection_Backside.Enabled = True
            Form1.radEjectDirection_Frontside.Enabled = True

            Form1.chkEjectRotate.Visible = True
            Form1.chkHeatingOff.Enabled = True
            Form1.chkStandby.Enabled = True
            Form1.chkDoubleSided.Enabled = True
            ' chkStaFeeder is re-enabled only for _L006_VERSION. chkStaFlipper and chkStaRFID are
            ' not touched in this branch, so after a Gray call they stay disabled.
            If Form1._L006_VERSION = True Then Form1.chkStaFeeder.Enabled = True

            ' ForeColor for these option controls is set only when the color is not gray, so a
            ' Gray call leaves their previous color.
            Form1.radMenuFoilCategory_normal.ForeColor = sColor
            Form1.radMenuFoilCategory_alt.ForeColor = sColor
            Form1.radMenuFoilCategory_auto.ForeColor = sColor

            Form1.radFoilCategory_normal.ForeColor = sColor
            Form1.radFoilCategory_alt.ForeColor = sColor

            Form1.radOperationMode_Normal.ForeColor = sColor
            Form1.radOperationMode_Test_skip.ForeColor = sColor

            Form1.radFoilType_Patch.ForeColor = sColor
            Form1.radFoilType_Hologram.ForeColor = sColor
            Form1.radFoilType_HologramIndex.ForeColor = sColor


            Form1.radEjectDirection_Backside.ForeColor = sColor
            Form1.radEjectDirection_Frontside.ForeColor = sColor


            Form1.chkHeatingOff.ForeColor = sColor
            Form1.chkStandby.ForeColor = sColor
            Form1.chkDoubleSided.ForeColor = sColor

        End If

        ' These controls are recolored in both cases, and this method never disables them.
        Form1.numTofPosition.ForeColor = sColor
        Form1.numTofPosition2.ForeColor = sColor

        Form1.numLamiLengthCorr.ForeColor = sColor

        Form1.numHeatingCycle.ForeColor = sColor
        Form1.numHeatingOffset.ForeColor = sColor
        Form1.numUrefStepperFP.ForeColor = sColor
        Form1.numUrefStepperHP.ForeColor = sColor
        Form1.numUrefAufwickler.ForeColor = sColor
        Form1.numUrefTSensorLS1.ForeColor = sColor
        Form1.numUrefTSensorLS2.ForeColor = sColor
        Form1.numUrefTSensorLS3.ForeColor = sColor
        Form1.numUrefTSensorINDEX.ForeColor = sColor

        Form1.chkMakro.ForeColor = sColor
        Form1.chkSetup.ForeColor = sColor
        Form1.chkEEPROM.ForeColor = sColor

        Form1.txtTypeBoard.ForeColor = sColor
        Form1.txtTypeDevice.ForeColor = sColor

        Form1.txtCtrPowerOn.ForeColor = sColor
        Form1.txtCtrBSZ.ForeColor = sColor
        Form1.txtCtrRetract.ForeColor = sColor
        Form1.txtCtrLaminate.ForeColor = sColor
        Form1.txtCtrErrLaminate.ForeColor = sColor
        Form1.txtCtrErrRFID1.ForeColor = sColor
        Form1.txtCtrErrRFID2.ForeColor = sColor
        Form1.txtCtrTest.ForeColor = sColor

        Form1.numTagKennung.ForeColor = sColor
        Form1.cmbFehlertoleranz.ForeColor = sColor
        Form1.chkRFID_Modul.ForeColor = sColor
        Form1.txtAdrRDK1.ForeColor = sColor
        Form1.chkFlipL006.ForeColor = sColor
        ' chkFlipL006 is disabled on every call regardless of color, then re-enabled only for
        ' _L006_VERSION. Its Enabled state therefore depends on the model flag alone.
        Form1.chkFlipL006.Enabled = False
        If Form1._L006_VERSION = True Then Form1.chkFlipL006.Enabled = True

    End Sub

End Module
