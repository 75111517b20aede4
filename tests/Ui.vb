''' <summary>
''' Runs every test body on one thread of its own, where the program's default Form1 lives, as the
''' program itself keeps it on its main thread.
''' </summary>
Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly UiThread As System.Threading.Thread = StartThread()

    Private Function StartThread() As System.Threading.Thread
        Dim t As New System.Threading.Thread(Sub()
                                                 For Each body In Work.GetConsumingEnumerable()
                                                     body()
                                                 Next
                                             End Sub)
        t.IsBackground = True
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New System.Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         ' A failed test leaves no other window open for the next one.
                         For Each open In Application.OpenForms.Cast(Of Form).Where(Function(o) o IsNot My.MyProject.Forms.Form1).ToList()
                             open.Close()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(90)) Then Throw New TimeoutException("the test body did not end")
        If failure IsNot Nothing Then System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' The program's window, shown as the program shows it.
    ''' </summary>
    Public Function Main() As Form1
        Dim f As Form1 = My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' The pseudo-terminal of each laminator stand-in that run.sh starts; NONE has nothing behind it.
    ''' </summary>
    Public Function Port(model As String) As String
        Return "/dev/ttyUSB" & CStr(Array.IndexOf({"L201", "CL50", "LXS", "L006", "OLM", "X100", "", "", "", "NONE"}, model))
    End Function

    ''' <summary>
    ''' What the stand-in behind the port received, one command a line.
    ''' </summary>
    Public Function Received(model As String) As String()
        Dim log = IO.Path.Combine(Folder(model), "received.log")
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), New String() {})
    End Function

    Public Sub ForgetReceived(model As String)
        IO.File.Delete(IO.Path.Combine(Folder(model), "received.log"))
    End Sub

    ''' <summary>
    ''' Puts a file such as "card", "jam" or "mute" where the stand-in looks for it, with the text
    ''' given; Nothing takes it away.
    ''' </summary>
    Public Sub Give(model As String, name As String, Optional text As String = "")
        Dim file = IO.Path.Combine(Folder(model), name)
        If text Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, text)
    End Sub

    Private Function Folder(model As String) As String
        Return "/tmp/lamicontrol/" & IO.Path.GetFileName(Port(model))
    End Function

    ''' <summary>
    ''' Opens the Connection page and connects to the stand-in of the model, as a user does, with
    ''' the service or administrator rights given (they count when connecting).
    ''' </summary>
    Public Function Connect(model As String, Optional service As Boolean = False, Optional admin As Boolean = False) As Form1
        Dim f = Main()
        f.menuConnection.PerformClick()
        If f.cmdDisconnect.Enabled Then
            Using New Answer(DialogResult.OK)
                f.cmdDisconnect.PerformClick()
            End Using
        End If
        f.cmbCOM.Text = Port(model)
        f.boPasswordService = service
        f.boPasswordAdmin = admin
        f.cmdConnect.PerformClick()
        f.boPasswordService = False
        f.boPasswordAdmin = False
        Return f
    End Function

    ''' <summary>
    ''' Runs an action once, after a while, inside whatever loop the program is running then.
    ''' </summary>
    Public Sub Later(milliseconds As Integer, action As Action)
        Dim timer As New Timer With {.Interval = milliseconds}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Holds the mouse button down on a control, or lets it go.
    ''' </summary>
    Public Sub Press(c As Control)
        Mouse(c, "OnMouseDown")
    End Sub

    Public Sub Release(c As Control)
        Mouse(c, "OnMouseUp")
    End Sub

    Private Sub Mouse(c As Control, name As String)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        ' A hand on the mouse takes a moment before it does anything else.
        System.Threading.Thread.Sleep(100)
    End Sub

    ''' <summary>
    ''' While it lasts, answers each modal dialog that opens with the given result and keeps the
    ''' message boxes' texts.
    ''' </summary>
    Public Class Answer
        Implements IDisposable

        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly Result As DialogResult
        Private ReadOnly Ticker As New Timer With {.Interval = 100}

        Public Sub New(result As DialogResult)
            Me.Result = result
            AddHandler Ticker.Tick, AddressOf Tick
            Ticker.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs)
            For Each open As Form In Application.OpenForms
                If open.Modal Then
                    Dim text = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Texts.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                    open.DialogResult = Result
                    Exit For
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Ticker.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Closes the window if it is open and starts a new one.
    ''' </summary>
    Public Function Fresh() As Form1
        My.MyProject.Forms.Form1.Close()
        My.MyProject.Forms.Form1 = Nothing
        Return Main()
    End Function
End Module
