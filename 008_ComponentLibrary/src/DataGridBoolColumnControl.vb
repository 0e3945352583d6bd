''' <summary>
''' The check-box column of the parts' grids; it edits like DataGridBoolColumn, and as in .NET the
''' row holds TrueValue, FalseValue or NullValue.
''' </summary>
Public Class DataGridBoolColumnControl
    Inherits System.Windows.Forms.DataGridBoolColumn

    ''' <summary>
    ''' Mono's DataGridBoolColumn writes a Boolean into the row and reads any value but True there
    ''' as FalseValue.
    ''' </summary>
    Private Shared ReadOnly OnMono As Boolean = Not Type.GetType("Mono.Runtime") Is Nothing

    ''' <summary>
    ''' Mono's DataGridBoolColumn paints the row in this field from its edit state, not from the
    ''' row; the field starts at row 0, not at -1 as its Commit and Abort leave it.
    ''' </summary>
    Private Shared ReadOnly EditingRow As System.Reflection.FieldInfo = GetType(DataGridBoolColumn).GetField("editing_row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)

    Public Sub New()
        MyBase.New()
        If Not EditingRow Is Nothing Then EditingRow.SetValue(Me, -1)
    End Sub

    ''' <summary>
    ''' Under Mono: TrueValue for a row that holds it, False for one that holds FalseValue (Mono
    ''' shows a value equal to NullValue grey, and the forms give both "0"), else NullValue.
    ''' </summary>
    Protected Overrides Function GetColumnValueAtRow(ByVal source As CurrencyManager, ByVal rowNum As Integer) As Object
        If Not OnMono OrElse rowNum >= source.Count Then Return MyBase.GetColumnValueAtRow(source, rowNum)
        Me.CheckValidDataSource(source)
        Dim value As Object = Me.PropertyDescriptor.GetValue(source.List(rowNum))
        If Object.Equals(value, Me.TrueValue) Then Return Me.TrueValue
        If Object.Equals(value, Me.FalseValue) Then Return False
        Return Me.NullValue
    End Function

    ''' <summary>
    ''' Under Mono: writes the value Mono's column commits (TrueValue, FalseValue or NullValue) into
    ''' the row as it is.
    ''' </summary>
    Protected Overrides Sub SetColumnValueAtRow(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal value As Object)
        If Not OnMono Then
            MyBase.SetColumnValueAtRow(source, rowNum, value)
            Exit Sub
        End If
        Me.CheckValidDataSource(source)
        Dim row As Object = source.List(rowNum)
        If TypeOf row Is System.ComponentModel.IEditableObject Then CType(row, System.ComponentModel.IEditableObject).BeginEdit()
        Me.PropertyDescriptor.SetValue(row, IIf(value Is Nothing, DBNull.Value, value))
    End Sub

    ''' <summary>
    ''' An empty grid, left after a click into it, has no row to write into; Mono's column would
    ''' also ask the grid for the bounds of a cell it does not have.
    ''' </summary>
    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        If rowNum >= dataSource.Count Then Return True
        Return MyBase.Commit(dataSource, rowNum)
    End Function

End Class
