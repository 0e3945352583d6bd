''' <summary>
''' A dual-tree selector: nodes are moved from the source tree lstSource to the target tree
''' lstTarget and back with four buttons, and the chosen target roots are read through SelectedItems
''' and SelectedTages. Moving a source node into the target copies its whole subtree and wraps it in
''' fresh copies of every ancestor, so each selection keeps its path from the root. Each handler
''' enables or disables the buttons from the node counts after the move. The Resize handler splits
''' the width between the two trees and centres the buttons in a fixed strip between them.
''' </summary>
Public Class SelectTreeView
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Width of the strip between the two trees where the buttons sit; the Resize handler subtracts
    ''' it before splitting the rest between the trees.
    ''' </summary>
    Dim mnButtonAreaWidth As Integer = 100
    Dim mnMinControlWidth As Integer = 200
    Dim mnMinControlHeight As Integer = 200

    Public Sub New()
        MyBase.New()

        CheckAccess.Check()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    Private Sub SelectCombo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'Resize all controls
        Dim nButtonStart As Integer
        Dim nControlWidth As Integer
        Dim nButtonVertical As Integer

        If Me.Size.Width < mnMinControlWidth Then
            Dim oEx As New ApplicationException("Attempted to make SelectCombo user control too small.")
            oEx.Source = Me.ToString
        End If
        If Me.Size.Height < mnMinControlHeight Then
            Dim oEx As New ApplicationException("Attempted to make SelectCombo user control too small.")
            oEx.Source = Me.ToString
        End If

        ' Each tree gets half of what is left after the button strip, e.g. Width 400 gives 0.5 *
        ' 300 = 150; the Double result is rounded when assigned to the Integer.
        nControlWidth = 0.5 * (Me.Size.Width - mnButtonAreaWidth)
        Me.lstSource.Size = New System.Drawing.Size(nControlWidth, Me.lstSource.Size.Height)
        Me.lstTarget.Size = New System.Drawing.Size(nControlWidth, Me.lstTarget.Size.Height)

        ' The four buttons form a column 32 pixels apart, starting at (Height - 120) \ 2, e.g.
        ' Height 300 puts them at 90, 122, 154 and 186.
        nButtonVertical = (Me.Height - 120) \ 2
        ' Centres the buttons within the strip after the source tree, e.g. 150 + (100 - 75) \ 2 =
        ' 162 for a button 75 wide.
        nButtonStart = nControlWidth + (mnButtonAreaWidth - Me.btnAdd.Size.Width) \ 2
        Me.btnAdd.Location = New System.Drawing.Point(nButtonStart, nButtonVertical)
        Me.btnAddAll.Location = New System.Drawing.Point(nButtonStart, nButtonVertical + 32)
        Me.btnRemove.Location = New System.Drawing.Point(nButtonStart, nButtonVertical + 64)
        Me.btnClear.Location = New System.Drawing.Point(nButtonStart, nButtonVertical + 96)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not Me.lstSource.SelectedNode Is Nothing Then
            'Initialize value node
            Dim nodeAdd As New System.Windows.Forms.TreeNode

            nodeAdd.Tag = Me.lstSource.SelectedNode.Tag
            nodeAdd.Text = Me.lstSource.SelectedNode.Text

            ' The children are copied first, so the copy already holds its full subtree when
            ' AddParentNodeTarget wraps it in ancestor copies and places the result in lstTarget.
            Call AddChildsNodeTarget(nodeAdd, Me.lstSource.SelectedNode)
            Call AddParentNodeTarget(nodeAdd, Me.lstSource.SelectedNode.Parent)

            'Pasa el item de las source a target
            Me.lstSource.SelectedNode.Remove()

            If Me.lstSource.Nodes.Count = 0 Then
                Me.btnAdd.Enabled = False
                Me.btnAddAll.Enabled = False
            End If
            Me.btnRemove.Enabled = True
            Me.btnClear.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Walks up the source ancestors recursively, creating a new node for each with the same Text
    ''' and Tag and nesting the chain built so far under it. When the top is reached, the outermost
    ''' copy becomes a new root of lstTarget. Ancestors are not merged with nodes already in the
    ''' target, so two selected siblings produce two separate ancestor chains.
    ''' </summary>
    Private Sub AddParentNodeTarget(ByVal node As System.Windows.Forms.TreeNode, ByVal parent As System.Windows.Forms.TreeNode)
        If parent Is Nothing Then
            If Not node Is Nothing Then
                Me.lstTarget.Nodes.Add(node)
            End If
        Else
            Dim nodeParent As New TreeNode

            nodeParent.Text = parent.Text
            nodeParent.Tag = parent.Tag

            'Agrego nodo achild
            nodeParent.Nodes.Add(node)
            node = nodeParent

            Call AddParentNodeTarget(node, parent.Parent)

        End If
    End Sub

    ''' <summary>
    ''' Recursively copies every descendant of parent under node, keeping Text and Tag only. With a
    ''' non-null parent nothing is added to lstTarget here; only a Nothing parent adds node
    ''' directly.
    ''' </summary>
    Private Sub AddChildsNodeTarget(ByVal node As System.Windows.Forms.TreeNode, ByVal parent As System.Windows.Forms.TreeNode)
        If parent Is Nothing Then
            If Not node Is Nothing Then
                Me.lstTarget.Nodes.Add(node)
            End If
        Else
            Dim nodeChild As System.Windows.Forms.TreeNode
            Dim nodeChildAux As System.Windows.Forms.TreeNode

            For Each nodeChild In parent.Nodes
                nodeChildAux = New System.Windows.Forms.TreeNode
                nodeChildAux.Tag = nodeChild.Tag
                nodeChildAux.Text = nodeChild.Text

                Call AddChildsNodeTarget(nodeChildAux, nodeChild)

                'Nuevo nodo padre
                node.Nodes.Add(nodeChildAux)
            Next
        End If

    End Sub

    Private Sub btnAddAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAll.Click
        'Adds all items to the target list

        If Not Me.lstSource.Nodes Is Nothing Then
            Dim nodeSource As System.Windows.Forms.TreeNode

            ' Root nodes have no parent, so each copied subtree is added straight to lstTarget as
            ' a root.
            For Each nodeSource In Me.lstSource.Nodes
                Dim nodeAdd As New System.Windows.Forms.TreeNode

                nodeAdd.Tag = nodeSource.Tag
                nodeAdd.Text = nodeSource.Text

                Call AddChildsNodeTarget(nodeAdd, nodeSource)
                Call AddParentNodeTarget(nodeAdd, nodeSource.Parent)

            Next

            'Clear Source List
            Me.lstSource.Nodes.Clear()
            Me.btnAdd.Enabled = False
            Me.btnAddAll.Enabled = False
            Me.btnRemove.Enabled = True
            Me.btnClear.Enabled = True

        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Return all items from target list to the source list

        If Not Me.lstTarget.Nodes Is Nothing Then

            For Each nodeTarget As System.Windows.Forms.TreeNode In Me.lstTarget.Nodes
                ' Clone copies each target root with its subtree, so ancestor chains return to the
                ' source as whole trees, not merged with existing nodes.
                Me.lstSource.Nodes.Add(nodeTarget.Clone())
            Next
            Me.lstTarget.Nodes.Clear()
            Me.btnRemove.Enabled = False
            Me.btnClear.Enabled = False
            Me.btnAdd.Enabled = True
            Me.btnAddAll.Enabled = True

        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Not Me.lstTarget.SelectedNode Is Nothing Then
            ' The node must be detached from the target before Add, because a TreeNode can belong
            ' to only one tree at a time. It then lands in the source as a root, while its
            ' ancestor copies stay in the target.
            Dim nodeRemove As System.Windows.Forms.TreeNode = Me.lstTarget.SelectedNode
            nodeRemove.Remove()
            Me.lstSource.Nodes.Add(nodeRemove)
            If Me.lstTarget.Nodes.Count = 0 Then
                Me.btnRemove.Enabled = False
                Me.btnClear.Enabled = False
            End If
            Me.btnAdd.Enabled = True
            Me.btnAddAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the target's root nodes only, not their descendants; with an empty target, ReDim to
    ''' -1 gives a zero-length array.
    ''' </summary>
    Public ReadOnly Property SelectedItems() As Object
        Get
            Dim nIndex As Integer
            Dim arraySelected() As System.Windows.Forms.TreeNode

            'Count Valid List Items
            ReDim arraySelected(Me.lstTarget.Nodes.Count - 1)

            For nIndex = 0 To Me.lstTarget.Nodes.Count - 1
                arraySelected(nIndex) = Me.lstTarget.Nodes(nIndex)
            Next

            Return arraySelected
        End Get
    End Property


    ''' <summary>
    ''' Same as SelectedItems but returns the Tag of each target root, in the same order.
    ''' </summary>
    Public ReadOnly Property SelectedTages() As Object
        Get
            Dim nIndex As Integer
            Dim arraySelected() As Object

            'Count Valid List Items
            ReDim arraySelected(Me.lstTarget.Nodes.Count - 1)

            For nIndex = 0 To Me.lstTarget.Nodes.Count - 1
                arraySelected(nIndex) = Me.lstTarget.Nodes(nIndex).Tag
            Next

            Return arraySelected
        End Get
    End Property

    Default Public ReadOnly Property SelectedItem(ByVal iIndex As Integer) As Object
        Get
        End Get
    End Property

    Public ReadOnly Property SelectedCount() As Integer
        Get
        End Get
    End Property

    Public ReadOnly Property AvailableCount() As Integer
        Get
        End Get
    End Property

    Public ReadOnly Property SelectedSourceTag(ByVal iIndex As Integer) As String
        Get
        End Get
    End Property

    ''' <summary>
    ''' The caller's node is inserted as a source root, so its subtree comes along and the add
    ''' buttons become usable.
    ''' </summary>
    Public Sub Add(ByVal Node As System.Windows.Forms.TreeNode)
        'Adds one item to the source list
        Me.lstSource.Nodes.Add(Node)
        Me.btnAdd.Enabled = True
        Me.btnAddAll.Enabled = True
    End Sub

    Public ReadOnly Property AvailableItem(ByVal iIndex As Integer) As Object
        Get
        End Get
    End Property

    ''' <summary>
    ''' Button enabled states are left as they were.
    ''' </summary>
    Public Sub Clear()
        'Clears both source and target lists
        Me.lstSource.Nodes.Clear()
        Me.lstTarget.Nodes.Clear()
    End Sub

    Private Sub lstSource_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSource.DoubleClick

    End Sub

    Private Sub lstTarget_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTarget.DoubleClick

    End Sub

    Private Sub lstSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSource.KeyDown

    End Sub

    Private Sub lstTarget_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTarget.KeyDown

    End Sub

    ''' <summary>
    ''' The getter reads only the source tree; the setter keeps both trees in step.
    ''' </summary>
    Public Property RightToLeftTree() As Boolean
        Get
            Return Me.lstSource.Mirrored
        End Get
        Set(ByVal Value As Boolean)
            Me.lstSource.Mirrored = Value
            Me.lstTarget.Mirrored = Value
        End Set
    End Property

End Class
