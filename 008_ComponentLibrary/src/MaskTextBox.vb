' A TextBox that filters and rewrites keystrokes for one chosen kind of input: free numbers with
' limits on integer and fraction digits, plain digits, fixed-position dates "____/__/__", times
' "__:__", and money that regroups digits into threes with commas. KeyPress routes each character
' to a per-kind filter, which either lets the character through or edits Text itself and returns 0
' so the TextBox inserts nothing. KeyDown handles Delete, the thousand shortcuts and Enter,
' TextChanged regroups money after every change, and Leave checks dates and number ranges and
' takes focus back when one fails. The blank mask recorded when MaskType is set is the template
' that Backspace and Delete copy placeholders from, so MaskType must be set before date or time
' typing. A 20 ms timer and window messages keep a hover/focus/disabled state, and each paint
' message clears the client area before calling DrawBorder and DrawText.
#Region "Region"

Imports System.ComponentModel
Imports System.Text.RegularExpressions

#End Region

Public Class MaskTextBox
    Inherits TextBox


#Region "Enums"
    ''' <summary>
    ''' The kind chosen here selects the KeyPress filter. SmallDate is switched to LongDate at the
    ''' first keypress, and both get the same ten-character mask from SetText.
    ''' </summary>
    Enum Type
        None = 0
        Numeric = 1
        Digit = 2
        LongDate = 3
        SmallDate = 4
        Money = 5
        MoneyNumeric = 6

        HMTime = 7
    End Enum


    ''' <summary>
    ''' Kept by UpdateState. The pointer resting over the box also counts as focused, not only
    ''' keyboard focus.
    ''' </summary>
    Enum states
        normal
        focused
        disabled
    End Enum

    Public Enum styles
        FlatBlue
        FlatGreen
        FlatOrange

        FlatBrown
        FlatOlive
        ' Style names the parts' forms set; StyleColor draws each with the colour its name gives, others as FlatBlue. Keep in step with PopupComboBox.styles.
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


#End Region

#Region "Variables"
    ''' <summary>
    ''' New on an enum gives its zero value, so a fresh box is None and accepts any key.
    ''' </summary>
    Private mMaskType As New Type
    Private aMskMask As Char()
    Private aMask As Char()
    Private tmpMask As String
    Public bDrawBorder As Boolean = True
    ''' <summary>
    ''' Blank mask written by SetText and the template that Backspace and Delete restore
    ''' placeholders from. It is empty for kinds without a mask, so date editing needs MaskType set
    ''' first.
    ''' </summary>
    Private txtDate As String
    ''' <summary>
    ''' Set only when MaskType becomes HMTime. TypeIsTime and the time branch of KeyDown read
    ''' placeholders from it.
    ''' </summary>
    Private txtTime As String
    ''' <summary>
    ''' Upper limit on digits after the point for Numeric and MoneyNumeric. Zero or less disables
    ''' the check.
    ''' </summary>
    Private mMaxFloatLength As Integer
    ''' <summary>
    ''' Upper limit on characters before the first point. A leading "-" is counted too, so with 3
    ''' the text "-12" cannot take another digit.
    ''' </summary>
    Private mMaxFixLength As Integer
    ''' <summary>
    ''' Bounds kept as text, with "" meaning no bound. They are converted with CDbl and checked only
    ''' on Leave, and only for Numeric and Digit boxes.
    ''' </summary>
    Private mMaxValue As String
    Private mMinValue As String
    ''' <summary>
    ''' Stored as Integer behind a Boolean property, so True is kept as -1. KeyDown treats any
    ''' nonzero value as on.
    ''' </summary>
    Private mMoveWithEnter As Integer = 0
    ''' <summary>
    ''' Digits and points taken from the money text on each change. The fraction part has already
    ''' been removed for MoneyNumeric.
    ''' </summary>
    Private mValue As String
#End Region

