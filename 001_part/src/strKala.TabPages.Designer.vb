Imports Component_Library

Partial Public Class strKala
    Inherits clsForm

    Friend WithEvents ColForoshM As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colForoshH1 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents tpKalaTree As System.Windows.Forms.TabPage
    Friend WithEvents cmbSearch As Component_Library.CustomComboBox
    Friend WithEvents tpKalaList As System.Windows.Forms.TabPage
    Friend WithEvents tpKalaInfo As System.Windows.Forms.TabPage
End Class
