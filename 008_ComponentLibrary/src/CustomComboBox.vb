''' <summary>
''' A ComboBox that keeps a code (tag) beside each item, as CustomListBox does, with a flat border
''' in the style's colour.
''' </summary>
Public Class CustomComboBox
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>
    ''' The flat styles of MaskTextBox, then the names the parts' forms set; StyleColor gives each
    ''' the colour its name holds, others draw as FlatBlue.
    ''' </summary>
    Public Enum styles
        FlatBlue
        FlatGreen
        FlatOrange
        FlatBrown
        FlatOlive
        Blue
        [close]
        [Custom]
        [Delight]
        [Flash]
        [Flat]
        [Flat3D]
        [Flaty]
        [Gray_Style]
        [HighLight]
        [Hover]
        [Kde]
        [Light]
        [MistyRose]
        [MSN]
        [Office2007]
        [Office2k3]
        [OfficeXP]
        [SILVER]
        [Simple]
        [SmartFrame]
        [Standard]
        [style1]
        [Style3]
        [Style4]
        [Style5]
        [VS2005]
        [رنگي]
    End Enum

    ''' <summary>
    ''' One code per entry, matching Items by index.
    ''' </summary>
    Private aryTag As New ArrayList
    Private style As styles = styles.FlatBlue
    Private BorderPen As Pen
    Private g As Graphics

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property FlatComboStyle() As styles
        Get
            Return style
        End Get
        Set(ByVal Value As styles)
            style = Value
            Me.Invalidate()
        End Set
    End Property

    Public Sub AddItem(ByVal item As Object, ByVal tag As Object)
        Items.Add(item)
        aryTag.Add(tag)
    End Sub

    Public Sub ClearItems()
        aryTag.Clear()
        Items.Clear()
    End Sub

    ''' <summary>
    ''' The code of the selected item, or "" when none is selected.
    ''' </summary>
    Public Function IteamTag() As Object
        If Me.SelectedIndex < 0 Or Me.SelectedIndex >= aryTag.Count Then Return ""
        Return aryTag(Me.SelectedIndex)
    End Function

    ''' <summary>
    ''' The code of item <paramref name="index"/>; an index outside the codes throws.
    ''' </summary>
    Public Function IteamTag(ByVal index As Integer) As Object
        Return aryTag(index)
    End Function

    ''' <summary>
    ''' Index of the first item whose code equals <paramref name="tag"/> (compared as text), or -1.
    ''' </summary>
    Public Function FindTag(ByVal tag As Object) As Integer
        For i As Integer = 0 To aryTag.Count - 1
            If CStr(aryTag(i)) = CStr(tag) Then Return i
        Next
        Return -1
    End Function

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        ' WM_PAINT: the frame in the style's colour over the native border.
        If m.Msg = &HF Then
            g = Me.CreateGraphics
            If Me.Enabled Then
                BorderPen = New Pen(StyleColor.Border(style.ToString))
            Else
                BorderPen = New Pen(Color.DarkGray)
            End If
            g.DrawRectangle(BorderPen, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
            g.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Like .NET's ComboBox: an item that is not in the list leaves the selection as it is (Mono clears it).
    ''' </summary>
    Public Shadows Property SelectedItem() As Object
        Get
            Return MyBase.SelectedItem
        End Get
        Set(ByVal value As Object)
            If value Is Nothing OrElse Items.IndexOf(value) >= 0 Then MyBase.SelectedItem = value
        End Set
    End Property

End Class
