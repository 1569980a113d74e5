Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's steps on one thread with a message loop, as the program's forms and timers need.
''' </summary>
Module UiThread
    Private ReadOnly Marshaller As Control = StartLoop()

    Private Function StartLoop() As Control
        Dim ready As New ManualResetEvent(False)
        Dim target As Control = Nothing
        Dim loopThread As New Thread(Sub()
                                         target = New Control()
                                         target.CreateControl()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
        Return target
    End Function

    ''' <summary>Runs the steps on the loop's thread; what they throw is thrown here.</summary>
    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Marshaller.Invoke(Sub()
                              Try
                                  steps()
                              Catch ex As Exception
                                  failure = ex
                              End Try
                          End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the forms' timers and events run for the given time.</summary>
    Sub Pump(ByVal milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Runs the steps and closes the message box they show; returns its text, Nothing when none shows.</summary>
    Function MessageShownBy(ByVal steps As Action) As String
        Dim message As String = Nothing
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                                        message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        steps()
        closer.Dispose()
        Return message
    End Function

    ''' <summary>Calls a Protected or Private method of an object, as its own events would.</summary>
    Sub CallInside(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>The one lock window of the given kind that is open.</summary>
    Function OpenLock(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' The program's main window as the program makes it: a new default instance of the form main, shown.
    ''' </summary>
    Function StartMain() As Elite_Desktop_Lock_2.main
        For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
            open.Dispose()
        Next
        Elite_Desktop_Lock_2.My.MyProject.Forms.main = Nothing
        Dim main = Elite_Desktop_Lock_2.My.MyProject.Forms.main
        main.Show()
        Pump(50)
        Return main
    End Function
End Module
