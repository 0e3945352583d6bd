Imports System.Threading

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' All form work of the tests runs on one thread with a message loop, as in the program: Mono's
''' WinForms keeps its windows on the thread that made them.
''' </summary>
Public Module UI

    Private host As Form
    Private ReadOnly startLock As New Object
    ''' <summary>A window of the loop's thread that no Application.Exit closes, and the thread itself.</summary>
    Private waker As Control
    Private loopThread As Thread
    ''' <summary>What a window event threw during the running action (Application.ThreadException).</summary>
    Private unhandled As Exception

    Private Sub EnsureStarted()
        SyncLock startLock
            ' A form that ends the program (Application.Exit) ends this loop too: a new one starts.
            If host IsNot Nothing AndAlso host.IsHandleCreated AndAlso Not host.IsDisposed Then Return
            ' Only one thread may read the X events: Mono's loops on two threads take each other's events,
            ' and a window waiting for its own (a DataGrid scrolling waits for NoExpose) waits until the
            ' watchdog (mono/mono#20598). The loop of the closed form is told to end before a new one starts.
            If loopThread IsNot Nothing AndAlso loopThread.IsAlive Then
                Try
                    If waker IsNot Nothing AndAlso waker.IsHandleCreated Then waker.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                Catch ex As Exception
                End Try
                loopThread.Join(TimeSpan.FromSeconds(10))
            End If
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Application.EnableVisualStyles()
                                    ' An event that throws (a form's Load) fails the running test; without a handler
                                    ' Mono closes every window (Application.Exit) and the loop with them. Only what
                                    ' went through the program's own code counts (OwnCode).
                                    AddHandler Application.ThreadException, Sub(sender, e) If OwnCode(e.Exception) Then unhandled = e.Exception
                                    Dim w As New Control
                                    w.CreateControl()
                                    waker = w
                                    Dim f As New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                    AddHandler f.Shown, Sub()
                                                            host = f
                                                            ready.Set()
                                                        End Sub
                                    Dialogs.Start()
                                    Application.Run(f)
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            loopThread = t
            ready.WaitOne()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Whether a frame of the program's own code (not of mscorlib or the GAC's framework) is on the
    ''' exception's stack or an inner one's. A form that shows its report from a thread of its own
    ''' (J139, J140) has Mono's X11 driver handle windows of two threads at once, and its own lists
    ''' then race and throw with only the framework's frames: no fault of a job.
    ''' </summary>
    Private Function OwnCode(ByVal ex As Exception) As Boolean
        While ex IsNot Nothing
            For Each f As StackFrame In If(New StackTrace(ex).GetFrames(), New StackFrame() {})
                Dim a As Reflection.Assembly = If(f.GetMethod Is Nothing, GetType(Object).Assembly, f.GetMethod.Module.Assembly)
                If Not a.GlobalAssemblyCache And a IsNot GetType(Object).Assembly Then Return True
            Next
            ex = ex.InnerException
        End While
        Return False
    End Function

    ''' <summary>
    ''' Runs the action on the UI thread and rethrows what it throws. An action still running after
    ''' two minutes (a window left waiting for an answer) fails its test: its modal windows are
    ''' closed, and where even that doesn't free the thread, the next test gets a new UI thread.
    ''' </summary>
    Public Sub Run(ByVal action As Action)
        EnsureStarted()
        Dim h As Form = host
        If Not h.InvokeRequired Then
            action()
            Return
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        unhandled = Nothing
        h.BeginInvoke(New MethodInvoker(Sub()
                                            Try
                                                action()
                                            Catch ex As Exception
                                                failure = ex
                                            Finally
                                                PauseHiddenPolling()
                                                done.Set()
                                            End Try
                                        End Sub))
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then
            h.BeginInvoke(New MethodInvoker(Sub()
                                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                                    If f.Modal Then f.DialogResult = DialogResult.Cancel
                                                Next
                                            End Sub))
            If Not done.WaitOne(TimeSpan.FromSeconds(15)) Then
                SyncLock startLock
                    If host Is h Then host = Nothing
                End SyncLock
            End If
            Throw New TimeoutException("The test's window work did not finish within two minutes.")
        End If
        If unhandled IsNot Nothing Then Throw New Exception("a window event threw: " & unhandled.Message & If(failure Is Nothing, "", " (then: " & failure.Message & ")"), unhandled)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The boxes whose polling is paused while they can't be seen.</summary>
    Private ReadOnly paused As New List(Of Control)

    ''' <summary>
    ''' Component_Library's MaskTextBox and PopupComboBox poll the mouse every 20 ms to choose how they are
    ''' drawn; under Mono each tick asks the X server twice. The program keeps many that are never shown
    ''' (the dialogs a form makes with itself) or no longer shown, and their ticks add up test after test
    ''' until a test spends seconds in them. While a box can't be seen its polling is paused; it goes on
    ''' as soon as the box is shown (VisibleChanged), so what is drawn stays the same.
    ''' </summary>
    Private Sub PauseHiddenPolling()
        Try
            For Each c As Control In paused.ToArray
                If c.IsDisposed OrElse c.Visible Then ResumePolling(c, EventArgs.Empty)
            Next
            Dim bf As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance
            Dim xplat As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
            If xplat Is Nothing Then Return
            Dim driver As Object = xplat.GetField("driver", bf).GetValue(Nothing)
            Dim threadQueue As Reflection.MethodInfo = driver.GetType().GetMethod("ThreadQueue", bf)
            If threadQueue Is Nothing Then Return
            Dim queue As Object = threadQueue.Invoke(driver, New Object() {Thread.CurrentThread})
            Dim timers As ArrayList = TryCast(queue.GetType().GetField("timer_list", bf).GetValue(queue), ArrayList)
            Dim tick As Reflection.FieldInfo = GetType(System.Windows.Forms.Timer).GetField("Tick", bf)
            If timers Is Nothing OrElse tick Is Nothing Then Return
            For Each t As System.Windows.Forms.Timer In timers.ToArray
                Dim handler As [Delegate] = TryCast(tick.GetValue(t), [Delegate])
                Dim c As Control = If(handler Is Nothing, Nothing, TryCast(handler.Target, Control))
                If c Is Nothing OrElse c.IsDisposed OrElse c.Visible OrElse paused.Contains(c) Then Continue For
                If PollTimer(c) IsNot t Then Continue For
                t.Enabled = False
                paused.Add(c)
                AddHandler c.VisibleChanged, AddressOf ResumePolling
            Next
        Catch ex As Exception
            ' Mono's timer list not found as expected: everything keeps polling.
        End Try
    End Sub

    Private Function PollTimer(ByVal c As Control) As System.Windows.Forms.Timer
        If TypeOf c Is Component_Library.MaskTextBox Then Return CType(c, Component_Library.MaskTextBox).Timer
        If TypeOf c Is Component_Library.PopupComboBox Then Return CType(c, Component_Library.PopupComboBox).Timer
        Return Nothing
    End Function

    Private Sub ResumePolling(ByVal sender As Object, ByVal e As EventArgs)
        Dim c As Control = CType(sender, Control)
        If c.IsDisposed Then
            paused.Remove(c)
        ElseIf c.Visible Then
            RemoveHandler c.VisibleChanged, AddressOf ResumePolling
            paused.Remove(c)
            PollTimer(c).Enabled = True
        End If
    End Sub

    Public Function Run(Of T)(ByVal func As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = func())
        Return result
    End Function

    ''' <summary>Lets queued window messages (Load, Shown, timers) run.</summary>
    Public Sub Pump(Optional ByVal times As Integer = 5)
        For i As Integer = 1 To times
            Application.DoEvents()
        Next
    End Sub

End Module
