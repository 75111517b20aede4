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
    Friend WithEvents panSettings As System.Windows.Forms.Panel
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menuConnection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSensors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panSetup As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxVeldatro As System.Windows.Forms.PictureBox
    Friend WithEvents cmdDisconnect As System.Windows.Forms.Button
    Friend WithEvents cmbBaud As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCOM As System.Windows.Forms.ComboBox
    Friend WithEvents cmdConnect As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataReceived, ErrorReceived and PinChanged of a SerialPort are raised on a secondary thread,
    ''' not the UI thread. Any handler attached through this WithEvents field must get back to the
    ''' UI thread with Invoke or BeginInvoke before it touches the controls declared here.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents txtConInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
    Friend WithEvents numUrefStepperFP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents numUrefAufwickler As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' labTofPosition2_ is a separate control from labTofPosition2. labCoolDownTime_ and
    ''' labFoilPosition2_ pair with their underscore-free names the same way, so the trailing
    ''' underscore decides which label is changed.
    ''' </summary>
    Friend WithEvents labTofPosition2_ As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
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
    Friend WithEvents panE2_5 As System.Windows.Forms.Panel
    Friend WithEvents txtE2_5 As System.Windows.Forms.Label
    Friend WithEvents panE2_4 As System.Windows.Forms.Panel
    Friend WithEvents txtE2_4 As System.Windows.Forms.Label
    Friend WithEvents cmdE2_3 As System.Windows.Forms.Button
    Friend WithEvents cmdE2_2b As System.Windows.Forms.Button
    Friend WithEvents cmdE2_2a As System.Windows.Forms.Button
    Friend WithEvents cmdE2_1 As System.Windows.Forms.Button
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents txtConDevice As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxCL50 As System.Windows.Forms.PictureBox
    Friend WithEvents labTagCounterMax As System.Windows.Forms.Label
    Friend WithEvents labTagCounter As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents labDisplayTypeDevice As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents labStandby As System.Windows.Forms.Label
    Friend WithEvents FirmwareToolStripFirmware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdRC As System.Windows.Forms.Button
    Friend WithEvents chkStaNextCleaning As System.Windows.Forms.CheckBox
    Friend WithEvents FirmwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LamiControlUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labVersionsCheckFW As System.Windows.Forms.Label
    Friend WithEvents ParameterUploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents labVersionsCheckLC As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents radStaSensor8 As System.Windows.Forms.RadioButton
    Friend WithEvents chkFlipL006 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label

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
    Dim sMenuPosition As String

    Private PseudoBuffer As String ' configure as needed for interpretation
    Private sMessage As String  ' Empfangene Meldung


    'Display Status
    Private boCancelExample As Boolean

    ''' <summary>
    ''' Device settings are held as text. Comparing them with the numeric controls or doing
    ''' arithmetic on them needs an explicit conversion. Each String field is Nothing until first
    ''' assigned.
    ''' </summary>
    Private sTemperature As String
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
    Private sTofPosition As String
    Private sTofPosition2 As String
    Private sLamiLengthCorr As String
    Private sHeatingCycle As String
    Private sHeatingOffset As String
    Private sUrefStepperFP As String
    Private sUrefStepperHP As String
    Private sUrefAufwickler As String
    Private sSensorStatus As String
    Private sUrefSensorLS1 As String
    ''' <summary>
    ''' Unlike the String fields around them, the T and R values of each sensor are Decimal. That is
    ''' the type of NumericUpDown.Value, so they pass to and from the numUrefTSensor controls
    ''' without parsing. They hold 0 until assigned.
    ''' </summary>
    Private sUrefTSensorLS1 As Decimal
    Private sUrefRSensorLS1 As Decimal
    Private sUrefSensorLS2 As String
    Private sUrefTSensorLS2 As Decimal
    Private sUrefRSensorLS2 As Decimal
    Private sUrefSensorLS3 As String
    Private sUrefTSensorLS3 As Decimal
    Private sUrefRSensorLS3 As Decimal
    Private sUrefSensorINDEX As String
    Private sUrefTSensorINDEX As Decimal
    Private sUrefRSensorINDEX As Decimal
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
    Private sCtrRetract As String
    Private sCtrLaminate As String
    Private sCtrErrLaminate As String
    Private sCtrErrRFID1 As String
    Private sCtrErrRFID2 As String
    Private sCtrTest As String
#End Region

End Class
