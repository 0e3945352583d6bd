''' <summary>
''' The editing column of the parts' grids: a text column whose edit box filters keys by MaskType
''' (as MaskTextBox does), passes its events on (txtKeyDown, txtLeave...), can show a button that
''' raises btnClick (the parts open a picker there) and a calendar for date columns.
''' </summary>
Public Class DataGridTextBoxColumnControl
    Inherits System.Windows.Forms.DataGridTextBoxColumn

#Region "Enums"
    ''' <summary>
    ''' Kinds the parts' forms set; each has the value of the MaskTextBox kind it filters keys as.
    ''' </summary>
    Enum Type
        None = MaskTextBox.Type.None
        Text = MaskTextBox.Type.None
        Txt = MaskTextBox.Type.None
        TextBox = MaskTextBox.Type.None
        NoMask = MaskTextBox.Type.None
        NoSymbol = MaskTextBox.Type.None
        General = MaskTextBox.Type.None
        C_Char = MaskTextBox.Type.None
        Numeric = MaskTextBox.Type.Numeric
        Float = MaskTextBox.Type.Numeric
        C_Float = MaskTextBox.Type.Numeric
        Real = MaskTextBox.Type.Numeric
        Number = MaskTextBox.Type.Numeric
        Num = MaskTextBox.Type.Numeric
        Digit = MaskTextBox.Type.Digit
        Int = MaskTextBox.Type.Digit
        [Integer] = MaskTextBox.Type.Digit
        C_Int = MaskTextBox.Type.Digit
        Money = MaskTextBox.Type.Money
        Currency = MaskTextBox.Type.Money
        CurrencyType = MaskTextBox.Type.Money
        LastSum = MaskTextBox.Type.Money
        MoneyNumeric = MaskTextBox.Type.MoneyNumeric
        MoneyFloat = MaskTextBox.Type.MoneyNumeric
        Float_M = MaskTextBox.Type.MoneyNumeric
        LongDate = MaskTextBox.Type.LongDate
        SmallDate = MaskTextBox.Type.SmallDate
        [Date] = MaskTextBox.Type.LongDate
        C_Date = MaskTextBox.Type.LongDate
        HMTime = MaskTextBox.Type.HMTime
        Time = MaskTextBox.Type.HMTime
    End Enum

    ''' <summary>
    ''' Cell kinds the parts' forms set. UperCase turns typed letters to capitals; the others keep
    ''' the box as it is.
    ''' </summary>
    Enum txtType
        Normal
        Txt
        xText
        mtxt
        General
        Main
        ComponentLib
        sabt
        C_Char
        C_Int
        C_Date
        Int
        num
        NumNext
        [Date]
        xDate
        DateLiableNextColumn
        UperCase
    End Enum
#End Region

#Region "Variables"
    Private mMaskType As Type = Type.None
    Private mCellType As txtType = txtType.Normal
    Private mDefaultValue As String = ""
    Private mMaxFloatLength As Integer
    Private mMaxFixLength As Integer
    Private WithEvents btnMenu As New Button
    Private WithEvents PopupDate As PopupCalendar
    ''' <summary>
    ''' True while the text is set from code (txt, the grid opening a cell): cmbDateTextChanged is
    ''' only for the user's typing and the calendar.
    ''' </summary>
    Private mSetting As Boolean
#End Region

#Region "Events"
    Public Event txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event txtKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event txtLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event txtEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The cell's button was clicked.
    ''' </summary>
    Public Event btnClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The user changed the text of a date cell, by typing or from the calendar.
    ''' </summary>
    Public Event cmbDateTextChanged(ByVal text As String)
#End Region

