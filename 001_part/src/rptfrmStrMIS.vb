' Designer-generated half of a Windows Forms report-options form: it declares the form's controls
' as WithEvents fields, plus a few private fields holding report state, and overrides Dispose to
' release the designer's component container. The controls are mostly labels and Component_Library
' popup combo boxes, arranged in group boxes alongside radio buttons, mask text boxes, a check box
' and two mask buttons. None of them is created or placed here; the other part of the partial
' class must build them and fill the state fields before they are used.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so managed objects such as
        ' the container must not be touched; components stays Nothing when the designer added
        ' nothing that needs a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases so the form still releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the other part of the class attach with Handles clauses, and
    ''' Friend opens each control to code elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Grp3 As System.Windows.Forms.GroupBox

    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents lblGrpF As System.Windows.Forms.Label
    Friend WithEvents lblGrpT As System.Windows.Forms.Label
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents lblKala As System.Windows.Forms.Label

    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents Grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents Grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshtari As System.Windows.Forms.Label
    Friend WithEvents cmbMoshtari As Component_Library.PopupComboBox
    Friend WithEvents lblMoshtari As System.Windows.Forms.Label
    Friend WithEvents Grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromKala As System.Windows.Forms.Label
    Friend WithEvents txtFromKala As Component_Library.PopupComboBox
    Friend WithEvents lblF As System.Windows.Forms.Label
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents txtTitleToKala As System.Windows.Forms.Label
    Friend WithEvents txtToKala As Component_Library.PopupComboBox
    Friend WithEvents lblMande As System.Windows.Forms.Label
    Friend WithEvents txtMande As Component_Library.MaskTextBox
    Friend WithEvents Grp5 As System.Windows.Forms.GroupBox
    Friend WithEvents rdb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb2 As System.Windows.Forms.RadioButton
    Friend WithEvents Grp6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtForoshande As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grp8 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbDaftar2 As Component_Library.CustomComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYear2 As Component_Library.CustomComboBox
    Friend WithEvents cmbDaftar1 As Component_Library.CustomComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtYear1 As Component_Library.CustomComboBox
    Friend WithEvents grpMonth As System.Windows.Forms.GroupBox
    Friend WithEvents rdbMiladi As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGhamari As System.Windows.Forms.RadioButton
    Friend WithEvents rdbShamsi As System.Windows.Forms.RadioButton
    Friend WithEvents chkMande As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Class-level Dim fields are Private and are never assigned in this file, so their values come
    ''' only from the rest of the class.
    ''' </summary>
    Dim cName As RptName
    Dim dbName1 As String
    Dim dbName2 As String
    Dim year1 As String
    Dim year2 As String
    Dim title As String
    Dim mande As String
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread

End Class
