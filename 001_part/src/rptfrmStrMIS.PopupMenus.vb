' Declares, for the rptfrmStrMIS form, nine popup dialog fields of two types whose events the
' class can handle.
Imports Microsoft.Office.Interop
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports Component_Library
Imports DSBarCode
Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field starts as Nothing, and assigning an instance attaches any
    ''' Handles-clause handlers. Reassigning detaches those handlers from the old object first.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuKala2 As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuFKala As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuTKala As الماس.dlgStrMenuKala
    Private WithEvents PopupMenuFGrpP As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrpP As الماس.dlgAccMenuCode
End Class
