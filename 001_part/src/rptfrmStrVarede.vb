' Builds a goods-receipt summary report from filters on this form: document kinds in a checkbox
' tree, a warehouse, a group range and a date range. The report button checks print permission and
' the kind selection, registers a loading entry with frmMain, then starts a thread whose only job
' is to post OpenReport back to the UI thread. OpenReport recreates the temp table #tmpVarede in
' the DBYear session, fills it from stock rows (KalaM) and invoice lines (Factor1/Factor2), totals
' it per item and hands the result to a Crystal report shown in sysViewReport. Picker popups and
' Leave handlers turn warehouse and group codes into titles. indxRpt acts as a busy flag while a
' report is being built.
Imports Class_Library
Imports CrystalDecisions.Shared
Imports الماس
Imports الماس.clsGeneralModule


Public Class rptfrmStrVarede
    ''' <summary>
    ''' Each picker raises Closed through WithEvents to its own handler: PopupMenu for the
    ''' warehouse, PopupMenuFGrp and PopupMenuTGrp for the group range.
    ''' </summary>
    Private WithEvents PopupMenuFGrp, PopupMenuTGrp, PopupMenu As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Holds the loading entry returned by frmMain.StartLoadReport while a report is being built.
    ''' btnOK_Click refuses to start another report while it is set, and OpenReport resets it to
    ''' Nothing on the empty-result, success and error paths.
    ''' </summary>
    Private indxRpt As System.Windows.Forms.ToolStripItem
    Private newThread As System.Threading.Thread

    ''' <summary>
    ''' Shows an error, focuses the tree and returns False when none of the nine children of the
    ''' tree's first root is checked. Otherwise returns True. No return type is declared, so callers
    ''' compare the result with False.
    ''' </summary>
    Private Function CheckInformation()
        With chKindSanad.Nodes(0)
            If .Nodes(0).Checked = False And .Nodes(1).Checked = False And
                .Nodes(2).Checked = False And .Nodes(3).Checked = False And
                .Nodes(4).Checked = False And .Nodes(5).Checked = False And
                .Nodes(6).Checked = False And .Nodes(7).Checked = False And
                .Nodes(8).Checked = False Then
                MessageBox.ShowMessage(".اسناد وارده مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Error)
                chKindSanad.Focus()
                Return False
            End If
        End With
        Return True
    End Function
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Ignores clicks while an earlier report is still loading.
        If Me.indxRpt IsNot Nothing Then Exit Sub
        If Not sysAccess.U_List Then MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Error) : Exit Sub
        If CheckInformation() = False Then Exit Sub
        indxRpt = frmMain.StartLoadReport("وارده كالا")
        ' OpenReport sees InvokeRequired on this thread and reposts itself with BeginInvoke, so
        ' the query and report building run on the UI thread.
        newThread = New System.Threading.Thread(AddressOf OpenReport)
        newThread.Start()
    End Sub
    ''' <summary>
    ''' Started from a background thread and carried out on the UI thread. It builds the report
    ''' data in the temp table #tmpVarede, then shows the viewer.
    ''' </summary>
    Private Sub OpenReport()
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf OpenReport))
            Return
        End If

        Try
            ' Drops any #tmpVarede left by an earlier run in the same session. The empty Catch
            ' absorbs the error raised when the table does not exist yet.
            Dim da As New SqlClient.SqlDataAdapter("drop table #tmpVarede", DBYear)
            Dim ds As New DataSet
            da.Fill(ds)
        Catch
        End Try

        Try
            Dim str As String, newdv As CrystalDecisions.Shared.ParameterDiscreteValue, newpvc As CrystalDecisions.Shared.ParameterValues, rpt As rptStrSadere

            With chKindSanad.Nodes(0)
                ' Maps checked nodes to F_Kind codes, and the node index is not always the code:
                ' node 4 gives 5, node 6 gives 21, node 7 gives 4. Node 2 is left out here and
                ' becomes the separate kind-2 clause matched on F_Anbar2. Node 0 also controls the
                ' Kind <> 0 filter later.
                str = _
                    IIf(.Nodes(0).Checked, " 0 ,", "") & _
                    IIf(.Nodes(1).Checked, " 1 ,", "") & _
                    IIf(.Nodes(3).Checked, " 3 ,", "") & _
                    IIf(.Nodes(4).Checked, " 5 ,", "") & _
                    IIf(.Nodes(5).Checked, " 6 ,", "") & _
                    IIf(.Nodes(6).Checked, " 21 ,", "") & _
                    IIf(.Nodes(7).Checked, " 4 ,", "") & _
                    IIf(.Nodes(8).Checked, " 7 ,", "")


            End With

            ' Drops the trailing comma, so nodes 0 and 6 give " 0 , 21 ". When only node 2 is
            ' checked, the list is empty and " -1 " keeps the In (...) syntax valid.
            If str <> "" Then
                str = str.Substring(0, Len(str) - 1)
            Else
                str = " -1 "
            End If

            ' Starts the Where clause for the final grouped select over #tmpVarede. Each filled
            ' group box adds a condition ending in "and ", and with neither box filled the string
            ' stays " Where ".
            Dim sqlstr As String = String.Concat(" Where ", IIf(txtFromGrp.Text <> "", " Goroh >= @FromGrp and ", ""), _
                                                IIf(txtToGrp.Text <> "", " Goroh <= @ToGrp and ", ""))

            Dim da As New SqlClient.SqlDataAdapter("", DBYear)
            ' The batch creates the temp table and then inserts per-warehouse stock totals from
            ' KalaM as Kind 0 with Anbar2 0, valued as KM_Arzesh*KM_Moj. It next inserts invoice
            ' totals grouped by kind, warehouses and group, then selects per-item sums. Stock rows
            ' are filtered only by warehouse, never by date.
            da.SelectCommand.CommandText = _
            "Create Table #tmpVarede " & _
            "( Anbar2 int, Anbar int, Goroh int, Kind int , Code int , [Name] nvarchar(40), [Vahed] nvarchar(25) ,SumNum float ,MabR float) " & _
            " Insert Into #tmpVarede " & _
            " SELECT   " & _
            " 0, Km_Anbar, K_Goroh, 0, KalaM.KM_Code, Kala.K_Name, Kala.K_Vahed, Sum(KalaM.KM_Moj) AS SumNum, Sum(KM_Arzesh * KM_Moj) as MabR " & _
            " FROM         Kala INNER JOIN " & _
            " KalaM ON Kala.K_Code = KalaM.KM_Code " & _
            IIf(txtAnbar.Text = "", "", " Where Km_Anbar = @Anbar") & _
            " GROUP BY KalaM.KM_Code, Kala.K_Name, Kala.K_Vahed ,KM_Anbar , K_Goroh " & _
            " Insert Into #tmpVarede " & _
            " SELECT  " & _
            " F_Anbar2 , F_Anbar,K_Goroh ,F_Kind, Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed, SUM(Factor2.FK_Num) AS SumNum ,sum(FK_Mab * FK_Num) as MabR " & _
            " FROM       Factor1 INNER JOIN " & _
            "                      Factor2 ON Factor1.F_Factor = Factor2.FK_Factor INNER JOIN " & _
            "                      Kala ON Factor2.FK_Kala = Kala.K_Code " & _
            " WHERE ((F_Kind In (" & str & ")" & IIf(txtAnbar.Text = "", "", " and F_Anbar = @Anbar") & " )" & _
            IIf(chKindSanad.Nodes(0).Nodes(2).Checked, " or ( F_Kind = 2 " & IIf(txtAnbar.Text = "", "", " and F_Anbar2 = @Anbar") & ")", "") & " )" & _
                IIf(InStr(txtDateFrom.Text, "_") >= 1, "", " and  F_Date >= @DateFrom") + _
                IIf(InStr(txtDateTo.Text, "_") >= 1, "", "  and F_Date <= @DateTo") + _
            " GROUP BY Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed, F_Anbar,K_Goroh ,F_Kind ,F_Anbar2 " & _
            " Select  #tmpVarede.Code, #tmpVarede.[Name], #tmpVarede.[Vahed]," & _
            "Sum(SumNum) as Moj, sum(MabR) as MabR " & _
            " From #tmpVarede "

            ' Trims the trailing "and ", so filling both group boxes yields " Where Goroh >=
            ' @FromGrp and Goroh <= @ToGrp".
            If sqlstr <> " Where " Then
                If sqlstr.Substring(Len(sqlstr) - 4, 4) = "and " Then sqlstr = sqlstr.Substring(0, Len(sqlstr) - 4)
                If sqlstr.Substring(Len(sqlstr) - 4, 4) = " Or " Then sqlstr = sqlstr.Substring(0, Len(sqlstr) - 4)
                da.SelectCommand.CommandText &= sqlstr
            End If

            ' With node 0 unchecked, the stock rows (Kind 0) are excluded, joined with "and" when
            ' a Where already exists or starting one otherwise. HAVING drops items whose
            ' quantities net to zero.
            da.SelectCommand.CommandText += _
            IIf(chKindSanad.Nodes(0).Nodes(0).Checked, "", IIf(sqlstr <> " Where ", " and Kind <> 0 ", " Where Kind <> 0 ")) & _
            " Group by  #tmpVarede.Code , #tmpVarede.[Name], #tmpVarede.[Vahed] " & _
            " having sum(sumNum) <> 0 "

            ' All five parameters are always added, even when their conditions are absent. The
            ' warehouse conditions are switched on by txtAnbar, the title box, while @Anbar takes
            ' its value from cmbAnbar, the code.
            With da.SelectCommand.Parameters
                .AddWithValue("@Anbar", cmbAnbar.Text)
                .AddWithValue("@FromGrp", txtFromGrp.Text)
                .AddWithValue("@ToGrp", txtToGrp.Text)
                ' The date conditions exist only when the masked text has no "_" placeholder,
                ' meaning the box is fully filled.
                .AddWithValue("@DateFrom", txtDateFrom.Text)
                .AddWithValue("@DateTo", txtDateTo.Text)
            End With

            Dim ds As New DataSet
            da.Fill(ds)

            ' On an empty result, closes the loading entry and clears the thread and busy flag so
            ' another report can start.
            If ds.Tables(0).Rows.Count = 0 Then MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Information) : frmMain.EndLoadReport(Me.indxRpt) : Me.indxRpt = Nothing : newThread = Nothing : Return

            ' One ParameterValues and one ParameterDiscreteValue are reused for every field below.
            ' Each step sets the value, adds it, then applies the collection to the named field.
            newpvc = New CrystalDecisions.Shared.ParameterValues
            newdv = New CrystalDecisions.Shared.ParameterDiscreteValue

            ' The rptStrSadere layout is reused here, and this form gives it receipt data and the
            ' receipt title in NameR.
            rpt = New rptStrSadere
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            ' ---- گزارش بندی فیلد اضافی گزارش
            newdv.Value = KindVahed.K_RGHM
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(newpvc)

            ' Group labels read "code / title" and stay blank when no code is entered.
            newdv.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(newpvc)
            newdv.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(newpvc)

            ' Dates are printed under the same fully-filled test the query uses for its date
            ' filters.
            newdv.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(newpvc)
            newdv.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(newpvc)

            newdv.Value = "ليست وارده كالا"
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("NameR").ApplyCurrentValues(newpvc)

            ' An empty warehouse code prints the all-warehouses label instead of "code / title".
            newdv.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & _
                            txtAnbar.Text)
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(newpvc)

            ' The company name, header and footer come from the Prn_Msg settings row. A part
            ' switched off there receives a single space.
            newdv.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(newpvc)
            If Prn_Msg.rowStr("PM_up_Yes") = True Then newdv.Value = Prn_Msg.rowStr("PM_up_txt") Else newdv.Value = " "
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(newpvc)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then newdv.Value = Prn_Msg.rowStr("PM_dn_txt") Else newdv.Value = " "
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(newpvc)

            ' Bold receives 1 when PM_Big is set and 0 otherwise.
            If Prn_Msg.rowStr("PM_Big") = True Then newdv.Value = 1 Else newdv.Value = 0
            newpvc.Add(newdv)
            rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(newpvc)

            Dim rpview As New sysViewReport("")
            rpview.CrView.ReportSource = rpt

            ' Closes the loading entry before Show, so the button works again while the viewer is
            ' open.
            frmMain.EndLoadReport(Me.indxRpt)
            Me.indxRpt = Nothing

            rpview.Show()
            rpview = Nothing

        Catch ex As Exception
            ' On any failure, clears the busy state first so the form is not left locked, then
            ' reports the message.
            frmMain.EndLoadReport(Me.indxRpt)
            Me.indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Me.newThread = Nothing
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' Each drop-down creates a fresh picker bound to cmbAnbar. Its Closed event goes to
        ' PopupMenu_Closed.
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.انبار, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode means nothing was chosen, so both boxes keep their values. The
        ' picker is disposed either way.
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub


    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        ' Validates a typed warehouse code. If found, it fills the title and the stored code. If
        ' not, Read returns False, reading Item throws, and the Catch clears both boxes.
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub

        Dim cmd As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            txtAnbar.Text = dr.Item(0).ToString
            cmbAnbar.Text = dr.Item(1).ToString
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        dr.Close()
    End Sub
    Private Sub CheckForAnbarCount()
        Dim dsCountAnbar As New DataSet
        ' Preselects the warehouse when exactly one has A_Flag = 1. Any other count, or a query
        ' error, leaves the boxes unchanged.
        Dim da As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Try
            da.Fill(dsCountAnbar)
            If dsCountAnbar.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = dsCountAnbar.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = dsCountAnbar.Tables(0).Rows(0).Item(1)
            End If
        Catch : End Try
    End Sub

    Private Sub rptfrmStrVarede_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens with every kind unchecked, so the user must choose before
        ' CheckInformation passes.
        chKindSanad.UnCheckAll()
        CheckForAnbarCount()
    End Sub

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.گروه, "", 2, txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.گروه, "", 8, txtToGrp)
    End Sub
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            ' Runs the Leave lookup so the chosen code is checked against GorohK and normalized.
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        ' Clears the title before reading, so an unknown group code ends with an empty title but
        ' keeps the typed code. This differs from the warehouse lookup, which clears both boxes.
        If txtFromGrp.Text = "" Then txtTitleFromGrp.Text = "" : Exit Sub

        Dim cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            txtTitleFromGrp.Text = ""
            dr.Read()
            txtTitleFromGrp.Text = dr.Item(0)
            txtFromGrp.Text = dr.Item(1)

        Catch
        End Try
        dr.Close()
    End Sub
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        ' Same lookup as the From box, applied to the upper end of the group range.
        If txtToGrp.Text = "" Then txtTitleToGrp.Text = "" : Exit Sub

        Dim cmd As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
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
