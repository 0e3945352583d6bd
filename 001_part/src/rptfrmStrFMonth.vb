' Builds and shows a monthly quantity report for items in one of two forms, chosen by the RptName
' given to the constructor. RptFmonth sums FK_Num per month for Factor1/Factor2 rows with F_Kind
' 10, alongside the item's K_FMonth columns added in groups of three. RptKhSMonth sums two series
' per month, one for F_Kind 1 and one for F_Kind 21. The OK handler checks permission and
' registers a loading entry with frmMain. OpenReport then builds the SQL from the filter controls,
' fills a DataSet, turns null sums into zero, loads the matching Crystal report class, applies its
' parameters and shows it in a sysViewReport window. The filter codes come from dlgAccMenuCode
' popups or typing, and their Leave handlers look up the names.
Imports Class_Library.MessageBox
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Threading
Imports الماس

Public Class rptfrmStrFMonth
    ''' <summary>
    ''' Each popup is declared WithEvents so its Closed handler below can copy the picked code and
    ''' title back. A new instance is created on every drop-down and disposed in that handler.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    ''' <summary>
    ''' PopupMenu serves cmbAnbar, PopupMenuPrsn serves cmbMoshtari, and the FGrp/TGrp pair serve
    ''' the group range fields.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode

    ''' <summary>
    ''' Set once by the constructor. It selects the SQL builder, which null columns are zeroed, the
    ''' report class, the form caption and the settings key.
    ''' </summary>
    Private cName As RptName
    ''' <summary>
    ''' Non-Nothing while a report is being prepared. btnOK_Click exits early while it is set, and
    ''' every exit path of OpenReport returns it to frmMain.EndLoadReport and clears it so the
    ''' button works again.
    ''' </summary>
    Private indxRpt As ToolStripItem

    Private newThread As Thread
    ''' <summary>
    ''' The numeric values matter only through the settings key, which is written as "0" for
    ''' RptFmonth and "1" for anything else.
    ''' </summary>
    Public Enum RptName
        RptFmonth = 0
        RptKhSMonth = 1
    End Enum


    ''' <summary>
    ''' Only stores the report kind. The Load handler reads it later to pick the caption and the
    ''' settings key.
    ''' </summary>
    Public Sub New(ByVal reportName As RptName)

        cName = reportName
        ' این فراخوانی توسط طراح ویندوز فرم مورد نیاز است.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Persists the calendar radio choice as 1 for rdbShamsi, 2 for rdbMiladi and 3 otherwise,
    ''' under section "FMnth" with a key per report kind. For example, closing an RptKhSMonth form
    ''' with rdbMiladi checked writes "FMnth", "1" = 2, and the next RptKhSMonth form restores
    ''' rdbMiladi without affecting RptFmonth.
    ''' </summary>
    Private Sub rptfrmStrFMonth_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        SaveSetting(ProgramRegEdit, "FMnth", IIf(cName = RptName.RptFmonth, "0", "1"), IIf(rdbShamsi.Checked, 1, IIf(rdbMiladi.Checked, 2, 3)))
    End Sub

    ''' <summary>
    ''' CheckForAnbarCount runs first so a single flagged store is preselected before the user sees
    ''' the form. The caption is then changed for RptKhSMonth, which later also becomes the report's
    ''' pvReportName.
    ''' </summary>
    Private Sub rptfrmStrMojFirst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the saved calendar choice as text, not a caption.
        Dim strTitle As String

        CheckForAnbarCount()
        If cName = RptName.RptKhSMonth Then Me.Text = "گزارش مقایسه خرید و سفارشات"
        ' The default of 1 means a first run with no saved value selects rdbShamsi. Any stored
        ' value other than "1" or "2" falls through to rdbGhamari.
        strTitle = GetSetting(ProgramRegEdit, "FMnth", IIf(cName = RptName.RptFmonth, "0", "1"), 1)
        If strTitle = CStr(1) Then
            rdbShamsi.Checked = True
        ElseIf strTitle = CStr(2) Then
            rdbMiladi.Checked = True
        Else
            rdbGhamari.Checked = True
        End If


    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Prevents a second report from starting while one is still loading.
        If Not indxRpt Is Nothing Then Exit Sub
        ' Users without sysAccess.U_List get an error message, and no loading entry is created.
        If Not sysAccess.U_List Then ShowMessage("!این کاربر اجازه چاپ ندارید", MessageDlgType.Error) : Exit Sub

        ' The caption passed to StartLoadReport identifies the loading entry. The returned item is
        ' kept in indxRpt so OpenReport can end exactly that entry.
        If cName = RptName.RptFmonth Then
            indxRpt = frmMain.StartLoadReport("پيش بینی فروش")
        Else
            indxRpt = frmMain.StartLoadReport("مقایسه خرید و سفارشات")
        End If
        ' OpenReport runs synchronously on the UI thread from here.
        OpenReport()

    End Sub
    ''' <summary>
    ''' Builds the RptFmonth query, which returns one row per Kala item that occurs in at least one
    ''' F_Kind 10 line. Num1 to Num12 are correlated subqueries, each summing FK_Num for the item
    ''' where characters 6 and 7 of F_Date equal the two-digit month. A line whose F_Date has "03"
    ''' there therefore counts in Num3. The rest of the date is not compared, so every matching row
    ''' in the database adds into that month's column.
    ''' </summary>
    Private Function GetCommandTextFMonth() As String
        ' Store and customer filters sit inside each subquery, so they change the sums but not
        ' which items are listed. The group range filters the outer Kala rows. The emptiness tests
        ' here must match the ones OpenReport uses to add @Anbar, @Moshtari, @FromGrp and @ToGrp,
        ' otherwise the SQL references an undeclared parameter. The final four columns add
        ' K_FMonth1..12 in threes under the aliases FMonth and K_FMonth2 to K_FMonth4, which
        ' OpenReport and the report use.
        Return "Select K_Code, K_Name, " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '01' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num1', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '02' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num2', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '03' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num3', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '04' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num4', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '05' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num5', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '06' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num6', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '07' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num7', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '08' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num8', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '09' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num9', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '10' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num10', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '11' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num11', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '12' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num12', " & _
                    " (K_FMonth1+K_FMonth2+K_FMonth3) AS FMonth, (K_FMonth4+K_FMonth5+K_FMonth6) As K_FMonth2, (K_FMonth7+K_FMonth8+K_FMonth9) As K_FMonth3, (K_FMonth10+K_FMonth11+K_FMonth12) As K_FMonth4 " & _
                    " FROM Kala " & _
                    " Where K_Code In (Select Distinct FK_Kala From Factor1 Join Factor2 On FK_Factor = F_Factor Where F_Kind = 10) " & _
                    IIf(txtFromGrp.Text <> "", " and K_Goroh >= @FromGrp", "") & _
                    IIf(txtToGrp.Text <> "", " and K_Goroh <= @ToGrp", "")

    End Function
    ''' <summary>
    ''' Builds the RptKhSMonth query with the same shape as GetCommandTextFMonth, without the
    ''' K_FMonth columns. Num1 to Num12 sum F_Kind 1 lines, and NumS1 to NumS12 sum F_Kind 21 lines,
    ''' month by month from characters 6 and 7 of F_Date. The outer list keeps items that have lines
    ''' of either kind. An item with only F_Kind 21 lines therefore appears with null Num columns,
    ''' which OpenReport turns into zero.
    ''' </summary>
    Private Function GetCommandTextKhSMonth() As String
        Return "Select K_Code, K_Name, " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '01' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num1', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '02' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num2', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '03' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num3', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '04' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num4', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '05' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num5', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '06' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num6', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '07' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num7', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '08' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num8', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '09' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num9', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '10' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num10', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '11' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num11', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '12' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'Num12', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '01' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS1', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '02' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS2', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '03' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS3', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '04' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS4', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '05' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS5', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '06' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS6', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '07' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS7', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '08' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS8', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '09' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS9', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '10' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS10', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '11' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS11', " & _
                    " (Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 21 and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '12' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = @Anbar ", "") & _
                        IIf(cmbMoshtari.Text <> "", "and F_Moshtari = @Moshtari ", "") & _
                    ") AS 'NumS12' " & _
                    " FROM Kala " & _
                    " Where K_Code In (Select Distinct FK_Kala From Factor1 Join Factor2 On FK_Factor = F_Factor Where F_Kind In (1, 21)) " & _
                    IIf(txtFromGrp.Text <> "", " and K_Goroh >= @FromGrp", "") & _
                    IIf(txtToGrp.Text <> "", " and K_Goroh <= @ToGrp", "")
    End Function

    ''' <summary>
    ''' Runs the whole report pipeline: query, null cleanup, empty check, report construction,
    ''' parameter binding and viewer display. Any exception is caught below, and the loading entry
    ''' is ended on every path.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim dr As DataRow
            ' The command text is chosen by cName and runs on the shared DBYear connection.
            Dim da As New SqlDataAdapter(IIf(cName = RptName.RptFmonth, GetCommandTextFMonth(), GetCommandTextKhSMonth), DBYear)
            ' CDec throws on non-numeric text, which sends control to the Catch block. Each
            ' parameter is added under the same condition that adds its clause in the query
            ' builders.
            If cmbAnbar.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@Anbar", CDec(cmbAnbar.Text))
            If cmbMoshtari.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@Moshtari", CDec(cmbMoshtari.Text))
            If txtFromGrp.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@FromGrp", CDec(txtFromGrp.Text))
            If txtToGrp.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@ToGrp", CDec(txtToGrp.Text))
            Dim ds As New DataSet()
            ' SqlDataAdapter.Fill opens a closed connection for the call and closes it again
            ' afterwards.
            da.Fill(ds)
            ' SUM over no matching rows yields DBNull, whose ToString is "". Each such cell is set
            ' to 0 so the report shows zero quantities. For example, an item with sales only in
            ' month 2 ends with Num2 holding its total and the other eleven Num columns at 0.
            For Each dr In ds.Tables(0).Rows
                If dr("Num1").ToString = "" Then
                    dr("Num1") = 0
                End If
                If dr("Num2").ToString = "" Then
                    dr("Num2") = 0
                End If
                If dr("Num3").ToString = "" Then
                    dr("Num3") = 0
                End If
                If dr("Num4").ToString = "" Then
                    dr("Num4") = 0
                End If
                If dr("Num5").ToString = "" Then
                    dr("Num5") = 0
                End If
                If dr("Num6").ToString = "" Then
                    dr("Num6") = 0
                End If
                If dr("Num7").ToString = "" Then
                    dr("Num7") = 0
                End If
                If dr("Num8").ToString = "" Then
                    dr("Num8") = 0
                End If
                If dr("Num9").ToString = "" Then
                    dr("Num9") = 0
                End If
                If dr("Num10").ToString = "" Then
                    dr("Num10") = 0
                End If
                If dr("Num11").ToString = "" Then
                    dr("Num11") = 0
                End If
                If dr("Num12").ToString = "" Then
                    dr("Num12") = 0
                End If
                ' NumS columns exist only in the RptKhSMonth result, and the FMonth group exists
                ' only in the RptFmonth result. Reading a column absent from the table would
                ' throw, so the branch must follow cName.
                If cName = RptName.RptKhSMonth Then
                    If dr("NumS1").ToString = "" Then
                        dr("NumS1") = 0
                    End If
                    If dr("NumS2").ToString = "" Then
                        dr("NumS2") = 0
                    End If
                    If dr("NumS3").ToString = "" Then
                        dr("NumS3") = 0
                    End If
                    If dr("NumS4").ToString = "" Then
                        dr("NumS4") = 0
                    End If
                    If dr("NumS5").ToString = "" Then
                        dr("NumS5") = 0
                    End If
                    If dr("NumS6").ToString = "" Then
                        dr("NumS6") = 0
                    End If
                    If dr("NumS7").ToString = "" Then
                        dr("NumS7") = 0
                    End If
                    If dr("NumS8").ToString = "" Then
                        dr("NumS8") = 0
                    End If
                    If dr("NumS9").ToString = "" Then
                        dr("NumS9") = 0
                    End If
                    If dr("NumS10").ToString = "" Then
                        dr("NumS10") = 0
                    End If
                    If dr("NumS11").ToString = "" Then
                        dr("NumS11") = 0
                    End If
                    If dr("NumS12").ToString = "" Then
                        dr("NumS12") = 0
                    End If
                Else
                    ' Each of these sums is null when any one of its three K_FMonth values is
                    ' null.
                    If dr("FMonth").ToString = "" Then
                        dr("FMonth") = 0
                    End If
                    If dr("K_FMonth2").ToString = "" Then
                        dr("K_FMonth2") = 0
                    End If
                    If dr("K_FMonth3").ToString = "" Then
                        dr("K_FMonth3") = 0
                    End If
                    If dr("K_FMonth4").ToString = "" Then
                        dr("K_FMonth4") = 0
                    End If
                End If
            Next

            ' With no rows, the loading entry is ended and indxRpt cleared before leaving. This
            ' lets the user change filters and try again.
            If ds.Tables(0).Rows.Count = 0 Then
                ShowMessage(".اطلاعاتی موجود نمی باشد", MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing
                indxRpt = Nothing
                Exit Sub
            End If

            ' Each parameter is set the same way: assign pdv.Value, add pdv to pv, then apply pv
            ' to the named field. Both report classes must define every field name used below.
            Dim pv As New ParameterValues
            Dim pdv As New ParameterDiscreteValue

            ' Only the report class for the current kind is constructed.
            Dim rptDocument As ReportDocument
            If cName = RptName.RptFmonth Then
                rptDocument = New rptStrFMonth()
            Else
                rptDocument = New rptStrKhSMonth()
            End If
            ' Table 0 of the report is bound directly to the filled DataTable, so the report's
            ' field names must match the SQL aliases.
            rptDocument.Database.Tables(0).SetDataSource(ds.Tables(0))

            pdv.Value = KindVahed.K_RGHM
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(pv)

            ' pvFrom is empty without a lower group, otherwise "code / title". For example, "12"
            ' with title "A" gives "12 / A". pvTo below follows the same pattern.
            pdv.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(pv)

            pdv.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(pv)

            ' Without a store code, a fixed caption is shown. Otherwise the code and txtAnbar name
            ' are joined with " / ".
            pdv.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(pv)

            ' The customer code and name are joined by three spaces rather than a slash.
            pdv.Value = IIf(cmbMoshtari.Text = "", "", cmbMoshtari.Text & "   " & txtMoshtari.Text)
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvMoshtari").ApplyCurrentValues(pv)

            ' Prn_Msg.rowStr flags decide whether the company name, header text and footer text
            ' appear. When a flag is off, a single space is passed instead.
            If Prn_Msg.rowStr("PM_Title") = True Then
                pdv.Value = sysLogin.CompanyName
            Else
                pdv.Value = " "
            End If
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pv)

            ' pvMonth uses the same 1/2/3 coding that the Closing handler saves.
            pdv.Value = IIf(rdbShamsi.Checked, 1, IIf(rdbMiladi.Checked, 2, 3))
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvMonth").ApplyCurrentValues(pv)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                pdv.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                pdv.Value = " "
            End If
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pv)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                pdv.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                pdv.Value = " "
            End If
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pv)

            ' Passes the form caption, which the Load handler sets per report kind.
            pdv.Value = Me.Text
            pv.Add(pdv)
            rptDocument.DataDefinition.ParameterFields("pvReportName").ApplyCurrentValues(pv)

            ' The loading entry is ended and indxRpt cleared before Show, so the form can start
            ' another report while this viewer stays open.
            Dim fv As New sysViewReport("")
            fv.CrView.ReportSource = rptDocument
            fv.Text = Me.Text
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            fv.Show()

            fv = Nothing

        Catch ex As System.Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        ' Reached after both the success and failure paths. The empty-result path clears newThread
        ' itself before exiting.
        newThread = Nothing
    End Sub
    ''' <summary>
    ''' Opens the same FindAnbar popup bound to cmbAnbar as cmbAnbar_DropDown does.
    ''' </summary>
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.FindAnbar, "", 2, cmbAnbar)
    End Sub
    ''' <summary>
    ''' An empty returnCode means nothing was chosen, and the fields keep their values. The popup is
    ''' disposed either way because each drop-down creates a new one.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbAnbar.Text = PopupMenu.returnCode
            txtAnbar.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.FindAnbar, "", 2, cmbAnbar)
    End Sub
    ''' <summary>
    ''' Validates a typed store code against Anbar. An empty code clears the name. An unknown code
    ''' makes Read return False, so Item throws, and the Catch clears both code and name.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cm As New SqlClient.SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
        cm.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim Dr As SqlClient.SqlDataReader = cm.ExecuteReader()
        Try
            Dr.Read()
            txtAnbar.Text = Dr.Item(1)
            ' Writes back A_Code exactly as stored in the database.
            cmbAnbar.Text = Dr.Item(0)
        Catch
            cmbAnbar.Text = ""
            txtAnbar.Text = ""
        End Try
        Dr.Close()
    End Sub
    Private Sub txtCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.DropDown
        ' Opens a FindPrsn popup bound to cmbMoshtari.
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.FindPrsn, "", 2, cmbMoshtari)
    End Sub
    ''' <summary>
    ''' Same pattern as PopupMenu_Closed, applied to the customer fields.
    ''' </summary>
    Private Sub PopupMenuPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            cmbMoshtari.Text = PopupMenuPrsn.returnCode
            txtMoshtari.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub
    ''' <summary>
    ''' Validates a typed customer code. Non-numeric text clears only the name, since CDec below
    ''' would otherwise throw. An unknown code also clears only the name, because txtMoshtari is
    ''' emptied before Read and the Catch leaves cmbMoshtari untouched. This differs from the store
    ''' lookup.
    ''' </summary>
    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoshtari.Leave
        If cmbMoshtari.Text = "" Then
            txtMoshtari.Text = ""
            Exit Sub
        End If
        If Not IsNumeric(Me.cmbMoshtari.Text) Then
            txtMoshtari.Text = ""
            Exit Sub
        End If
        Dim cmdC As New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmdC.Parameters.AddWithValue("@Code", CDec(Me.cmbMoshtari.Text))
        Dim dr As SqlClient.SqlDataReader = cmdC.ExecuteReader()
        Try
            txtMoshtari.Text = ""
            dr.Read()
            cmbMoshtari.Text = dr.Item(0)
            txtMoshtari.Text = dr.Item(1)
        Catch
        End Try
        dr.Close()
    End Sub
    Private Sub txtFromGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        ' Opens a FindGroupK popup for the lower bound. The upper bound below uses a different
        ' third argument.
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.FindGroupK, "", 2, txtFromGrp)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.FindGroupK, "", 8, txtToGrp)
    End Sub
    ''' <summary>
    ''' After a pick, the Leave handler is called directly so the code is checked against GorohK and
    ''' rewritten in its stored form.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            Me.txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    ''' <summary>
    ''' Same flow as PopupMenuK_Closed, for the upper group bound.
    ''' </summary>
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            Me.txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub
    ''' <summary>
    ''' Looks up a typed lower group code. Here GK_Name is column 0 and GK_Code column 1, the
    ''' reverse of the other lookups. An unknown code leaves the typed code and an empty title.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim cm As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cm.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim Dr As SqlClient.SqlDataReader = cm.ExecuteReader()
        Try
            txtTitleFromGrp.Text = ""
            Dr.Read()
            txtTitleFromGrp.Text = Dr.Item(0)
            txtFromGrp.Text = Dr.Item(1)
        Catch
        End Try
        Dr.Close()
    End Sub
    ''' <summary>
    ''' Mirrors txtFromGrp_Leave for the upper bound, with the same column order and unknown-code
    ''' behaviour.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim cm As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cm.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim Dr As SqlClient.SqlDataReader = cm.ExecuteReader()
        Try
            txtTitleToGrp.Text = ""
            Dr.Read()
            txtTitleToGrp.Text = Dr.Item(0)
            txtToGrp.Text = Dr.Item(1)
        Catch
        End Try
        Dr.Close()
    End Sub

    ''' <summary>
    ''' Preselects the store only when exactly one Anbar row has A_Flag = 1. With none or several,
    ''' the field stays empty and the report covers all stores. Any database error is swallowed so
    ''' the form still opens.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim DA As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name " & _
                        "FROM Anbar " & _
                        "WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            DA.Fill(ds)
            If ds.Tables.Item(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables.Item(0).Rows(0).Item(0)
                txtAnbar.Text = ds.Tables.Item(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    Private Sub cmbAnbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Handles cmbAnbar.Load with an empty body, so that event has no effect here.
    ''' </summary>
    Private Sub cmbAnbar_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Load
    End Sub
End Class
