' Declares the designer-side members of a form derived from clsForm: its input controls, the
' form-level state that its handlers share, and two DataSet and SqlDataAdapter pairs tied to the
' connection from الماس.clsGeneralModule.DBYear. The constructor builds the controls through
' InitializeComponent, and the WithEvents fields stay Nothing until that call runs. A
' keyboard-layout wrapper calls user32 and returns 0 where that library cannot be loaded. Dispose
' releases the components container and then lets the base form finish its own cleanup.
Imports Fentedor_COI.clsPublic
Imports Fentedor_COI.BRS_COI
Imports System.data.SqlClient
Imports System.IO
Imports Microsoft.Office.Interop
Imports الماس
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class strMoshtaris
    Inherits clsForm

    ''' <summary>
    ''' Holds non-control components so that Dispose can release them together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Radio buttons exclude each other
    ''' only within the same container, and the rb2 and rb3 sets repeat these five suffixes.
    ''' </summary>
    Friend WithEvents rbZemanat As System.Windows.Forms.RadioButton
    Friend WithEvents rbHesab As System.Windows.Forms.RadioButton
    Friend WithEvents rbMlk As System.Windows.Forms.RadioButton
    Friend WithEvents rbSfte As System.Windows.Forms.RadioButton
    Friend WithEvents rbCheck As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtDateFirst As Component_Library.PopupComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtDateEnd As Component_Library.PopupComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rb2Zemanat As System.Windows.Forms.RadioButton
    Friend WithEvents rb2Hesab As System.Windows.Forms.RadioButton
    Friend WithEvents rb2Mlk As System.Windows.Forms.RadioButton
    Friend WithEvents rb2Sfte As System.Windows.Forms.RadioButton
    Friend WithEvents rb2Check As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtZmn2Address As Component_Library.MaskTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtZmn2Tel As Component_Library.MaskTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtZmn2CodeMli As Component_Library.MaskTextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtZmn2 As Component_Library.MaskTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rb3Zemanat As System.Windows.Forms.RadioButton
    Friend WithEvents rb3Hesab As System.Windows.Forms.RadioButton
    Friend WithEvents rb3Mlk As System.Windows.Forms.RadioButton
    Friend WithEvents rb3Sfte As System.Windows.Forms.RadioButton
    Friend WithEvents rb3Check As System.Windows.Forms.RadioButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtZmn3Address As Component_Library.MaskTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtZmn3Tel As Component_Library.MaskTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtZmn3CodeMli As Component_Library.MaskTextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtZmn3 As Component_Library.MaskTextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents PopupComboBox1 As Component_Library.PopupComboBox
    Friend WithEvents txtSabt As Component_Library.MaskTextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Checkmodir As System.Windows.Forms.CheckBox
    Friend WithEvents txtLan As Component_Library.CustomComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMantaghNamFrom As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtmantaghFrom As Component_Library.PopupComboBox

    Dim start As Byte = 1
    Dim mantagh_click As Boolean = False
    Dim ms As MemoryStream
    Dim arrImage As Byte()
    ''' <summary>
    ''' In VB.NET a single As clause types every name before it, so both variables are Integer, just
    ''' as both names on the lastCodeK line are String.
    ''' </summary>
    Dim log, LogHsb As Integer
    Dim Hamkar As Integer
    Dim status As Type = Type.Show
    Dim ednw As Boolean = False  'ednw => edit ya new
    Dim SW As Integer = 0
    ''' <summary>
    ''' The integer -1 is converted implicitly and stored as the string "-1".
    ''' </summary>
    Public code As String = -1
    Dim O_Goroh As Integer
    Dim O_Kind As Integer
    Dim lastCodeK, LastCodeM As String

    ''' <summary>
    ''' Each adapter starts with empty command text, so its select command has to be set before Fill
    ''' is called on the matching DataSet.
    ''' </summary>
    Dim dsMoshtari As New DataSet, adMoshtari As New SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
    Dim dsMoshtariInf As New DataSet, adMoshtariInf As New SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
    Dim cm As CurrencyManager

    Dim i As Integer
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

    ''' <summary>
    ''' Uses the ANSI entry point, which takes a layout identifier string and returns a layout
    ''' handle, or zero on failure.
    ''' </summary>
    Private Declare Function LoadKeyboardLayoutA Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Where user32 is missing (under Mono) the layout is left as it is and nothing is thrown.
    ''' </summary>
    Private Function LoadKeyboardLayout(ByVal pwszKLID As String, ByVal flags As Integer) As Integer
        ' DllNotFoundException and EntryPointNotFoundException both derive from TypeLoadException,
        ' so this single Catch covers both.
        Try
            Return LoadKeyboardLayoutA(pwszKLID, flags)
        Catch ex As TypeLoadException ' EntryPointNotFoundException, DllNotFoundException
            ' Returning zero matches the value the API itself returns on failure, so callers can
            ' handle a missing library and a failed load the same way.
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent assigns it, so no code should touch
    ''' the controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed objects must not
        ' be touched. The components field can also be Nothing if nothing was added to the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs last so the base form can release its window handle and child controls after this
        ' class has finished its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
