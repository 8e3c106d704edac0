Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one thread with a message loop, where the program's default form instances
''' live, and answers the message boxes that the program shows.
''' </summary>
Friend Module Ui
    Private ReadOnly invoker As Control = StartLoop()

    Private Function StartLoop() As Control
        Dim made As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         made = New Control()
                                         Dim handle As IntPtr = made.Handle
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
        Return made
    End Function

    ''' <summary>Runs body on the forms' thread, after closing what an earlier test left open.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        invoker.Invoke(Sub()
                           Try
                               For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   open.Dispose()
                               Next
                               body()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs action, answering each message box it shows with the next answer; returns their texts.</summary>
    Public Function Answering(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim pending As New Queue(Of DialogResult)(answers)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                                               texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                               box.DialogResult = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Pumps messages until done holds, for at most five seconds.</summary>
    Public Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(5)
        While Not done() AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return done()
    End Function
End Module
