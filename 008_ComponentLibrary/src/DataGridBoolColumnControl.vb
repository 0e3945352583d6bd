''' <summary>
''' The check-box column of the parts' grids; it edits like DataGridBoolColumn.
''' </summary>
Public Class DataGridBoolColumnControl
    Inherits System.Windows.Forms.DataGridBoolColumn

    Public Sub New()
        MyBase.New()
    End Sub

End Class
