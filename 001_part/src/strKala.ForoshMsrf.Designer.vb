Partial Class strKala
    Inherits clsForm

    Friend WithEvents txtForoshMsrf As Component_Library.MaskTextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
End Class
