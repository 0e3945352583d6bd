' Windows Forms dialog whose designer half declares its input boxes, check boxes, buttons and
' group boxes, plus private state for fonts and record values. Dispose releases the designer
' component container before the base form cleans up. The constructor builds the controls, so
' every WithEvents field stays Nothing until it returns.
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Fentedor_COI.FentedorOleDb
Imports Component_Library

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Threading
Imports Fentedor_CLL
Imports Fentedor_ZFL
Imports TelveVik
Imports Fentedor_FOL

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class sysPrintCheck
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing when the designer added no components, and it is only
        ' released on explicit disposal, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the form's own resources are released even without a container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers whenever these fields are assigned.
    ''' </summary>
    Friend WithEvents LDate As Component_Library.MaskTextBox
    Friend WithEvents RnmMab As Component_Library.MaskTextBox
    Friend WithEvents LnmMab As Component_Library.MaskTextBox
    Friend WithEvents txtRBabt As Component_Library.MaskTextBox
    Friend WithEvents txtLBabt As Component_Library.MaskTextBox
    Friend WithEvents txtbabt As Component_Library.MaskTextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chBackWirte As System.Windows.Forms.CheckBox
    Friend WithEvents chToman As System.Windows.Forms.CheckBox
    Friend WithEvents chTram As System.Windows.Forms.CheckBox
    Friend WithEvents chNeg As System.Windows.Forms.CheckBox
    Friend WithEvents btnResid As Component_Library.MaskButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GrpResid As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelResid As Component_Library.MaskButton
    Friend WithEvents btnPintResid As Component_Library.MaskButton
    Friend WithEvents txtHsb As Component_Library.MaskTextBox
    Friend WithEvents txtCheck As Component_Library.PopupComboBox
    Friend WithEvents chEng As System.Windows.Forms.CheckBox

    Private sw As Boolean
    Private indxRpt As System.Windows.Forms.ToolStripItem, newThread As Thread
    ''' <summary>
    ''' The three font fields copy the saved xFont setting once, when the form is created, so later
    ''' setting changes do not reach an open form.
    ''' </summary>
    Private fontName As String = My.MySettings.Default.xFont.Name
    Private fontSize As Single = My.MySettings.Default.xFont.Size
    Private fontStyle As FontStyle = My.MySettings.Default.xFont.Style
    ''' <summary>
    ''' Dim at class level makes these five strings private; each stays Nothing until assigned.
    ''' </summary>
    Dim rcDate, rcMab, rcBabat, rcBank, rcHsb As String

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
