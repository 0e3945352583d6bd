Partial Public Class RTLTabPage
    Inherits System.Windows.Forms.TabPage

    Private Sub InitializeComponent()
    End Sub

End Class
