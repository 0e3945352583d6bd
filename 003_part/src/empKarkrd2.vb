' Declares the controls and shared state of a form built on clsForm, splitting time entry into two
' grouped start and end pairs plus a separate masked text box. The constructor calls
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base class.
Imports Fentedor_COI.DataManager.Clsdocument.ClsCombo
Imports Framework.Classes.IO
Imports Framework.Classes.Log
Imports Framework.Classes
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Fentedor_COI.DataManager
Imports Fentedor_COI.DataManager.Clsdocument
Imports Component_Library
Imports Fentedor_COI.DataManager.CalenderMgr

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class empKarkrd2 : Inherits clsForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose with a container present; a
        ' finalizer-driven call skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, after the container is handled.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler declared with Handles attach to these controls automatically.
    ''' </summary>
    Friend WithEvents txtNobatDay2 As Component_Library.MaskTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtEnd1 As Component_Library.MaskTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtStart1 As Component_Library.MaskTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtEnd2 As Component_Library.MaskTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtStart2 As Component_Library.MaskTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label

    ''' <summary>
    ''' The table is named "Karkrd2" and starts empty, like the view beside it.
    ''' </summary>
    Public dt As New DataTable("Karkrd2")
    Public styleIndx As Integer = 0
    Public dv As New DataView
    ''' <summary>
    ''' Both menu fields share one WithEvents declaration and start as Nothing.
    ''' </summary>
    Private WithEvents PopupMenuEs, PopupMenuP As dlgEmpMenuCode
    Dim skipLeave1 As Boolean = False
    Dim skipLeave2 As Boolean = False
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread
    Dim month As Integer
    Dim monthName As String

    ''' <summary>
    ''' Field initializers such as dt run before InitializeComponent is called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
