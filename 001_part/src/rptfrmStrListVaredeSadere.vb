' Builds and shows a goods report for either incoming or outgoing documents, chosen by the RptName
' passed to the constructor. btnOK_Click checks the user's permission and that CheckInformation
' finds a checked document kind, then starts the main form's load indicator and calls OpenReport.
' OpenReport builds one of three SQL texts from the filter controls and GetKind, fills a DataSet
' on DBYear, and binds it to a Crystal report. indxRpt holds the load-indicator item from
' frmMain.StartLoadReport, and every exit path that started it hands it back to EndLoadReport. The
' drop-down and Leave handlers fill the store and group code boxes and their title boxes from
' lookups.
Imports System.Data.SqlClient
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports Class_Library
Imports الماس
Public Class rptfrmStrListVaredeSadere
    ''' <summary>
    ''' Picks the report mode, which decides the visible document-kind tree, the SQL built and the
    ''' report title.
    ''' </summary>
    Enum RptName
        RptListVarede
        RptListSadere
    End Enum
    ''' <summary>
    ''' Set once in the constructor and read by every other method to branch between the two modes.
    ''' </summary>
    Dim cName As RptName
    ''' <summary>
    ''' Non-Nothing while a report is being built, so it also works as a busy flag that blocks a
    ''' second click.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Thread
    ''' <summary>
    ''' Separate dialogs for the from-group and to-group boxes, so each Closed handler knows which
    ''' box to fill.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Dim WithEvents PopupMenu As dlgAccMenuCode
    ''' <summary>
    ''' cName is stored before InitializeComponent, so it is already set when Load runs.
    ''' </summary>
    Public Sub New(ByVal reportName As RptName)
        cName = reportName
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The form is laid out for the incoming mode, so only the outgoing mode has to change the
    ''' title and swap which tree is visible.
    ''' </summary>
    Private Sub rptfrmStrListVaredeSadere_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If cName = RptName.RptListSadere Then
            Me.Text = "لیست صادره کالا"
            chKindSanadSadere.Visible = True
            chKindSanadVarede.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Returns False, after a message and a focus change, when no child under the visible tree's
    ''' root is checked. The return type is left to default to Object, and callers compare it with
    ''' False.
    ''' </summary>
    Private Function CheckInformation()
        If cName = RptName.RptListVarede Then
            With chKindSanadVarede.Nodes.Item(0)
                ' The incoming tree has nine children, indexes 0 to 8, and every one is tested.
                If .Nodes.Item(0).Checked = False And _
                   .Nodes.Item(1).Checked = False And _
                   .Nodes.Item(2).Checked = False And _
                   .Nodes.Item(3).Checked = False And _
                   .Nodes.Item(4).Checked = False And _
                   .Nodes.Item(5).Checked = False And _
                   .Nodes.Item(6).Checked = False And _
                   .Nodes.Item(7).Checked = False And _
                   .Nodes.Item(8).Checked = False Then
                    MessageBox.ShowMessage(".اسناد وارده مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Information)
                    Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, chKindSanadVarede.Focus, chKindSanadSadere.Focus)
                    Return False
                End If
            End With
        Else
            ' The outgoing tree has eight children, indexes 0 to 7.
            With chKindSanadSadere.Nodes.Item(0)
                If .Nodes.Item(0).Checked = False And _
                   .Nodes.Item(1).Checked = False And _
                   .Nodes.Item(2).Checked = False And _
                   .Nodes.Item(3).Checked = False And _
                   .Nodes.Item(4).Checked = False And _
                   .Nodes.Item(5).Checked = False And _
                   .Nodes.Item(6).Checked = False And _
                   .Nodes.Item(7).Checked = False Then
                    MessageBox.ShowMessage(".اسناد صادره مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Information)
                    Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, chKindSanadVarede.Focus, chKindSanadSadere.Focus)
                    Return False
                End If
            End With

        End If

        Return True
    End Function

    ''' <summary>
    ''' Order matters here: the busy check, then the print permission, then validation, and only
    ''' then the load indicator. If validation came after StartLoadReport, a failed check would
    ''' leave the indicator running and indxRpt set.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report already in progress makes further clicks do nothing until indxRpt is cleared.
        If Not indxRpt Is Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        If CheckInformation() = False Then Exit Sub
        ' The returned item is kept so that OpenReport can end that exact indicator.
        indxRpt = frmMain.StartLoadReport(Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, "وارده كالا", "صادره كالا"))
        OpenReport()
    End Sub
    ''' <summary>
    ''' Runs on the calling thread. Each outcome (no rows, shown, or exception) ends the load
    ''' indicator and clears indxRpt so the button works again.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim dtSource As DataSet
            ' The adapter starts with empty SQL. All five parameters are added up front, and each
            ' branch writes only the conditions it needs. Values go in as text, so the SQL casts
            ' them to int where needed.
            Dim dtAda As SqlDataAdapter = New SqlDataAdapter("", DBYear)
            dtAda.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
            dtAda.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
            dtAda.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)
            dtAda.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            dtAda.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            ' rbKala gives per-goods totals, and the other choice gives per-Moshtari totals.
            If rbKala.Checked = True Then
                If cName = RptName.RptListVarede Then
                    Try
                        Dim dt As DataSet
                        Dim dtAdapter As SqlDataAdapter
                        ' A #tmpVarede left on the DBYear connection by an earlier run would make
                        ' the Create Table below fail, so it is dropped first. The error raised
                        ' when it does not exist is ignored.
                        dtAdapter = New SqlDataAdapter("drop table #tmpVarede", DBYear)
                        dt = New DataSet
                        dtAdapter.Fill(dt)
                    Catch
                    End Try

                    ' Group conditions are collected here with a trailing "and". For example, a
                    ' from-group of 3 and an empty to-group gives " Where  Goroh >= CAST(@FromGrp
                    ' AS int) and ", which is trimmed before use.
                    Dim strGHM As String
                    strGHM = " Where " + _
                                Microsoft.VisualBasic.IIf(txtFromGrp.Text <> "", " Goroh >= CAST(@FromGrp AS int) and ", "") + _
                                Microsoft.VisualBasic.IIf(txtToGrp.Text <> "", " Goroh <= CAST(@ToGrp AS int) and ", "")

                    ' The temp table is filled twice. First it gets KalaM totals per code, store
                    ' and group, tagged with Kind 0 and Anbar2 0. Then it gets Factor totals for
                    ' the kinds from GetKind. Child node 2 is not in GetKind's list. It is added
                    ' as F_Kind = 2, matched on F_Anbar2 rather than F_Anbar. A date box that
                    ' still holds "_" mask characters counts as empty and adds no date condition.
                    dtAda.SelectCommand.CommandText = ("Create Table #tmpVarede " + _
                "( " + _
                "Anbar2 int, " + _
                "Anbar int, " + _
                "Goroh int, " + _
                "Kind int , " + _
                "Code int , " + _
                "[Name] nvarchar(60), " + _
                "[Vahed] nvarchar(25) ," + _
                "SumNum float ," + _
                "MabR float" + _
                ") " + _
                " Insert Into #tmpVarede " + _
                " SELECT    0, Km_Anbar, K_Goroh, 0, KalaM.KM_Code, Kala.K_Name, Kala.K_Vahed, Sum(KalaM.KM_Moj) AS SumNum, " + _
                        "Sum(KM_Arzesh * KM_Moj) as MabR " + _
                " FROM         Kala INNER JOIN  KalaM ON Kala.K_Code = KalaM.KM_Code " + _
                                         Microsoft.VisualBasic.IIf(txtAnbar.Text = "", "", " Where Km_Anbar = CAST(@Anbar AS int)") + _
                " GROUP BY KalaM.KM_Code, Kala.K_Name, Kala.K_Vahed ,KM_Anbar , K_Goroh " + _
                             " Insert Into #tmpVarede " + _
                          " SELECT   F_Anbar2 , F_Anbar,K_Goroh ,F_Kind, Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed, SUM(Factor2.FK_Num) AS SumNum ,sum(FK_Mab * FK_Num) as MabR " + _
                " FROM       Factor1 INNER JOIN " + _
                                     "                      Factor2 ON Factor1.F_Factor = Factor2.FK_Factor INNER JOIN " + _
                                     "                      Kala ON Factor2.FK_Kala = Kala.K_Code " + _
                        " WHERE (((F_Kind In (" + GetKind() + ")" + Microsoft.VisualBasic.IIf(txtAnbar.Text = "", "", " and F_Anbar = CAST(@Anbar AS int)") + " )" + _
                        Microsoft.VisualBasic.IIf(chKindSanadVarede.Nodes.Item(0).Nodes.Item(2).Checked = True, " or ( F_Kind = 2 " + Microsoft.VisualBasic.IIf(txtAnbar.Text = "", "", " and F_Anbar2 = CAST(@Anbar AS int)") + ")", "") + ")" + _
                        Microsoft.VisualBasic.IIf(InStr(txtDateFrom.Text, "_") >= 1, "", " and  F_Date >= @DateFrom") + _
                        Microsoft.VisualBasic.IIf(InStr(txtDateTo.Text, "_") >= 1, "", "  and F_Date <= @DateTo") + " )" + _
                 " GROUP BY Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed, F_Anbar,K_Goroh ,F_Kind ,F_Anbar2 ")
                    ' The final query sums both sources per goods code, so KalaM and Factor
                    ' quantities for the same code end up on one row.
                    dtAda.SelectCommand.CommandText += (" Select  #tmpVarede.Code, #tmpVarede.[Name], #tmpVarede.[Vahed],Sum(SumNum) as Moj, sum(MabR) as MabR " + _
                    " From #tmpVarede ")
                    ' When neither group box is filled, strGHM is still exactly " Where " and is
                    ' left out.
                    If strGHM <> " Where " Then
                        ' Removes the last "and " so the clause ends with a condition and not a
                        ' dangling operator.
                        If strGHM.Substring(Len(strGHM) - 4, 4) = "and " Then strGHM = strGHM.Substring(0, Len(strGHM) - 4)
                        If strGHM.Substring(Len(strGHM) - 4, 4) = " Or " Then strGHM = strGHM.Substring(0, Len(strGHM) - 4)
                        dtAda.SelectCommand.CommandText += strGHM
                    End If
                    ' Unless child node 0 is checked, rows with Kind 0 are dropped. That removes
                    ' the KalaM rows along with any factor of kind 0. The keyword depends on
                    ' whether a Where clause was already added. Totals of zero are dropped by the
                    ' having clause.
                    dtAda.SelectCommand.CommandText += (Microsoft.VisualBasic.IIf(chKindSanadVarede.Nodes.Item(0).Nodes.Item(0).Checked = True, "", _
                    Microsoft.VisualBasic.IIf(strGHM <> " Where ", " and Kind <> 0 ", " Where Kind <> 0 ")) + _
                    " Group by  #tmpVarede.Code , #tmpVarede.[Name], #tmpVarede.[Vahed] " + _
                    " having sum(sumNum) <> 0 " + _
                    " Order By " + Microsoft.VisualBasic.IIf(rbCode.Checked = True, "Code", "Name"))
                Else
                    ' Here the group and date conditions start with " and " because they follow
                    ' the kind clause. For example, a filled from-date and a masked to-date give "
                    ' and  F_Date >= @DateFrom and ", which becomes " and  F_Date >= @DateFrom "
                    ' after trimming.
                    Dim strGHM As String
                    strGHM = " and " + _
                             Microsoft.VisualBasic.IIf(txtFromGrp.Text <> "", " K_Goroh >= CAST(@FromGrp AS int) and ", "") + _
                            Microsoft.VisualBasic.IIf(txtToGrp.Text <> "", " K_Goroh <= CAST(@ToGrp AS int) and ", "") + _
                        Microsoft.VisualBasic.IIf(InStr(txtDateFrom.Text, "_") >= 1, "", " F_Date >= @DateFrom and ") + _
                        Microsoft.VisualBasic.IIf(InStr(txtDateTo.Text, "_") >= 1, "", " F_Date <= @DateTo")
                    ' Outgoing goods come only from Factor rows. Child node 1 adds F_Kind = 2 on
                    ' F_Anbar, and the store filter here depends on cmbAnbar rather than txtAnbar.
                    dtAda.SelectCommand.CommandText = (" Select K_Goroh as Goroh , Factor2.FK_Kala as Code, Kala.K_Name as [Name], " + _
                    " Kala.K_Vahed as [Vahed], SUM(Factor2.FK_Num) AS moj ,sum(Fk_Num * FK_Mab) as MabR " + _
                        " From Factor1 Join Factor2 ON Factor1.F_Factor = Factor2.FK_Factor   " + _
                    " Join Kala ON Factor2.FK_Kala = Kala.K_Code " + _
                    " Where ((F_Kind In (" + GetKind() + ")" + Microsoft.VisualBasic.IIf(cmbAnbar.Text = "", "", " and F_Anbar = CAST(@Anbar AS int)") + " )" + _
                    Microsoft.VisualBasic.IIf(chKindSanadSadere.Nodes.Item(0).Nodes.Item(1).Checked = True, " or ( F_Kind = 2 " + Microsoft.VisualBasic.IIf(cmbAnbar.Text = "", "", " and F_Anbar = CAST(@Anbar AS int)") + "))", ")"))
                    ' strGHM equal to " and " means no group or date condition was entered.
                    If strGHM <> " and " Then
                        If strGHM.Substring(Len(strGHM) - 4, 4) = "and " Then strGHM = strGHM.Substring(0, Len(strGHM) - 4)
                        If strGHM.Substring(Len(strGHM) - 4, 4) = " Or " Then strGHM = strGHM.Substring(0, Len(strGHM) - 4)
                        dtAda.SelectCommand.CommandText += strGHM
                    End If
                    ' Goods whose quantities net to zero are left out. The sort is by code or by
                    ' name, following rbCode.
                    dtAda.SelectCommand.CommandText += (" GROUP BY  Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed,K_Goroh   having sum(FK_Num) <> 0 " + _
                    " Order By ") + Microsoft.VisualBasic.IIf(rbCode.Checked = True, "Code", "Name")
                End If
            Else
                ' Amounts are summed per Moshtari with its GorohM name. F_Kind = 2 uses node 2 in
                ' the incoming mode, matched on F_Anbar2, and node 1 in the outgoing mode, matched
                ' on F_Anbar.
                dtAda.SelectCommand.CommandText = (" Select GM_Name As Fani, M_Acc As Vahed, M_Code As Code, M_Name As Name, Sum(FK_Mab*FK_Num) as MabR " + _
                " From Factor1 Join Factor2 On F_Factor = FK_Factor Join Kala ON Factor2.FK_Kala = Kala.K_Code Join Moshtari On F_Moshtari = M_Code Join GorohM On GM_Code = M_Goroh" + _
                " WHERE (((F_Kind In (" + GetKind() + ")" + Microsoft.VisualBasic.IIf(txtAnbar.Text = "", "", " and F_Anbar = CAST(@Anbar AS int)") + " )" + _
                Microsoft.VisualBasic.IIf(Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, chKindSanadVarede.Nodes.Item(0).Nodes.Item(2).Checked, chKindSanadSadere.Nodes.Item(0).Nodes.Item(1).Checked) = True, " or ( F_Kind = 2 " + Microsoft.VisualBasic.IIf(txtAnbar.Text = "", "", Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, " and F_Anbar2 = CAST(@Anbar AS int)", " and F_Anbar = CAST(@Anbar AS int)")) + ")", "") + ")" + _
                      Microsoft.VisualBasic.IIf(InStr(txtDateFrom.Text, "_") >= 1, "", " and  F_Date >= @DateFrom") + _
                                    Microsoft.VisualBasic.IIf(InStr(txtDateTo.Text, "_") >= 1, "", "  and F_Date <= @DateTo") + ")" + _
                    " GROUP BY GM_Name, M_Acc, M_Code, M_Name ") + _
                        " Order By " + Microsoft.VisualBasic.IIf(rbCode.Checked = True, "M_Code", "M_Name")
            End If
            dtSource = New DataSet
            dtAda.Fill(dtSource)
            ' An empty result ends the indicator and returns without building a report.
            If dtSource.Tables(0).Rows.Count = 0 Then
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing

                newThread = Nothing
                Exit Sub
            End If
            ' The same ParameterDiscreteValue is set to a new value and added to crParams before
            ' each ApplyCurrentValues call.
            Dim crParams As New ParameterValues
            Dim pValue As New ParameterDiscreteValue
            Dim rptReport As ReportDocument
            ' The report layout follows the same rbKala choice that chose the SQL, so the columns
            ' line up with the DataSet.
            If rbKala.Checked = True Then
                rptReport = New rptStrSadere
            Else
                rptReport = New rptStrSaderePrsn
            End If
            ' Only the first table of the DataSet exists, because each branch ends in a single
            ' Select.
            rptReport.Database.Tables(0).SetDataSource(dtSource.Tables(0))
            pValue.Value = KindVahed.K_Float
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crParams)
            pValue.Value = KindVahed.K_RGHM
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crParams)
            ' Group captions read as "code / title", or are empty when no group was given.
            pValue.Value = Microsoft.VisualBasic.IIf(txtFromGrp.Text = "", "", txtFromGrp.Text + " / " + txtTitleFromGrp.Text)
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(crParams)
            pValue.Value = Microsoft.VisualBasic.IIf(txtToGrp.Text = "", "", txtToGrp.Text + " / " + txtTitleToGrp.Text)
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(crParams)
            ' A date caption is printed only when the masked box holds no "_".
            pValue.Value = Microsoft.VisualBasic.IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crParams)
            pValue.Value = Microsoft.VisualBasic.IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(crParams)
            pValue.Value = Microsoft.VisualBasic.IIf(cName = RptName.RptListVarede, "ليست وارده كالا", "لیست صادره کالا")
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("NameR").ApplyCurrentValues(crParams)


            ' With no store code, a fixed caption is shown instead of "code / name".
            pValue.Value = Microsoft.VisualBasic.IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text + " / " + txtAnbar.Text)
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crParams)
            '----------------------------------
            pValue.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParams)
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                pValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                pValue.Value = " "
            End If
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crParams)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                pValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                pValue.Value = " "
            End If
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crParams)
            ' Bold gets 1 or 0 from the PM_Big flag.
            If Prn_Msg.rowStr("PM_Big") = True Then
                pValue.Value = 1
            Else
                pValue.Value = 0
            End If
            crParams.Add(pValue)
            rptReport.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crParams)

            ' The indicator is ended before the viewer opens, and the viewer is shown modeless.
            ' Dropping the local reference does not close it.
            Dim rptView As sysViewReport
            rptView = New sysViewReport("")
            rptView.CrView.ReportSource = rptReport
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            rptView.Show()
            rptView = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try

        newThread = Nothing
    End Sub
    ''' <summary>
    ''' Maps the checked children of the visible tree to F_Kind numbers for an SQL IN list, and the
    ''' child index is not always the kind number. For example, incoming children 0 and 4 give " 0 ,
    ''' 5 ", once the trailing comma is removed.
    ''' </summary>
    Public Function GetKind() As String
        Dim FStr As String
        If cName = RptName.RptListVarede Then
            With chKindSanadVarede.Nodes.Item(0)
                ' Incoming child 2 is missing from this list because OpenReport adds it on its own
                ' as F_Kind = 2 with its own store column.
                FStr = "" + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(0).Checked = True, " 0 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(1).Checked = True, " 1 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(3).Checked = True, " 3 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(4).Checked = True, " 5 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(5).Checked = True, " 6 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(6).Checked = True, " 21 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(7).Checked = True, " 4 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(8).Checked = True, " 7 ,", "")
            End With
        Else
            With chKindSanadSadere.Nodes.Item(0)
                ' Outgoing child 1 is missing here for the same reason.
                FStr = "" + _
                      Microsoft.VisualBasic.IIf(.Nodes.Item(0).Checked = True, " 10 ,", "") + _
                      Microsoft.VisualBasic.IIf(.Nodes.Item(2).Checked = True, " 13 ,", "") + _
                      Microsoft.VisualBasic.IIf(.Nodes.Item(3).Checked = True, " 12 ,", "") + _
                      Microsoft.VisualBasic.IIf(.Nodes.Item(4).Checked = True, " 14 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(5).Checked = True, " 15 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(6).Checked = True, " 20 ,", "") + _
                       Microsoft.VisualBasic.IIf(.Nodes.Item(7).Checked = True, " 16 ,", "")
            End With
        End If
        ' With nothing mapped, " -1 " keeps "In ( )" valid SQL. This happens in the incoming mode
        ' when only child 2 is checked, and then the F_Kind = 2 branch supplies the rows.
        If FStr <> "" Then
            Return FStr.Substring(0, Len(FStr) - 1)
        Else
            Return " -1 "
        End If
    End Function
    ''' <summary>
    ''' A new store dialog is created on every drop-down and disposed in PopupMenu_Closed.
    ''' </summary>
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.clsAnbar, "", 2, cmbAnbar)
    End Sub
    ''' <summary>
    ''' A cancelled dialog returns an empty code and leaves both boxes unchanged.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If Not PopupMenu.returnCode = "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    ''' <summary>
    ''' Checks the typed store code against Anbar and rewrites both boxes from the row found.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim cmd As SqlCommand = New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = CAST(@Code AS int)", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            ' When no row matches, Read returns False and reading an item throws. The Catch then
            ' clears both the code and the name.
            dr.Read()
            txtAnbar.Text = dr.Item(0).ToString
            cmbAnbar.Text = dr.Item(1).ToString

        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        dr.Close()
    End Sub

    ''' <summary>
    ''' The from-group and to-group dialogs each write into their own box.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.clsGorohK, "", 2, txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.clsGorohK, "", 8, txtToGrp)
    End Sub
    ''' <summary>
    ''' After a pick, the Leave handler runs so the code and title are read again from GorohK.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If Not PopupMenuFGrp.returnCode = "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            Call txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If Not PopupMenuTGrp.returnCode = "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            Call txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub


    ''' <summary>
    ''' Looks up the typed group code in GorohK and copies its name into the title box.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave

        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As SqlCommand = New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            ' The title is cleared before Read. A code with no match keeps the typed code but
            ' shows no title, unlike the store lookup, which clears both.
            txtTitleFromGrp.Text = ""
            dr.Read()
            txtTitleFromGrp.Text = dr.Item(0)
            txtFromGrp.Text = dr.Item(1)
        Catch
        End Try
        dr.Close()

    End Sub
    ''' <summary>
    ''' Same lookup as for the from-group box, applied to the to-group box and its title.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave

        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim cmd As SqlCommand = New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            dr.Read()
            txtTitleToGrp.Text = dr.Item(0)
            txtToGrp.Text = dr.Item(1)
        Catch
        End Try
        dr.Close()

    End Sub
End Class
