''' <summary>
''' A text column that asks its SetCellFormat handlers for the brushes of each cell before painting
''' it (the parts colour the current row and rows to flag).
''' </summary>
Public Class FormattableTextBoxColumn
    Inherits System.Windows.Forms.DataGridTextBoxColumn

    Public Event SetCellFormat As FormatCellEventHandler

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
        If e.UseBaseClassDrawing AndAlso e.TextFont Is Nothing Then
            MyBase.Paint(g, bounds, source, rowNum, e.BackBrush, e.ForeBrush, alignToRight)
        Else
            ' The handler's font: fill and draw the cell text here.
            g.FillRectangle(e.BackBrush, bounds)
            Dim format As New StringFormat
            If alignToRight Then format.FormatFlags = StringFormatFlags.DirectionRightToLeft
            If Me.Alignment = HorizontalAlignment.Right Then format.Alignment = StringAlignment.Far
            If Me.Alignment = HorizontalAlignment.Center Then format.Alignment = StringAlignment.Center
            Dim font As Font = e.TextFont
            If font Is Nothing Then font = Me.DataGridTableStyle.DataGrid.Font
            Dim value As Object = e.CurrentCellValue
            Dim text As String
            If value Is Nothing OrElse value Is DBNull.Value Then
                text = Me.NullText
            Else
                text = value.ToString
            End If
            g.DrawString(text, font, e.ForeBrush, New RectangleF(bounds.X, bounds.Y + 2, bounds.Width, bounds.Height - 2), format)
        End If
    End Sub

End Class
