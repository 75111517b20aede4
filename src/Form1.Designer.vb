Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panConnection = New System.Windows.Forms.Panel()
        Me.labVersionsCheckLC = New System.Windows.Forms.Label()
        Me.labVersionsCheckFW = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.txtConDevice = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtConInfo = New System.Windows.Forms.TextBox()
        Me.cmdDisconnect = New System.Windows.Forms.Button()
        Me.cmbBaud = New System.Windows.Forms.ComboBox()
        Me.cmbCOM = New System.Windows.Forms.ComboBox()
        Me.cmdConnect = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panExample = New System.Windows.Forms.Panel()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.panE2_5 = New System.Windows.Forms.Panel()
        Me.txtE2_5 = New System.Windows.Forms.Label()
        Me.panE2_4 = New System.Windows.Forms.Panel()
        Me.txtE2_4 = New System.Windows.Forms.Label()
        Me.cmdE2_3 = New System.Windows.Forms.Button()
        Me.cmdE2_2b = New System.Windows.Forms.Button()
        Me.cmdE2_2a = New System.Windows.Forms.Button()
        Me.cmdE2_1 = New System.Windows.Forms.Button()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.cmdCancelExample = New System.Windows.Forms.Button()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.cmdE1_7 = New System.Windows.Forms.Button()
        Me.panE1_11 = New System.Windows.Forms.Panel()
        Me.txtE1_11 = New System.Windows.Forms.Label()
        Me.panE1_6 = New System.Windows.Forms.Panel()
        Me.txtE1_6 = New System.Windows.Forms.Label()
        Me.panE1_10 = New System.Windows.Forms.Panel()
        Me.txtE1_10 = New System.Windows.Forms.Label()
        Me.cmdE1_9 = New System.Windows.Forms.Button()
        Me.panE1_5 = New System.Windows.Forms.Panel()
        Me.txtE1_5 = New System.Windows.Forms.Label()
        Me.cmdE1_8 = New System.Windows.Forms.Button()
        Me.cmdE1_4 = New System.Windows.Forms.Button()
        Me.cmdE1_3 = New System.Windows.Forms.Button()
        Me.cmdE1_2b = New System.Windows.Forms.Button()
        Me.cmdE1_2a = New System.Windows.Forms.Button()
        Me.cmdE1_1 = New System.Windows.Forms.Button()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.panSettings = New System.Windows.Forms.Panel()
        Me.numFoilPosition2 = New System.Windows.Forms.NumericUpDown()
        Me.labFoilPosition2 = New System.Windows.Forms.Label()
        Me.labFoilPosition2_ = New System.Windows.Forms.Label()
        Me.numFoilPosition = New System.Windows.Forms.NumericUpDown()
        Me.numFoilFurtherMove = New System.Windows.Forms.NumericUpDown()
        Me.numLaminationLength = New System.Windows.Forms.NumericUpDown()
        Me.numCoolDownTime = New System.Windows.Forms.NumericUpDown()
        Me.numDelayHeatroller = New System.Windows.Forms.NumericUpDown()
        Me.numLaminationSpeed = New System.Windows.Forms.NumericUpDown()
        Me.numTemperature = New System.Windows.Forms.NumericUpDown()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.labCoolDownTime_ = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdTestLaminateSpeed = New System.Windows.Forms.Button()
        Me.cmdDefSettings = New System.Windows.Forms.Button()
        Me.cmdTestTransportSpeed = New System.Windows.Forms.Button()
        Me.labPrintSpeed = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.labCoolDownTime = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbTransportSpeed = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.panSetup = New System.Windows.Forms.Panel()
        Me.cmdSupTestStepperHP = New System.Windows.Forms.Button()
        Me.cmdSupTestDC = New System.Windows.Forms.Button()
        Me.cmdSupTestStepperFP = New System.Windows.Forms.Button()
        Me.cmdDefHeatingOffset = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.cmdDefHeatingCycle = New System.Windows.Forms.Button()
        Me.numHeatingCycle = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.numHeatingOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.cmdDefLamiLengthCorr = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.numLamiLengthCorr = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.cmdDefUrefAufwickler = New System.Windows.Forms.Button()
        Me.cmdDefUrefStepperHP = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cmdDefUrefStepperFP = New System.Windows.Forms.Button()
        Me.cmdDefTofPosition2 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmdDefTofPosition = New System.Windows.Forms.Button()
        Me.numTofPosition = New System.Windows.Forms.NumericUpDown()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.numUrefStepperFP = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numUrefAufwickler = New System.Windows.Forms.NumericUpDown()
        Me.labTofPosition2_ = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.numUrefStepperHP = New System.Windows.Forms.NumericUpDown()
        Me.numTofPosition2 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.labTofPosition2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menuConnection = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuDevice = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSensors = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTest = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuControl = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuExample = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBoxVeldatro = New System.Windows.Forms.PictureBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SensorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExampleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuPasswordService = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuPasswordAdmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmwareToolStripFirmware = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LamiControlUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParameterUploadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualLaminatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VeldatroOnTheWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutLamiControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panSensors = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.radStaSensor8 = New System.Windows.Forms.RadioButton()
        Me.cmdGoSensorINDEX = New System.Windows.Forms.Button()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtRSensorINDEX = New System.Windows.Forms.TextBox()
        Me.numUrefTSensorINDEX = New System.Windows.Forms.NumericUpDown()
        Me.cmdGoSensorLS3 = New System.Windows.Forms.Button()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.txtRSensorLS3 = New System.Windows.Forms.TextBox()
        Me.numUrefTSensorLS3 = New System.Windows.Forms.NumericUpDown()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.radStaSensor7 = New System.Windows.Forms.RadioButton()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.radStaSensor6 = New System.Windows.Forms.RadioButton()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.radStaSensor5 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.radStaSensor4 = New System.Windows.Forms.RadioButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.radStaSensor3 = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.radStaSensor2 = New System.Windows.Forms.RadioButton()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.radStaSensor1 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cmdGoSensorLS2 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtRSensorLS2 = New System.Windows.Forms.TextBox()
        Me.numUrefTSensorLS2 = New System.Windows.Forms.NumericUpDown()
        Me.cmdGoSensorLS1 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.numUrefTSensorLS1 = New System.Windows.Forms.NumericUpDown()
        Me.txtRSensorLS1 = New System.Windows.Forms.TextBox()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.panSystem = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chkFlipL006 = New System.Windows.Forms.CheckBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labTagCounterMax = New System.Windows.Forms.Label()
        Me.labTagCounter = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.numTagKennung = New System.Windows.Forms.NumericUpDown()
        Me.cmdINIT2 = New System.Windows.Forms.Button()
        Me.cmdINIT1 = New System.Windows.Forms.Button()
        Me.txtCtrErrRFID2 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.txtCtrErrRFID1 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.txtCtrTest = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.txtCtrErrLaminate = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.txtCtrLaminate = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.txtCtrRetract = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.txtCtrBSZ = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.chkEEPROM = New System.Windows.Forms.CheckBox()
        Me.txtCtrPowerOn = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtAdrRDK1 = New System.Windows.Forms.TextBox()
        Me.cmbFehlertoleranz = New System.Windows.Forms.ComboBox()
        Me.chkRFID_Modul = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cmdInit = New System.Windows.Forms.Button()
        Me.cmdClearEEPROM = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.cmdClearMacro = New System.Windows.Forms.Button()
        Me.cmdClearSetup = New System.Windows.Forms.Button()
        Me.chkMakro = New System.Windows.Forms.CheckBox()
        Me.chkSetup = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtTypeBoard = New System.Windows.Forms.TextBox()
        Me.txtTypeDevice = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.labDisplayStatus = New System.Windows.Forms.Label()
        Me.labMessage = New System.Windows.Forms.Label()
        Me.panTest = New System.Windows.Forms.Panel()
        Me.cmdTestFlipperRotate = New System.Windows.Forms.Button()
        Me.cmdTestFlipperTransport = New System.Windows.Forms.Button()
        Me.cmdTestFlipperHome = New System.Windows.Forms.Button()
        Me.cmdTestStepperHP = New System.Windows.Forms.Button()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.cmdTestStepperFP = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.cmdTestDCfeeder = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmdWalze = New System.Windows.Forms.Button()
        Me.cmdWalzeOpen = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmdTestDCrecoiler = New System.Windows.Forms.Button()
        Me.cmdWalzeClose = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.panControl = New System.Windows.Forms.Panel()
        Me.chkStaNextCleaning = New System.Windows.Forms.CheckBox()
        Me.chkStaNextDoubleSided = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdRC = New System.Windows.Forms.Button()
        Me.cmdRB = New System.Windows.Forms.Button()
        Me.cmdRS = New System.Windows.Forms.Button()
        Me.cmdRN = New System.Windows.Forms.Button()
        Me.cmdE = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.rad_RSTA_BUSY = New System.Windows.Forms.RadioButton()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.rad_RSTA_VERSO = New System.Windows.Forms.RadioButton()
        Me.rad_RSTA_RECTO = New System.Windows.Forms.RadioButton()
        Me.rad_RSTA_UNKNOWN = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.rad_ASTA_BUSY = New System.Windows.Forms.RadioButton()
        Me.rad_ASTA_ERROR = New System.Windows.Forms.RadioButton()
        Me.rad_ASTA_WAIT = New System.Windows.Forms.RadioButton()
        Me.rad_ASTA_READY = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.rad_STA_EJECT = New System.Windows.Forms.RadioButton()
        Me.rad_STA_BUSY = New System.Windows.Forms.RadioButton()
        Me.rad_STA_LAMI = New System.Windows.Forms.RadioButton()
        Me.rad_STA_ERR = New System.Windows.Forms.RadioButton()
        Me.rad_STA_GOTIT = New System.Windows.Forms.RadioButton()
        Me.rad_STA_WAIT = New System.Windows.Forms.RadioButton()
        Me.rad_STA_INPOS = New System.Windows.Forms.RadioButton()
        Me.rad_STA_READY = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.rad_FSTA__Alternative = New System.Windows.Forms.RadioButton()
        Me.rad_FSTA__Normal = New System.Windows.Forms.RadioButton()
        Me.rad_FSTA_Nearest_pannel = New System.Windows.Forms.RadioButton()
        Me.rad_FSTA_Backside = New System.Windows.Forms.RadioButton()
        Me.cmdFrontLamination = New System.Windows.Forms.Button()
        Me.cmdBackLamination = New System.Windows.Forms.Button()
        Me.rad_FSTA_Frontside = New System.Windows.Forms.RadioButton()
        Me.cmdNormalLamination = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.rad_FSTA_Alternative = New System.Windows.Forms.RadioButton()
        Me.rad_FSTA_Normal = New System.Windows.Forms.RadioButton()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.panDisplayStandard = New System.Windows.Forms.Panel()
        Me.labDisplayStatusBits = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.labDisplayIstTemp = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.labDisplaySollTemp = New System.Windows.Forms.Label()
        Me.labDisplayLine1 = New System.Windows.Forms.Label()
        Me.panDisplayF1 = New System.Windows.Forms.Panel()
        Me.labDisplayTypeDevice = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.labDisplayTagInfo = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.labDisplayTagKennungSoll = New System.Windows.Forms.Label()
        Me.labDisplayTagKennungIst = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.labDisplayCounter = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.cmdDisplayClear = New System.Windows.Forms.Button()
        Me.cmdDisplayF1 = New System.Windows.Forms.Button()
        Me.cmdDisplayFF = New System.Windows.Forms.Button()
        Me.cmdDisplayDC = New System.Windows.Forms.Button()
        Me.cmdDisplayRefresh = New System.Windows.Forms.Button()
        Me.panDisplay = New System.Windows.Forms.Panel()
        Me.cmdDisplayRefreshLive = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.radFoilType_HologramIndex = New System.Windows.Forms.RadioButton()
        Me.radFoilType_Hologram = New System.Windows.Forms.RadioButton()
        Me.radFoilType_Patch = New System.Windows.Forms.RadioButton()
        Me.labOperationMode = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.radOperationMode_Test_skip = New System.Windows.Forms.RadioButton()
        Me.radOperationMode_Normal = New System.Windows.Forms.RadioButton()
        Me.labEjectDirection = New System.Windows.Forms.Label()
        Me.panEjectDirection = New System.Windows.Forms.Panel()
        Me.radEjectDirection_Frontside = New System.Windows.Forms.RadioButton()
        Me.radEjectDirection_Backside = New System.Windows.Forms.RadioButton()
        Me.chkStandby = New System.Windows.Forms.CheckBox()
        Me.cmdDefDevice = New System.Windows.Forms.Button()
        Me.chkHeatingOff = New System.Windows.Forms.CheckBox()
        Me.chkDoubleSided = New System.Windows.Forms.CheckBox()
        Me.labFoilCategory = New System.Windows.Forms.Label()
        Me.panFoilCategory = New System.Windows.Forms.Panel()
        Me.radMenuFoilCategory_alt = New System.Windows.Forms.RadioButton()
        Me.radMenuFoilCategory_auto = New System.Windows.Forms.RadioButton()
        Me.radMenuFoilCategory_normal = New System.Windows.Forms.RadioButton()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.chkStaFlipper = New System.Windows.Forms.CheckBox()
        Me.chkStaFeeder = New System.Windows.Forms.CheckBox()
        Me.chkStaRFID = New System.Windows.Forms.CheckBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.radFoilCategory_alt = New System.Windows.Forms.RadioButton()
        Me.radFoilCategory_normal = New System.Windows.Forms.RadioButton()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.chkEjectRotate = New System.Windows.Forms.CheckBox()
        Me.panDevice = New System.Windows.Forms.Panel()
        Me.labStandby = New System.Windows.Forms.Label()
        Me.cmdClearMonitor = New System.Windows.Forms.Button()
        Me.txtMonitor = New System.Windows.Forms.TextBox()
        Me.PictureBoxCL50 = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.panConnection.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panExample.SuspendLayout()
        Me.panE2_5.SuspendLayout()
        Me.panE2_4.SuspendLayout()
        Me.panE1_11.SuspendLayout()
        Me.panE1_6.SuspendLayout()
        Me.panE1_10.SuspendLayout()
        Me.panE1_5.SuspendLayout()
        Me.panSettings.SuspendLayout()
        CType(Me.numFoilPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFoilPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFoilFurtherMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLaminationLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCoolDownTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDelayHeatroller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLaminationSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTemperature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.panSetup.SuspendLayout()
        CType(Me.numHeatingCycle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHeatingOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.numLamiLengthCorr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTofPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.numUrefStepperFP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUrefAufwickler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUrefStepperHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTofPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBoxVeldatro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.panSensors.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.numUrefTSensorINDEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUrefTSensorLS3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.numUrefTSensorLS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.numUrefTSensorLS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSystem.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.numTagKennung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.panTest.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.panControl.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.panDisplayStandard.SuspendLayout()
        Me.panDisplayF1.SuspendLayout()
        Me.panDisplay.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.panEjectDirection.SuspendLayout()
        Me.panFoilCategory.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.panDevice.SuspendLayout()
        CType(Me.PictureBoxCL50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panConnection
        '
        Me.panConnection.BackColor = System.Drawing.SystemColors.Window
        Me.panConnection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panConnection.Controls.Add(Me.labVersionsCheckLC)
        Me.panConnection.Controls.Add(Me.labVersionsCheckFW)
        Me.panConnection.Controls.Add(Me.Label133)
        Me.panConnection.Controls.Add(Me.txtConDevice)
        Me.panConnection.Controls.Add(Me.Label7)
        Me.panConnection.Controls.Add(Me.Panel2)
        Me.panConnection.Controls.Add(Me.txtConInfo)
        Me.panConnection.Controls.Add(Me.cmdDisconnect)
        Me.panConnection.Controls.Add(Me.cmbBaud)
        Me.panConnection.Controls.Add(Me.cmbCOM)
        Me.panConnection.Controls.Add(Me.cmdConnect)
        Me.panConnection.Controls.Add(Me.Label5)
        Me.panConnection.Controls.Add(Me.Label3)
        Me.panConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panConnection.Location = New System.Drawing.Point(454, 616)
        Me.panConnection.Name = "panConnection"
        Me.panConnection.Size = New System.Drawing.Size(768, 612)
        Me.panConnection.TabIndex = 1
        '
        'labVersionsCheckLC
        '
        Me.labVersionsCheckLC.AutoSize = True
        Me.labVersionsCheckLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVersionsCheckLC.Location = New System.Drawing.Point(217, 477)
        Me.labVersionsCheckLC.Name = "labVersionsCheckLC"
        Me.labVersionsCheckLC.Size = New System.Drawing.Size(162, 20)
        Me.labVersionsCheckLC.TabIndex = 78
        Me.labVersionsCheckLC.Text = "Versions-Check LC"
        '
        'labVersionsCheckFW
        '
        Me.labVersionsCheckFW.AutoSize = True
        Me.labVersionsCheckFW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVersionsCheckFW.Location = New System.Drawing.Point(529, 259)
        Me.labVersionsCheckFW.Name = "labVersionsCheckFW"
        Me.labVersionsCheckFW.Size = New System.Drawing.Size(142, 18)
        Me.labVersionsCheckFW.TabIndex = 77
        Me.labVersionsCheckFW.Text = "Versions-Check FW"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(44, 297)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(61, 20)
        Me.Label133.TabIndex = 76
        Me.Label133.Text = "Device:"
        '
        'txtConDevice
        '
        Me.txtConDevice.BackColor = System.Drawing.SystemColors.Control
        Me.txtConDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConDevice.Location = New System.Drawing.Point(219, 299)
        Me.txtConDevice.Name = "txtConDevice"
        Me.txtConDevice.ReadOnly = True
        Me.txtConDevice.Size = New System.Drawing.Size(284, 26)
        Me.txtConDevice.TabIndex = 75
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 251)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 20)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Firmware Version:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(27, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(710, 30)
        Me.Panel2.TabIndex = 33
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label6.Location = New System.Drawing.Point(17, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(169, 20)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Interface parameter"
        '
        'txtConInfo
        '
        Me.txtConInfo.BackColor = System.Drawing.SystemColors.Control
        Me.txtConInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConInfo.Location = New System.Drawing.Point(220, 252)
        Me.txtConInfo.Name = "txtConInfo"
        Me.txtConInfo.ReadOnly = True
        Me.txtConInfo.Size = New System.Drawing.Size(283, 26)
        Me.txtConInfo.TabIndex = 30
        '
        'cmdDisconnect
        '
        Me.cmdDisconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisconnect.Location = New System.Drawing.Point(557, 360)
        Me.cmdDisconnect.Name = "cmdDisconnect"
        Me.cmdDisconnect.Size = New System.Drawing.Size(110, 35)
        Me.cmdDisconnect.TabIndex = 9
        Me.cmdDisconnect.Text = "Disconnect"
        Me.cmdDisconnect.UseVisualStyleBackColor = True
        '
        'cmbBaud
        '
        Me.cmbBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBaud.FormattingEnabled = True
        Me.cmbBaud.Items.AddRange(New Object() {"2400", "4800", "9600", "19200"})
        Me.cmbBaud.Location = New System.Drawing.Point(220, 203)
        Me.cmbBaud.Name = "cmbBaud"
        Me.cmbBaud.Size = New System.Drawing.Size(100, 28)
        Me.cmbBaud.TabIndex = 8
        '
        'cmbCOM
        '
        Me.cmbCOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCOM.FormattingEnabled = True
        Me.cmbCOM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCOM.Location = New System.Drawing.Point(220, 157)
        Me.cmbCOM.Name = "cmbCOM"
        Me.cmbCOM.Size = New System.Drawing.Size(100, 28)
        Me.cmbCOM.TabIndex = 7
        '
        'cmdConnect
        '
        Me.cmdConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConnect.Location = New System.Drawing.Point(427, 360)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(110, 35)
        Me.cmdConnect.TabIndex = 6
        Me.cmdConnect.Text = "Connect"
        Me.cmdConnect.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Com Port Selection:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Baud Rate Selection:"
        '
        'panExample
        '
        Me.panExample.BackColor = System.Drawing.SystemColors.Window
        Me.panExample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panExample.Controls.Add(Me.Label129)
        Me.panExample.Controls.Add(Me.Label132)
        Me.panExample.Controls.Add(Me.panE2_5)
        Me.panExample.Controls.Add(Me.panE2_4)
        Me.panExample.Controls.Add(Me.cmdE2_3)
        Me.panExample.Controls.Add(Me.cmdE2_2b)
        Me.panExample.Controls.Add(Me.cmdE2_2a)
        Me.panExample.Controls.Add(Me.cmdE2_1)
        Me.panExample.Controls.Add(Me.Label142)
        Me.panExample.Controls.Add(Me.cmdCancelExample)
        Me.panExample.Controls.Add(Me.Label139)
        Me.panExample.Controls.Add(Me.Label138)
        Me.panExample.Controls.Add(Me.cmdE1_7)
        Me.panExample.Controls.Add(Me.panE1_11)
        Me.panExample.Controls.Add(Me.panE1_6)
        Me.panExample.Controls.Add(Me.panE1_10)
        Me.panExample.Controls.Add(Me.cmdE1_9)
        Me.panExample.Controls.Add(Me.panE1_5)
        Me.panExample.Controls.Add(Me.cmdE1_8)
        Me.panExample.Controls.Add(Me.cmdE1_4)
        Me.panExample.Controls.Add(Me.cmdE1_3)
        Me.panExample.Controls.Add(Me.cmdE1_2b)
        Me.panExample.Controls.Add(Me.cmdE1_2a)
        Me.panExample.Controls.Add(Me.cmdE1_1)
        Me.panExample.Controls.Add(Me.Label135)
        Me.panExample.Location = New System.Drawing.Point(580, 491)
        Me.panExample.Name = "panExample"
        Me.panExample.Size = New System.Drawing.Size(768, 612)
        Me.panExample.TabIndex = 74
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(281, 55)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(187, 20)
        Me.Label129.TabIndex = 91
        Me.Label129.Text = "Alternative foil with flipper"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(281, 35)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(91, 20)
        Me.Label132.TabIndex = 90
        Me.Label132.Text = "Example 2: "
        '
        'panE2_5
        '
        Me.panE2_5.BackColor = System.Drawing.SystemColors.Window
        Me.panE2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE2_5.Controls.Add(Me.txtE2_5)
        Me.panE2_5.Location = New System.Drawing.Point(283, 296)
        Me.panE2_5.Name = "panE2_5"
        Me.panE2_5.Size = New System.Drawing.Size(203, 35)
        Me.panE2_5.TabIndex = 89
        '
        'txtE2_5
        '
        Me.txtE2_5.AutoSize = True
        Me.txtE2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE2_5.Location = New System.Drawing.Point(74, 8)
        Me.txtE2_5.Name = "txtE2_5"
        Me.txtE2_5.Size = New System.Drawing.Size(54, 20)
        Me.txtE2_5.TabIndex = 64
        Me.txtE2_5.Text = "BUSY"
        '
        'panE2_4
        '
        Me.panE2_4.BackColor = System.Drawing.SystemColors.Window
        Me.panE2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE2_4.Controls.Add(Me.txtE2_4)
        Me.panE2_4.Location = New System.Drawing.Point(283, 254)
        Me.panE2_4.Name = "panE2_4"
        Me.panE2_4.Size = New System.Drawing.Size(203, 35)
        Me.panE2_4.TabIndex = 83
        '
        'txtE2_4
        '
        Me.txtE2_4.AutoSize = True
        Me.txtE2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE2_4.Location = New System.Drawing.Point(24, 7)
        Me.txtE2_4.Name = "txtE2_4"
        Me.txtE2_4.Size = New System.Drawing.Size(147, 20)
        Me.txtE2_4.TabIndex = 64
        Me.txtE2_4.Text = "wait: retracting card"
        '
        'cmdE2_3
        '
        Me.cmdE2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE2_3.Location = New System.Drawing.Point(283, 188)
        Me.cmdE2_3.Name = "cmdE2_3"
        Me.cmdE2_3.Size = New System.Drawing.Size(203, 54)
        Me.cmdE2_3.TabIndex = 81
        Me.cmdE2_3.Text = "  both-sides lamination   starting with: front-side"
        Me.cmdE2_3.UseVisualStyleBackColor = True
        '
        'cmdE2_2b
        '
        Me.cmdE2_2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE2_2b.Location = New System.Drawing.Point(386, 139)
        Me.cmdE2_2b.Name = "cmdE2_2b"
        Me.cmdE2_2b.Size = New System.Drawing.Size(100, 35)
        Me.cmdE2_2b.TabIndex = 80
        Me.cmdE2_2b.Text = "alternative foil"
        Me.cmdE2_2b.UseVisualStyleBackColor = True
        '
        'cmdE2_2a
        '
        Me.cmdE2_2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE2_2a.Location = New System.Drawing.Point(284, 139)
        Me.cmdE2_2a.Name = "cmdE2_2a"
        Me.cmdE2_2a.Size = New System.Drawing.Size(100, 35)
        Me.cmdE2_2a.TabIndex = 79
        Me.cmdE2_2a.Text = "normal foil"
        Me.cmdE2_2a.UseVisualStyleBackColor = True
        '
        'cmdE2_1
        '
        Me.cmdE2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE2_1.Location = New System.Drawing.Point(284, 92)
        Me.cmdE2_1.Name = "cmdE2_1"
        Me.cmdE2_1.Size = New System.Drawing.Size(202, 35)
        Me.cmdE2_1.TabIndex = 78
        Me.cmdE2_1.Text = "Start"
        Me.cmdE2_1.UseVisualStyleBackColor = True
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(240, 555)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(10, 15)
        Me.Label142.TabIndex = 77
        Me.Label142.Text = " "
        '
        'cmdCancelExample
        '
        Me.cmdCancelExample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelExample.Location = New System.Drawing.Point(507, 528)
        Me.cmdCancelExample.Name = "cmdCancelExample"
        Me.cmdCancelExample.Size = New System.Drawing.Size(180, 35)
        Me.cmdCancelExample.TabIndex = 76
        Me.cmdCancelExample.Text = "Cancel example"
        Me.cmdCancelExample.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(23, 55)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(210, 20)
        Me.Label139.TabIndex = 75
        Me.Label139.Text = "Alternative foil without flipper"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(23, 35)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(91, 20)
        Me.Label138.TabIndex = 74
        Me.Label138.Text = "Example 1: "
        '
        'cmdE1_7
        '
        Me.cmdE1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_7.Location = New System.Drawing.Point(26, 347)
        Me.cmdE1_7.Name = "cmdE1_7"
        Me.cmdE1_7.Size = New System.Drawing.Size(202, 35)
        Me.cmdE1_7.TabIndex = 66
        Me.cmdE1_7.Text = "card eject"
        Me.cmdE1_7.UseVisualStyleBackColor = True
        '
        'panE1_11
        '
        Me.panE1_11.BackColor = System.Drawing.SystemColors.Window
        Me.panE1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE1_11.Controls.Add(Me.txtE1_11)
        Me.panE1_11.Location = New System.Drawing.Point(26, 514)
        Me.panE1_11.Name = "panE1_11"
        Me.panE1_11.Size = New System.Drawing.Size(202, 35)
        Me.panE1_11.TabIndex = 71
        '
        'txtE1_11
        '
        Me.txtE1_11.AutoSize = True
        Me.txtE1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE1_11.Location = New System.Drawing.Point(67, 7)
        Me.txtE1_11.Name = "txtE1_11"
        Me.txtE1_11.Size = New System.Drawing.Size(54, 20)
        Me.txtE1_11.TabIndex = 64
        Me.txtE1_11.Text = "BUSY"
        '
        'panE1_6
        '
        Me.panE1_6.BackColor = System.Drawing.SystemColors.Window
        Me.panE1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE1_6.Controls.Add(Me.txtE1_6)
        Me.panE1_6.Location = New System.Drawing.Point(26, 308)
        Me.panE1_6.Name = "panE1_6"
        Me.panE1_6.Size = New System.Drawing.Size(202, 35)
        Me.panE1_6.TabIndex = 65
        '
        'txtE1_6
        '
        Me.txtE1_6.AutoSize = True
        Me.txtE1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE1_6.Location = New System.Drawing.Point(25, 7)
        Me.txtE1_6.Name = "txtE1_6"
        Me.txtE1_6.Size = New System.Drawing.Size(151, 20)
        Me.txtE1_6.TabIndex = 64
        Me.txtE1_6.Text = "wait: card in position"
        '
        'panE1_10
        '
        Me.panE1_10.BackColor = System.Drawing.SystemColors.Window
        Me.panE1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE1_10.Controls.Add(Me.txtE1_10)
        Me.panE1_10.Location = New System.Drawing.Point(26, 474)
        Me.panE1_10.Name = "panE1_10"
        Me.panE1_10.Size = New System.Drawing.Size(202, 33)
        Me.panE1_10.TabIndex = 70
        '
        'txtE1_10
        '
        Me.txtE1_10.AutoSize = True
        Me.txtE1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE1_10.Location = New System.Drawing.Point(31, 10)
        Me.txtE1_10.Name = "txtE1_10"
        Me.txtE1_10.Size = New System.Drawing.Size(147, 20)
        Me.txtE1_10.TabIndex = 64
        Me.txtE1_10.Text = "wait: retracting card"
        '
        'cmdE1_9
        '
        Me.cmdE1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_9.Location = New System.Drawing.Point(26, 434)
        Me.cmdE1_9.Name = "cmdE1_9"
        Me.cmdE1_9.Size = New System.Drawing.Size(202, 33)
        Me.cmdE1_9.TabIndex = 69
        Me.cmdE1_9.Text = "eject direction - back"
        Me.cmdE1_9.UseVisualStyleBackColor = True
        '
        'panE1_5
        '
        Me.panE1_5.BackColor = System.Drawing.SystemColors.Window
        Me.panE1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panE1_5.Controls.Add(Me.txtE1_5)
        Me.panE1_5.Location = New System.Drawing.Point(26, 267)
        Me.panE1_5.Name = "panE1_5"
        Me.panE1_5.Size = New System.Drawing.Size(202, 35)
        Me.panE1_5.TabIndex = 63
        '
        'txtE1_5
        '
        Me.txtE1_5.AutoSize = True
        Me.txtE1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE1_5.Location = New System.Drawing.Point(28, 8)
        Me.txtE1_5.Name = "txtE1_5"
        Me.txtE1_5.Size = New System.Drawing.Size(147, 20)
        Me.txtE1_5.TabIndex = 64
        Me.txtE1_5.Text = "wait: retracting card"
        '
        'cmdE1_8
        '
        Me.cmdE1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_8.Location = New System.Drawing.Point(26, 394)
        Me.cmdE1_8.Name = "cmdE1_8"
        Me.cmdE1_8.Size = New System.Drawing.Size(202, 35)
        Me.cmdE1_8.TabIndex = 68
        Me.cmdE1_8.Text = "next patch: back-side"
        Me.cmdE1_8.UseVisualStyleBackColor = True
        '
        'cmdE1_4
        '
        Me.cmdE1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_4.Location = New System.Drawing.Point(26, 227)
        Me.cmdE1_4.Name = "cmdE1_4"
        Me.cmdE1_4.Size = New System.Drawing.Size(202, 35)
        Me.cmdE1_4.TabIndex = 62
        Me.cmdE1_4.Text = "eject direction - front"
        Me.cmdE1_4.UseVisualStyleBackColor = True
        '
        'cmdE1_3
        '
        Me.cmdE1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_3.Location = New System.Drawing.Point(26, 188)
        Me.cmdE1_3.Name = "cmdE1_3"
        Me.cmdE1_3.Size = New System.Drawing.Size(202, 35)
        Me.cmdE1_3.TabIndex = 61
        Me.cmdE1_3.Text = "next patch: front-side"
        Me.cmdE1_3.UseVisualStyleBackColor = True
        '
        'cmdE1_2b
        '
        Me.cmdE1_2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_2b.Location = New System.Drawing.Point(128, 140)
        Me.cmdE1_2b.Name = "cmdE1_2b"
        Me.cmdE1_2b.Size = New System.Drawing.Size(100, 35)
        Me.cmdE1_2b.TabIndex = 60
        Me.cmdE1_2b.Text = "alternative foil"
        Me.cmdE1_2b.UseVisualStyleBackColor = True
        '
        'cmdE1_2a
        '
        Me.cmdE1_2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_2a.Location = New System.Drawing.Point(26, 139)
        Me.cmdE1_2a.Name = "cmdE1_2a"
        Me.cmdE1_2a.Size = New System.Drawing.Size(100, 35)
        Me.cmdE1_2a.TabIndex = 59
        Me.cmdE1_2a.Text = "normal foil"
        Me.cmdE1_2a.UseVisualStyleBackColor = True
        '
        'cmdE1_1
        '
        Me.cmdE1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE1_1.Location = New System.Drawing.Point(26, 92)
        Me.cmdE1_1.Name = "cmdE1_1"
        Me.cmdE1_1.Size = New System.Drawing.Size(202, 35)
        Me.cmdE1_1.TabIndex = 58
        Me.cmdE1_1.Text = "Start"
        Me.cmdE1_1.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(23, 555)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(10, 15)
        Me.Label135.TabIndex = 57
        Me.Label135.Text = " "
        '
        'panSettings
        '
        Me.panSettings.BackColor = System.Drawing.SystemColors.Window
        Me.panSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSettings.Controls.Add(Me.numFoilPosition2)
        Me.panSettings.Controls.Add(Me.labFoilPosition2)
        Me.panSettings.Controls.Add(Me.labFoilPosition2_)
        Me.panSettings.Controls.Add(Me.numFoilPosition)
        Me.panSettings.Controls.Add(Me.numFoilFurtherMove)
        Me.panSettings.Controls.Add(Me.numLaminationLength)
        Me.panSettings.Controls.Add(Me.numCoolDownTime)
        Me.panSettings.Controls.Add(Me.numDelayHeatroller)
        Me.panSettings.Controls.Add(Me.numLaminationSpeed)
        Me.panSettings.Controls.Add(Me.numTemperature)
        Me.panSettings.Controls.Add(Me.Label75)
        Me.panSettings.Controls.Add(Me.Label74)
        Me.panSettings.Controls.Add(Me.Label73)
        Me.panSettings.Controls.Add(Me.labCoolDownTime_)
        Me.panSettings.Controls.Add(Me.Label69)
        Me.panSettings.Controls.Add(Me.Label68)
        Me.panSettings.Controls.Add(Me.Label21)
        Me.panSettings.Controls.Add(Me.Label20)
        Me.panSettings.Controls.Add(Me.Label9)
        Me.panSettings.Controls.Add(Me.cmdTestLaminateSpeed)
        Me.panSettings.Controls.Add(Me.cmdDefSettings)
        Me.panSettings.Controls.Add(Me.cmdTestTransportSpeed)
        Me.panSettings.Controls.Add(Me.labPrintSpeed)
        Me.panSettings.Controls.Add(Me.Label15)
        Me.panSettings.Controls.Add(Me.Panel3)
        Me.panSettings.Controls.Add(Me.Label14)
        Me.panSettings.Controls.Add(Me.Label13)
        Me.panSettings.Controls.Add(Me.labCoolDownTime)
        Me.panSettings.Controls.Add(Me.Label11)
        Me.panSettings.Controls.Add(Me.cmbTransportSpeed)
        Me.panSettings.Controls.Add(Me.Label12)
        Me.panSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panSettings.Location = New System.Drawing.Point(515, 540)
        Me.panSettings.Name = "panSettings"
        Me.panSettings.Size = New System.Drawing.Size(768, 612)
        Me.panSettings.TabIndex = 4
        '
        'numFoilPosition2
        '
        Me.numFoilPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFoilPosition2.Location = New System.Drawing.Point(212, 440)
        Me.numFoilPosition2.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.numFoilPosition2.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.numFoilPosition2.Name = "numFoilPosition2"
        Me.numFoilPosition2.Size = New System.Drawing.Size(81, 26)
        Me.numFoilPosition2.TabIndex = 76
        '
        'labFoilPosition2
        '
        Me.labFoilPosition2.AutoSize = True
        Me.labFoilPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labFoilPosition2.Location = New System.Drawing.Point(44, 438)
        Me.labFoilPosition2.Name = "labFoilPosition2"
        Me.labFoilPosition2.Size = New System.Drawing.Size(111, 20)
        Me.labFoilPosition2.TabIndex = 75
        Me.labFoilPosition2.Text = "Foil Position 2:"
        '
        'labFoilPosition2_
        '
        Me.labFoilPosition2_.AutoSize = True
        Me.labFoilPosition2_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labFoilPosition2_.Location = New System.Drawing.Point(307, 442)
        Me.labFoilPosition2_.Name = "labFoilPosition2_"
        Me.labFoilPosition2_.Size = New System.Drawing.Size(77, 20)
        Me.labFoilPosition2_.TabIndex = 74
        Me.labFoilPosition2_.Text = "x 1/10mm"
        '
        'numFoilPosition
        '
        Me.numFoilPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFoilPosition.Location = New System.Drawing.Point(212, 394)
        Me.numFoilPosition.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.numFoilPosition.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.numFoilPosition.Name = "numFoilPosition"
        Me.numFoilPosition.Size = New System.Drawing.Size(81, 26)
        Me.numFoilPosition.TabIndex = 73
        '
        'numFoilFurtherMove
        '
        Me.numFoilFurtherMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFoilFurtherMove.Location = New System.Drawing.Point(212, 349)
        Me.numFoilFurtherMove.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numFoilFurtherMove.Name = "numFoilFurtherMove"
        Me.numFoilFurtherMove.Size = New System.Drawing.Size(81, 26)
        Me.numFoilFurtherMove.TabIndex = 72
        '
        'numLaminationLength
        '
        Me.numLaminationLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLaminationLength.Location = New System.Drawing.Point(212, 307)
        Me.numLaminationLength.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLaminationLength.Name = "numLaminationLength"
        Me.numLaminationLength.Size = New System.Drawing.Size(81, 26)
        Me.numLaminationLength.TabIndex = 71
        Me.numLaminationLength.Value = New Decimal(New Integer() {86, 0, 0, 0})
        '
        'numCoolDownTime
        '
        Me.numCoolDownTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCoolDownTime.Location = New System.Drawing.Point(212, 218)
        Me.numCoolDownTime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numCoolDownTime.Name = "numCoolDownTime"
        Me.numCoolDownTime.Size = New System.Drawing.Size(81, 26)
        Me.numCoolDownTime.TabIndex = 70
        '
        'numDelayHeatroller
        '
        Me.numDelayHeatroller.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDelayHeatroller.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numDelayHeatroller.Location = New System.Drawing.Point(212, 172)
        Me.numDelayHeatroller.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDelayHeatroller.Name = "numDelayHeatroller"
        Me.numDelayHeatroller.Size = New System.Drawing.Size(81, 26)
        Me.numDelayHeatroller.TabIndex = 69
        '
        'numLaminationSpeed
        '
        Me.numLaminationSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLaminationSpeed.Location = New System.Drawing.Point(212, 128)
        Me.numLaminationSpeed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLaminationSpeed.Name = "numLaminationSpeed"
        Me.numLaminationSpeed.Size = New System.Drawing.Size(81, 26)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
