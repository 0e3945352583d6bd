' A list box that keeps a parallel list of string tags beside its items and can give its window a
' right-to-left layout. AddItem and ClearItems change items and tags together, while AddTag,
' RemoveTag and ClearTags touch only the tags, so the caller must keep both lists aligned by
' index. Mirrored is only stored; CreateParams reads it when the window handle is created, so
' setting it later takes effect only once the handle is created again.
Imports System.ComponentModel

Partial Public Class CustomListBox
    Inherits System.Windows.Forms.ListBox

    Private Const WS_EX_LAYAOUTRTL = &H400000 ' RTL layout, used for BidiOverride, Arabic+Hebraic
    Private _RTL As Boolean = False

    Private aryTag As New ArrayList

    Public Enum states
        normal
        focused
        disabled
    End Enum

    Public Enum styles
        None
        FlatBlue
        FlatGreen
        FlatOrange
        FlatBrown
        FlatYellow
    End Enum

    ''' <summary>
    ''' As the default property, list(i) returns the tag at i, not the item.
    ''' </summary>
    Default Public Property TagItems(ByVal index As Integer) As String
        Get
            Return aryTag(index)
        End Get
        Set(ByVal Value As String)
            aryTag(index) = Value
        End Set
    End Property

    Private style As styles = styles.FlatBlue
    Private state As states = states.normal

    Private BorderPen As Pen
    Private TextBrush As Brush
    Private MainRect As Rectangle
    Private ButtonSurRect As Rectangle
    Private ButtonRect As Rectangle
    Private TextLocation As PointF
    Private g As Graphics

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' This property is needed when using this control on right to left systems.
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

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = New CreateParams()

            ' Starting from the base parameters and OR-ing in the flag keeps every extended style
            ' the ListBox already sets.
            cp = MyBase.CreateParams
            If Mirrored Then
                cp.ExStyle = cp.ExStyle Or WS_EX_LAYAOUTRTL
            End If

            Return cp
        End Get
    End Property

    Public Sub AddItem(ByVal item As Object, ByVal tag As String)
        Items.Add(item)
        aryTag.Add(tag)
    End Sub

    Public Sub ClearItems()
        aryTag.Clear()
        Items.Clear()
    End Sub

    Public Sub AddTag(ByVal tag As String)
        aryTag.Add(tag)
    End Sub

    ''' <summary>
    ''' Later tags move down one index, while the items stay where they are.
    ''' </summary>
    Public Sub RemoveTag(ByVal index As Integer)
        aryTag.RemoveAt(index)
    End Sub

    Public Sub ClearTags()
        aryTag.Clear()
    End Sub

End Class
