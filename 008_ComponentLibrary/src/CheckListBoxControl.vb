''' <summary>
''' A checked list box that keeps a string tag for each item in a parallel list, matched by index,
''' and caps how many items may be checked at once. AddItem and ClearItems change items and tags
''' together, and ItemTag, FindTag and CheckTag depend on that shared index. Each check passes
''' through the ItemCheck handler, which refuses it and raises MaxItemsExceeded once the limit is
''' reached. The designer reads the default limit from the property's DefaultValue attribute.
''' </summary>
Public Class CheckListBoxControl : Inherits CheckedListBox

    ''' <summary>
    ''' Tag i belongs to Items(i) only while items go through AddItem and ClearItems; an item added
    ''' to Items directly gets no tag, and later tags then line up with the wrong items.
    ''' </summary>
    Private aryTag As New ArrayList

    Private Property TagItems(ByVal index As Integer) As String
        Get
            Return CType(aryTag(index), String)
        End Get
        Set(ByVal Value As String)
            aryTag(index) = Value
        End Set
    End Property

    Private mnMaxSelectedItems As Int32 = 4
    <System.ComponentModel.Description("The maximum number of items allowed to be checked"), System.ComponentModel.DefaultValue(4)> Public Property MaxSelectedItems() As Int32
        Get
            Return mnMaxSelectedItems
        End Get
        Set(ByVal Value As Int32)
            mnMaxSelectedItems = Value
        End Set
    End Property

    Public Event MaxItemsExceeded(ByVal MaxAllowed As Integer)

    Public Sub New()
        CheckAccess.Check()
    End Sub

    Public Sub AddItem(ByVal item As String, ByVal tag As String)
        Me.Items.Add(item)
        aryTag.Add(tag)
    End Sub


    Public Sub AddItem(ByVal item As String, ByVal tag As String, ByVal isChecked As Boolean)
        Me.Items.Add(item, isChecked)
        aryTag.Add(tag)
    End Sub


    Public Sub ClearItems()
        aryTag.Clear()
        Items.Clear()
    End Sub

    Public Function ItemTag(ByVal i As Integer) As String
        Return aryTag.Item(i)
    End Function

    Public Function ItemTag() As String
        Return aryTag.Item(Me.SelectedIndex)
    End Function

    Public Function FindTag(ByVal tag As String) As Integer
        For i As Integer = 0 To aryTag.Count - 1
            ' The first match wins, so when tags repeat the lowest index is returned.
            If aryTag.Item(i) = tag Then
                Return i
            End If
        Next
        Return -1
    End Function

    Public Function CheckTag(ByVal tag As String) As Boolean
        Dim index As Integer = FindTag(tag)
        If index = -1 Then
            Return False
        End If
        ' This check goes through the ItemCheck limit, so True means the tag was found, not that
        ' the item ended up checked.
        SetItemChecked(index, True)
        Return True
    End Function

    Public Sub UnCheckAll()
        For i As Integer = 0 To Items.Count - 1
            SetItemChecked(i, False)
        Next
    End Sub

    Private Sub LimitedCheckedListBox_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles MyBase.ItemCheck
        ' CheckedItems still shows the state before this change, so with a limit of 4 and four
        ' items checked, a fifth check sees 4 >= 4 and is reverted; unchecking is never blocked.
        If Me.CheckedItems.Count >= mnMaxSelectedItems And e.NewValue = CheckState.Checked Then
            RaiseEvent MaxItemsExceeded(mnMaxSelectedItems)
            e.NewValue = CheckState.Unchecked
        End If
    End Sub

    Public Function ShouldSerializeMaxSelectedItems() As Boolean
        If mnMaxSelectedItems = DefaultMaxSelectedItems() Then Return False
        Return True
    End Function

    Public Sub ResetMaxSelectedItems()
        mnMaxSelectedItems = DefaultMaxSelectedItems()
    End Sub

    Private Function DefaultMaxSelectedItems() As Int32
        Dim oAttributes As System.ComponentModel.AttributeCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me)("MaxSelectedItems").Attributes
        Dim defAttr As System.ComponentModel.DefaultValueAttribute
        defAttr = CType(oAttributes.Item(GetType(System.ComponentModel.DefaultValueAttribute)), System.ComponentModel.DefaultValueAttribute)
        Return CType(defAttr.Value, Int32)
    End Function

End Class
