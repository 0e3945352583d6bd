''' <summary>
''' A check-box column that asks SetCellFormat handlers for each cell's brushes, and raises
''' BoolValueChanged once a changed value is written to the row.
''' </summary>
Public Class FormattableBooleanColumn
    Inherits DataGridBoolColumnControl

    Public Event SetCellFormat As FormatCellEventHandler
    Public Event BoolValueChanged As BoolValueChangedEventHandler

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
        Dim col As Integer = -1
        If Not Me.DataGridTableStyle Is Nothing Then col = Me.DataGridTableStyle.GridColumnStyles.IndexOf(Me)
        Dim e As New DataGridFormatCellEventArgs(rowNum, col, GetColumnValueAtRow(source, rowNum))
        e.BackBrush = backBrush
        e.ForeBrush = foreBrush
        RaiseEvent SetCellFormat(Me, e)
        ' A brush the handler leaves empty keeps the column's own.
        If e.BackBrush Is Nothing Then e.BackBrush = backBrush
        If e.ForeBrush Is Nothing Then e.ForeBrush = foreBrush
        MyBase.Paint(g, bounds, source, rowNum, e.BackBrush, e.ForeBrush, alignToRight)
    End Sub

    ''' <summary>
    ''' Compares the row's value before and after the commit. The event is raised after the grid
    ''' has finished the commit, so handlers may end and begin edits themselves.
    ''' </summary>
    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        Dim before As Object = GetColumnValueAtRow(dataSource, rowNum)
        Dim done As Boolean = MyBase.Commit(dataSource, rowNum)
        Dim after As Object = GetColumnValueAtRow(dataSource, rowNum)
        If done AndAlso Not Object.Equals(before, after) Then
            Dim col As Integer = -1
            If Not Me.DataGridTableStyle Is Nothing Then col = Me.DataGridTableStyle.GridColumnStyles.IndexOf(Me)
            Dim value As Boolean = Object.Equals(after, Me.TrueValue)
            Dim e As New BoolValueChangedEventArgs(rowNum, col, value)
            Dim grid As DataGrid = Nothing
            If Not Me.DataGridTableStyle Is Nothing Then grid = Me.DataGridTableStyle.DataGrid
            If grid Is Nothing OrElse Not grid.IsHandleCreated Then
                RaiseEvent BoolValueChanged(Me, e)
            Else
                grid.BeginInvoke(New BoolValueChangedEventHandler(AddressOf RaiseBoolValueChanged), Me, e)
            End If
        End If
        Return done
    End Function

    Private Sub RaiseBoolValueChanged(ByVal sender As Object, ByVal e As BoolValueChangedEventArgs)
        RaiseEvent BoolValueChanged(sender, e)
    End Sub

End Class
