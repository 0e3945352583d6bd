' Wraps a MaskTextBox with a flat-drawn drop button; for SmallDate and LongDate masks it adds a
' PopupCalendar whose choice is written back when it closes. Text, BackColor, MaskType and
' MaxLength pass straight through to MaskTextBox1. Clicking the button strip, or pressing Down,
' Space or Enter under the conditions in the key handler, goes through btnMenuClick, which opens
' the calendar and raises DropDown. A 20 ms timer and window messages call UpdateState, which sets
' the shared state field and repaints only when it changes. The paint message then draws the
' button, arrow, border and text over the base painting using that state.
Partial Public Class PopupComboBox
    Enum styles
        FlatBlue = 0
        FlatGreen = 1
        FlatOrange = 2
        FlatBrown = 3
        FlatOlive = 4
        ' Style names the parts' forms set; StyleColor draws each with the colour its name gives, others as FlatBlue. Keep in step with MaskTextBox.styles.
        [Button_ComboBox]
        [Code]
        [Combo]
        [ComboStyle]
        [Control]
        [dec_int_2]
        [Default]
        [EnableNoBorder]
        [Encart]
        [flag]
        [Flat]
        [Flat2]
        [flat_]
        [FlatCombo]
        [FlatExtend]
        [FlatStyle]
        [generic]
        [HighLight]
        [Hover]
        [isFlat]
        [List]
        [MetroBlue]
        [Microsoft]
        [Mosazi]
        [Normal]
        [Novel]
        [Ocean]
        [Offic]
        [Office]
        [Office2003]
        [Office2007]
        [OfficeXP]
        [One]
        [PopMod_XP]
        [PopupUpDown]
        [SILVER]
        [SmartFrame]
        [Smoke3D]
        [SO2007Silver]
        [Standard]
        [style02]
        [Style1]
        [Style2]
        [style3]
        [Sunken]
        [System]
        [UltraFlat]
        [Ver]
        [VS2005]
        [Win_XP]
        [WindowsFrom]
        [WindowsVista]
        [WindowsXP]
        [Words]
        [XP]
        [xpComboStyle]
        [yekTaraf]
        [yellow]
    End Enum
    Enum states
        normal = 0
        focused = 1
        dropeddown = 2
        disabled = 3
    End Enum

    Private style As styles = styles.FlatBlue
    Private state As states = states.normal

    Private BorderPen As Pen
    Private ArrowBrush As Brush
    Private ButtonBrush As Brush
    Private TextBrush As Brush

    Private MainRect As Rectangle
    Private ButtonSurRect As Rectangle
    Private ButtonRect As Rectangle

    Private pntArrow(2) As PointF
    Private VerticalMiddle As Integer
    Private ArrowPath As New Drawing2D.GraphicsPath

    Private TextLocation As PointF
    Private g As Graphics