#Region "properties"


    ''' <summary>
    ''' Setting the kind replaces whatever text the box holds with that kind's blank mask, or with
    ''' "" for kinds without one.
    ''' </summary>
    Public Property MaskType() As Type
        Get
            Return mMaskType
        End Get
        Set(ByVal Value As Type)
            mMaskType = Value
            SetText(Value)
        End Set
    End Property
    ''' <summary>
    ''' Read on each digit by TypeIsNumeric. No value is checked when it is set.
    ''' </summary>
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

    Public Property MaxValue() As String
        Get
            Return mMaxValue
        End Get
        Set(ByVal Value As String)
            mMaxValue = Value
        End Set
    End Property
    Public Property MinValue() As String
        Get
            Return mMinValue
        End Get
        Set(ByVal Value As String)
            mMinValue = Value
        End Set
    End Property
    ''' <summary>
    ''' When on, Enter in KeyDown moves focus to the next control in the tab order.
    ''' </summary>
    Public Property MoveWithEnter() As Boolean
        Get
            Return mMoveWithEnter
        End Get
        Set(ByVal Value As Boolean)
            mMoveWithEnter = Value
        End Set
    End Property


#End Region


#Region "methodes"
#Region "Methodes à redifinir"

    ''' <summary>
    ''' The timer starts here, so the hover and focus state is polled every 20 ms from construction
    ''' on.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        CheckAccess.Check()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = ""
        Timer.Interval = 20
        Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Both date kinds get the ten-character mask. txtDate always receives the new text, including
    ''' "" for other kinds, while txtTime changes only for HMTime.
    ''' </summary>
    Private Sub SetText(ByVal valueType As Type)

        Select Case valueType
            Case Type.LongDate
                Me.Text = "____/__/__"
            Case Type.SmallDate
                Me.Text = "____/__/__"
            Case Type.HMTime
                Me.Text = "__:__"
                txtTime = Me.Text
            Case Else
                Me.Text = ""
        End Select
        txtDate = Me.Text

    End Sub

#End Region

    ''' <summary>
    ''' Selecting everything on entry means the first digit replaces the whole selection. For a date
    ''' "1402/05/10" typing 1 gives "1" plus txtDate from index 1, which is "1___/__/__", with the
    ''' caret at 1.
    ''' </summary>
    Private Sub MaskTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Me.SelectionStart = 0
        Me.SelectionLength = Me.Text.Length()
    End Sub


    ''' <summary>
    ''' A key code of 0 after the filters means the key is refused, or that the filter has already
    ''' written the new Text itself.
    ''' </summary>
    Private Sub MaskTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        Dim iAscKey As Integer = Asc(e.KeyChar)
        '
        Select Case Me.mMaskType
            Case type.None
            Case type.Numeric, type.MoneyNumeric
                iAscKey = TypeIsNumeric(iAscKey)
            Case type.Digit, type.Money
                iAscKey = TypeIsDigit(iAscKey)
            Case type.SmallDate, type.LongDate
                ' The switch is permanent, so a SmallDate box reports LongDate after its first
                ' keypress, and Year then returns four characters.
                mMaskType = type.LongDate
                ' A text not of the mask's length (the short empty date "__/__/__" some forms write)
                ' gives way to the blank mask at the first digit, so the date is typed in its long form;
                ' Backspace leaves it as it is, so the form still sees it as empty.
                If iAscKey >= 48 And iAscKey <= 57 And Me.Text.Length <> txtDate.Length Then Me.Text = txtDate
                If iAscKey = 8 And Me.Text.Length <> txtDate.Length Then iAscKey = 0
                iAscKey = TypeIsDate(iAscKey)
            Case type.HMTime
                iAscKey = TypeIsTime(iAscKey)

        End Select

        ' Cancelling is also how the date and time filters stop the TextBox from inserting a
        ' character after they have rewritten Text themselves.
        If iAscKey = 0 Then
            e.Handled = True ' cancel keypress
        Else
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds the text as it would look once the digit replaces the selection at the caret, then
    ''' measures that text. Minus, point, Backspace and Enter are judged on the current text.
    ''' </summary>
    Private Function TypeIsNumeric(ByVal KeyAscii As Integer) As Integer
        Dim i As Integer
        Dim pos As Integer
        Dim tmpText As String
        Dim NumFloat As Integer

        Select Case KeyAscii
            Case 48 To 57 ' du 0 au 9
                pos = Me.SelectionStart
                If Me.SelectionLength > 0 Then
                    tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + Me.Text.Substring(pos + Me.SelectionLength, Me.Text.Length() - pos - Me.SelectionLength)
                Else
                    tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + Me.Text.Substring(pos, Me.Text.Length() - pos)
                End If

                ' InStr is 1-based, so the loop counts the characters after the first point. With
                ' a limit of 2, typing 5 at the end of "12.34" gives "12.345", which counts 3 and
                ' is refused.
                If mMaxFloatLength > 0 And InStr(tmpText, ".") <> 0 Then
                    For i = InStr(tmpText, ".") + 1 To tmpText.Length()
                        NumFloat += 1
                    Next
                    If NumFloat > mMaxFloatLength Then
                        Return 0
                    End If
                End If

                ' Counts every character up to the first point, or the whole text when there is
                ' none.
                If mMaxFixLength > 0 Then
                    i = 0
                    NumFloat = 0
                    While tmpText.Length() > i AndAlso tmpText.Substring(i, 1) <> "."
                        NumFloat += 1
                        i = i + 1
                    End While
                    If NumFloat > mMaxFixLength Then
                        Return 0
                    End If
                End If
            ' Backspace and Enter pass unchanged, so the TextBox handles them itself.
            Case 8
            Case 13
            ' A minus is accepted only when the text has none yet and the caret is at position 0.
            Case 45 ' -
                If InStr(Me.Text, "-") <> 0 Then
                    KeyAscii = 0
                End If
                If Me.SelectionStart <> 0 Then
                    KeyAscii = 0
                End If
            ' Only one decimal point is allowed.
            Case 46
                If InStr(Me.Text, ".") <> 0 Then
                    KeyAscii = 0
                End If
            Case Else
                KeyAscii = 0
        End Select
        Return KeyAscii
    End Function

    ''' <summary>
    ''' Allows only digits, Backspace and Enter. The length and value limits are not applied here.
    ''' </summary>
    Private Function TypeIsDigit(ByVal KeyAscii As Integer) As Integer
        Select Case KeyAscii
            Case 48 To 57 ' le 0 au 9
            Case 8
            Case 13
            Case Else
                KeyAscii = 0
        End Select
        Return KeyAscii
    End Function

    ''' <summary>
    ''' Overwrites the mask in place rather than inserting. Each accepted digit replaces one
    ''' placeholder, and Backspace puts placeholders back from txtDate. The new text is built first
    ''' and written only if IsValidDate accepts it, and Text is kept at the mask's length. The
    ''' method returns 0 for every key it handles.
    ''' </summary>
    Private Function TypeIsDate(ByVal KeyAscii As Integer) As Integer
        Dim tmpText As String
        Dim pos As Integer
        Dim len As Integer
        Dim txtLength As Integer
        Dim mDateSep As New Regex("^/|^\|^-")

        txtLength = 8
        tmpText = Me.SelectedText
        len = Me.SelectionLength
        pos = Me.SelectionStart
        If mMaskType = type.LongDate Then txtLength = 10

        ' The working length ends as 10 whatever the kind, matching the only date mask SetText
        ' writes.
        txtLength = 10

        Try
            Select Case KeyAscii

                Case 48 To 57 ' du 0 au 9

                    ' With the caret at or past the end there is no placeholder left to overwrite.
                    If pos > txtLength - 1 Then
                        Return 0
                    End If
                    ' Without a selection, the single character under the caret decides whether
                    ' the caret sits on a separator.
                    If tmpText = "" Then tmpText = Me.Text.Substring(pos, 1)
                    If mDateSep.IsMatch(tmpText) = True Then
                        If len = 1 Then Return 0
                        ' The digit goes into the slot after the separator. With "1402/__/__" and
                        ' the caret at 4, typing 0 gives "1402/0_/__" with the caret at 6.
                        pos = pos + 1
                        If len = 0 Then
                            tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii)
                        Else
                            ' With a selection that starts on a separator, the rest of the
                            ' selection after the digit goes back to placeholders from txtDate.
                            tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + txtDate.Substring(pos + 1, len - 2)
                        End If
                        tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                    Else
                        If len = 0 Then
                            tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii)
                        Else
                            ' A selected range becomes the digit plus placeholders. With "05"
                            ' selected in "1402/05/10", typing 1 gives "1402/1_/10".
                            tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + txtDate.Substring(pos + 1, len - 1)
                        End If
                        tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                        ' After the last digit before a separator the caret steps past it; a digit
                        ' typed on a separator takes the branch above and is written past it.
                        If txtLength = 8 And (pos = 1 Or pos = 4) Then
                            pos = pos + 1
                        ElseIf txtLength = 10 And (pos = 3 Or pos = 6) Then
                            pos = pos + 1
                        End If
                    End If
                    ' Refused digits leave Text and the caret untouched.
                    If IsValidDate(tmpText) = False Then Return 0
                    pos = pos + 1
                    KeyAscii = 0
                    Me.Text = tmpText
                    Me.SelectionLength = 0
                    Me.SelectionStart = pos

                Case 8 ' the backspace key (Delete key)

                    ' At the very start with nothing selected there is nothing to erase.
                    If pos = 0 And len = 0 Then Return 0
                    If len = 0 Then
                        ' The character before the caret becomes the mask's character, and the
                        ' caret moves back one. "1402/05/10" with the caret at 10 becomes
                        ' "1402/05/1_" with the caret at 9, and erasing over a "/" puts the "/"
                        ' back.
                        tmpText = Me.Text.Substring(0, pos - 1) + txtDate.Substring(pos - 1, 1)
                        pos = pos - 1
                    Else
                        ' A selection is reset to the mask's characters and the caret stays at its
                        ' start.
                        tmpText = Me.Text.Substring(0, pos) + txtDate.Substring(pos, len)
                    End If
                    tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                    KeyAscii = 0
                    Me.Text = tmpText
                    Me.SelectionLength = 0
                    Me.SelectionStart = pos

                Case Else
                    KeyAscii = 0
            End Select
        Catch
            ' A text that cannot be read as a date refuses the key rather than let it in unchecked.
            KeyAscii = 0
        End Try
        Return KeyAscii
    End Function

    ''' <summary>
    ''' Follows the same overwrite scheme as TypeIsDate on the five-character mask "__:__", with
    ''' txtTime as the template and IsValidTime as the check.
    ''' </summary>
    Private Function TypeIsTime(ByVal KeyAscii As Integer) As Integer
        Dim tmpText As String
        Dim pos As Integer
        Dim len As Integer
        Dim txtLength As Integer

        txtLength = 5

        tmpText = Me.SelectedText
        len = Me.SelectionLength
        pos = Me.SelectionStart

        Select Case KeyAscii

            Case 48 To 57 ' du 0 au 9

                If pos > txtLength - 1 Then
                    Return 0
                End If
                ' A one-character text is padded to the full five characters so the fixed-position
                ' substrings below stay in range.
                If Me.Text.Length = 1 Then
                    Me.Text = Me.Text + "_:__"
                    tmpText = "_"
                Else
                    If tmpText = "" Then tmpText = Me.Text.Substring(pos, 1)
                End If
                If tmpText.StartsWith(":") Then
                    If len = 1 Then Return 0
                    pos = pos + 1
                    If len = 0 Then
                        tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii)
                    Else
                        tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + Me.txtTime.Substring(pos + 1, len - 2)
                    End If
                    tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                Else
                    If len = 0 Then
                        tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii)
                    Else
                        tmpText = Me.Text.Substring(0, pos) + Chr(KeyAscii) + Me.txtTime.Substring(pos + 1, len - 1)
                    End If
                    tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                    ' After the second hour digit the caret skips the colon: with "1_:__" and the
                    ' caret at 1, typing 4 gives "14:__" with the caret at 3.
                    If pos = 1 Then
                        pos = pos + 1
                    End If
                End If
                If IsValidTime(tmpText) = False Then Return 0
                pos = pos + 1
                KeyAscii = 0
                Me.Text = tmpText
                Me.SelectionLength = 0
                Me.SelectionStart = pos
            Case 8 ' the backspace key (Delete key)

                If pos = 0 And len = 0 Then Return 0
                If len = 0 Then
                    tmpText = Me.Text.Substring(0, pos - 1) + txtTime.Substring(pos - 1, 1)
                    pos = pos - 1
                Else
                    tmpText = Me.Text.Substring(0, pos) + txtTime.Substring(pos, len)
                End If
                tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                KeyAscii = 0
                Me.Text = tmpText
                Me.SelectionLength = 0
                Me.SelectionStart = pos

            Case Else
                KeyAscii = 0
        End Select

        Return KeyAscii
    End Function

    ''' <summary>
    ''' Delete produces no KeyPress, so the mask-preserving delete is done here. Unlike Backspace,
    ''' it restores the placeholder under the caret and leaves the caret where it is.
    ''' </summary>
    Private Sub MaskTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (mMaskType = type.LongDate Or mMaskType = type.SmallDate) And e.KeyCode = Keys.Delete Then
            Dim pos As Integer
            Dim tmpText As String
            Dim txtLength As Integer


            txtLength = 8
            If mMaskType = type.LongDate Or mMaskType = type.SmallDate Then txtLength = 10
            tmpText = Me.SelectedText
            pos = Me.SelectionStart

            ' Delete leaves a text not of the mask's length (the forms' short empty date "__/__/__") as it is.
            If Me.Text.Length <> txtDate.Length Then e.Handled = True : Exit Sub
            ' The caret at the end with nothing selected has nothing to delete, so the key goes to
            ' the TextBox.
            If pos = txtLength And Me.SelectionLength = 0 Then Exit Sub

            If Me.SelectionLength > 0 Then
                tmpText = Me.Text.Substring(0, pos) + txtDate.Substring(pos, Me.SelectionLength)
                tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                Me.Text = tmpText
                Me.SelectionStart = pos
            Else
                ' "1402/05/10" with the caret at 5 becomes "1402/_5/10", with the caret still at
                ' 5.
                tmpText = Me.Text.Substring(0, pos) + txtDate.Substring(pos, 1)
                tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                Me.Text = tmpText
                Me.SelectionStart = pos
            End If
            e.Handled = True

        ElseIf mMaskType = type.HMTime And e.KeyCode = Keys.Delete Then
            Dim pos As Integer
            Dim tmpText As String
            Dim txtLength As Integer


            ' Time uses the same steps on the five-character mask, with placeholders taken from
            ' txtTime.
            txtLength = 5
            tmpText = Me.SelectedText
            pos = Me.SelectionStart

            If pos = txtLength And Me.SelectionLength = 0 Then Exit Sub

            If Me.SelectionLength > 0 Then
                tmpText = Me.Text.Substring(0, pos) + txtTime.Substring(pos, Me.SelectionLength)
                tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                Me.Text = tmpText
                Me.SelectionStart = pos
            Else
                tmpText = Me.Text.Substring(0, pos) + txtTime.Substring(pos, 1)
                tmpText = tmpText + Me.Text.Substring(tmpText.Length, txtLength - tmpText.Length)
                Me.Text = tmpText
                Me.SelectionStart = pos
            End If
            e.Handled = True

        ElseIf (mMaskType = type.Money Or mMaskType = type.MoneyNumeric) AndAlso (e.KeyCode = Keys.Multiply Or (e.Shift And e.KeyCode = Keys.D8)) Then

            ' The numpad * or Shift+8 inserts "000" in place of the selection. The typed character
            ' itself is then refused by the KeyPress filter for this kind.
            Dim pos As Integer = Me.SelectionStart
            Dim p As Integer


            If Me.SelectionLength > 0 Then
                ' p counts the characters after the selection, so the caret is put back the same
                ' distance from the end. Setting Text triggers TextChanged regrouping first: "12"
                ' with the caret at the end becomes "12,000" with the caret at 6.
                p = Me.Text.Length() - pos - Me.SelectionLength
                Me.Text = Me.Text.Substring(0, pos) + "000" + Me.Text.Substring(pos + Me.SelectionLength, Me.Text.Length() - pos - Me.SelectionLength)
                Me.SelectionStart = Me.Text.Length() - p
            Else
                p = Me.Text.Length() - pos
                Me.Text = Me.Text.Substring(0, pos) + "000" + Me.Text.Substring(pos, Me.Text.Length() - pos)
                Me.SelectionStart = Me.Text.Length() - p
            End If
            e.Handled = True

        ElseIf (mMaskType = type.Money Or mMaskType = type.MoneyNumeric) AndAlso (e.KeyCode = Keys.Add Or (e.Shift And e.KeyCode = Keys.Oemplus)) Then

            ' + on the numpad or Shift with the plus key inserts "00" in the same way, such as "5"
            ' becoming "500".
            Dim pos As Integer = Me.SelectionStart
            Dim p As Integer

            If Me.SelectionLength > 0 Then
                p = Me.Text.Length() - pos - Me.SelectionLength
                Me.Text = Me.Text.Substring(0, pos) + "00" + Me.Text.Substring(pos + Me.SelectionLength, Me.Text.Length() - pos - Me.SelectionLength)
                Me.SelectionStart = Me.Text.Length() - p
            Else
                p = Me.Text.Length() - pos
                Me.Text = Me.Text.Substring(0, pos) + "00" + Me.Text.Substring(pos, Me.Text.Length() - pos)
                Me.SelectionStart = Me.Text.Length() - p
            End If
            e.Handled = True

        ElseIf e.KeyCode = Keys.Enter AndAlso mMoveWithEnter Then
            ' Needs a parent; the last control in the tab order stays focused.
            Dim nextCtl As Control = Me.Parent.GetNextControl(Me, True)
            If nextCtl IsNot Nothing Then nextCtl.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds money text on every change: it keeps digits and points, splits off the MoneyNumeric
    ''' fraction, and groups the integer part in threes. Setting Text here raises this handler
    ''' again, but already grouped text rebuilds to the same string.
    ''' </summary>
    Private Sub MaskTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        If mMaskType = type.Money Or mMaskType = type.MoneyNumeric Then

            mValue = ""
            ' The caret is tracked as a distance from the end, because commas added or removed
            ' before it would shift a position counted from the start.
            Dim pos As Integer = Me.Text.Length() - Me.SelectionStart
            Dim floatValue As String = ""
            Dim longValue As Integer


            For Each c As Object In Me.Text
                ' Keys.D0 to Keys.D9 have the character codes of '0' to '9', so commas and any
                ' other characters are dropped.
                If (Asc(c) >= Keys.D0 And Asc(c) <= Keys.D9) Or Asc(c) = 46 Then
                    mValue += c
                End If
            Next
            If mMaskType = type.MoneyNumeric And InStr(mValue, ".") > 0 Then
                ' The fraction keeps its point. With "1,234.5", floatValue is ".5" and mValue is
                ' "1234".
                floatValue = mValue.Substring(InStr(mValue, ".") - 1, mValue.Length() - InStr(mValue, ".") + 1)
                mValue = mValue.Substring(0, InStr(mValue, ".") - 1)
            End If
            longValue = mValue.Length()

            ' Three integer digits or fewer need no comma. The caret is clamped to 0 when the
            ' distance from the end runs past the start.
            If longValue < 4 Then
                Me.Text = mValue + floatValue
                If mValue.Length() - pos + floatValue.Length() <= 0 Then
                    Me.SelectionStart = 0
                Else
                    Me.SelectionStart = mValue.Length() - pos + floatValue.Length()
                End If
                Exit Sub
            End If

            '***POINT***
            Dim data As String = ""
            Dim pointPos As Integer = 0
            ' The first group takes the remainder so the rest are full triples: seven digits give
            ' 1 then 3 then 3, so "1234567" becomes "1,234,567," before the trailing comma is cut.
            Dim length As Integer = longValue Mod 3
            If length = 0 Then
                length = 3
            End If

            While pointPos < longValue - 1
                data = data + mValue.Substring(pointPos, length) + ","

                pointPos = pointPos + length
                length = 3


            End While

            Me.Text = data.Substring(0, data.Length() - 1) + floatValue
            ' data minus its trailing comma plus the fraction is the new length, and the caret is
            ' put back pos characters from the end.
            If data.Length() - pos - 1 + floatValue.Length() <= 0 Then

                Me.SelectionStart = 0
            Else
                Me.SelectionStart = data.Length() - pos - 1 + floatValue.Length()
            End If

        End If
    End Sub

    ''' <summary>
    ''' For dates, focus is taken back only when a placeholder remains, the day is out of range or
    ''' the month is over 12. For Numeric and Digit, it is taken back when the value is outside
    ''' MinValue or MaxValue.
    ''' </summary>
    Private Sub MaskTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If Me.MaskType = type.SmallDate Or Me.MaskType = type.LongDate Then


            ' An untouched mask, or no text at all (cbnGhest clears its loan date to ""), counts as
            ' empty and may be left.
            If Me.Text = "____/__/__" Or Me.Text = "__/__/__" Or Me.Text = "" Then
                Exit Sub
            End If

            Dim txtLength As Integer = 8
            If mMaskType = type.LongDate Or mMaskType = type.SmallDate Then txtLength = 10

            ' The first remaining placeholder is selected. InStr is 1-based, hence the minus one.
            If InStr(Me.Text, "_") Then

                Me.SelectionStart = InStr(Me.Text, "_") - 1
                Me.SelectionLength = 1

            ElseIf Me.Text.Substring(txtLength - 5, 2) < 7 And Me.Text.Substring(txtLength - 5, 2) > 0 Then

                If Me.Text.Substring(txtLength - 2, 2) > 31 Or Me.Text.Substring(txtLength - 2, 2) = 0 Then

                    Me.SelectionStart = txtLength - 2
                    Me.SelectionLength = 2
                Else
                    Exit Sub
                End If
            ElseIf Me.Text.Substring(txtLength - 5, 2) < 13 Then

                ' "1402/08/31" selects the day "31" and keeps focus in the box.
                If Me.Text.Substring(txtLength - 2, 2) > 30 Or Me.Text.Substring(txtLength - 2, 2) = 0 Then

                    Me.SelectionStart = txtLength - 2
                    Me.SelectionLength = 2
                Else
                    Exit Sub
                End If
            Else

                ' A month of 13 or more only places the caret at the month.
                Me.SelectionStart = txtLength - 5
            End If

            Me.Focus()

        Else

            Dim NumType As Integer
            ' Range checks apply only to non-empty Numeric and Digit boxes.
            If Me.Text <> "" AndAlso (mMaskType = type.Digit Or mMaskType = type.Numeric) Then
                NumType = 1
            Else
                NumType = 0
            End If

            If NumType And ((mMinValue <> "") Or (mMaxValue <> "")) Then
                ' Text that CDbl cannot convert, such as a lone "-", throws here and is swallowed,
                ' so focus is not taken back.
                Try
                    If mMinValue <> "" AndAlso CDbl(Me.Text) < CDbl(mMinValue) Then
                        Me.Focus()
                    End If
                    If mMaxValue <> "" AndAlso CDbl(Me.Text) > CDbl(mMaxValue) Then
                        Me.Focus()
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns the text with every comma removed, such as "1,234.50" becoming "1234.50". An empty
    ''' box gives "0", because the numeric 0 is converted to the String return type.
    ''' </summary>
    Public Function ValueOfMoney() As String
        If Me.Text = "" Then
            Return 0
        End If
        Dim i As Integer
        Dim Value As String = ""

        For i = 0 To Me.Text.Length() - 1
            If Me.Text.Substring(i, 1) <> "," Then
                Value += Me.Text.Substring(i, 1)
            End If

        Next

        Return Value
    End Function

    ''' <summary>
    ''' Reads the leading characters of the mask without checking them, so they may still be
    ''' placeholders.
    ''' </summary>
    Public ReadOnly Property Year() As String
        Get
            If mMaskType = type.SmallDate Then
                Return Me.Text.Substring(0, 2)
            ElseIf MaskType = type.LongDate Then
                Return Me.Text.Substring(0, 4)
            Else
                Return ""
            End If
        End Get

    End Property

    ''' <summary>
    ''' Checks each position that is already filled, so a partly typed time passes while it can
    ''' still become valid. The hour's tens digit must be at most 2, the minutes' tens digit at most
    ''' 5, a full hour at most 23 and full minutes at most 59, so "24:__" is refused.
    ''' </summary>
    Private Function IsValidTime(ByVal txt As String) As Boolean
        If txt.Substring(0, 1) <> "_" Then
            If CInt(txt.Substring(0, 1)) > 2 Then
                Return False
            End If
        End If

        If txt.Substring(3, 1) <> "_" Then
            If CInt(txt.Substring(3, 1)) > 5 Then
                Return False
            End If
        End If

        If txt.Substring(0, 1) <> "_" And txt.Substring(1, 1) <> "_" Then
            If CInt(txt.Substring(0, 2)) > 23 Then
                Return False
            End If
        End If

        If txt.Substring(3, 1) <> "_" And txt.Substring(4, 1) <> "_" Then
            If CInt(txt.Substring(3, 2)) > 59 Then
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Checks only the filled positions, as IsValidTime does. Its only caller runs after KeyPress
    ''' has switched the kind to LongDate, so the month is read at index 5 and the day at index 8.
    ''' </summary>
    Private Function IsValidDate(ByVal txt As String) As Boolean
        Dim pointPos As Integer = 3

        If Me.mMaskType = type.LongDate Then

            'year
            If txt.Substring(0, 1) <> "_" Then
                ' The year's first digit may be 0 or 1 and its second at most 4.
                If CInt(txt.Substring(0, 1)) > 1 Then
                    Return False
                End If
            End If
            If txt.Substring(1, 1) <> "_" Then
                If CInt(txt.Substring(1, 1)) > 4 Then
                    Return False
                End If
            End If

            pointPos += 2
        End If

        'Month
        If txt.Substring(pointPos, 1) <> "_" Then
            If CInt(txt.Substring(pointPos, 1)) > 1 Then
                Return False
            End If
        End If

        If txt.Substring(pointPos, 1) <> "_" And txt.Substring(pointPos + 1, 1) <> "_" Then
            If CInt(txt.Substring(pointPos, 2)) > 12 Then
                Return False
            End If
        End If

        'Day 
        If txt.Substring(pointPos + 3, 1) <> "_" Then
            If CInt(txt.Substring(pointPos + 3, 1)) > 3 Then
                Return False
            End If
        End If


        If txt.Substring(pointPos + 3, 1) <> "_" And txt.Substring(pointPos + 4, 1) <> "_" Then
            Dim tmpDay As Integer = CInt(txt.Substring(pointPos + 3, 2))
            ' While the month is still a placeholder, tmpMonth stays 0 and only the 31-day limit
            ' applies.
            Dim tmpMonth As Integer = 0

            If txt.Substring(pointPos, 1) <> "_" And txt.Substring(pointPos + 1, 1) <> "_" Then
                tmpMonth = CInt(txt.Substring(pointPos, 2))
            End If
            If tmpDay > 31 Then
                Return False

            ElseIf tmpMonth > 7 And tmpDay > 30 Then
                Return False
            End If
        End If

        Return True
    End Function

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' The base TextBox paints first. The code then clears the client area and draws over it
        ' with a Graphics created and disposed for each paint.
        MyBase.WndProc(m)
        Select Case m.Msg
            Case &HF
                g = Me.CreateGraphics()
                If Me.Enabled Then
                    g.Clear(Color.White)
                Else
                    g.Clear(Color.FromName("control"))
                End If
                DrawBorder(g)
                DrawText(g)
                g.Dispose()

            ' Besides these messages, the timer and EnabledChanged also call UpdateState.
            Case &H7 _
              , &H8 _
              , &H7 _
              , &H8 _
              , &H200 _
              , &H2A3

                UpdateState()

        End Select

    End Sub

    Private Sub FlatTextBox_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        UpdateState()
    End Sub

    ''' <summary>
    ''' Ticks every 20 ms once the constructor has set it up, so the state follows the pointer and
    ''' focus without waiting for a message.
    ''' </summary>
    Public WithEvents Timer As New Timer
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        UpdateState()
    End Sub

    ''' <summary>
    ''' The pointer over the client area counts as focused, even without keyboard focus. A repaint
    ''' is requested only when the state changes, so timer ticks that change nothing cause no
    ''' repaint.
    ''' </summary>
    Private Sub UpdateState()
        Dim tmpState As states
        tmpState = state

        If Not Me.Enabled Then
            state = states.disabled
        Else
            If Me.ClientRectangle.Contains(Me.PointToClient(Control.MousePosition)) Then
                state = states.focused
            Else
                If Me.Focused Then
                    state = states.focused
                Else
                    state = states.normal
                End If
            End If
        End If

        If tmpState <> state Then
            Me.Invalidate()
        End If
    End Sub

    Private BorderPen As Pen
    Private TextBrush As Brush
    Private MainRect As Rectangle
    Private TextLocation As PointF
    Private drawFormat As StringFormat

    ''' <summary>
    ''' Holds the Graphics only for the length of one paint message in WndProc.
    ''' </summary>
    Private g As Graphics
    ''' <summary>
    ''' FlatBlue until FlatComboStyle is set.
    ''' </summary>
    Private style As styles = styles.FlatBlue
    Private state As states = states.normal

    Public Property FlatComboStyle() As styles
        Get
            Return style
        End Get
        Set(ByVal val As styles)
            ' Any style assignment also switches the border to FixedSingle, even when the same
            ' style is set again.
            Me.BorderStyle = BorderStyle.FixedSingle
            style = val
        End Set
    End Property
#End Region

End Class
