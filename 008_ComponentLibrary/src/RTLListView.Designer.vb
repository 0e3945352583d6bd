Partial Public Class RTLListView
    Inherits System.Windows.Forms.ListView

    Private Sub InitializeComponent()
    End Sub

End Class
