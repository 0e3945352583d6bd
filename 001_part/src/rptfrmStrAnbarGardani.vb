' Produces a stock-count discrepancy report for one warehouse: it compares each item's counted
' quantity with its computed stock at a date, keeps surplus rows, shortage rows or both, prices
' each row, and shows the result in a Crystal Reports viewer. On load, CheckForAnbarCount fills in
' the warehouse when only one is active. The drop-down and Leave handlers turn a warehouse code
' into its name. A report click checks the guard, permission and input, then OpenReport runs the
' queries through the shared adapter sda and feeds the data and parameters to the report. indxRpt
' is non-Nothing only while a report is loading.
Imports Component_Library
Imports System.Data.SqlClient
Imports System.Threading
Imports الماس

Public Class rptfrmStrAnbarGardani
    ''' <summary>
    ''' Shared adapter on DBYear whose command text and parameters are overwritten for each
    ''' statement. #tmpAnbarGardani is a session temp table, so its creation, query and drop all go
    ''' through this one connection.
    ''' </summary>
    Dim sda As New SqlDataAdapter("", DBYear)
    ''' <summary>
    ''' Handle from frmMain.StartLoadReport. Every exit path of OpenReport hands it to EndLoadReport
    ''' and resets it to Nothing.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As Thread

#Region " Code Maker Variable "
    ''' <summary>
    ''' Declared WithEvents so PopupMenu_Closed receives Closed. A new dialog replaces it on each
    ''' drop-down.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
#End Region

#Region " Check Inputs "
    ''' <summary>
    ''' Returns False after warning and focusing the combo, so btnOK_Click stops before any loading
    ''' starts.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If cmbAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان انبار را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
            cmbAnbar.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region " Print Report "

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A non-Nothing indxRpt means a report is still loading, so a second click is ignored.
        If Not (indxRpt Is Nothing) Then Return

        If Not (sysAccess.U_List) Then Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning) : Exit Sub
        If Not CheckInf() Then Return

        ' OpenReport runs synchronously after the indicator starts and clears indxRpt itself.
        indxRpt = frmMain.StartLoadReport("مغایرت انبار گردانی")
        OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            Dim da As New DataSet
            Try
                ' Removes a temp table left in this session by an earlier run. The error raised
                ' when it does not exist is swallowed.
                sda.SelectCommand.CommandText = " drop table #tmpAnbarGardani "
                sda.Fill(da)
            Catch ex As Exception
            End Try

            ' Each unchecked option adds a clause ending in " or ", and the Substring below cuts
            ' the last three characters. With rbAdd checked, the result is " Where  MOGH > Mojodi
            ' " (surplus only). With neither checked, both clauses are joined by "or", which keeps
            ' every row where the counted and computed quantities differ. At least one of rbAdd
            ' and rbSub must be unchecked for the clause to be well formed.
            Dim SearchTxt As String = " Where " & IIf(Not rbSub.Checked, " MOGH > Mojodi or ", "") &
                                                  IIf(Not rbAdd.Checked, " MOGH < Mojodi or ", "")

            ' The same command is reused, so old parameters are cleared before @Anbar and @Date
            ' are bound.
            sda.SelectCommand.Parameters.Clear()
            sda.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
            sda.SelectCommand.Parameters.AddWithValue("@Date", txtDate.Text)
            ' Fills the temp table with the items of warehouse @Anbar, pairing computed stock from
            ' dbo.getMojodi with the counted KM_Shomaresh as MOGH. The final select derives MojKol
            ' by dividing MOGH or Mojodi by Zarib and rounding, for example 25 / 12 gives 2, and
            ' returns 0 when Zarib is 0. Fee comes from AvgVazni or GetLastKharid.
            sda.SelectCommand.CommandText = " Create Table #tmpAnbarGardani(Code int, Name nvarchar(100), Vahed nvarchar(20), VahedKoli nvarchar(10), Mojodi float, " &
                " MOGH float, Zarib float, Fani nvarchar(60), Anbar int) " &
                " Insert Into #tmpAnbarGardani " &
                "    Select Distinct K_Code, K_Name, K_Vahed, K_VahedKoli, dbo.getMojodi( K_Code,KM_Anbar ,@Date), KM_Shomaresh, K_Zarib, K_Fani, KM_Anbar " &
                "    From Kala Join KalaM On K_Code = KM_Code Left Outer Join Factor2 On FK_Kala  = KM_Code " &
                "    Where  KM_Anbar = @Anbar" &
                "   Group by K_Code, K_Name, K_Vahed, KM_MojKol, K_VahedKoli, K_Zarib, K_Fani, KM_Anbar, KM_Shomaresh  ,KM_Anbar,KM_Code " &
                " Select * , Case Zarib When 0 Then 0 else Round( " &
                IIf(rbEndPrice.Checked, " MOGH", "Mojodi") & " / Zarib , 0 ) End As MojKol, " &
                " dbo." &
                IIf(rbAvgVzn.Checked, "AvgVazni", "GetLastKharid") & "(Code, Anbar, @Date)As Fee " &
                " From #tmpAnbarGardani " &
                SearchTxt.Substring(0, SearchTxt.Length - 3) &
                " Order By Code"

            ' Allows the per-row function calls up to 3600 seconds.
            sda.SelectCommand.CommandTimeout = 3600
            sda.Fill(da)

            ' Exit Sub here skips the trailing drop block, so the temp table stays until the drop
            ' at the start of the next run.
            If da.Tables(0).Rows.Count = 0 Then
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                Exit Sub
            End If

            ' One ParameterValues and one ParameterDiscreteValue are reused for every parameter:
            ' Value is changed, the object is added again, and the collection is applied.
            Dim values As New CrystalDecisions.Shared.ParameterValues
            Dim discreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument

            ' Only the chosen report object is constructed. K_Vahed = 2
            ' selects rptStrAnbarGardani, and any other value selects the _1Vahed layout.
            report = If(KindVahed.K_Vahed = 2, New rptStrAnbarGardani, New rptStrAnbarGardani_1Vahed)
            ' Table 0 is the result of the final SELECT.
            report.Database.Tables(0).SetDataSource(da.Tables(0))

            discreteValue.Value = KindVahed.K_RGHM
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(values)

            discreteValue.Value = KindVahed.K_Float
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(values)

            ' Neither radio checked means both directions are listed, which matches the SearchTxt
            ' case.
            discreteValue.Value = IIf(rbAdd.Checked, "اضافات", IIf(rbSub.Checked, "كسورات", "هردو"))
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvList").ApplyCurrentValues(values)

            discreteValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(values)

            discreteValue.Value = IIf(rbAvgVzn.Checked, "ميانگين وزنی", "آخرين خريد")
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvPrice").ApplyCurrentValues(values)

            ' The bare mask text counts as no date, so no date label is printed.
            discreteValue.Value = IIf(txtDate.Text = "____/__/__", "", "تاریخ: " & txtDate.Text)
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(values)

            ' Print settings in Prn_Msg switch the title, header and footer on or off. A single
            ' space is sent when a setting is off.
            If Prn_Msg.rowStr("PM_Title") = True Then
                discreteValue.Value = sysLogin.CompanyName
            Else
                discreteValue.Value = " "
            End If
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(values)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                discreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                discreteValue.Value = " "
            End If
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(values)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                discreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                discreteValue.Value = " "
            End If
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(values)

            If Prn_Msg.rowStr("PM_Big") = True Then
                discreteValue.Value = 1
            Else
                discreteValue.Value = 0
            End If
            values.Add(discreteValue)
            report.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(values)

            ' The indicator is ended before the viewer opens. The viewer is shown modeless and
            ' keeps the report as its source.
            Dim view As New sysViewReport("")
            view.CrView.ReportSource = report
            view.Text = "مغایرت انبار گردانی"
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            view.Show()
            view = Nothing

        Catch ex As Exception
            ' On any failure the indicator is reset and the message is shown, then execution
            ' continues to the cleanup drop below.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally

        End Try

        newThread = Nothing

        ' Drops the temp table after both success and error paths, ignoring failure.
        Try
            Dim da As New DataSet
            sda.SelectCommand.CommandText = " drop table #tmpAnbarGardani "
            sda.Fill(da)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Scan & Find Codes "
    Private Sub txtCodeK_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' Opens the warehouse picker bound to cmbAnbar. Its choice arrives in PopupMenu_Closed.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub

    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode leaves both fields unchanged. The dialog is disposed either way.
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub

        ' Resolves a typed code to its name, using the shared DBYear connection, which must
        ' already be open.
        Dim cmd As New SqlCommand("SELECT  A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlDataReader = cmd.ExecuteReader

        Try
            ' When no row matches, Read returns False and Item throws, so the catch sets the code
            ' to 0 and clears the name.
            dr.Read()
            cmbAnbar.Text = dr.Item(0)
            txtAnbar.Text = dr.Item(1)
        Catch ex As Exception
            txtAnbar.Text = ""
            cmbAnbar.Text = 0
        End Try
        ' Closes the reader so the shared connection is free for sda.
        dr.Close()
    End Sub
#End Region

    Private Sub CheckForAnbarCount()
        ' Only warehouses with A_Flag = 1 are counted.
        Dim anbarAdapter As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim da As New DataSet

        Try
            anbarAdapter.Fill(da)
            ' Prefills only when exactly one warehouse qualifies. Zero or several leave the fields
            ' empty, and errors are ignored.
            If da.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = da.Tables(0).Rows(0)(0)
                txtAnbar.Text = da.Tables(0).Rows(0)(1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rptfrmStrAnbarGardani_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CheckForAnbarCount()
    End Sub
End Class
