' Adds WS_EX_LAYAOUTRTL to the extended style in CreateParams while Mirrored is true, which the
' constructor makes the default, so the native list view lays out right to left. The setter only
' stores the flag, so it takes effect when the handle is next created.
Partial Public Class RTLListView
    Const WS_EX_LAYAOUTRTL As Int32 = &H400000


    Sub New()
        _RTL = True
    End Sub

    Private _RTL As Boolean

    Public Property Mirrored() As Boolean
        Get
            Return _RTL
        End Get
        Set(ByVal Value As Boolean)
            If (_RTL <> Value) Then
                _RTL = Value
            End If
        End Set
    End Property

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As New System.Windows.Forms.CreateParams()
            cp = MyBase.CreateParams
            If (Me.Mirrored) Then
                cp.ExStyle = cp.ExStyle Or WS_EX_LAYAOUTRTL
            End If
            Return cp
        End Get
    End Property

End Class
