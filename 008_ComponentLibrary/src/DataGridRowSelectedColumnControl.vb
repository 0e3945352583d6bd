''' <summary>
''' A text column that is never edited: clicking or moving to one of its cells selects the whole
''' row instead.
''' </summary>
Public Class DataGridRowSelectedColumnControl
    Inherits System.Windows.Forms.DataGridTextBoxColumn

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overloads Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal displayText As String, ByVal cellIsVisible As Boolean)
        RowSelect.SelectRow(Me, source, rowNum)
    End Sub

End Class

''' <summary>
''' A check-box column that selects the row instead of changing the value.
''' </summary>
Public Class DataGridRowSelectedBoolColumn
    Inherits DataGridBoolColumnControl

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overloads Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal displayText As String, ByVal cellIsVisible As Boolean)
        RowSelect.SelectRow(Me, source, rowNum)
    End Sub

End Class

Friend Module RowSelect
    ''' <summary>
    ''' Selects row <paramref name="rowNum"/> of the column's grid and unselects the others.
    ''' </summary>
    Public Sub SelectRow(ByVal column As DataGridColumnStyle, ByVal source As CurrencyManager, ByVal rowNum As Integer)
        If column.DataGridTableStyle Is Nothing Then Exit Sub
        Dim grid As DataGrid = column.DataGridTableStyle.DataGrid
        If grid Is Nothing Then Exit Sub
        For i As Integer = 0 To source.Count - 1
            If i <> rowNum AndAlso grid.IsSelected(i) Then grid.UnSelect(i)
        Next
        If rowNum >= 0 And rowNum < source.Count Then grid.Select(rowNum)
    End Sub
End Module
