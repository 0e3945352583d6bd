' Form that sets up and launches one of several sales, purchase and account reports, chosen by the
' RptName passed to the constructor and kept in cName. Load reads cName to set the caption and
' show or hide option groups. For the sales comparison report, Load also fills both office combos
' from SysDaftar. For monthly reports, Load restores the calendar radio choice that Closing saves.
' The report button checks permission, builds two database names and a title from the chosen years
' and offices, then calls StartLoadReport and OpenReport.
Imports System.Data.SqlClient
Imports Class_Library
Imports Component_Library
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop
Imports الماس.ابزار.پارچه

Imports System.ComponentModel



Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form


    Private WithEvents PopupMenuFPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode


    ''' <summary>
    ''' cName is assigned before InitializeComponent so that it is already set when Load branches on
    ''' it.
    ''' </summary>
    Sub New(ByVal rptName As RptName)
        cName = rptName
        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub rptfrmStr_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Stored as 1 for Shamsi, 2 for Miladi and 3 for Ghamari. The key is "0" only for
        ' RptMISForosh and "1" otherwise, matching the lookup in Load. The setting is saved on
        ' close only for the reports that restore it in Load.
        Select Case cName
            Case RptName.RptMISForosh, RptName.RptSefareshMonth, RptName.RptFMonth, RptName.RptKhMonth, RptName.RptDiffKhridFrshPishbini
                SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "FMnth", IIf(cName = RptName.RptMISForosh, "0", "1"), IIf(rdbShamsi.Checked, 1, IIf(rdbMiladi.Checked, 2, 3)))
        End Select
    End Sub
    Private Sub rptfrmStr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every report kind except RptMISHsbPrsn runs CheckForAnbarCount before the controls are
        ' configured.
        If cName <> RptName.RptMISHsbPrsn Then
            CheckForAnbarCount()
        End If

        Select Case cName
            Case RptName.RptMizanForosh
                Me.Text = "گزارش میزان فروش"
                Grp4.Text = "انتخاب شخص"
                lblMoshtari.Text = "نام شخص:"
            Case RptName.RptMISForosh
                Me.Text = "گزارش پیش بینی مدیریت فروش"
                Grp4.Visible = False
                grpMonth.Visible = True
            Case RptName.RptDiffKhridFrshPishbini
                Me.Text = "مقایسه خرید/فروش و پیش بینی فروش"
                Grp4.Visible = False
                grpMonth.Visible = True
            Case RptName.RptKhMonth
                Me.Text = "گزارش خريد ماهانه"
                Grp4.Visible = False
                grpMonth.Visible = True
            Case RptName.RptFMonth
                Me.Text = "گزارش فروش ماهانه"
                Grp4.Visible = False
                grpMonth.Visible = True
            Case RptName.RptMISHsbPrsn
                Me.Text = "گزارش مدیریت حساب اشخاص"
                Grp1.Text = "محدوده گروه شخص"
                Grp2.Text = "محدوده شخص"
                Grp3.Text = "انتخاب کالا"
                ' The account report limits the warehouse combo's text entry to 7 characters.
                Me.cmbAnbar.MaxLength = 7
                Me.lblF.Text = "از شخص:"
                Me.lblKala.Text = "کالا:"
                Me.lblMoshtari.Visible = True
                Me.cmbMoshtari.Visible = True
                Me.txtMoshtari.Visible = True
                Me.chkMande.Visible = True
            Case RptName.RptKharidForosh
                Me.Text = "وضعیت خرید و فروش کالا"
                Grp4.Visible = False
            Case RptName.RptSodKala
                Me.Text = "گزارش سود کالا"
                Grp4.Visible = False
                Grp5.Visible = True
            Case RptName.RptSefareshKala
                Me.Text = "گزارش سفارشات کالا"
                rdb1.Text = "انجام نشده"
                rdb2.Text = "در حین انجام"
                rdb3.Text = "انجام شده"
                Grp3.Visible = False
                Grp6.Visible = True
                Grp4.Visible = False
                Grp5.Visible = True
                Grp5.Text = "وضعيت"
                Grp6.Text = "فروشنده"
            Case RptName.RptSefareshMonth
                Me.Text = "گزارش سفارشات ماهیانه"
                Grp3.Visible = False
                Grp6.Visible = True
                Grp4.Visible = False
            Case RptName.RptDiffForsoh
                Me.Text = "گزارش مقایسه فروش"
                Grp7.Visible = False
                Grp3.Visible = False
                Grp8.Visible = True
                ' Grp3 is hidden for this report, so Grp4 takes its place on the form to avoid
                ' leaving a gap.
                Grp4.Location = Grp3.Location

                Dim ds As New DataSet
                ' Office rows are read from the base database, not a yearly one, so both combos
                ' list the same offices.
                Dim da As New SqlDataAdapter("SELECT D_ID, D_Name FROM SysDaftar ", الماس.clsGeneralModule.DBBase)
                da.Fill(ds)

                cmbDaftar1.ClearItems()
                cmbDaftar2.ClearItems()

                For Each rowDt As DataRow In ds.Tables(0).Rows
                    ' Each office name is shown with its D_ID as the item tag, which btnOK_Click
                    ' later appends to the year text.
                    cmbDaftar1.AddItem(rowDt("D_Name"), CStr(rowDt("D_ID")))
                    cmbDaftar2.AddItem(rowDt("D_Name"), CStr(rowDt("D_ID")))
                Next

                ' Both combos start on the first row the query returned.
                Me.cmbDaftar1.SelectedIndex = 0
                Me.cmbDaftar2.SelectedIndex = 0

        End Select

        Select Case cName
            Case RptName.RptMISForosh, RptName.RptSefareshMonth, RptName.RptFMonth, RptName.RptKhMonth, RptName.RptDiffKhridFrshPishbini
                ' The default of 1 applies when the key has never been saved, so Shamsi is chosen
                ' the first time. The string value is compared to numbers, and anything other than
                ' 1 or 2 selects Ghamari.
                Dim indx As String = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "FMnth", IIf(cName = RptName.RptMISForosh, "0", "1"), 1)

                If indx = 1 Then
                    rdbShamsi.Checked = True
                ElseIf indx = 2 Then
                    rdbMiladi.Checked = True
                Else
                    rdbGhamari.Checked = True
                End If

        End Select



    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        ' A non-Nothing indxRpt means a report load has already been started from this form, so
        ' further clicks do nothing.
        If indxRpt IsNot Nothing Then
            Return
        End If

        ' The permission check comes before any field is set, so a refused click leaves the form's
        ' state unchanged.
        If Not الماس.clsGeneralModule.sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        ' The database name is the year text followed by the office tag. For example, year "1400"
        ' with tag "3" gives "14003".
        dbName1 = Me.txtYear1.Text & cmbDaftar1.IteamTag
        Me.year1 = Me.txtYear1.Text
        dbName2 = Me.txtYear2.Text & cmbDaftar2.IteamTag
        Me.year2 = Me.txtYear2.Text

        Me.title = "گزارش مقایسه فروش دفتر " & Me.cmbDaftar1.Text & " " & Me.txtYear1.Text & " با " & cmbDaftar2.Text & " " & Me.txtYear2.Text
        Me.mande = Me.txtMande.Text

        ' The first six characters of the caption set in Load are dropped before the text is
        ' passed to StartLoadReport. For a 20-character caption, this passes the last 14
        ' characters. A caption shorter than six characters would make Substring throw.
        Me.indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport(Me.Text.Substring(6, Me.Text.Length - 6))
        OpenReport()

    End Sub

End Class
