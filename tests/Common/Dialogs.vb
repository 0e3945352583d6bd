''' <summary>
''' Answers the program's modal dialogs in tests: every Class_Library.MessageBox that opens is
''' recorded and closed with Answer; any other modal form is closed by the handler a test sets.
''' </summary>
Public Module Dialogs

    Public Answer As DialogResult = DialogResult.OK
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Called with each other modal form that opens; the test fills it and closes it.</summary>
    Public OnModal As Action(Of Form)

    Private WithEvents timer As Timer
    Private ReadOnly handled As New HashSet(Of Form)

    Friend Sub Start()
        timer = New Timer With {.Interval = 50}
        timer.Start()
    End Sub

    Public Sub Reset()
        SyncLock Messages
            Messages.Clear()
        End SyncLock
        Answer = DialogResult.OK
        OnModal = Nothing
    End Sub

    Public ReadOnly Property Last() As String
        Get
            SyncLock Messages
                Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
            End SyncLock
        End Get
    End Property

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If Not f.Modal OrElse handled.Contains(f) Then Continue For
            Dim box As Class_Library.MessageBox = TryCast(f, Class_Library.MessageBox)
            If box IsNot Nothing Then
                SyncLock Messages
                    Messages.Add(box.Message)
                End SyncLock
                handled.Add(f)
                box.DialogResult = Answer
            ElseIf OnModal IsNot Nothing Then
                handled.Add(f)
                ' Posted, so that this tick ends first and the next ones answer what the handler opens.
                Dim handler As Action(Of Form) = OnModal
                f.BeginInvoke(New MethodInvoker(Sub() handler(f)))
            ElseIf f.InvokeRequired AndAlso f.GetType().Name = "MessageBoxForm" Then
                ' A MsgBox of a thread the program starts itself (a report built on its own thread) is out
                ' of the tests' reach: it is recorded and answered like the program's boxes, so that its
                ' thread ends; a thread left waiting in it reads the window events the UI thread waits for.
                Dim text As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                SyncLock Messages
                    Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                End SyncLock
                handled.Add(f)
                Dim result As DialogResult = Answer
                f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = result))
            End If
        Next
        handled.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
    End Sub

End Module