#Region " Mask Text "
    Dim mReadOnly As Boolean = False
    Dim mMoveWithEnter As Boolean = False

    Overrides Property Text() As String
        Get
            Return MaskTextBox1.Text
        End Get
        Set(ByVal Value As String)
            MaskTextBox1.Text = Value
        End Set
    End Property

    Overrides Property BackColor() As Color
        Get
            Return MaskTextBox1.BackColor
        End Get
        Set(ByVal Value As Color)
            MaskTextBox1.BackColor = Value
        End Set
    End Property

    Property MaskType() As MaskTextBox.Type
        Get
            Return MaskTextBox1.MaskType
        End Get
        Set(ByVal Value As MaskTextBox.Type)
            MaskTextBox1.MaskType = Value
        End Set
    End Property

    Public Property MaxLength() As Integer
        Get
            Return MaskTextBox1.MaxLength
        End Get
        Set(ByVal Value As Integer)
            MaskTextBox1.MaxLength = Value
        End Set
    End Property

    ''' <summary>
    ''' ReadOnly disables the inner text box and makes btnMenuClick and DropDownCalendar return
    ''' early, so no calendar opens and no DropDown event is raised.
    ''' </summary>
    Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal Value As Boolean)
            MaskTextBox1.Enabled = Not Value
            mReadOnly = Value
        End Set
    End Property

    ''' <summary>
    ''' When set, Enter moves focus to the next control in the parent's tab order instead of opening
    ''' the drop-down.
    ''' </summary>
    Property MoveWithEnter() As Boolean
        Get
            Return mMoveWithEnter
        End Get
        Set(ByVal Value As Boolean)
            mMoveWithEnter = Value
        End Set
    End Property

    Private WithEvents PopupDate As PopupCalendar

    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

    Sub New()
        MyBase.New()
        CheckAccess.Check()
        InitializeComponent()
        ' Polls every 20 ms so that changes which send this control no message, such as the
        ' pointer moving away, still reach UpdateState.
        Timer.Interval = 20
        Timer.Enabled = True
        ' The inner text box draws no border; the outer frame comes from the paint handling in
        ' WndProc.
        MaskTextBox1.bDrawBorder = False
    End Sub

    Event DropDown As DropDownEventHandler
    Delegate Sub DropDownEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Opens the drop-down from code; unlike btnMenuClick it does not test Enabled, and it raises
    ''' DropDown with Me as sender even when the mask is not a date.
    ''' </summary>
    Sub DropDownCalendar()
        If Me.ReadOnly Then Exit Sub
        If Me.MaskType = MaskTextBox.Type.SmallDate Or Me.MaskType = MaskTextBox.Type.LongDate Then
            PopupDate = New PopupCalendar(MaskTextBox1, Me.MaskTextBox1.Text)
        End If
        RaiseEvent DropDown(Me, Nothing)
    End Sub

    Private Sub PopupDate_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupDate.Closed
        ' result is tested first, so closing the calendar without a choice leaves Text and Tag
        ' unchanged, while the calendar is disposed either way.
        If PopupDate.result Then
            ' The full date goes to Tag and the mask-specific form to Text; an empty selection for
            ' the current mask changes neither.
            If Not PopupDate.SelectedSmallDate = "" And Me.MaskType = MaskTextBox.Type.SmallDate Then
                Me.Tag = PopupDate.SelectedFullDate
                MaskTextBox1.Text = PopupDate.SelectedSmallDate
            ElseIf Not PopupDate.SelectedLongDate = "" And Me.MaskType = MaskTextBox.Type.LongDate Then
                Me.Tag = PopupDate.SelectedFullDate
                MaskTextBox1.Text = PopupDate.SelectedLongDate
            End If
        End If
        PopupDate.Dispose()

    End Sub
    ''' <summary>
    ''' Shared path for mouse and key drop-downs: it creates a calendar only for SmallDate and
    ''' LongDate masks and passes the caller's sender and event args on to DropDown.
    ''' </summary>
    Private Sub btnMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ReadOnly Or Not Me.Enabled Then Exit Sub
        If Me.MaskType = MaskTextBox.Type.SmallDate Or Me.MaskType = MaskTextBox.Type.LongDate Then
            PopupDate = New PopupCalendar(MaskTextBox1, Me.MaskTextBox1.Text)
        End If
        RaiseEvent DropDown(sender, e)
    End Sub
    Private Sub btnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If Me.ReadOnly Or Not Me.Enabled Then Exit Sub
        ' The button strip starts at x 0 and is Width minus the text box width wide; e.g. Width
        ' 120 with a 100-pixel text box gives a 20-pixel strip, and clicks outside it do nothing.
        Dim btnRect As New Rectangle(0, 0, Me.Width - MaskTextBox1.Width, Me.Height)
        If btnRect.Contains(Me.PointToClient(MousePosition)) Then
            btnMenuClick(sender, e)
        End If

    End Sub

    Event KeyDown As KeyDownEventHandler
    Delegate Sub KeyDownEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Private Sub MaskTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskTextBox1.KeyDown
        ' And binds tighter than Or, so Down always opens the drop-down, while Space does so only
        ' when the text is empty.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Space And MaskTextBox1.Text = "" Then
            e.Handled = True
            btnMenuClick(sender, e)
        ElseIf e.KeyCode = Keys.Enter AndAlso MoveWithEnter = False AndAlso MaskTextBox1.Text = "" Then
            e.Handled = True
            btnMenuClick(sender, e)
        ElseIf e.KeyCode = Keys.Enter AndAlso mMoveWithEnter Then
            Dim nextCtl As Control = Me.Parent.GetNextControl(Me, True)
            If nextCtl IsNot Nothing Then nextCtl.Focus()
        Else
            RaiseEvent KeyDown(Me, e)
        End If
    End Sub

    Sub SelectAll()
        MaskTextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Takes the leading characters of Text as the year: two for SmallDate, four for LongDate, and
    ''' an empty string for any other mask.
    ''' </summary>
    ReadOnly Property Year() As String
        Get
            If Me.MaskType = MaskTextBox.Type.SmallDate Then
                Return Me.Text.Substring(0, 2)
            ElseIf Me.MaskType = MaskTextBox.Type.LongDate Then
                Return Me.Text.Substring(0, 4)
            End If
            Return ""
        End Get
    End Property

    Private Sub MaskTextBox1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskTextBox1.Resize
        ' Keeps the control two pixels taller than the inner text box; the comparison avoids
        ' setting Height when it already matches.
        If Me.Height <> MaskTextBox1.Height + 2 Then
            Me.Height = MaskTextBox1.Height + 2
        End If
    End Sub
    Private Sub MaskTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskTextBox1.TextChanged
        ' Re-raised with Me as sender, so handlers see this control rather than MaskTextBox1.
        RaiseEvent TextChanged(Me, e)
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        Select Case m.Msg
            ' 15 is the Win32 paint message; after base painting the whole face is cleared, white
            ' when enabled and the system control colour when disabled, then redrawn in the order
            ' button, arrow, border, text.
            Case 15
                g = Me.CreateGraphics
                If Me.Enabled Then
                    g.Clear(Color.White)
                Else
                    g.Clear(Color.FromName("control"))
                End If
                DrawButton(g)
                DrawArrow(g)
                DrawBorder(g)
                DrawText(g)
                g.Dispose()
            ' Focus and mouse messages trigger a state check, so hover and focus changes repaint
            ' without waiting for the next timer tick.
            Case 7, 8, 7, 8, &H200, &H2A3
                UpdateState()
        End Select
    End Sub

    Private Sub FlatComboBox_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        UpdateState()
    End Sub

    Public WithEvents Timer As New System.Windows.Forms.Timer
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        UpdateState()
    End Sub

    ''' <summary>
    ''' Hovering over the client area and focus in the text box both count as focused, and disabled
    ''' overrides both. Invalidate runs only on a change, so the 20 ms timer does not force constant
    ''' repaints.
    ''' </summary>
    Private Sub UpdateState()
        Dim previous As states = state

        If Me.Enabled = True Then
            If Me.ClientRectangle.Contains(Me.PointToClient(MousePosition)) Then
                state = states.focused
            ElseIf MaskTextBox1.Focused = True Then
                state = states.focused
            Else
                state = states.normal
            End If
        Else
            state = states.disabled
        End If

        If state <> previous Then Me.Invalidate()

    End Sub

    Public Property FlatComboStyle() As styles
        Get
            Return style
        End Get
        Set(ByVal Value As styles)
            style = Value
            ' Passes the same value to the inner MaskTextBox, whose styles list is kept in step
            ' with this one.
            MaskTextBox1.FlatComboStyle = Value
        End Set
    End Property

    Sub DrawArrow(ByVal g As Graphics)

        ' The previous brush is disposed before each paint makes a new one.
        If ArrowBrush IsNot Nothing Then ArrowBrush.Dispose()
        Select Case state
            Case states.normal
                ArrowBrush = New SolidBrush(Color.Black)
            Case states.focused
                ArrowBrush = New SolidBrush(Color.Black)
            Case states.dropeddown
                ArrowBrush = New SolidBrush(Color.Black)
            Case states.disabled
                ArrowBrush = New SolidBrush(Color.DarkGray)
        End Select

        ' m is the centre of the button strip; / yields a Double, and converting it to Integer
        ' rounds half to even, e.g. (121 - 100) / 2 = 10.5 becomes 10. Three 3×3 dots are then
        ' drawn at x m-7, m-3 and m+1, starting at half the height.
        Dim m As Integer = (Me.Width - MaskTextBox1.Width) / 2
        Dim ArrowTop As Integer = Me.Height / 2
        g.FillPie(ArrowBrush, New Rectangle(m - 7, ArrowTop, 3, 3), 0, 360)
        g.FillPie(ArrowBrush, New Rectangle(m - 3, ArrowTop, 3, 3), 0, 360)
        g.FillPie(ArrowBrush, New Rectangle(m + 1, ArrowTop, 3, 3), 0, 360)

    End Sub

    Sub DrawText(ByVal g As Graphics)
    End Sub

End Class
