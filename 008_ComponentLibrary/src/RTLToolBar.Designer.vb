Partial Public Class RTLToolBar
    Inherits System.Windows.Forms.ToolBar

    Private Sub InitializeComponent()
    End Sub

End Class
