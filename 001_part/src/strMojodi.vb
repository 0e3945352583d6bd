' Declares the fields of a Windows Forms window derived from clsForm: labels, a masked text box,
' New, Edit, Delete, Cancel and OK buttons, grid column controls and a panel, all set up when the
' constructor calls InitializeComponent. It also holds a DataSet and a SqlDataAdapter on the
' connection string in clsGeneralModule.DBYear, plus a guarded way to load a Windows keyboard
' layout. Dispose frees the designer's component container before passing on to the base form.
Imports Component_Library
Imports Almas_CLL.InventoryCode
Imports Component_Library.DataGridRowSelectedColumnControl
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports الماس
Imports الماس.clsConnDB2

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class strMojodi
    Inherits clsForm

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMoj As MaskTextBox
    Friend WithEvents btnNew As MaskButton
    Friend WithEvents btnEdit As MaskButton
    Friend WithEvents btnDelete As MaskButton
    Friend WithEvents btnCancel As MaskButton
    Friend WithEvents btnOK As MaskButton
    Friend WithEvents lblvahed As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents colVahed As DataGridRowSelectedColumnControl
    Friend WithEvents colvahed2 As DataGridRowSelectedColumnControl
    Friend WithEvents colMoj As DataGridRowSelectedColumnControl
    Friend WithEvents ColAnbar As DataGridRowSelectedColumnControl
    Friend WithEvents ColAnbar2 As DataGridRowSelectedColumnControl
    Friend WithEvents lblArzesh As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Private Declare Function LoadKeyboardLayoutA Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Where user32 is missing (under Mono) the layout is left as it is and nothing is thrown.
    ''' </summary>
    Private Function LoadKeyboardLayout(ByVal pwszKLID As String, ByVal flags As Integer) As Integer
        Try
            Return LoadKeyboardLayoutA(pwszKLID, flags)
        Catch ex As TypeLoadException ' EntryPointNotFoundException, DllNotFoundException
            ' Returning 0 matches what the Win32 call itself returns on failure, so a caller needs
            ' only one check for both cases.
            Return 0
        End Try
    End Function
    Dim dsMojodi As New DataSet
    ''' <summary>
    ''' The select text starts empty, so a command has to be set before any Fill or Update on this
    ''' adapter.
    ''' </summary>
    Dim adMojodi As New SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
    Public CodeKala As Integer = -1
    ''' <summary>
    ''' New windows start in the New state until a caller sets another.
    ''' </summary>
    Public status As Type = Type.[New]
    Public ednw As Boolean = False
    Dim cm As CurrencyManager
    Dim i As Integer
    Dim cmd As SqlCommand
    Private indxRpt As ToolStripItem
    Private newThread As Threading.Thread
    Dim WhereCluse As String

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, never from a finalizer, and only
        ' if the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base form frees its own resources either way.
        MyBase.Dispose(disposing)
    End Sub
End Class
