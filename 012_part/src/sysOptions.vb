' Declares the controls and form-level state of a Windows Forms options dialog, and handles its
' construction and disposal. The font fields are read from the saved xFont setting when each form
' instance is created. The constructor runs InitializeComponent before anything can use the
' control fields, and Dispose releases the components container before the base form.
Imports Component_Library
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class sysOptions
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkBackUp As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbBtn7 As Component_Library.CustomComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmbBtn6 As Component_Library.CustomComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbBtn5 As Component_Library.CustomComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents str_PM_F35 As System.Windows.Forms.CheckBox
    Friend WithEvents rbNoneMab As System.Windows.Forms.RadioButton
    Friend WithEvents rbTreeAsharMab As System.Windows.Forms.RadioButton
    Friend WithEvents rbTwoAsharMab As System.Windows.Forms.RadioButton
    Friend WithEvents rbOneAsharMab As System.Windows.Forms.RadioButton
    Friend WithEvents str_PM_F16 As System.Windows.Forms.CheckBox
    Friend WithEvents acc_PM_F6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents str_PM_F36 As System.Windows.Forms.CheckBox
    Friend WithEvents str_PM_F37 As System.Windows.Forms.CheckBox
    Friend WithEvents str_PM_F38 As System.Windows.Forms.CheckBox
    Friend WithEvents str_PM_F39 As System.Windows.Forms.CheckBox
    Friend WithEvents str_PM_F40 As System.Windows.Forms.CheckBox
    Friend WithEvents str_PM_F41 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Because of As New, each of the two names gets its own separate, empty DataTable.
    ''' </summary>
    Dim dtPrnMsg, dtStrSharh As New DataTable
    Dim inShow As Boolean = False
    Dim lastUser As Integer
    Dim RGHM As Integer
    Dim KVahed As Integer
    Dim KAuto As Integer
    Dim KFloat As Integer
    Dim aryObjectID As New ArrayList
    ''' <summary>
    ''' These three values are captured once per instance, so a later change to xFont is not seen by
    ''' an open form.
    ''' </summary>
    Dim fontName As String = My.Settings.xFont.Name
    Dim fontSize As Single = My.Settings.xFont.Size
    Dim fontStyle As FontStyle = My.Settings.xFont.Style
    ''' <summary>
    ''' Starts at -1 until code assigns it.
    ''' </summary>
    Dim kind As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, and only if the container
        ' was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub
End Class
