Partial Public Class RTLTabControl
    Inherits System.Windows.Forms.TabControl

    Private Sub InitializeComponent()
    End Sub

End Class
