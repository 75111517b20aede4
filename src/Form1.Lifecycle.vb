' Prepares the main window at startup and releases the serial port when it closes. Load fills the
' port and baud selectors from saved settings, resets every field and forces the disconnected
' state, then puts all pages on one spot and opens the Connection page. Menu handlers hand off to
' the firmware form and the parameter upload.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public boConnected As Boolean = False
    Public boPasswordAdmin As Boolean = False
    Public boPasswordService As Boolean = False
    Public _LXS_VERSION As Boolean = False
    Public _L006_VERSION As Boolean = False
    Public _L201_VERSION As Boolean = False
    Public _CL50_VERSION As Boolean = False
    Private boError As Boolean = False
    Private boTasteRefresh As Boolean = False
    ''' <summary>
    ''' Starts True and is cleared only as the last step of Load, so it is True for the whole of
    ''' startup.
    ''' </summary>
    Private noEvent As Boolean = True
    ''' <summary>
    ''' VB sizes arrays by upper bound, so this holds nine chars, indices 0 to 8.
    ''' </summary>
    Private aStatus(8) As Char
    Private boF1 As Boolean = False
    Private bDisplaySelLive As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the ports present when the form loads are listed.
        myPort = IO.Ports.SerialPort.GetPortNames()
        cmbCOM.Items.AddRange(myPort)
        cmbCOM.Text = My.Settings.dynComPort
        cmbBaud.Text = My.Settings.dynBaudrate

        InitFields.SetValueDefault()
        InitFields.SetFieldDefault()
        InitFields.SetFieldColor(Color.Gray)
        ' Nothing is unsaved yet, so the disconnected state is set without its EEPROM warning.
        cmdSave.Enabled = False
        cmdDisconnect_Click(sender, e)

        ' The pages lie where the designer left them; each is shown in the page area.
        For Each pan As Panel In {panConnection, panSettings, panDevice, panSetup, panSensors, panTest, panSystem, panControl, panExample}
            ' Every page, panSystem included, ends up at panSystem's position.
            pan.Location = panSystem.Location
        Next
        SelectMenu("Connection")
        noEvent = False
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Close runs only when the port is open.
        If SerialPort1.IsOpen Then SerialPort1.Close()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click, BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FirmwareUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FirmwareUpdateToolStripMenuItem.Click
        Form5_FW.Show()
    End Sub

    Private Sub ParameterUploadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParameterUploadToolStripMenuItem.Click
        Parameterlist.ParameterUpload()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