#Region "properties"
    Public Property MaskType() As Type
        Get
            Return mMaskType
        End Get
        Set(ByVal Value As Type)
            mMaskType = Value
            If Value = Type.HMTime Then TimeBox.Make()
        End Set
    End Property

    Public Property CellType() As txtType
        Get
            Return mCellType
        End Get
        Set(ByVal Value As txtType)
            mCellType = Value
            If Value = txtType.UperCase Then
                Me.TextBox.CharacterCasing = CharacterCasing.Upper
            Else
                Me.TextBox.CharacterCasing = CharacterCasing.Normal
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text the edit box starts with when the cell is empty.
    ''' </summary>
    Public Property DefaultValue() As String
        Get
            Return mDefaultValue
        End Get
        Set(ByVal Value As String)
            mDefaultValue = Value
        End Set
    End Property

    Public Property MaxFloatLength() As Integer
        Get
            Return mMaxFloatLength
        End Get
        Set(ByVal Value As Integer)
            mMaxFloatLength = Value
        End Set
    End Property

    Public Property MaxFixLength() As Integer
        Get
            Return mMaxFixLength
        End Get
        Set(ByVal Value As Integer)
            mMaxFixLength = Value
        End Set
    End Property

    Public Property MaxLength() As Integer
        Get
            Return Me.TextBox.MaxLength
        End Get
        Set(ByVal Value As Integer)
            Me.TextBox.MaxLength = Value
        End Set
    End Property

    ''' <summary>
    ''' The text of the edit box.
    ''' </summary>
    Public Property txt() As String
        Get
            Return Me.TextBox.Text
        End Get
        Set(ByVal Value As String)
            mSetting = True
            Try
                Me.TextBox.Text = Value
            Finally
                mSetting = False
            End Try
        End Set
    End Property
#End Region

