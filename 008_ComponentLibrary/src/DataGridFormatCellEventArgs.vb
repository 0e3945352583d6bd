''' <summary>
''' Handed to SetCellFormat handlers before a cell is painted: they may change the brushes and
''' the font the cell is painted with.
''' </summary>
Public Class DataGridFormatCellEventArgs : Inherits System.EventArgs

    Private rowVal, columnVal As Integer
    Private valueVal As Object
    Private backBrushVal As Brush
    Private foreBrushVal As Brush
    Private fontVal As Font
    Private useBaseVal As Boolean = True

    ''' <summary>
    ''' Takes the row before the column, as BoolValueChangedEventArgs does.
    ''' </summary>
    Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal cellValue As Object)
        rowVal = row
        columnVal = col
        valueVal = cellValue
    End Sub

    Public Property Row() As Integer
        Get
            Return rowVal
        End Get
        Set(ByVal Value As Integer)
            rowVal = Value
        End Set
    End Property

    Public Property Column() As Integer
        Get
            Return columnVal
        End Get
        Set(ByVal Value As Integer)
            columnVal = Value
        End Set
    End Property

    Public ReadOnly Property CurrentCellValue() As Object
        Get
            Return valueVal
        End Get
    End Property

    Public Property BackBrush() As Brush
        Get
            Return backBrushVal
        End Get
        Set(ByVal Value As Brush)
            backBrushVal = Value
        End Set
    End Property

    Public Property ForeBrush() As Brush
        Get
            Return foreBrushVal
        End Get
        Set(ByVal Value As Brush)
            foreBrushVal = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing keeps the grid's font.
    ''' </summary>
    Public Property TextFont() As Font
        Get
            Return fontVal
        End Get
        Set(ByVal Value As Font)
            fontVal = Value
        End Set
    End Property

    ''' <summary>
    ''' True paints the cell with the column's own painting and the brushes above; False leaves the
    ''' painting to the handler's font and brushes only.
    ''' </summary>
    Public Property UseBaseClassDrawing() As Boolean
        Get
            Return useBaseVal
        End Get
        Set(ByVal Value As Boolean)
            useBaseVal = Value
        End Set
    End Property

End Class
