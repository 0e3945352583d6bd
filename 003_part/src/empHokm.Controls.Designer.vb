Imports Constants, FarsiLibrary.Utils, Payroll.SysGeneral, Payroll.UserAccess

Partial Class empHokm
    Inherits clsForm

    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents TabPage As Component_Library.RTLTabControl
    Friend WithEvents tpTitle As Component_Library.RTLTabPage
    Friend WithEvents grdHdr As Component_Library.DataGridControl
    Friend WithEvents tpDetails As System.Windows.Forms.TabPage
    Friend WithEvents grpKala As System.Windows.Forms.GroupBox
    Friend WithEvents grdITM As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colFullName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colFilName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab1 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab2 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colShrh As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents txtPostName As System.Windows.Forms.Label
    Friend WithEvents txtPost As Component_Library.PopupComboBox
    Friend WithEvents txtVahedName As System.Windows.Forms.Label
    Friend WithEvents txtVahed As Component_Library.PopupComboBox
    Friend WithEvents txtMarkzName As System.Windows.Forms.Label
    Friend WithEvents txtMarkz As Component_Library.PopupComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTkhsossName As System.Windows.Forms.Label
    Friend WithEvents txtTkhsoss As Component_Library.PopupComboBox
    Friend WithEvents txtMdrakName As System.Windows.Forms.Label
    Friend WithEvents txtMdrak As Component_Library.PopupComboBox
    Friend WithEvents txtMhartName As System.Windows.Forms.Label
    Friend WithEvents txtMhart As Component_Library.PopupComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblDP As System.Windows.Forms.Label
    Friend WithEvents txtKindE As Component_Library.PopupComboBox
    Friend WithEvents txtKindEName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNo As Component_Library.MaskTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
