' Declares the controls and class-level state of a form derived from clsForm: month and year text
' boxes, code and date popups, a grid with delete, code and two date columns, and buttons to add
' or delete rows and to confirm or cancel. The datasets, views, item table, currency manager and
' SQL adapter are fields, so every method of the form works on the same instances. The constructor
' builds the controls, and Dispose releases the designer's component container before the base
' class cleans up.
Imports System.Data
Imports System.Data.SqlClient
Imports Component_Library
Imports System.Threading
Imports Blue.Office

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class empHokm
    Inherits clsForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents txtYear2 As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMon2 As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYear1 As Component_Library.MaskTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMon1 As Component_Library.MaskTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnAddRow As Component_Library.MaskButton
    Friend WithEvents btnDelRow As Component_Library.MaskButton
    Friend WithEvents colFilCode As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtPCode As Component_Library.PopupComboBox
    Friend WithEvents txtPName As System.Windows.Forms.Label
    Friend WithEvents colDate1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtShrh As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtYear3 As Component_Library.MaskTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMon3 As Component_Library.MaskTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents colDel As Component_Library.DataGridBoolColumnControl

    ''' <summary>
    ''' The form starts in the Type.Show mode.
    ''' </summary>
    Private status As Type = Type.Show

    Private ednw As Boolean = False

    ''' <summary>
    ''' Fixed grid column positions: the delete flag is at 1 and the code at 2.
    ''' </summary>
    Private Const nDel As Integer = 1
    Private Const nCode As Integer = 2

    ''' <summary>
    ''' The two amount columns sit at positions 4 and 5; no constant names position 3.
    ''' </summary>
    Private Const nMab1 As Integer = 4
    Private Const nMab2 As Integer = 5

    Private dsHdr As New DataSet

    Private dvHdr As New DataView
    Private dvITM As New DataView

    Private dtITM As New DataTable("tblITM")
    Private dtMazaya As New DataTable

    Private cm As CurrencyManager
    ''' <summary>
    ''' The adapter is created with empty command text, so its select command needs text before any
    ''' Fill. Its connection is taken from الماس.clsGeneralModule.DBEMP.
    ''' </summary>
    Private sdaHdr As New SqlDataAdapter("", الماس.clsGeneralModule.DBEMP)

    Private codeFil As String = ""

    Private indxRpt As ToolStripItem
    Private newThread As System.Threading.Thread

    Private Code As String

    ''' <summary>
    ''' InitializeComponent runs first so that every control exists before anything touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on explicit disposal, not when the finalizer
        ' calls this.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class is disposed on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
