' Extends the WinForms tree view with optional right-to-left mirroring, a read-only mode for
' checkboxes, and reading and setting of checked nodes by tag. Checked nodes are exchanged as a
' space-separated string of their Tag values: CheckedTags builds it by walking the tree, and
' CheckTags parses it and locates nodes through FindNode. When CheckedParentsChild is on, a user
' check spreads through CheckChils and CheckParents. With the same flag on, CheckAll and
' UnCheckAll also cover whole subtrees.
Imports System.Windows.Forms


Public Class TreeViewControl
    Inherits System.Windows.Forms.TreeView

    ''' <summary>
    ''' Extended window style flag that lays the control out from right to left.
    ''' </summary>
    Private Const WS_EX_LAYAOUTRTL As Integer = &H400000
    Private _RTL As Boolean = True
    Public Property Mirrored() As Boolean
        Get
            Return _RTL
        End Get
        Set(ByVal Value As Boolean)
            If _RTL <> Value Then
                _RTL = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Read when the window handle is created, so Mirrored, which defaults to true, adds the
    ''' right-to-left style to the base parameters at that point.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As New CreateParams
            cp = MyBase.CreateParams
            If Mirrored = True Then cp.ExStyle = cp.ExStyle Or WS_EX_LAYAOUTRTL
            Return cp
        End Get
    End Property

    Private Sub InitializeComponent()

    End Sub


    Public Sub New()
        MyBase.New()
        CheckAccess.Check()
    End Sub

    Private mReadOnly As Boolean
    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal Value As Boolean)
            mReadOnly = Value
        End Set
    End Property


    Private mCheckedParentsChild As Boolean
    Public Property CheckedParentsChild() As Boolean
        Get
            Return mCheckedParentsChild
        End Get
        Set(ByVal Value As Boolean)
            mCheckedParentsChild = Value
        End Set
    End Property

    ''' <summary>
    ''' Cancels only keyboard and mouse check changes while ReadOnly is set; code that assigns
    ''' Checked raises the event with an Unknown action, which passes through.
    ''' </summary>
    Private Sub TreeViewControl_BeforeCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles Me.BeforeCheck
        If mReadOnly And (e.Action = TreeViewAction.ByKeyboard Or e.Action = TreeViewAction.ByMouse) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Walks depth first from the roots and descends only into checked nodes, so a checked child
    ''' under an unchecked parent is left out; for checked root A with checked child B, and
    ''' unchecked root C with checked child D, the result is "A B".
    ''' </summary>
    Public Function CheckedTags() As String
        Dim str As String = ""
        For Each node As TreeNode In Me.Nodes
            If node.Checked Then
                str &= CStr(node.Tag) & " "
                Dim child As String = CheckedTags(node)
                If child <> "" Then str &= child & " "
            End If
        Next
        Return Trim(str)
    End Function

    ''' <summary>
    ''' Runs the same walk over one subtree, excluding the node itself; returns an empty string for
    ''' Nothing or when no child is checked.
    ''' </summary>
    Private Function CheckedTags(ByVal node As TreeNode) As String
        If node Is Nothing Then
            Return ""
        End If
        Dim str As String = ""
        For Each subnode As TreeNode In node.Nodes
            If subnode.Checked Then
                str &= CStr(subnode.Tag) & " "
                Dim child As String = CheckedTags(subnode)
                If child <> "" Then str &= child & " "
            End If
        Next
        Return Trim(str)
    End Function

    Public Sub CheckTags(ByVal tags As String)
        ' Splitting on single spaces leaves empty entries where spaces repeat, and the tg check
        ' below skips those.
        Dim strAllTags() As String = Split(Trim(tags), " ")
        For Each tg As String In strAllTags
            For Each node As TreeNode In Me.Nodes
                If tg <> "" Then
                    ' A root whose Tag matches is checked and the loop moves on to the remaining
                    ' roots; in a descendant search, only the first match found is checked before
                    ' the next tag.
                    If node.Tag = tg Then
                        mChecked = False
                        ' Assigning Checked from code raises AfterCheck with an Unknown action, so
                        ' no cascade runs here.
                        node.Checked = True
                        mChecked = True
                    Else
                        Dim nod As TreeNode = FindNode(node, tg)
                        If nod IsNot Nothing Then
                            mChecked = False
                            nod.Checked = True
                            mChecked = True
                            Exit For
                        End If
                    End If
                End If
            Next
        Next

    End Sub
    Private mChecked As Boolean = True
    Private Sub TreeViewControl_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Me.AfterCheck
        ' Only user-driven changes cascade. Unchecking clears all descendants, while checking sets
        ' all descendants and every ancestor up to the root.
        If (e.Action = TreeViewAction.ByKeyboard Or e.Action = TreeViewAction.ByMouse) And CheckedParentsChild Then
            mChecked = False
            CheckChils(e.Node, e.Node.Checked)
            If e.Node.Checked Then CheckParents(e.Node, e.Node.Checked)
            mChecked = True

        End If
    End Sub

    ''' <summary>
    ''' Pre-order depth-first search below node that skips node itself; returns the first descendant
    ''' whose Tag equals tag, or Nothing.
    ''' </summary>
    Private Function FindNode(ByVal node As TreeNode, ByVal tag As String) As TreeNode
        If node Is Nothing Then Return Nothing
        For Each nod As TreeNode In node.Nodes
            If nod.Tag = tag Then
                Return nod
            Else
                Dim result As TreeNode = FindNode(nod, tag)
                If result IsNot Nothing Then
                    Return result
                End If
            End If
        Next
        Return Nothing
    End Function

    Private Sub CheckChils(ByVal node As TreeNode, ByVal check As Boolean)
        If node Is Nothing Then Return
        For Each subnode As TreeNode In node.Nodes
            subnode.Checked = check
            CheckChils(subnode, check)
        Next
    End Sub

    ''' <summary>
    ''' Sets the node itself first, then follows Parent upward until Nothing past the root.
    ''' </summary>
    Private Sub CheckParents(ByVal node As TreeNode, ByVal check As Boolean)
        If node Is Nothing Then Return
        node.Checked = check
        CheckParents(node.Parent, check)
    End Sub

    ''' <summary>
    ''' Without CheckedParentsChild only the root nodes are unchecked; with it, every root's whole
    ''' subtree is unchecked.
    ''' </summary>
    Public Sub UnCheckAll()
        For Each node As TreeNode In Me.Nodes
            If CheckedParentsChild Then
                mChecked = False
                node.Checked = False
                CheckChils(node, False)
                mChecked = True
            Else
                node.Checked = False
            End If
        Next
    End Sub
    Public Sub CheckAll()
        For Each node As TreeNode In Me.Nodes
            If CheckedParentsChild Then
                mChecked = False
                node.Checked = True
                CheckChils(node, True)
                mChecked = True
            Else
                node.Checked = True
            End If
        Next
    End Sub
End Class