#Region "methodes"
    Public Sub New()
        MyBase.New()
        AddHandler Me.TextBox.KeyDown, AddressOf TextBox_KeyDown
        AddHandler Me.TextBox.KeyPress, AddressOf TextBox_KeyPress
        AddHandler Me.TextBox.Leave, AddressOf TextBox_Leave
        AddHandler Me.TextBox.Enter, AddressOf TextBox_Enter
        AddHandler Me.TextBox.TextChanged, AddressOf TextBox_TextChanged
        btnMenu.Text = "..."
        btnMenu.Visible = False
        btnMenu.TabStop = False
        btnMenu.FlatStyle = FlatStyle.Flat
    End Sub

    Private ReadOnly Property IsDate() As Boolean
        Get
            Return mMaskType = Type.LongDate Or mMaskType = Type.SmallDate
        End Get
    End Property

    Protected Overloads Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal displayText As String, ByVal cellIsVisible As Boolean)
        mSetting = True
        Try
            MyBase.Edit(source, rowNum, bounds, [readOnly], displayText, cellIsVisible)
            If Me.TextBox.Text = "" AndAlso mDefaultValue <> "" AndAlso Not ([readOnly] Or Me.ReadOnly) Then
                Me.TextBox.Text = mDefaultValue
            End If
        Finally
            mSetting = False
        End Try
        ' The button shows only where a form handles btnClick.
        If btnClickEvent Is Nothing Or Not cellIsVisible Or [readOnly] Or Me.ReadOnly Then
            btnMenu.Visible = False
            Exit Sub
        End If
        Dim grid As DataGrid = Me.DataGridTableStyle.DataGrid
        If btnMenu.Parent Is Nothing Then grid.Controls.Add(btnMenu)
        Dim w As Integer = Math.Min(18, bounds.Width \ 2)
        If grid.RightToLeft = RightToLeft.Yes Then
            btnMenu.Bounds = New Rectangle(bounds.Left, bounds.Top, w, bounds.Height)
        Else
            btnMenu.Bounds = New Rectangle(bounds.Right - w, bounds.Top, w, bounds.Height)
        End If
        btnMenu.Visible = True
        btnMenu.BringToFront()
    End Sub

    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        btnMenu.Visible = False
        Return MyBase.Commit(dataSource, rowNum)
    End Function

    Protected Overrides Sub Abort(ByVal rowNum As Integer)
        btnMenu.Visible = False
        MyBase.Abort(rowNum)
    End Sub

    Protected Overrides Sub ConcedeFocus()
        btnMenu.Visible = False
        MyBase.ConcedeFocus()
    End Sub

    Private Sub btnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        RaiseEvent btnClick(Me, e)
    End Sub

    ''' <summary>
    ''' Opens the calendar under the edit box of a date column; the chosen date goes into the box.
    ''' </summary>
    Sub DropDownCalendar()
        If Not IsDate Or Me.ReadOnly Then Exit Sub
        PopupDate = New PopupCalendar(Me.TextBox, Me.TextBox.Text)
    End Sub

    Private Sub PopupDate_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupDate.Closed
        If PopupDate.result AndAlso PopupDate.SelectedLongDate <> "" Then
            If mMaskType = Type.SmallDate Then
                Me.TextBox.Text = PopupDate.SelectedSmallDate
            Else
                Me.TextBox.Text = PopupDate.SelectedLongDate
            End If
        End If
        PopupDate.Dispose()
    End Sub

    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If mMaskType = Type.HMTime And e.KeyCode = Keys.Delete Then TimeBox.Press(Me.TextBox, e)
        RaiseEvent txtKeyDown(Me, e)
    End Sub

    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent txtLeave(Me, e)
    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent txtEnter(Me, e)
    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsDate And Not mSetting Then RaiseEvent cmbDateTextChanged(Me.TextBox.Text)
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If mMaskType = Type.HMTime And (Asc(e.KeyChar) >= 32 Or Asc(e.KeyChar) = 8) Then
            TimeBox.Press(Me.TextBox, e)
        ElseIf Not KeyAllowed(e.KeyChar) Then
            e.Handled = True
        End If
        RaiseEvent txtKeyPress(Me, e)
    End Sub

    ''' <summary>
    ''' The key filter of the column's kind: control keys always pass; Numeric kinds take digits,
    ''' one dot and a leading minus within MaxFixLength / MaxFloatLength (0 = no limit), Digit and
    ''' Money kinds digits only, dates digits and '/' (times are typed through TimeBox).
    ''' </summary>
    Private Function KeyAllowed(ByVal key As Char) As Boolean
        If Asc(key) < 32 Then Return True
        Dim box As TextBox = Me.TextBox
        Select Case CType(mMaskType, MaskTextBox.Type)
            Case MaskTextBox.Type.Numeric, MaskTextBox.Type.MoneyNumeric
                Dim newText As String = box.Text.Substring(0, box.SelectionStart) & key & box.Text.Substring(box.SelectionStart + box.SelectionLength)
                If key = "-"c Then Return box.SelectionStart = 0 And InStr(box.Text, "-") = 0
                If key = "."c Then Return InStr(box.Text, ".") = 0
                If Not Char.IsDigit(key) Then Return False
                Dim dot As Integer = InStr(newText, ".")
                If dot > 0 And mMaxFloatLength > 0 AndAlso newText.Length - dot > mMaxFloatLength Then Return False
                Dim fix As Integer = IIf(dot > 0, dot - 1, newText.Length)
                If mMaxFixLength > 0 AndAlso fix > mMaxFixLength Then Return False
                Return True
            Case MaskTextBox.Type.Digit, MaskTextBox.Type.Money
                Return Char.IsDigit(key)
            Case MaskTextBox.Type.LongDate, MaskTextBox.Type.SmallDate
                Return Char.IsDigit(key) Or key = "/"c
        End Select
        Return True
    End Function

    ''' <summary>
    ''' A time box that is never shown. A time cell's digits, Backspace and Delete go through it as
    ''' through the form's time boxes: the "__:__" mask is filled position by position with the
    ''' colon kept, and an out-of-range time is refused. A cell not in the mask's shape starts
    ''' from the blank mask.
    ''' </summary>
    Private Class TimeBox
        Inherits MaskTextBox
        Private Shared box As TimeBox

        ''' <summary>
        ''' Made with the first time column, as the form is made: a MaskTextBox asks the access check
        ''' as it is made, and typing should not.
        ''' </summary>
        Shared Sub Make()
            If box IsNot Nothing Then Exit Sub
            box = New TimeBox With {.MaskType = MaskTextBox.Type.HMTime}
            box.Timer.Enabled = False
        End Sub

        Shared Sub Press(ByVal cell As TextBox, ByVal e As EventArgs)
            If cell.Text.Length <> 5 Then cell.Text = "__:__" : cell.SelectAll()
            box.Text = cell.Text
            box.Select(cell.SelectionStart, cell.SelectionLength)
            If TypeOf e Is KeyEventArgs Then box.OnKeyDown(CType(e, KeyEventArgs)) Else box.OnKeyPress(CType(e, KeyPressEventArgs))
            cell.Text = box.Text
            cell.Select(box.SelectionStart, 0)
        End Sub
    End Class
#End Region

End Class
