' Declares the designer-managed half of the barInputOutput form, which inherits clsForm and shares
' its class with another partial declaration. It holds the control fields (labels, masked text
' boxes, buttons, group boxes, a grid table style with its columns) and two SqlCommand fields.
' Dispose releases the component container before the base class cleans up. Popup dialog fields
' and two sets of Short constants supply lookup dialogs and fixed column positions to the rest of
' the class.
Imports Component_Library
Imports Fentedor_COI
Imports System.Data.SqlClient
Imports الماس
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class barInputOutput
    Inherits clsForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws, so
        ' clsForm's cleanup is never skipped.
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True); a
            ' Nothing container means none were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach with Handles clauses, and Friend
    ''' scope exposes these controls to the rest of the assembly.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBarGry As Component_Library.MaskTextBox
    Friend WithEvents txtBar As Component_Library.MaskTextBox
    Friend WithEvents txtHazine As Component_Library.MaskTextBox
    Friend WithEvents txtKsrBar As Component_Library.MaskTextBox
    Friend WithEvents lblSumNum As System.Windows.Forms.Label
    Friend WithEvents lblSumNum2 As System.Windows.Forms.Label
    Friend WithEvents txtSumZ As System.Windows.Forms.Label
    Friend WithEvents lblSumNumKoli As System.Windows.Forms.Label
    Friend WithEvents txtKomiceon As Component_Library.MaskTextBox
    Friend WithEvents lblSafi As System.Windows.Forms.Label
    Friend WithEvents lblSumMab As System.Windows.Forms.Label
    Friend WithEvents txtEzfBar As Component_Library.MaskTextBox
    ''' <summary>
    ''' The table style and its DataGridTextBoxColumnControl columns set how grid columns are
    ''' displayed.
    ''' </summary>
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents col2Radif As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Moshtari As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2MName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2NumKoli As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Vahed As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Num As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Num2 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Mab As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2Sum As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents col2DateF As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents btnRowDel As Component_Library.MaskButton
    Friend WithEvents btnRowNew As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZVahed As System.Windows.Forms.Label
    Friend WithEvents txtZNum2 As Component_Library.MaskTextBox
    Friend WithEvents txtZNum As Component_Library.MaskTextBox
    Friend WithEvents txtZNumKoli As Component_Library.MaskTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents, so a Handles clause can respond to the command's StatementCompleted
    ''' event.
    ''' </summary>
    Friend WithEvents cmdExportSanad As System.Data.SqlClient.SqlCommand
    Friend WithEvents lblMab As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmdDelBar As System.Data.SqlClient.SqlCommand
    Friend WithEvents btnSanadSafi As Component_Library.MaskButton
    Friend WithEvents txtVznZrf As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents col2Discount As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lblInputSafi As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblInputBarGry As Component_Library.MaskTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblInputBar As Component_Library.MaskTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label

    ''' <summary>
    ''' Public field with no validation, read or set directly by any code holding the form.
    ''' </summary>
    Public B_NO As Integer
#Region "var"
    ''' <summary>
    ''' Three popups share dlgAccMenuCode; separate WithEvents fields let each raise events to its
    ''' own handler.
    ''' </summary>
    Private WithEvents PopupAnbar As dlgAccMenuCode
    Private WithEvents PopupPrsn As dlgAccMenuCode
    Private WithEvents PopupKala As dlgStrMenuKala
    Private WithEvents PopupMoshtari As dlgAccMenuCode

#End Region
    ''' <summary>
    ''' Column positions for one layout; positions 1 and 3 have no constant, and inserting a column
    ''' before 6 would require shifting nNum, nNum2 and nMab.
    ''' </summary>
    Private Const nKala As Short = 0
    Private Const nNumKoli As Short = 2
    Private Const nNum As Short = 4
    Private Const nNum2 As Short = 5
    Private Const nMab As Short = 6

    ''' <summary>
    ''' Column positions for a second layout, 1 through 10 with 0, 2 and 5 unnamed; n2Sum at 10
    ''' needs at least eleven columns to be in range.
    ''' </summary>
    Private Const n2Mshtri As Short = 1
    Private Const n2Date As Short = 3
    Private Const n2NumKoli As Short = 4
    Private Const n2Num As Short = 6
    Private Const n2Num2 As Short = 7
    Private Const n2Mab As Short = 8
    Private Const n2Discount As Short = 9
    Private Const n2Sum As Short = 10
End Class
