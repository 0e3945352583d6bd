' Shows a check-printing layout and reports where each field sits in millimetres. On load, the
' offset boxes are filled from the labels' panel positions, the default font and blank field text
' are set, and a checkbox is restored from a saved setting. Helpers convert at 3.3 panel units per
' millimetre, or 57 per millimetre for the other scale.
Option Strict Off
Option Explicit On
Imports System.String
Partial Public Class sysPrintCheck
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region
    Private WithEvents PopupCheck As الماس.dlgAccMenuCheck
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private Sub sysPrintCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/امکانات/پرينت%20چک.htm")
        End If
    End Sub
	Private Sub PrintCheck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SetTopLeft()
		' Reads key "0" in section "ChP" of the program's settings and falls back to True when
		' nothing is stored.
		chkRight.Checked = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "ChP", "0", True)
	End Sub
	Private Sub SetTopLeft()
		' Each R box gets a label's vertical centre, and each L box gets the gap from the label's
		' right edge to the panel's right edge. For example, Y 33 with height 20 gives 43, which
		' becomes 13 mm.
		RDate.Text = Loc2mm(lblDateNum.Location.Y + lblDateNum.Height / 2)
		LDate.Text = Loc2mm(pnlPrint.Width - (lblDateNum.Location.X + lblDateNum.Width))
		txtRmDate.Text = Loc2mm(lblDateStr.Location.Y + lblDateStr.Height / 2)
		txtLmDate.Text = Loc2mm(pnlPrint.Width - (lblDateStr.Location.X + lblDateStr.Width))
		RnmMab.Text = Loc2mm(lblMabStr.Location.Y + lblMabStr.Height / 2)
		LnmMab.Text = Loc2mm(pnlPrint.Width - (lblMabStr.Location.X + lblMabStr.Width))
        RStMab.Text = Loc2mm(lblMabNum.Location.Y + lblMabNum.Height / 2)
		LStMab.Text = Loc2mm(pnlPrint.Width - (lblMabNum.Location.X + lblMabNum.Width))
		txtREn.Text = Loc2mm(lblEng.Location.Y + lblEng.Height / 2)
		txtLEn.Text = Loc2mm(pnlPrint.Width - (lblEng.Location.X + lblEng.Width))
		txtRBabt.Text = Loc2mm(lblBabat.Location.Y + lblBabat.Height / 2)
        txtLBabt.Text = Loc2mm(pnlPrint.Width - (lblBabat.Location.X + lblBabat.Width))
		txtRBackWirte.Text = Loc2mm(lblFaghed.Location.Y + lblFaghed.Height / 2)
		txtLBackWirte.Text = Loc2mm(pnlPrint.Width - (lblFaghed.Location.X + lblFaghed.Width))
		fontName = "B Davat"
		fontSize = 12.75
		fontStyle = System.Drawing.FontStyle.Bold
		' Str puts a space before the positive size, so the text reads name; 12.75; Bold.
		txtFont.Text = fontName & ";" & Str(fontSize) & "; " & fontStyle.ToString
		txtDate.Text = "____/__/__"
		txtbabt.Text = ""
		txtMab.Text = ""
	End Sub
	Private Function Loc2mm(ByVal Loc As Integer) As Integer
		' CInt rounds the quotient to the nearest whole number, so 66 gives 20.
		Loc2mm = CInt(Loc / 3.3)
	End Function
	Private Function mm2Loc(ByVal mm As Integer) As Integer
		mm2Loc = CInt(mm * 3.3)
	End Function
	Private Function mm2Rep(ByVal mm As Integer) As Integer
		mm2Rep = CInt(mm * 57)
    End Function
End Class
