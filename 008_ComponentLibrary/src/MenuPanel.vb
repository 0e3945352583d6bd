Partial Public Class MenuPanel
    Public Event OnCloseButtonClicked()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Property Caption() As String
        Get
            Caption = Me.PanelTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.PanelTitle.Text = Value
        End Set
    End Property

    Public Sub Close()
        'Raises the close event...when button is clicked.
        CloseButton_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Close and Escape pass Nothing, so sender and e must stay unused.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        'Raises the close event...when button is clicked.
        Dim wasVisible As Boolean = Me.Visible
        Me.Visible = False
        If Not wasVisible Then
            RaiseEvent OnCloseButtonClicked()
        End If
    End Sub

    Private Sub MenuPanel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only fires while the panel itself, not a child control, has focus.
        If e.KeyCode = Keys.Escape Then
            'Raises the close event...when button is clicked.
            CloseButton_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Any hide, including a caller setting Visible to False, notifies listeners; showing does not.
    ''' </summary>
    Private Sub MenuPanel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        'Raises the close event...when visible changed to False.
        If Not Me.Visible Then
            RaiseEvent OnCloseButtonClicked()
        End If
    End Sub

End Class
