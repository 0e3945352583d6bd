''' <summary>
''' The drop-down window PopupCalendar and the parts' pickers open under a control: it hosts the
''' content control, closes when focus goes elsewhere or Close is called, and raises
''' DropDownClosed.
''' </summary>
Public Class Popup
    Inherits System.Windows.Forms.ToolStripDropDown

    Private mContent As Control
    Private mParent As Control
    Private mResizable As Boolean
    Private host As ToolStripControlHost

    Public Event DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub New(ByVal content As Control, ByVal parent As Control)
        MyBase.New()
        mContent = content
        mParent = parent
        Me.AutoSize = False
        Me.Padding = Padding.Empty
        Me.Margin = Padding.Empty
        host = New ToolStripControlHost(content)
        host.Padding = Padding.Empty
        host.Margin = Padding.Empty
        host.AutoSize = False
        host.Size = content.Size
        Me.Size = content.Size
        Me.Items.Add(host)
        AddHandler content.SizeChanged, AddressOf Content_SizeChanged
    End Sub

    ''' <summary>
    ''' The popup follows the content's size changes.
    ''' </summary>
    Public Property Resizable() As Boolean
        Get
            Return mResizable
        End Get
        Set(ByVal Value As Boolean)
            mResizable = Value
        End Set
    End Property

    Private Sub Content_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not mResizable Then Exit Sub
        host.Size = mContent.Size
        Me.Size = mContent.Size
    End Sub

    ''' <summary>
    ''' Shows the content below the parent control (above it when the screen has no room below)
    ''' and gives it the focus.
    ''' </summary>
    Public Shadows Sub Show()
        If mParent Is Nothing Then
            MyBase.Show(Control.MousePosition)
        Else
            Dim below As Point = mParent.PointToScreen(New Point(0, mParent.Height))
            Dim screen As Rectangle = Windows.Forms.Screen.FromControl(mParent).WorkingArea
            If below.Y + Me.Height > screen.Bottom Then below.Y = below.Y - mParent.Height - Me.Height
            If mParent.RightToLeft = RightToLeft.Yes Then below.X = below.X + mParent.Width - Me.Width
            MyBase.Show(below)
        End If
        mContent.Focus()
    End Sub

    Protected Overrides Sub OnClosed(ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        MyBase.OnClosed(e)
        RaiseEvent DropDownClosed(Me, e)
    End Sub

End Class
