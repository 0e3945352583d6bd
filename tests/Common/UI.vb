Imports System.Threading

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' All form work of the tests runs on one thread with a message loop, as in the program: Mono's
''' WinForms keeps its windows on the thread that made them.
''' </summary>
Public Module UI

    Private host As Form
    Private ReadOnly ready As New ManualResetEvent(False)

    Private Sub EnsureStarted()
        SyncLock ready
            If host IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    Application.EnableVisualStyles()
                                    host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                    AddHandler host.Shown, Sub() ready.Set()
                                    Dialogs.Start()
                                    Application.Run(host)
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End SyncLock
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        EnsureStarted()
        Dim failure As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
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
