#Region " Imports "

Imports System.ComponentModel

#End Region

''' <summary>
''' The grid the parts put on their forms: a DataGrid with a colour scheme, a column that takes up
''' the rest of the width, Enter handling, a tooltip with the cell text and helpers to move to a
''' cell and read the current row.
''' </summary>
Public Class DataGridControl
    Inherits System.Windows.Forms.DataGrid

#Region "Enums"
    ''' <summary>
    ''' Scheme names the parts' forms set; each takes the colour its name gives (StyleColor), names
    ''' without a colour keep the grid's own colours.
    ''' </summary>
    Enum Scheme
        None
        Bej
        Blue
        Blue_Orange
        BlueSilver
        Bronze
        Classic
        [Default]
        Earth
        FuchsiaRed
        Green
        Honeydew
        LightOrang
        NestedArrows
        Normal
        [Object]
        Office2003
        Olive
        OliveGoldinsta
        ORANGE
        Pink
        Red
        Scheme1
        Scheme2
        Standard
        Style1
        SummerLight
        teal
        Web
        xWhite
        Yellow
        قهوه_اي
    End Enum

    ''' <summary>
    ''' Values for ColumnResize: Manual stretches no column, the others the first one.
    ''' </summary>
    Shadows Enum Resize
        Manual = -1
        Auto = 0
        AllRows = 0
        Columns = 0
    End Enum

    ''' <summary>
    ''' Value for SetColumnSize: the first table style.
    ''' </summary>
    Shadows Enum Collapse
        All = 0
    End Enum
#End Region

#Region "Variables"
    Private mTip As Boolean
    Private mSetColumnSize As Integer = 0
    Private mColumnResize As Integer = -1
    Private mMoveWithEnter As Boolean
    Private mScheme As Scheme = Scheme.None
    Private mTableStylesIndex As Integer = 0
    Private mLastRow As Integer = -1
    Private mTipCell As New DataGridCell(-1, -1)
    Private mPositionManager As CurrencyManager
    Private mHeldMove As Boolean
    Private WithEvents ToolTip As New ToolTip
#End Region

#Region "Events"
    ''' <summary>
    ''' Raised when the current row moves to another row.
    ''' </summary>
    Public Event CurrentRowChange(ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised for Enter when MoveWithEnter is off; the handler decides where to go.
    ''' </summary>
    Public Event EnterKeyPressed(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys)
#End Region

#Region "properties"
    ''' <summary>
    ''' Shows the text of the cell under the mouse as a tooltip.
    ''' </summary>
    Public Property Tip() As Boolean
        Get
            Return mTip
        End Get
        Set(ByVal Value As Boolean)
            mTip = Value
            If Not Value Then ToolTip.SetToolTip(Me, "")
        End Set
    End Property

    ''' <summary>
    ''' Index of the table style whose columns are fitted to the grid width.
    ''' </summary>
    Public Property SetColumnSize() As Integer
        Get
            Return mSetColumnSize
        End Get
        Set(ByVal Value As Integer)
            mSetColumnSize = Value
            FitColumn()
        End Set
    End Property

    ''' <summary>
    ''' Index of the column that takes the width the other columns leave; -1 for none.
    ''' </summary>
    Public Property ColumnResize() As Integer
        Get
            Return mColumnResize
        End Get
        Set(ByVal Value As Integer)
            mColumnResize = Value
            FitColumn()
        End Set
    End Property

    ''' <summary>
    ''' Enter moves to the next column (and to the first column of the next row at the end)
    ''' instead of raising EnterKeyPressed.
    ''' </summary>
    Public Property MoveWithEnter() As Boolean
        Get
            Return mMoveWithEnter
        End Get
        Set(ByVal Value As Boolean)
            mMoveWithEnter = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets the caption, header and selection colours from the scheme's colour.
    ''' </summary>
    Public Property SchemeColor() As Scheme
        Get
            Return mScheme
        End Get
        Set(ByVal Value As Scheme)
            mScheme = Value
            Dim c As Color = StyleColor.FromName(Value.ToString)
            If c.IsEmpty Then Exit Property
            Me.CaptionBackColor = c
            Me.CaptionForeColor = StyleColor.Text(c)
            Me.HeaderBackColor = StyleColor.Light(Value.ToString, 0.6)
            Me.SelectionBackColor = StyleColor.Light(Value.ToString, 0.3)
            Me.SelectionForeColor = Color.Black
            Me.AlternatingBackColor = StyleColor.Light(Value.ToString, 0.9)
        End Set
    End Property

    ''' <summary>
    ''' The grid's source. As in .NET's DataGrid, a DataMember the new source lacks is cleared and
    ''' one it has is kept (Mono throws for the first and drops the second).
    ''' </summary>
    Public Shadows Property DataSource() As Object
        Get
            Return MyBase.DataSource
        End Get
        Set(ByVal Value As Object)
            Dim member As String = Me.DataMember
            If member <> "" AndAlso Not Value Is Nothing AndAlso Not Me.BindingContext Is Nothing Then
                Try
                    Dim bm As BindingManagerBase = Me.BindingContext(Value, member)
                Catch
                    member = ""
                    MyBase.DataMember = ""
                End Try
            End If
            WatchPosition(Value, member)
            MyBase.DataSource = Value
            If member <> "" AndAlso MyBase.DataMember <> member Then MyBase.DataMember = member
        End Set
    End Property

    ''' <summary>
    ''' The table style FocusCell and the fitting use when none is named; an index outside
    ''' TableStyles falls back to the first style.
    ''' </summary>
    Public Property TableStylesIndex() As Integer
        Get
            Return mTableStylesIndex
        End Get
        Set(ByVal Value As Integer)
            mTableStylesIndex = Value
        End Set
    End Property
#End Region

#Region "methodes"
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Value of column <paramref name="column"/> in the current row.
    ''' </summary>
    Public Function CurrentItem(ByVal column As Integer) As Object
        Return Me.Item(Me.CurrentRowIndex, column)
    End Function

    ''' <summary>
    ''' Makes (row, column) the current cell and opens it for editing.
    ''' </summary>
    Public Sub FocusCell(ByVal row As Integer, ByVal column As Integer)
        FocusCell(mTableStylesIndex, row, column)
    End Sub

    ''' <summary>
    ''' Makes (row, column) the current cell and opens it for editing with the column of table
    ''' style <paramref name="styleIndex"/>.
    ''' </summary>
    Public Sub FocusCell(ByVal styleIndex As Integer, ByVal row As Integer, ByVal column As Integer)
        ' As .NET's DataGrid: nothing while the grid has no window yet, no rows (the new row counts) or no columns;
        ' a cell outside them goes to the nearest one.
        Dim style As DataGridTableStyle = TableStyleAt(styleIndex)
        If style Is Nothing OrElse Me.ListManager Is Nothing OrElse Not Me.IsHandleCreated Then Exit Sub
        Dim rows As Integer = Me.ListManager.Count
        Dim list As IBindingList = TryCast(Me.ListManager.List, IBindingList)
        If Not list Is Nothing AndAlso list.AllowNew And Not (Me.ReadOnly Or style.ReadOnly) Then rows += 1
        If rows = 0 Or style.GridColumnStyles.Count = 0 Then Exit Sub
        row = Math.Max(0, Math.Min(row, rows - 1))
        column = Math.Max(0, Math.Min(column, style.GridColumnStyles.Count - 1))
        ShowRows()
        Me.CurrentCell = New DataGridCell(row, column)
        Me.BeginEdit(style.GridColumnStyles(column), row)
    End Sub

    ''' <summary>
    ''' Mono's DataGrid misses rows added to an empty DataView that takes no new rows (its own
    ''' position change fails first): the list is read again so each row has its grid row.
    ''' </summary>
    Private Sub ShowRows()
        If Me.ListManager Is Nothing OrElse Me.ListManager.Count = 0 Then Exit Sub
        Try
            Me.GetCellBounds(Me.ListManager.Count - 1, 0)
        Catch ex As IndexOutOfRangeException
            Me.ListManager.Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Mono's DataGrid moves to the list's new position before it reads the list's new rows (a
    ''' DataView given its table); the move fails there, the view swallows the error and the grid
    ''' keeps its current cell locked (its field MovingCell), so no later move (CurrentCell,
    ''' FocusCell, the list's Position, a click) takes. Handlers put ahead of the grid's hold that
    ''' move until the grid has read the rows, as .NET's grid does.
    ''' </summary>
    Private Shared ReadOnly MovingCell As System.Reflection.FieldInfo = GetType(DataGrid).GetField("setting_current_cell", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)

    Private Sub WatchPosition(ByVal source As Object, ByVal member As String)
        Dim manager As CurrencyManager = Nothing
        If Not MovingCell Is Nothing AndAlso Not source Is Nothing AndAlso Not Me.BindingContext Is Nothing Then
            Try
                manager = CType(Me.BindingContext(source, member), CurrencyManager)
            Catch
            End Try
        End If
        If manager Is mPositionManager Then Exit Sub
        If Not mPositionManager Is Nothing Then
            RemoveHandler mPositionManager.PositionChanged, AddressOf ListPositionChanged
            RemoveHandler mPositionManager.ItemChanged, AddressOf ListItemChanged
        End If
        mPositionManager = manager
        If Not manager Is Nothing Then
            AddHandler manager.PositionChanged, AddressOf ListPositionChanged
            AddHandler manager.ItemChanged, AddressOf ListItemChanged
        End If
    End Sub

    Private Sub ListPositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not sender Is Me.ListManager OrElse Me.ListManager.Count = 0 OrElse CBool(MovingCell.GetValue(Me)) Then Exit Sub
        Try
            Me.GetCellBounds(Me.ListManager.Count - 1, 0)
        Catch ex As IndexOutOfRangeException
            MovingCell.SetValue(Me, True)
            mHeldMove = True
        End Try
    End Sub

    ''' <summary>
    ''' The list tells the grid to read its rows right after the position: the held move is let go.
    ''' </summary>
    Private Sub ListItemChanged(ByVal sender As Object, ByVal e As ItemChangedEventArgs)
        If Not mHeldMove Then Exit Sub
        mHeldMove = False
        MovingCell.SetValue(Me, False)
    End Sub

    Private Function TableStyleAt(ByVal index As Integer) As DataGridTableStyle
        If Me.TableStyles.Count = 0 Then Return Nothing
        If index < 0 Or index >= Me.TableStyles.Count Then index = 0
        Return Me.TableStyles(index)
    End Function

    ''' <summary>
    ''' Widens column ColumnResize of table style SetColumnSize so the columns fill the grid.
    ''' </summary>
    Private Sub FitColumn()
        If mColumnResize < 0 Then Exit Sub
        Dim style As DataGridTableStyle = TableStyleAt(mSetColumnSize)
        If style Is Nothing OrElse mColumnResize >= style.GridColumnStyles.Count Then Exit Sub
        Dim used As Integer = 0
        For i As Integer = 0 To style.GridColumnStyles.Count - 1
            If i <> mColumnResize Then used += style.GridColumnStyles(i).Width
        Next
        If style.RowHeadersVisible Then used += style.RowHeaderWidth
        Dim rest As Integer = Me.ClientSize.Width - used - SystemInformation.VerticalScrollBarWidth - 4
        If rest > 20 Then style.GridColumnStyles(mColumnResize).Width = rest
    End Sub

    ''' <summary>
    ''' .NET's DataGrid opens the current cell on Enter only where it has a row; Mono's also opens
    ''' one on an empty list that takes no new rows and fails there.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        ShowRows()
        Try
            MyBase.OnEnter(e)
        Catch ex As IndexOutOfRangeException
            Me.CancelEditing()
        End Try
    End Sub

    Protected Overrides Sub OnBindingContextChanged(ByVal e As System.EventArgs)
        WatchPosition(Me.DataSource, Me.DataMember)
        MyBase.OnBindingContextChanged(e)
    End Sub

    ''' <summary>
    ''' A grid given its source before it is on its form (a form's SizeChanged, as InitializeComponent sets
    ''' ClientSize) gets no BindingContextChanged under Mono: its position is watched once it has a parent.
    ''' </summary>
    Protected Overrides Sub OnParentChanged(ByVal e As System.EventArgs)
        WatchPosition(Me.DataSource, Me.DataMember)
        MyBase.OnParentChanged(e)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        FitColumn()
    End Sub

    Protected Overrides Sub OnCurrentCellChanged(ByVal e As System.EventArgs)
        MyBase.OnCurrentCellChanged(e)
        If Me.CurrentRowIndex <> mLastRow Then
            mLastRow = Me.CurrentRowIndex
            RaiseEvent CurrentRowChange(e)
        End If
    End Sub

    Protected Overrides Sub OnDataSourceChanged(ByVal e As System.EventArgs)
        mLastRow = -1
        MyBase.OnDataSourceChanged(e)
        FitColumn()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Enter Then
            If mMoveWithEnter Then
                Return MyBase.ProcessDialogKey(Keys.Tab)
            End If
            RaiseEvent EnterKeyPressed(msg, keyData)
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Not mTip Then Exit Sub
        Dim hit As DataGrid.HitTestInfo = Me.HitTest(e.X, e.Y)
        If hit.Type <> DataGrid.HitTestType.Cell Then
            ToolTip.SetToolTip(Me, "")
            mTipCell = New DataGridCell(-1, -1)
            Exit Sub
        End If
        If hit.Row = mTipCell.RowNumber And hit.Column = mTipCell.ColumnNumber Then Exit Sub
        mTipCell = New DataGridCell(hit.Row, hit.Column)
        Try
            ToolTip.SetToolTip(Me, Me.Item(hit.Row, hit.Column).ToString)
        Catch
            ToolTip.SetToolTip(Me, "")
        End Try
    End Sub
#End Region

End Class

''' <summary>
''' Another name the forms use for a ColumnResize value: the first column takes the rest.
''' </summary>
Public Enum DataGridAntEvent
    Resize = 0
End Enum

''' <summary>
''' Another name the forms use for a ColumnResize value: the first column takes the rest.
''' </summary>
Public Enum Resize
    All = 0
End Enum
