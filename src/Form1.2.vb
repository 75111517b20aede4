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
    Private noEvent As Boolean = True
    ''' <summary>
    ''' The bound is the upper index, so this array holds nine characters, indexes 0 through 8.
    ''' </summary>
    Private aStatus(8) As Char
    Private boF1 As Boolean = False
    Private bDisplaySelLive As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally lets the base form still dispose even when disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
