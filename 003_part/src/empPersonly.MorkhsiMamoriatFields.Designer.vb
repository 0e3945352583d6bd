Partial Class empPersonly
    Inherits clsForm

    Friend WithEvents txtFamily As Component_Library.MaskTextBox
    Friend WithEvents txtTkhsossName As System.Windows.Forms.Label
    Friend WithEvents txtTkhsoss As Component_Library.PopupComboBox
    Friend WithEvents txtMdrakName As System.Windows.Forms.Label
    Friend WithEvents txtMdrak As Component_Library.PopupComboBox
    Friend WithEvents txtMhartName As System.Windows.Forms.Label
    Friend WithEvents txtMhart As Component_Library.PopupComboBox
    Friend WithEvents txtPostName As System.Windows.Forms.Label
    Friend WithEvents txtPost As Component_Library.PopupComboBox
    Friend WithEvents txtVahedName As System.Windows.Forms.Label
    Friend WithEvents txtVahed As Component_Library.PopupComboBox
    Friend WithEvents txtMarkzName As System.Windows.Forms.Label
    Friend WithEvents txtMarkz As Component_Library.PopupComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtShobehName As System.Windows.Forms.Label
    Friend WithEvents txtShobeh As Component_Library.PopupComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtMo_DateE As Component_Library.PopupComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtMo_DateS As Component_Library.PopupComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtMo_KindName As System.Windows.Forms.Label
    Friend WithEvents txtMo_Kind As Component_Library.PopupComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtMo_Roz As System.Windows.Forms.Label
    Friend WithEvents txtMo_Sharh As Component_Library.MaskTextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtMa_Modat As System.Windows.Forms.Label
    Friend WithEvents txtMa_Sharh As Component_Library.MaskTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtMa_DateE As Component_Library.PopupComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtMa_DateS As Component_Library.PopupComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtMa_KindName As System.Windows.Forms.Label
    Friend WithEvents txtMa_Kind As Component_Library.PopupComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtMa_Kol As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtMa_Mamoriyt As Component_Library.MaskTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtMa_Hzenh As Component_Library.MaskTextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label

End Class
