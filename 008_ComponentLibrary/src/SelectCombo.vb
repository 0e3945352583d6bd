' A two-list picker control: items start in the source list and move to the target list through
' the Add and Add All buttons, and move back through Remove and Clear. Double-click or Return in a
' list acts like the matching single-move button. Each list keeps a tag sequence beside its items,
' and every move copies tags by position before the items move, so both sequences must stay in the
' same order. Button enablement is reset after each move, and the shortcuts check it before
' acting.
Imports System.ComponentModel

Public Class SelectCombo

#Region "Declarations"
    ''' <summary>
    ''' Horizontal space kept between the two lists for the button column; Resize splits the rest
    ''' evenly between the lists.
    ''' </summary>
    Private mnButtonAreaWidth As Int32 = 100
    Private mnMinControlWidth As Int32 = 200
    Private mnMinControlHeight As Int32 = 200
#End Region

    Public Sub New()
        MyBase.New()

        ' Runs before InitializeComponent, so no child control exists yet when it is called.
        CheckAccess.Check()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Events"
    Private Sub SelectCombo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Dim nLeft As Integer
        Dim nBoxWidth As Integer
        Dim nTop As Integer
        Dim smsg As String = "Attempted to make SelectCombo user control too small."

        If Me.Size.Width < mnMinControlWidth Then
            Dim eW As New ApplicationException(smsg)
            eW.Source = Me.ToString
        End If

        If Me.Size.Height < mnMinControlHeight Then
            Dim eH As New ApplicationException(smsg)
            eH.Source = Me.ToString
        End If

        ' Each list gets half the width left after the button area: width 500 gives (500 - 100) *
        ' 0.5 = 200. The Double result is rounded into an Integer, so width 401 gives 150.5, which
        ' becomes 150.
        nBoxWidth = 0.5 * (Me.Size.Width - mnButtonAreaWidth)

        Me.lstSource.Size = New Size(nBoxWidth, Me.lstSource.Size.Height)
        Me.lstTarget.Size = New Size(nBoxWidth, Me.lstTarget.Size.Height)

        ' Centers a 120-pixel band for the four buttons: height 300 gives nTop = 90, so the
        ' buttons sit at 90, 122, 154 and 186.
        nTop = ((Me.Height - 120) \ 2)
        ' Centers the buttons in the gap after the source list: a 200-wide list and an 80-wide
        ' button give nLeft = 200 + 10 = 210.
        nLeft = nBoxWidth + (mnButtonAreaWidth - Me.btnAdd.Size.Width) \ 2

        Me.btnAdd.Location = New Point(nLeft, nTop)
        Me.btnAddAll.Location = New Point(nLeft, nTop + 32)
        Me.btnRemove.Location = New Point(nLeft, nTop + 64)
        Me.btnClear.Location = New Point(nLeft, nTop + 96)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim i As Integer
        Dim aRemoveIndices() As Integer
        Dim objIndex As Object

        If Me.lstSource.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ' Copies the selected indices into an array, so the tag loops see the selection as it was
        ' before anything is removed.
        ReDim aRemoveIndices(Me.lstSource.SelectedIndices.Count - 1)
        Me.lstSource.SelectedIndices.CopyTo(aRemoveIndices, 0)

        ' Tags are read by position through the source's default property and appended to the
        ' target before any source tag is removed.
        For Each objIndex In aRemoveIndices
            Me.lstTarget.AddTag(Me.lstSource(CInt(objIndex)))
        Next

        For Each objIndex In aRemoveIndices
            Me.lstSource.RemoveTag(CInt(objIndex))
        Next
        ' Items are appended in selection order, which keeps them in step with the tags appended
        ' above.
        For i = 0 To Me.lstSource.SelectedItems.Count - 1
            Me.lstTarget.Items.Add(Me.lstSource.SelectedItems.Item(i))
        Next

        ' Removal runs from last to first because each Remove shrinks SelectedItems; counting
        ' upward would skip entries.
        For i = Me.lstSource.SelectedItems.Count - 1 To 0 Step -1
            Me.lstSource.Items.Remove(Me.lstSource.SelectedItems.Item(i))
        Next

        ' Add buttons are disabled only once the source is empty; Remove and Clear are enabled
        ' because the target now holds an item.
        If Me.lstSource.Items.Count = 0 Then
            Me.btnAdd.Enabled = False
            Me.btnAddAll.Enabled = False
        End If
        Me.btnRemove.Enabled = True
        Me.btnClear.Enabled = True
    End Sub

    ''' <summary>
    ''' Moves the whole source into the target: tags first, then items, then both source sequences
    ''' are emptied.
    ''' </summary>
    Private Sub btnAddAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAll.Click
        Dim i As Integer
        Dim objTempItem As Object

        If Me.lstSource.Items Is Nothing Then
            Exit Sub
        End If

        For i = 0 To Me.lstSource.Items.Count - 1
            Me.lstTarget.AddTag(Me.lstSource(i))
        Next

        For Each objTempItem In lstSource.Items
            Me.lstTarget.Items.Add(objTempItem)
        Next
        ' Clearing items and tags together leaves the source's two sequences the same length.
        Me.lstSource.Items.Clear()
        Me.lstSource.ClearTags()

        Me.btnAdd.Enabled = False
        Me.btnAddAll.Enabled = False
        Me.btnRemove.Enabled = True
        Me.btnClear.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirror of btnAddAll_Click in the other direction, moving everything back to the source.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim i As Integer
        Dim objTempItem As Object

        If Me.lstTarget.Items Is Nothing Then
            Exit Sub
        End If

        For i = 0 To Me.lstTarget.Items.Count - 1
            Me.lstSource.AddTag(Me.lstTarget(i))
        Next

        For Each objTempItem In lstTarget.Items
            Me.lstSource.Items.Add(objTempItem)
        Next
        Me.lstTarget.Items.Clear()
        Me.lstTarget.ClearTags()

        Me.btnRemove.Enabled = False
        Me.btnClear.Enabled = False
        Me.btnAdd.Enabled = True
        Me.btnAddAll.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirror of btnAdd_Click: selected target entries move to the end of the source, with the same
    ''' snapshot, tag-first and reverse-removal order.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim i As Integer
        Dim aRemoveIndices() As Integer
        Dim objIndex As Object

        If Me.lstTarget.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ReDim aRemoveIndices(Me.lstTarget.SelectedIndices.Count - 1)
        Me.lstTarget.SelectedIndices.CopyTo(aRemoveIndices, 0)

        For Each objIndex In aRemoveIndices
            Me.lstSource.AddTag(Me.lstTarget(CInt(objIndex)))
        Next
        For Each objIndex In aRemoveIndices
            Me.lstTarget.RemoveTag(CInt(objIndex))
        Next

        For i = 0 To Me.lstTarget.SelectedItems.Count - 1
            Me.lstSource.Items.Add(Me.lstTarget.SelectedItems.Item(i))
        Next

        For i = Me.lstTarget.SelectedItems.Count - 1 To 0 Step -1
            Me.lstTarget.Items.Remove(Me.lstTarget.SelectedItems.Item(i))
        Next

        If Me.lstTarget.Items.Count = 0 Then
            Me.btnRemove.Enabled = False
            Me.btnClear.Enabled = False
        End If
        ' The source is nonempty after this move, so Add and Add All are enabled unconditionally.
        Me.btnAdd.Enabled = True
        Me.btnAddAll.Enabled = True
    End Sub

#End Region

#Region "Properties"
    ''' <summary>
    ''' Builds a new String array of the target items via CStr; an empty target gives bound -1,
    ''' which yields a zero-length array.
    ''' </summary>
    Public ReadOnly Property SelectedItems()
        Get
            Dim i As Integer
            Dim dest(Me.lstTarget.Items.Count - 1) As String
            For i = 0 To Me.lstTarget.Items.Count - 1
                dest(i) = CStr(Me.lstTarget.Items(i))
            Next

            Return dest
        End Get
    End Property

    ''' <summary>
    ''' Same shape as SelectedItems, but filled from the target's tag sequence.
    ''' </summary>
    Public ReadOnly Property SelectedTages()
        Get
            Dim i As Integer
            Dim dest(Me.lstTarget.Items.Count - 1) As String
            For i = 0 To Me.lstTarget.Items.Count - 1
                dest(i) = Me.lstTarget(i)
            Next

            Return dest
        End Get
    End Property

    ''' <summary>
    ''' Default property, so callers can index the control directly: combo(0) is the first target
    ''' item. An out-of-range index raises from Items.
    ''' </summary>
    Default Public ReadOnly Property SelectedItem(ByVal iIndex As Integer) As Object

        Get
            SelectedItem = Me.lstTarget.Items(iIndex)

        End Get


    End Property

    Public ReadOnly Property SelectedCount() As Integer
        Get
            Return Me.lstTarget.Items.Count
        End Get
    End Property

    Public ReadOnly Property AvailableCount() As Integer
        Get
            Return Me.lstSource.Items.Count
        End Get
    End Property

    ''' <summary>
    ''' Reads a source tag by position; SelectedTargetTag does the same for the target.
    ''' </summary>
    Public ReadOnly Property SelectedSourceTag(ByVal iIndex As Integer) As String
        Get
            Return Me.lstSource(iIndex)
        End Get
    End Property

    Public ReadOnly Property SelectedTargetTag(ByVal iIndex As Integer) As String
        Get
            Return Me.lstTarget(iIndex)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Adds through Items with no tag, unlike the tagged overload's AddItem; both enable Add and
    ''' Add All because the source is then nonempty.
    ''' </summary>
    Public Sub Add(ByVal objItem As Object)
        Me.lstSource.Items.Add(objItem)
        Me.btnAdd.Enabled = True
        Me.btnAddAll.Enabled = True
    End Sub

    Public Sub Add(ByVal objItem As Object, ByVal Tag As String)
        Me.lstSource.AddItem(objItem, Tag)

        Me.btnAdd.Enabled = True
        Me.btnAddAll.Enabled = True
    End Sub

    Public ReadOnly Property AvailableItem(ByVal iIndex As Integer) As Object
        Get
            Return Me.lstSource.Items(iIndex)
        End Get
    End Property

    ''' <summary>
    ''' Empties items and tags on both sides; button enablement is left as it was.
    ''' </summary>
    Public Sub Clear()
        Me.lstSource.Items.Clear()
        Me.lstSource.ClearTags()
        Me.lstTarget.Items.Clear()
        Me.lstTarget.ClearTags()
    End Sub

#Region "Custom Events"

    ''' <summary>
    ''' Double-click acts as Add only with a selection and Add enabled; the handler ignores its
    ''' arguments, so Nothing is passed.
    ''' </summary>
    Private Sub lstSource_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSource.DoubleClick

        If Not Me.lstSource.SelectedIndex = -1 And btnAdd.Enabled Then
            btnAdd_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub lstTarget_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTarget.DoubleClick

        If Not Me.lstTarget.SelectedIndex = -1 And btnRemove.Enabled Then
            btnRemove_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Return acts as Add under the same conditions as a double-click; And evaluates every operand
    ''' rather than short-circuiting.
    ''' </summary>
    Private Sub lstSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSource.KeyDown

        If e.KeyCode = Keys.Return And Not Me.lstSource.SelectedIndex = -1 And btnAdd.Enabled Then
            btnAdd_Click(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Return in the target acts as Remove, guarded the same way.
    ''' </summary>
    Private Sub lstTarget_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTarget.KeyDown

        If e.KeyCode = Keys.Return And Not Me.lstTarget.SelectedIndex = -1 And btnRemove.Enabled Then
            btnRemove_Click(Nothing, Nothing)
        End If

    End Sub


#End Region

End Class
