' Builds and shows a Crystal Reports stock-count listing for one warehouse code as of a date, with
' a unit price per item. The code comes from the popup, from typing (checked against the Anbar
' table when focus leaves the combo), or from a single flagged warehouse filled in at load.
' btnReport checks permission and input, registers a loading entry with frmMain and calls
' OpenReport synchronously. OpenReport queries the items, picks one of four report classes, sets
' its parameters and opens a viewer. indxRpt is the shared state that blocks a second click while
' a report is loading.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports الماس

Public Class rptfrmStrAnbarList

    ''' <summary>
    ''' A new instance is created on every dropdown, and the Closed handler reads its result and
    ''' then disposes it.
    ''' </summary>
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Holds the handle from StartLoadReport. OpenReport passes it to EndLoadReport and resets it
    ''' to Nothing on the empty-result, success and error paths, which lets the button work again.
    ''' </summary>
    Dim indxRpt As ToolStripItem = Nothing
    Dim newThread As System.Threading.Thread
    ''' <summary>
    ''' The only input rule is that a warehouse code is entered; on failure it shows the message and
    ''' focuses the combo.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If cmbAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان انبار را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            cmbAnbar.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Ignores clicks while a previous report is still registered as loading.
        If indxRpt IsNot Nothing Then Exit Sub

        ' Permission is checked before the input, so a user without U_List gets the permission
        ' message even when the field is empty.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Return
        End If
        If Not CheckInf() Then Exit Sub

        indxRpt = frmMain.StartLoadReport("انبار گردانی")
        OpenReport()

    End Sub

    Private Sub OpenReport()
        ' Because CheckInf rejects an empty code first, this yields " WHERE  KM_Anbar = @Anbar";
        ' an empty code would leave exactly " WHERE ", which the test below treats as no filter.
        Dim sWhere As String = " WHERE " + IIf(cmbAnbar.Text = "", "", " KM_Anbar = @Anbar")
        Dim vv As SqlDataAdapter
        ' Both queries differ only in how Fee is computed: dbo.AvgVazni in this branch,
        ' dbo.GetLastKharid in the other, each per item with KM_Anbar and @Date. getMojodi gets
        ' the KM_Anbar column, or the literal -1 when no code is set.
        If rbAvgVzn.Checked Then
            ' The date argument is txtDate, passed as @Date; it is also shown in the pvDate
            ' caption.
            vv = New SqlDataAdapter(" Select distinct K_Code as Code ,K_Name as Name, K_Vahed as Vahed,K_Fani as Fani, K_VahedKoli as VahedKoli, KM_MojKol as MojKol ,K_Zarib as Zarib, K_Fani as Fani, " & _
                    " dbo.getMojodi( K_Code," & IIf(cmbAnbar.Text <> "", " KM_Anbar ", " -1 ") & " , @Date) as Mojodi " & _
                    ",dbo.AvgVazni(K_Code,KM_Anbar,@Date)as Fee, KM_Radif as Radif " & _
                    " From kala inner join kalam on k_code = KM_Code left outer Join Factor2 On FK_Kala  = KM_Code " & _
                    " left outer join Factor1 On FK_Factor = F_Factor ", DBYear)
        Else
            vv = New SqlDataAdapter(" Select distinct K_Code as Code, K_Name as Name, K_Vahed as Vahed,K_Fani as Fani, K_VahedKoli as VahedKoli, KM_MojKol as MojKol, K_Zarib as Zarib, K_Fani as Fani, " & _
                    " dbo.getMojodi( K_Code," & IIf(cmbAnbar.Text <> "", " KM_Anbar ", " -1 ") & ", @Date) as Mojodi " & _
                    ",dbo.GetLastKharid(K_Code,KM_Anbar,@Date)as Fee, KM_Radif as Radif " & _
                    " From kala inner join kalam on k_code = KM_Code  left outer Join Factor2 On FK_Kala  = KM_Code " & _
                    " left outer join Factor1 On FK_Factor = F_Factor  ", DBYear)

        End If
        ' The raw masked text of txtDate is sent as @Date.
        vv.SelectCommand.Parameters.AddWithValue("@Date", txtDate.Text)
        If sWhere <> " WHERE " Then
            ' Cuts a trailing " and"; the single condition above ends in "@Anbar", so nothing is
            ' cut here.
            If (sWhere.Substring(Len(sWhere) - 4, 4) = " and") Then sWhere = sWhere.Substring(0, Len(sWhere) - 4)
            ' The filter has to be appended before GROUP BY and ORDER BY are added below.
            vv.SelectCommand.CommandText = vv.SelectCommand.CommandText & sWhere
            vv.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
        End If

        ' KM_Anbar is grouped because the select expressions pass it to the functions. The Factor
        ' joins add no columns, so grouping collapses the duplicate rows they produce.
        vv.SelectCommand.CommandText = vv.SelectCommand.CommandText & " Group by K_Code, K_Name, K_Vahed,KM_MojKol,K_VahedKoli," & _
                                    "K_Zarib,K_Fani, KM_Anbar ,KM_Radif Order by K_Code"

        Try
        Dim ds As New DataSet
        vv.Fill(ds)
        ' No rows: informs the user, releases the loading entry and returns without building a
        ' report.
        If ds.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)

            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If
        Dim ParamsVal As New ParameterValues
        Dim ParamVal As New ParameterDiscreteValue
        Dim RPT As ReportDocument
        ' K_Vahed equal to 2 selects one pair of report classes and any other value selects the
        ' _1Vahed pair; within each pair, rbWPrice picks the priced class.
        If KindVahed.K_Vahed = 2 Then
            RPT = If(rbWPrice.Checked, CType(New rptStrAnbarListWithPricei, ReportDocument), New rptStrAnbarListWithOutPricei)
        Else
            RPT = If(rbWPrice.Checked, CType(New rptStrAnbarListWithPrice_1Vahed, ReportDocument), New rptStrAnbarListWithOutPricei_1Vahed)
        End If


            RPT.Database.Tables(0).SetDataSource(ds.Tables(0))

            ' Each parameter is set by assigning ParamVal.Value, adding it to ParamsVal and
            ' applying it to the named field at once. K_Float and K_RGHM are set only when
            ' rbWPrice is checked.
            If rbWPrice.Checked Then
                '*** در صورت تغییر در گزارش کد زير اصلاح گردد
                ParamVal.Value = KindVahed.K_Float
                ParamsVal.Add(ParamVal)
                RPT.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(ParamsVal)
                ParamVal.Value = KindVahed.K_RGHM
                ParamsVal.Add(ParamVal)
                RPT.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(ParamsVal)
            End If

            ParamVal.Value = IIf(rbWOPrice.Checked, "بدون قيمت", "با قيمت")
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvList").ApplyCurrentValues(ParamsVal)

            ' For example, code 3 with title Main gives "3 / Main"; an empty code gives the
            ' all-warehouses caption.
            ParamVal.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(ParamsVal)

            ParamVal.Value = IIf(rbAvgVzn.Checked, "ميانگين وزنی", "آخرين خريد")
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvPrice").ApplyCurrentValues(ParamsVal)

            '*** شروع قسمت مربوط به نصب کامپوننت چاپ پیام
            If Prn_Msg.rowStr("PM_Title") = True Then
                ParamVal.Value = sysLogin.CompanyName
            Else
                ParamVal.Value = " "
            End If
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ParamsVal)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                ParamVal.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                ParamVal.Value = " "
            End If
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(ParamsVal)


            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                ParamVal.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                ParamVal.Value = " "
            End If
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(ParamsVal)

            ' PM_Big maps to 1 or 0 for the Bold parameter.
            If Prn_Msg.rowStr("PM_Big") = True Then
                ParamVal.Value = 1
            Else
                ParamVal.Value = 0
            End If
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(ParamsVal)
            '*** پایان قسمت مربوط به نصب کامپوننت چاپ پیام
            ParamVal.Value = IIf(txtDate.Text = "____/__/__", "", "تاریخ: " & txtDate.Text)
            ParamsVal.Add(ParamVal)
            RPT.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(ParamsVal)

            Dim CView As sysViewReport
            CView = New sysViewReport("")
            ' The viewer is shown non-modally after the loading entry is ended.
            CView.CrView.ReportSource = RPT
            CView.Text = "ليست انبار گردانی"
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            CView.Show()
            CView = Nothing


        Catch ex As Exception
            ' Any failure in filling or building the report releases the loading entry before the
            ' error message is shown.
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        Finally

        End Try
        newThread = Nothing
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' Opens the code picker for the Anbar list, bound to cmbAnbar.
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode leaves both fields unchanged, and the popup is disposed either way.
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        ' Leaving an empty combo clears the title and runs no query.
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        ' Looks up the typed code on the DBYear connection.
        Dim myComm1 As New SqlCommand("SELECT  A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
        myComm1.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dbR1 As SqlDataReader = myComm1.ExecuteReader
        ' If no row matches, Read returns False and Item throws, so the catch clears the title and
        ' sets the combo to "0".
        Try
            dbR1.Read()
            cmbAnbar.Text = dbR1.Item(0)
            txtAnbar.Text = dbR1.Item(1)
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = 0
        End Try

        ' Closing the reader frees DBYear for the next command on it.
        dbR1.Close()
    End Sub
    Private Sub CheckForAnbarCount()
        ' Fills in the code and title only when exactly one row has A_Flag = 1; zero or several
        ' rows, or any error, leave the fields as they are.
        Dim myComm2 As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds2 As New DataSet
        Try
            myComm2.Fill(ds2)
            If ds2.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds2.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = ds2.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub
    Private Sub rptfrmStrAnbarList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs the single-warehouse prefill when the form loads.
        CheckForAnbarCount()
    End Sub
End Class
