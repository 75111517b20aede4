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
    ''' Closes the window if it is open and starts a new one.
    ''' </summary>
    Public Function Fresh() As Form1
        My.MyProject.Forms.Form1.Close()
        My.MyProject.Forms.Form1 = Nothing
        Return Main()
    End Function
End Module
