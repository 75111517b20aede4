Imports System.IO.Ports 'fuer Seriellen Port

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the non-visual components the designer creates. In the standard designer pattern it is
    ''' disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code anywhere in the assembly reach these controls and lets handlers
    ''' in other partial files use Handles clauses. Removing WithEvents breaks those Handles
    ''' clauses. Assigning a new instance to one of these fields detaches the handlers from the old
    ''' object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents panConnection As System.Windows.Forms.Panel
    ''' <summary>
    ''' panSettings is one of the pan* panels declared here, along with panConnection, panSetup,
    ''' panSensors, panSystem, panTest, panControl, panDevice and panExample. Several menu items
    ''' carry matching names, but nothing in these declarations links a menu item to a panel. Any
    ''' such pairing exists only in the event handlers.
    ''' </summary>
    Friend WithEvents panSettings As System.Windows.Forms.Panel
    ''' <summary>
    ''' SerialPort.Dispose closes an open port. Whether SerialPort1 is released when the form ends
    ''' therefore depends on the port being closed or disposed on the path that cmdExit starts.
    ''' </summary>
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' MenuStrip1 and MenuStrip2 hold separate item objects with parallel names, such as
    ''' menuConnection and ConnectionToolStripMenuItem. A Handles clause that names one of the pair
    ''' does not fire for its twin. A handler meant for both must list both fields.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menuConnection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSensors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panSetup As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxVeldatro As System.Windows.Forms.PictureBox
    Friend WithEvents cmdDisconnect As System.Windows.Forms.Button
    ''' <summary>
    ''' SerialPort.BaudRate is an Integer and throws ArgumentOutOfRangeException for zero or
    ''' negative values. Text taken from cmbBaud must be converted first. In an editable combo, an
    ''' entry like "abc" fails at the conversion, for example CInt throwing InvalidCastException,
    ''' before the port sees it.
    ''' </summary>
    Friend WithEvents cmbBaud As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SerialPort.GetPortNames returns a String array that fits the myPort field. That array can be
    ''' empty, which leaves this combo with SelectedItem Nothing. A name listed earlier may also
    ''' have disappeared by the time the port is opened.
    ''' </summary>
    Friend WithEvents cmbCOM As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SerialPort.Open throws InvalidOperationException when the port is already open. It throws
    ''' UnauthorizedAccessException when another process holds it. PortName can be changed only
    ''' while the port is closed, so switching ports means closing first.
    ''' </summary>
    Friend WithEvents cmdConnect As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataReceived, ErrorReceived and PinChanged of a SerialPort are raised on a secondary thread,
    ''' not the UI thread. Any handler attached through this WithEvents field must get back to the
    ''' UI thread with Invoke or BeginInvoke before it touches the controls declared here.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' txtConInfo and txtConDevice are TextBoxes, so their Text takes a String directly. MaxLength
    ''' limits only typing by the user, not text assigned from code.
    ''' </summary>
    Friend WithEvents txtConInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' MenuStrip2 declares its own Connection, Settings, Setup, Sensors, System, Device, Control,
    ''' Example and Test items. These are distinct from the menu* items reached through MenuStrip1.
    ''' </summary>
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SensorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuPasswordService As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents labPrintSpeed As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents labCoolDownTime As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbTransportSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdDefSettings As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value must lie between Minimum and Maximum. Assigning a value outside that
    ''' range throws ArgumentOutOfRangeException. Numbers that come from outside the form need
    ''' checking or clamping before they are written to numUrefStepperFP or any other num control.
    ''' </summary>
    Friend WithEvents numUrefStepperFP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' numUrefAufwickler pairs with the String field sUrefAufwickler. Moving a value between them
    ''' needs a Decimal conversion in one direction and ToString in the other.
    ''' </summary>
    Friend WithEvents numUrefAufwickler As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' labTofPosition2_ is a separate control from labTofPosition2. labCoolDownTime_ and
    ''' labFoilPosition2_ pair with their underscore-free names the same way, so the trailing
    ''' underscore decides which label is changed.
    ''' </summary>
    Friend WithEvents labTofPosition2_ As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised whenever Value changes, including assignments made from code. Filling
    ''' numUrefStepperHP from stored or received values therefore runs any ValueChanged handler
    ''' attached through WithEvents.
    ''' </summary>
    Friend WithEvents numUrefStepperHP As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTofPosition2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents labTofPosition2 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numTofPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents menuTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdWalzeClose As System.Windows.Forms.Button
    Friend WithEvents cmdTestTransportSpeed As System.Windows.Forms.Button
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuPasswordAdmin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdTestLaminateSpeed As System.Windows.Forms.Button
    Friend WithEvents cmdTestDCrecoiler As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmdWalze As System.Windows.Forms.Button
    Friend WithEvents cmdWalzeOpen As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ManualLaminatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VeldatroOnTheWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutLamiControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents labCoolDownTime_ As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' numTemperature pairs with sTemperature. Decimal.Parse and CDec follow the current culture by
    ''' default. Text such as "12.5" is read as 12.5 under a culture with a point separator but is
    ''' rejected or misread under one that uses a comma. Passing CultureInfo.InvariantCulture keeps
    ''' the result fixed.
    ''' </summary>
    Friend WithEvents numTemperature As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCoolDownTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDelayHeatroller As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLaminationSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLaminationLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFoilPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFoilFurtherMove As System.Windows.Forms.NumericUpDown
    Friend WithEvents menuDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuControl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panControl As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share a parent and keep AutoCheck on uncheck each other. Setting Checked
    ''' to True on one clears the others. If the eight rad_STA_ buttons, counting rad_STA_READY, sit
    ''' in one container, only one of them can appear set at a time.
    ''' </summary>
    Friend WithEvents rad_STA_EJECT As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_BUSY As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_LAMI As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_ERR As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_GOTIT As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_WAIT As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_INPOS As System.Windows.Forms.RadioButton
    Friend WithEvents cmdE As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are four rad_RSTA_ fields: VERSO, RECTO, UNKNOWN and BUSY. The same sibling rule
    ''' applies to them. Setting Checked to False on the checked one does not check another, so a
    ''' group can end with none checked.
    ''' </summary>
    Friend WithEvents rad_RSTA_VERSO As System.Windows.Forms.RadioButton
    Friend WithEvents rad_RSTA_RECTO As System.Windows.Forms.RadioButton
    Friend WithEvents cmdE1_1 As System.Windows.Forms.Button
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents menuExample As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtMonitor As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelExample As System.Windows.Forms.Button
    Friend WithEvents cmdClearMonitor As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayRefreshLive As System.Windows.Forms.Button
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtE2_5, like txtE2_4 and the txtE1_ fields, is a Label and not a TextBox despite its
    ''' prefix. It takes text only from code and offers no editing or AppendText.
    ''' </summary>
    Friend WithEvents panE2_5 As System.Windows.Forms.Panel
    Friend WithEvents txtE2_5 As System.Windows.Forms.Label
    Friend WithEvents panE2_4 As System.Windows.Forms.Panel
    Friend WithEvents txtE2_4 As System.Windows.Forms.Label
    Friend WithEvents cmdE2_3 As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdE2_2a and cmdE2_2b are separate buttons, each with its own Click event. Their similar
    ''' names share no handler unless a Handles clause lists both.
    ''' </summary>
    Friend WithEvents cmdE2_2b As System.Windows.Forms.Button
    Friend WithEvents cmdE2_2a As System.Windows.Forms.Button
    Friend WithEvents cmdE2_1 As System.Windows.Forms.Button
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents txtConDevice As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxCL50 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Both labTagCounter and labTagCounterMax hold their values as Label text. Comparing them
    ''' needs numeric parsing. As Strings, "9" sorts after "10", so a counter of 9 against a maximum
    ''' of 10 would look larger.
    ''' </summary>
    Friend WithEvents labTagCounterMax As System.Windows.Forms.Label
    Friend WithEvents labTagCounter As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents labDisplayTypeDevice As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents labStandby As System.Windows.Forms.Label
    Friend WithEvents FirmwareToolStripFirmware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdRC As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckedChanged is raised when Checked is set from code as well as by a click. Showing a
    ''' state in chkStaNextCleaning or chkStaNextDoubleSided also runs any attached CheckedChanged
    ''' handler.
    ''' </summary>
    Friend WithEvents chkStaNextCleaning As System.Windows.Forms.CheckBox
    Friend WithEvents FirmwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LamiControlUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labVersionsCheckFW As System.Windows.Forms.Label
    Friend WithEvents ParameterUploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SelectedPath is meaningful only when ShowDialog returns DialogResult.OK. After Cancel, the
    ''' dialog keeps whatever SelectedPath it held before.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents labVersionsCheckLC As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' There are eight radStaSensor fields. If any of them share a parent with AutoCheck on,
    ''' checking one clears the others, so showing several sensor states together needs separate
    ''' containers or AutoCheck turned off.
    ''' </summary>
    Friend WithEvents radStaSensor8 As System.Windows.Forms.RadioButton
    Friend WithEvents chkFlipL006 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdDefUrefAufwickler As System.Windows.Forms.Button
    Friend WithEvents cmdDefUrefStepperHP As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdDefUrefStepperFP As System.Windows.Forms.Button
    ''' <summary>
    ''' Each cmdDef button is its own Click source. This covers cmdDefTofPosition2, the other cmdDef
    ''' buttons for single values, cmdDefSettings and cmdDefDevice. Pressing one raises only its own
    ''' handler.
    ''' </summary>
    Friend WithEvents cmdDefTofPosition2 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdDefTofPosition As System.Windows.Forms.Button
    Friend WithEvents panSensors As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cmdGoSensorLS2 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtRSensorLS2 is a TextBox, while decUrefRSensorLS2 is a Decimal. Displaying the value needs
    ''' ToString. Reading it back needs Decimal.TryParse or Parse, and Parse throws FormatException
    ''' on text such as "1,2,3". TextChanged fires on every keystroke and on every assignment.
    ''' </summary>
    Friend WithEvents txtRSensorLS2 As System.Windows.Forms.TextBox
    Friend WithEvents numUrefTSensorLS2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdGoSensorLS1 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' numUrefTSensorLS1.Value is a Decimal like decUrefTSensorLS1, so the two exchange values by
    ''' plain assignment. The range check on Value still applies.
    ''' </summary>
    Friend WithEvents numUrefTSensorLS1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRSensorLS1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents panSystem As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtTypeBoard As System.Windows.Forms.TextBox
    Friend WithEvents txtTypeDevice As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cmdClearMacro As System.Windows.Forms.Button
    Friend WithEvents cmdClearSetup As System.Windows.Forms.Button
    ''' <summary>
    ''' chkMakro, chkSetup and chkEEPROM hold Boolean Checked values, while sStatusMakro,
    ''' sStatusSetup and sStatusEEPROM are Strings. CBool accepts "True", "False" and numeric text,
    ''' so "1" gives True and "0" gives False. It throws InvalidCastException for other text.
    ''' </summary>
    Friend WithEvents chkMakro As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetup As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cmdClearEEPROM As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents cmdInit As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents labDisplayStatus As System.Windows.Forms.Label
    Friend WithEvents labMessage As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAdrRDK1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmbFehlertoleranz has SelectedIndex -1 while nothing is selected, and SelectedItem is then
    ''' Nothing. Code that reads the selection must allow for that state.
    ''' </summary>
    Friend WithEvents cmbFehlertoleranz As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' chkRFID_Modul pairs with sRFID_Modul, and chkFlipL006 pairs with sFlipL006. Each link
    ''' crosses from a Boolean to a String, so both directions need an explicit mapping.
    ''' </summary>
    Friend WithEvents chkRFID_Modul As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtCtrPowerOn and the other txtCtr boxes are Strings, as are the sCtr fields, so values pass
    ''' between them unchanged. No check that the text is a number happens along the way.
    ''' </summary>
    Friend WithEvents txtCtrPowerOn As System.Windows.Forms.TextBox
    Friend WithEvents panTest As System.Windows.Forms.Panel
    Friend WithEvents rad_RSTA_UNKNOWN As System.Windows.Forms.RadioButton
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents rad_ASTA_BUSY As System.Windows.Forms.RadioButton
    Friend WithEvents rad_ASTA_ERROR As System.Windows.Forms.RadioButton
    Friend WithEvents rad_ASTA_WAIT As System.Windows.Forms.RadioButton
    Friend WithEvents rad_ASTA_READY As System.Windows.Forms.RadioButton
    Friend WithEvents rad_STA_READY As System.Windows.Forms.RadioButton
    Friend WithEvents cmdRN As System.Windows.Forms.Button
    Friend WithEvents cmdRS As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents rad_RSTA_BUSY As System.Windows.Forms.RadioButton
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents rad_FSTA_Alternative As System.Windows.Forms.RadioButton
    Friend WithEvents rad_FSTA_Normal As System.Windows.Forms.RadioButton
    Friend WithEvents rad_FSTA_Backside As System.Windows.Forms.RadioButton
    Friend WithEvents rad_FSTA_Frontside As System.Windows.Forms.RadioButton
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents cmdFrontLamination As System.Windows.Forms.Button
    Friend WithEvents cmdBackLamination As System.Windows.Forms.Button
    Friend WithEvents cmdNormalLamination As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    ''' <summary>
    ''' rad_FSTA__Alternative and rad_FSTA__Normal, with a double underscore, are different controls
    ''' from rad_FSTA_Alternative and rad_FSTA_Normal. That one character decides which button code
    ''' reaches.
    ''' </summary>
    Friend WithEvents rad_FSTA__Alternative As System.Windows.Forms.RadioButton
    Friend WithEvents rad_FSTA__Normal As System.Windows.Forms.RadioButton
    Friend WithEvents rad_FSTA_Nearest_pannel As System.Windows.Forms.RadioButton
    Friend WithEvents DeviceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExampleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' numFoilPosition2 pairs with sFoilPosition2, while labFoilPosition2 and labFoilPosition2_ are
    ''' two separate labels beside it.
    ''' </summary>
    Friend WithEvents numFoilPosition2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents labFoilPosition2 As System.Windows.Forms.Label
    Friend WithEvents labFoilPosition2_ As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRB As System.Windows.Forms.Button
    Friend WithEvents chkStaNextDoubleSided As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDefHeatingOffset As System.Windows.Forms.Button
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents cmdDefHeatingCycle As System.Windows.Forms.Button
    ''' <summary>
    ''' numHeatingCycle and numHeatingOffset pair with sHeatingCycle and sHeatingOffset. Each
    ''' transfer needs a Decimal conversion, and an assignment to the control is range-checked.
    ''' </summary>
    Friend WithEvents numHeatingCycle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents numHeatingOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents cmdDefLamiLengthCorr As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' The default Minimum of a NumericUpDown is 0. If a value below zero is ever assigned to
    ''' numLamiLengthCorr, Minimum must already allow it, or the assignment throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents numLamiLengthCorr As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents cmdSupTestStepperHP As System.Windows.Forms.Button
    Friend WithEvents cmdSupTestDC As System.Windows.Forms.Button
    Friend WithEvents cmdSupTestStepperFP As System.Windows.Forms.Button
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor7 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' From here on, types appear by short names such as Panel and Button. These resolve only
    ''' through an import of System.Windows.Forms, since the file itself imports only
    ''' System.IO.Ports.
    ''' </summary>
    Friend WithEvents Panel35 As Panel
    Friend WithEvents radStaSensor5 As RadioButton
    Friend WithEvents cmdGoSensorINDEX As Button
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents txtRSensorINDEX As TextBox
    Friend WithEvents numUrefTSensorINDEX As NumericUpDown
    Friend WithEvents cmdGoSensorLS3 As Button
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents txtRSensorLS3 As TextBox
    Friend WithEvents numUrefTSensorLS3 As NumericUpDown
    Friend WithEvents cmdSave As Button
    Friend WithEvents menuSystem As ToolStripMenuItem
    Friend WithEvents Label67 As Label
    Friend WithEvents cmdTestDCfeeder As Button
    Friend WithEvents Label117 As Label
    Friend WithEvents cmdTestStepperFP As Button
    Friend WithEvents cmdTestStepperHP As Button
    Friend WithEvents cmdTestFlipperHome As Button
    Friend WithEvents cmdTestFlipperTransport As Button
    Friend WithEvents cmdTestFlipperRotate As Button
    Friend WithEvents chkEEPROM As CheckBox
    ''' <summary>
    ''' txtCtrLaminate pairs with sCtrLaminate, txtCtrRetract with sCtrRetract, and txtCtrBSZ with
    ''' sCtrBSZ. The txtCtrErr and txtCtrTest boxes likewise match their sCtr fields by name.
    ''' </summary>
    Friend WithEvents txtCtrLaminate As TextBox
    Friend WithEvents Label120 As Label
    Friend WithEvents txtCtrRetract As TextBox
    Friend WithEvents Label119 As Label
    Friend WithEvents txtCtrBSZ As TextBox
    Friend WithEvents Label118 As Label
    Friend WithEvents txtCtrErrRFID2 As TextBox
    Friend WithEvents Label121 As Label
    Friend WithEvents txtCtrErrRFID1 As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents txtCtrTest As TextBox
    Friend WithEvents Label123 As Label
    Friend WithEvents txtCtrErrLaminate As TextBox
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents cmdINIT1 As Button
    Friend WithEvents cmdINIT2 As Button
    Friend WithEvents GroupBox7 As GroupBox
    ''' <summary>
    ''' numTagKennung.Value is a Decimal. CInt uses banker's rounding, so 2.5 becomes 2 and 3.5
    ''' becomes 4. Use Math.Floor or an explicit rounding mode when a different result is needed.
    ''' </summary>
    Friend WithEvents numTagKennung As NumericUpDown
    ''' <summary>
    ''' Hiding panDisplayStandard, panDisplay or panDisplayF1 hides every control inside it. While
    ''' the parent is hidden, a child's Visible property reads False even if it was set to True.
    ''' </summary>
    Friend WithEvents panDisplayStandard As Panel
    Friend WithEvents cmdDisplayClear As Button
    Friend WithEvents cmdDisplayF1 As Button
    Friend WithEvents cmdDisplayFF As Button
    Friend WithEvents cmdDisplayDC As Button
    Friend WithEvents cmdDisplayRefresh As Button
    Friend WithEvents panDisplay As Panel
    Friend WithEvents labDisplayLine1 As Label
    Friend WithEvents labDisplaySollTemp As Label
    Friend WithEvents Label87 As Label
    ''' <summary>
    ''' labDisplayIstTemp and labDisplaySollTemp show their values as text. Comparing the two
    ''' temperatures needs numeric parsing of both.
    ''' </summary>
    Friend WithEvents labDisplayIstTemp As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents labDisplayStatusBits As System.Windows.Forms.Label
    Friend WithEvents panDisplayF1 As System.Windows.Forms.Panel
    Friend WithEvents labDisplayCounter As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents labDisplayTagKennungIst As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents labDisplayTagKennungSoll As System.Windows.Forms.Label
    Friend WithEvents labDisplayTagInfo As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' There are three radFoilType_ buttons and three sFoilType_ Strings. Their name endings
    ''' (HologramIndex, Hologram, Patch against bar, foil, alternate) do not match, so the names do
    ''' not give the mapping.
    ''' </summary>
    Friend WithEvents radFoilType_HologramIndex As System.Windows.Forms.RadioButton
    Friend WithEvents radFoilType_Hologram As System.Windows.Forms.RadioButton
    Friend WithEvents radFoilType_Patch As System.Windows.Forms.RadioButton
    Friend WithEvents labOperationMode As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    ''' <summary>
    ''' radOperationMode_Test_skip and radOperationMode_Normal must both be derived from the single
    ''' String sOperationMode. The same holds for the two radEjectDirection_ buttons and
    ''' sEjectDirection.
    ''' </summary>
    Friend WithEvents radOperationMode_Test_skip As System.Windows.Forms.RadioButton
    Friend WithEvents radOperationMode_Normal As System.Windows.Forms.RadioButton
    Friend WithEvents labEjectDirection As System.Windows.Forms.Label
    Friend WithEvents panEjectDirection As System.Windows.Forms.Panel
    Friend WithEvents radEjectDirection_Frontside As System.Windows.Forms.RadioButton
    Friend WithEvents radEjectDirection_Backside As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' chkStandby pairs with sStandby, with labStandby beside them. chkHeatingOff and
    ''' chkDoubleSided pair with sHeatingOff and sDoubleSided, and each pair crosses between a
    ''' Boolean and a String.
    ''' </summary>
    Friend WithEvents chkStandby As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDefDevice As System.Windows.Forms.Button
    Friend WithEvents chkHeatingOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkDoubleSided As System.Windows.Forms.CheckBox
    Friend WithEvents labFoilCategory As System.Windows.Forms.Label
    Friend WithEvents panFoilCategory As System.Windows.Forms.Panel
    ''' <summary>
    ''' There are three radMenuFoilCategory_ buttons and two radFoilCategory_ buttons. They act as
    ''' independent groups only if they sit in different containers. Otherwise, checking any one of
    ''' the five clears the other four.
    ''' </summary>
    Friend WithEvents radMenuFoilCategory_alt As System.Windows.Forms.RadioButton
    Friend WithEvents radMenuFoilCategory_auto As System.Windows.Forms.RadioButton
    Friend WithEvents radMenuFoilCategory_normal As System.Windows.Forms.RadioButton
    Friend WithEvents Label105 As System.Windows.Forms.Label
    ''' <summary>
    ''' chkStaFlipper, chkStaFeeder and chkStaRFID pair with sFlipper, sFeeder and sRFID. As with
    ''' the other CheckBoxes, setting Checked from code raises CheckedChanged.
    ''' </summary>
    Friend WithEvents chkStaFlipper As System.Windows.Forms.CheckBox
    Friend WithEvents chkStaFeeder As System.Windows.Forms.CheckBox
    Friend WithEvents chkStaRFID As System.Windows.Forms.CheckBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents radFoilCategory_alt As System.Windows.Forms.RadioButton
    Friend WithEvents radFoilCategory_normal As System.Windows.Forms.RadioButton
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' With ThreeState left False, chkEjectRotate.Checked fully describes the box. CheckState
    ''' Indeterminate appears only when ThreeState is True.
    ''' </summary>
    Friend WithEvents chkEjectRotate As System.Windows.Forms.CheckBox
    Friend WithEvents panDevice As System.Windows.Forms.Panel
    Friend WithEvents panExample As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents cmdE1_7 As System.Windows.Forms.Button
    Friend WithEvents panE1_11 As System.Windows.Forms.Panel
    Friend WithEvents txtE1_11 As System.Windows.Forms.Label
    Friend WithEvents panE1_6 As System.Windows.Forms.Panel
    Friend WithEvents txtE1_6 As System.Windows.Forms.Label
    Friend WithEvents panE1_10 As System.Windows.Forms.Panel
    Friend WithEvents txtE1_10 As System.Windows.Forms.Label
    Friend WithEvents cmdE1_9 As System.Windows.Forms.Button
    Friend WithEvents panE1_5 As System.Windows.Forms.Panel
    Friend WithEvents txtE1_5 As System.Windows.Forms.Label
    Friend WithEvents cmdE1_8 As System.Windows.Forms.Button
    Friend WithEvents cmdE1_4 As System.Windows.Forms.Button
    Friend WithEvents cmdE1_3 As System.Windows.Forms.Button
    Friend WithEvents cmdE1_2b As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdE1_2a, like the other cmdE1_ buttons, is a separate field with its own Click event. It
    ''' may be referenced from code anywhere in the assembly, since every control here is Friend.
    ''' </summary>
    Friend WithEvents cmdE1_2a As System.Windows.Forms.Button

#Region "Variablen"

    ''' <summary>
    ''' Typed as Array, so elements come back as Object. Reading them as port names needs a cast to
    ''' String under Option Strict On, or late binding otherwise.
    ''' </summary>
    Dim myPort As Array 'COM Ports detected on system that appear in combobox

    ''' <summary>
    ''' Holds ChrW(0) until the first assignment.
    ''' </summary>
    Dim bZeichen As Char 'Empfangenes Zeichen
    ''' <summary>
    ''' Under the default Option Compare Binary, comparing sMenuPosition with = is case-sensitive,
    ''' so "Setup" and "setup" differ. Until it is assigned, it is Nothing.
    ''' </summary>
    Dim sMenuPosition As String

    ''' <summary>
    ''' VB's &amp; operator treats Nothing as an empty operand, so PseudoBuffer can be appended to
    ''' before it is first assigned. Calling .Length or .IndexOf on it while it is Nothing throws
    ''' NullReferenceException, whereas Len returns 0.
    ''' </summary>
    Private PseudoBuffer As String ' configure as needed for interpretation
    ''' <summary>
    ''' None of these fields use locking or Volatile. Any field written from the SerialPort1 event
    ''' thread and read on the UI thread has to be ordered by the code that uses it, for example by
    ''' doing that work inside Invoke.
    ''' </summary>
    Private sMessage As String  ' Empfangene Meldung


    'Display Status
    Private boCancelExample As Boolean

    ''' <summary>
    ''' Device settings are held as text. Comparing them with the numeric controls or doing
    ''' arithmetic on them needs an explicit conversion. Each String field is Nothing until first
    ''' assigned.
    ''' </summary>
    Private sTemperature As String
    ''' <summary>
    ''' sLaminationSpeed follows the same pattern as its neighbours, and its control,
    ''' numLaminationSpeed, takes a Decimal. A round trip through culture-dependent parsing can
    ''' change the text, so "1.50" may come back as "1.5".
    ''' </summary>
    Private sLaminationSpeed As String
    Private sDelayHeatroller As String
    Private sCoolDownTime As String
    Private sTransportSpeed As String
    Private sLaminationLength As String
    Private sFoilFurtherMove As String
    Private sFoilPosition As String
    Private sFoilPosition2 As String
    Private sMenuFoilCategory As String
    Private sFoilCategory As String
    Private sFoilType_bar As String
    Private sFoilType_foil As String
    Private sFoilType_alternate As String
    Private sEjectDirection As String
    Private sOperationMode As String
    Private sHeatingOff As String
    Private sEjectRotate As String
    Private sStandby As String
    Private sDoubleSided As String
    Private sFeeder As String
    Private sFlipper As String
    Private sRFID As String
    ''' <summary>
    ''' sTofPosition pairs with numTofPosition, and sTofPosition2 pairs with numTofPosition2. A
    ''' value that cannot be parsed, or that falls outside the control's range, must be handled
    ''' before it reaches Value.
    ''' </summary>
    Private sTofPosition As String
    Private sTofPosition2 As String
    Private sLamiLengthCorr As String
    Private sHeatingCycle As String
    Private sHeatingOffset As String
    Private sUrefStepperFP As String
    Private sUrefStepperHP As String
    Private sUrefAufwickler As String
    ''' <summary>
    ''' Reading single characters from sSensorStatus with Chars(i) throws IndexOutOfRangeException
    ''' when i is at or past its Length. It throws NullReferenceException while the field is still
    ''' Nothing.
    ''' </summary>
    Private sSensorStatus As String
    ''' <summary>
    ''' Each sensor has one String field and two Decimal fields. These are independent storage, so
    ''' assigning one does not update the others.
    ''' </summary>
    Private sUrefSensorLS1 As String
    ''' <summary>
    ''' Unlike the String fields around them, the T and R values of each sensor are Decimal. That is
    ''' the type of NumericUpDown.Value, so they pass to and from the numUrefTSensor controls
    ''' without parsing. They hold 0 until assigned.
    ''' </summary>
    Private decUrefTSensorLS1 As Decimal
    ''' <summary>
    ''' Decimal keeps base-10 fractions exact, so 0.1 + 0.2 gives exactly 0.3. Arithmetic beyond
    ''' about ±7.9E28 throws OverflowException instead of losing precision.
    ''' </summary>
    Private decUrefRSensorLS1 As Decimal
    Private sUrefSensorLS2 As String
    Private decUrefTSensorLS2 As Decimal
    Private decUrefRSensorLS2 As Decimal
    Private sUrefSensorLS3 As String
    Private decUrefTSensorLS3 As Decimal
    Private decUrefRSensorLS3 As Decimal
    Private sUrefSensorINDEX As String
    Private decUrefTSensorINDEX As Decimal
    Private decUrefRSensorINDEX As Decimal
    ''' <summary>
    ''' sStatusTypenschild, sStatusMakro, sStatusSetup and sStatusEEPROM are Strings. Deriving a
    ''' Boolean from them with CBool throws InvalidCastException for text that is neither True/False
    ''' nor numeric.
    ''' </summary>
    Private sStatusTypenschild As String
    Private sStatusMakro As String
    Private sStatusSetup As String
    Private sStatusEEPROM As String
    Private sRFID_Modul As String
    Private sFlipL006 As String

    'Counter
    Private sCtrPowerOn As String
    ''' <summary>
    ''' Counters are also kept as text, so no numeric type limits them here. Converting one with
    ''' Integer.Parse throws OverflowException if the value exceeds Integer.MaxValue.
    ''' </summary>
    Private sCtrBSZ As String
    ''' <summary>
    ''' Long.Parse accepts counts up to 9,223,372,036,854,775,807, far beyond Integer's
    ''' 2,147,483,647. It is the wider choice when sCtrRetract or the other counters are converted.
    ''' </summary>
    Private sCtrRetract As String
    Private sCtrLaminate As String
    Private sCtrErrLaminate As String
    Private sCtrErrRFID1 As String
    Private sCtrErrRFID2 As String
    ''' <summary>
    ''' sCtrTest, like every sCtr field, stays Nothing until assigned. Passing Nothing to
    ''' Integer.Parse or Long.Parse throws ArgumentNullException.
    ''' </summary>
    Private sCtrTest As String
#End Region

End Class
