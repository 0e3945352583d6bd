' Declares the controls and private state of a designer-built Windows Forms form that derives from
' clsForm, together with its constructor, its disposal and a guarded keyboard-layout call. The
' constructor builds two DataSet and SqlDataAdapter pairs before InitializeComponent runs, and
' each adapter starts with empty command text and the DBYear connection argument, so command text
' has to be set before anything fills from it. The remaining fields hold form-wide state shared
' across the class: an edit mode, a selected code, image bytes, twelve monthly decimals and popup
' menus. LoadKeyboardLayout wraps a user32 entry point so a missing library gives 0 instead of an
' exception.
Imports Component_Library
Imports System.Windows.Forms
Imports System.IO
Imports DSBarCode

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class strKala
    Inherits clsForm

    Public Sub New()
        MyBase.New()
        ' The data objects are created before InitializeComponent, so they already exist when the
        ' designer code runs; moving these lines after it would leave the fields Nothing during
        ' that call.
        dsKala = New DataSet
        ' The select text is an empty string and the connection comes from DBYear, so this adapter
        ' cannot fill anything until its SelectCommand gets real command text.
        adKala = New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
        ' Built exactly like adKala, with empty text and the same DBYear argument; it is paired
        ' with dsKalaInf rather than dsKala.
        adKalaInf = New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
        dsKalaInf = New DataSet
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When Dispose is reached from finalization, disposing is False, so the designer container
        ' is skipped and only the base class cleans up; the base call below runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is Public WithEvents, so Handles clauses in this partial class can bind to it
    ''' and code outside the form can read it directly.
    ''' </summary>
    Public WithEvents colForoshM2 As Component_Library.DataGridTextBoxColumnControl
    Public WithEvents colForoshH As Component_Library.DataGridTextBoxColumnControl
    Public WithEvents TreeView1 As Component_Library.TreeViewControl
    Public WithEvents colFani As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents colFani2 As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents txtOmde As Component_Library.MaskTextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents btnMojodi As Component_Library.MaskButton
    Public WithEvents txtBarcode As Component_Library.MaskTextBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents txtArzMab As Component_Library.MaskTextBox
    Public WithEvents cmbArz As Component_Library.PopupComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtArz As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents txtDarsad As Component_Library.MaskTextBox
    Public WithEvents txttp2TitleGrp As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents txtVazn As Component_Library.MaskTextBox
    Public WithEvents tabpage As System.Windows.Forms.TabControl
    Public WithEvents txtPic As System.Windows.Forms.PictureBox
    Public WithEvents btnDelPic As System.Windows.Forms.Button
    Public WithEvents btnOpenPic As System.Windows.Forms.Button
    Public WithEvents txtSharh As System.Windows.Forms.TextBox
    Public WithEvents grpPic As System.Windows.Forms.GroupBox
    Public WithEvents grpInf As System.Windows.Forms.GroupBox
    Public WithEvents chAct As System.Windows.Forms.CheckBox
    Public WithEvents txtNameGrp As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A DataView declared with the controls; as a WithEvents field it can also raise events that
    ''' handlers in this class pick up.
    ''' </summary>
    Public WithEvents dvKala As System.Data.DataView
    Public WithEvents cmbVahed As Component_Library.PopupComboBox
    Public WithEvents lbl As System.Windows.Forms.Label
    Public WithEvents txtCode As Component_Library.MaskTextBox
    Public WithEvents txtForoshM As Component_Library.MaskTextBox
    Public WithEvents pnlVahed2 As System.Windows.Forms.Panel
    Public WithEvents cmbVahed2 As Component_Library.PopupComboBox
    Public WithEvents txtZarib As Component_Library.MaskTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtFani As Component_Library.MaskTextBox
    Public WithEvents txtNameL As Component_Library.MaskTextBox
    Public WithEvents txtMin As Component_Library.MaskTextBox
    Public WithEvents txtMax As Component_Library.MaskTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents txtForoshH As Component_Library.MaskTextBox
    Public WithEvents cmbtp1GrpKala As Component_Library.PopupComboBox
    Public WithEvents grdKala As Component_Library.DataGridControl
    Public WithEvents DGrdTbSt As Component_Library.DataGridTableStyleControl
    Public WithEvents DGrdTbst2 As Component_Library.DataGridTableStyleControl
    Public WithEvents ColCode As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColName As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColVahed As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColCode2 As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColName2 As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColVahedKoli As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColZarib As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColVahed2 As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents cmbGrp As Component_Library.PopupComboBox
    Public WithEvents btnNew As Component_Library.MaskButton
    Public WithEvents btnEdit As Component_Library.MaskButton
    Public WithEvents btnDelete As Component_Library.MaskButton
    Public WithEvents btnCancel As Component_Library.MaskButton
    Public WithEvents btnOK As Component_Library.MaskButton
    Public WithEvents txtName As Component_Library.MaskTextBox
    Public WithEvents DataGridRowSelectedColumnControl1 As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColGoroh As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents ColGrp As Component_Library.DataGridRowSelectedColumnControl
    Public WithEvents txtSearch As Component_Library.MaskTextBox
    Public WithEvents btnSearch As Component_Library.MaskButton
    Public WithEvents chkInText As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents btnFMonth As Component_Library.MaskButton
    Public WithEvents chkAvarez As System.Windows.Forms.CheckBox
    Public WithEvents txtAvarez As Component_Library.MaskTextBox
    Public WithEvents btnMaliat As Component_Library.MaskButton
    Public WithEvents btnMaliatNot As Component_Library.MaskButton
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents chkMaliat As System.Windows.Forms.CheckBox
    Public WithEvents txtMaliat As Component_Library.MaskTextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents txtFani2 As Component_Library.MaskTextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents txtPorsant As Component_Library.MaskTextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents btnExcel As Component_Library.MaskButton
    Public WithEvents chkBarcode As System.Windows.Forms.CheckBox
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents txtForoshN As Component_Library.MaskTextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents txtForoshMd As Component_Library.MaskTextBox
    Public WithEvents chlFilter As System.Windows.Forms.CheckBox
    Public WithEvents BarCodeCtrl1 As DSBarCode.BarCodeCtrl
    Public WithEvents MaskButton1 As Component_Library.MaskButton
    Public WithEvents txtMali As Component_Library.MaskTextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' dsKala and adKala form one pair and dsKalaInf and adKalaInf another; all four are assigned
    ''' only in the constructor shown here.
    ''' </summary>
    Private dsKala As System.Data.DataSet
    Private adKala As System.Data.SqlClient.SqlDataAdapter
    Private adKalaInf As System.Data.SqlClient.SqlDataAdapter
    Private dsKalaInf As System.Data.DataSet

    ''' <summary>
    ''' The form's mode starts as Type.Show; here Type names a member set that includes Show, not
    ''' System.Type.
    ''' </summary>
    Private status As Type = Type.Show
    ''' <summary>
    ''' False until some code changes it; nothing shown here reads or writes it after
    ''' initialization.
    ''' </summary>
    Private ednw As Boolean = False
    ''' <summary>
    ''' Public and initialized to -1, so code outside the form can set or read it; any code that
    ''' reads it must accept -1 as the starting value.
    ''' </summary>
    Public CodeKala As Integer = -1
    Private ms As IO.MemoryStream 'حافظه ای برای ذخیره داده ها و تصویر 
    Private arrImage() As Byte '   تبدیل تصویر به آرایه ای از بایت ها 
    Private log As Integer
    ''' <summary>
    ''' A SqlCommand field with no value yet; whatever uses it has to create it first.
    ''' </summary>
    Private cmd As SqlClient.SqlCommand
    ''' <summary>
    ''' Holds a CurrencyManager reference, which starts as Nothing until assigned.
    ''' </summary>
    Private cm As CurrencyManager
    Private i As Integer

    ''' <summary>
    ''' Twelve separate Decimal fields, one per number 1 to 12; each starts at 0 because Decimal
    ''' fields default to zero.
    ''' </summary>
    Private fMonth1 As Decimal
    Private fMonth2 As Decimal
    Private fMonth3 As Decimal
    Private fMonth4 As Decimal
    Private fMonth5 As Decimal
    Private fMonth6 As Decimal
    Private fMonth7 As Decimal
    Private fMonth8 As Decimal
    Private fMonth9 As Decimal
    Private fMonth10 As Decimal
    Private fMonth11 As Decimal
    Private fMonth12 As Decimal

    ''' <summary>
    ''' The four popup menus share the type dlgAccMenuCode, and being WithEvents, each one's events
    ''' can be handled by methods in this class.
    ''' </summary>
    Public WithEvents PopupMenuV As الماس.dlgAccMenuCode
    Public WithEvents PopupMenuV2 As الماس.dlgAccMenuCode
    Public WithEvents PopupMenuArz As الماس.dlgAccMenuCode
    Public WithEvents PopupMenuGrp As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Holds a ToolStripItem reference and starts as Nothing.
    ''' </summary>
    Private indxRpt As ToolStripItem

    ''' <summary>
    ''' A thread field that stays Nothing until code creates and assigns a thread.
    ''' </summary>
    Private newThread As Threading.Thread

    ''' <summary>
    ''' Declare Ansi marshals pwszKLID as an ANSI string to the A entry point; the Win32 result is a
    ''' layout handle, returned here as Integer, and it is 0 when the call fails.
    ''' </summary>
    Private Declare Ansi Function LoadKeyboardLayoutA Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Where user32 is missing (under Mono) the layout is left as it is and nothing is thrown.
    ''' </summary>
    Private Function LoadKeyboardLayout(ByVal pwszKLID As String, ByVal flags As Integer) As Integer
        ' Only TypeLoadException is caught; EntryPointNotFoundException and DllNotFoundException
        ' both derive from it, so a missing user32 or entry point lands here, while any other
        ' exception still propagates to the caller.
        Try
            Return LoadKeyboardLayoutA(pwszKLID, flags)
        Catch ex As TypeLoadException ' EntryPointNotFoundException, DllNotFoundException
            ' Returning 0 matches the value the Win32 call gives on failure, so callers can use
            ' one check to see that no layout was loaded on every platform.
            Return 0
        End Try
    End Function

End Class
