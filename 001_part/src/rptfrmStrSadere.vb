' Collects filters for outgoing stock documents (document kinds from a tree, a group range, a date
' range and a warehouse), builds a grouped SQL query over Factor1, Factor2 and Kala, and shows the
' result in one of two Crystal reports. A report click checks access and the tree, registers a
' loading item with frmMain and starts OpenReport. OpenReport then runs on the UI thread. The
' dropdown popups and Leave handlers fill each code box and its title box from the Anbar and
' GorohK tables. indxRpt is the shared busy flag: while it is set, further report clicks are
' ignored.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Class_Library
Imports Component_Library
Imports System.Data.SqlClient
Imports الماس

Public Class rptfrmStrSadere

#Region "Report Form Variable"
    ''' <summary>
    ''' Loading item returned by frmMain.StartLoadReport; non-Nothing means a report is being built,
    ''' and OpenReport hands it to EndLoadReport and clears it on every exit path.
    ''' </summary>
    Dim indxRpt As System.Windows.Forms.ToolStripItem
    ''' <summary>
    ''' Thread started for each report click; OpenReport clears it when it finishes, whether it
    ''' succeeds, fails or finds no rows.
    ''' </summary>
    Dim newThread As System.Threading.Thread

#End Region

#Region "Check Information"
    ''' <summary>
    ''' Passes only if at least one of the first eight children of the tree's root node is checked;
    ''' otherwise it warns, focuses the tree and returns False. The root must have at least eight
    ''' children, or the index lookup throws.
    ''' </summary>
    Private Function CheckInformation()
        Dim node As TreeNode = chKindSanadSadere.Nodes(0)
        If node.Nodes(0).Checked = False And node.Nodes(1).Checked = False And node.Nodes(2).Checked = False And _
           node.Nodes(3).Checked = False And node.Nodes(4).Checked = False And node.Nodes(5).Checked = False And _
           node.Nodes(6).Checked = False And node.Nodes(7).Checked = False Then
            Call MessageBox.ShowMessage(".اسناد صادره مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Warning)
            chKindSanadSadere.Focus()
            Return False
        End If
        node = Nothing
        Return True
    End Function

#End Region

#Region "Send Report"
    ''' <summary>
    ''' The order matters: busy guard, print permission, selection check, and only then the loading
    ''' item and thread, so a rejected click leaves indxRpt Nothing.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A second click while a report is loading does nothing.
        If indxRpt Is Nothing = False Then Exit Sub
        If sysAccess.U_List = False Then
            Call MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If CheckInformation() = False Then Return
        indxRpt = frmMain.StartLoadReport("صادره كالا") 'شروع عملیات بارگزاری
        ' Building and showing the report is started from a separate thread and carried out on the
        ' UI thread, and indxRpt and newThread are reset on each of its exit paths.
        newThread = New System.Threading.Thread(AddressOf OpenReport)
        newThread.Start()
    End Sub
    ''' <summary>
    ''' Called from the worker thread, InvokeRequired is True, so it queues itself on the UI thread
    ''' with BeginInvoke and returns; the queued call then reads the controls and builds the report
    ''' on the UI thread.
    ''' </summary>
    Private Sub OpenReport()
        Dim rptView As sysViewReport
        Dim strBuf As String
        Dim strCode As String
        Dim node As TreeNode
        Dim cryRpt As ReportDocument = Nothing

        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf OpenReport))
            Return
        End If

        '=================CheckInformation========================================

        Try
            node = chKindSanadSadere.Nodes(0)
            ' Maps checked child nodes to F_Kind values: 0→10, 2→13, 3→12, 4→14, 5→15, 6→20, 7→16;
            ' node 1 is handled separately as F_Kind = 2. For example, nodes 0 and 3 give " 10 ,
            ' 12 ,", and the next step trims the last comma to " 10 , 12 ".
            strCode = IIf(node.Nodes(0).Checked, " 10 ,", "") & IIf(node.Nodes(2).Checked, " 13 ,", "") & _
                      IIf(node.Nodes(3).Checked, " 12 ,", "") & IIf(node.Nodes(4).Checked, " 14 ,", "") & _
                      IIf(node.Nodes(5).Checked, " 15 ,", "") & IIf(node.Nodes(6).Checked, " 20 ,", "") & _
                      IIf(node.Nodes(7).Checked, " 16 ,", "")
            node = Nothing

            If strCode <> "" Then
                strCode = strCode.Substring(0, Len(strCode) - 1)
            Else
                ' Reached when only node 1 is checked; " -1 " keeps the IN list non-empty, so the
                ' SQL stays valid and the F_Kind = 2 branch supplies the rows.
                strCode = " -1 "
            End If

            '=================Create Where Condition=================================
            strBuf = " and " _
                   & IIf(txtFromGrp.Text = "", "", " K_Goroh >= @FromGrp and ") _
                   & IIf(txtToGrp.Text = "", "", " K_Goroh <= @ToGrp and ") _
                   & IIf(InStr(txtDateFrom.Text, "_") >= 1, "", " F_Date >= @DateFrom and ") _
                   & IIf(InStr(txtDateTo.Text, "_") >= 1, "", " F_Date <= @DateTo")

            ' strBuf starts as " and " and each filled filter adds its clause plus a trailing "
            ' and " (DateTo adds none); a date box still containing "_" counts as unfilled. All
            ' five parameters are added even when their placeholder is absent from the text.
            Dim da As New SqlDataAdapter("", DBYear)
            da.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
            da.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)
            da.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            da.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)

            ' The WHERE has the form ((F_Kind In (list) [and F_Anbar = @Anbar]) [or (F_Kind = 2
            ' [and F_Anbar = @Anbar])]); the last IIf supplies the closing parenthesis on both
            ' paths. Quantity and quantity × price are summed per item, warehouse, group and kind.
            da.SelectCommand.CommandText = " Select F_Anbar as Anbar,K_Goroh as Goroh ,F_Kind as Kind, Factor2.FK_Kala as Code, Kala.K_Name as [Name], " _
                                         & " Kala.K_Vahed as [Vahed], SUM(Factor2.FK_Num) AS moj ,sum(Fk_Num * FK_Mab) as MabR " _
                                         & " From Factor1 Join Factor2 ON Factor1.F_Factor = Factor2.FK_Factor " _
                                         & "   Join Kala ON Factor2.FK_Kala = Kala.K_Code " _
                                         & " Where ((F_Kind In (" & strCode & ")" _
                                         & IIf(cmbAnbar.Text = "", "", " and F_Anbar =@Anbar") & " )" _
                                         & IIf(chKindSanadSadere.Nodes(0).Nodes(1).Checked = True, " or ( F_Kind = 2 " & IIf(cmbAnbar.Text = "", "", " and F_Anbar = @Anbar") & "))", ")")

            ' " and " alone means no range filter was filled. Otherwise a trailing "and " is cut.
            ' For example, with only FromGrp filled, " and  K_Goroh >= @FromGrp and " becomes "
            ' and  K_Goroh >= @FromGrp ".
            If strBuf <> " and " Then
                If strBuf.Substring(Len(strBuf) - 4, 4) = "and " Then
                    strBuf = strBuf.Substring(0, Len(strBuf) - 4)
                End If
                If strBuf.Substring(Len(strBuf) - 4, 4) = " Or " Then
                    strBuf = strBuf.Substring(0, Len(strBuf) - 4)
                End If
                da.SelectCommand.CommandText &= strBuf
            End If

            ' HAVING drops items whose summed quantity is zero.
            da.SelectCommand.CommandText &= " GROUP BY  Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed, F_Anbar,K_Goroh ,F_Kind " & _
                                            " having sum(FK_Num) <> 0 "

            '===================Fill Ds==============================
            Dim ds As DataSet = New System.Data.DataSet
            da.Fill(ds)

            ' With no rows, the user is told, the loading item is ended and both fields are
            ' cleared here, because Exit Sub skips the end of the method.
            If ds.Tables(0).Rows.Count() = 0 Then
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Exit Sub
            End If
            '==========================================================================


            '===============================Define Report Value========================
            Dim paraValues As New ParameterValues
            ' One discrete value and one ParameterValues collection are reused for every parameter
            ' below: each block sets Value, adds it and applies the collection to one named field.
            Dim paraValue As New ParameterDiscreteValue

            ' rbKala selects rptStrSadere, otherwise rptStrSaderePrsn; both take the same query
            ' table as their first data table.
            cryRpt = If(rbKala.Checked, CType(New انبار.rptStrSadere(), ReportDocument), New انبار.rptStrSaderePrsn)

            cryRpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            ''''''''''View Minor Digital''''''''''''''''''''''
            paraValue.Value = KindVahed.K_RGHM
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(paraValues)
            '''''''''''''''''''''''''''''''''''''''''''''''''''

            '''''''''''''''View Group From -- Group To'''''''''''''''''''''''''''''
            paraValue.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            ' Group captions read "code / title", or are blank when no code was entered.
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(paraValues)

            paraValue.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(paraValues)
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            '''''''''''''''''View Date From - Date To''''''''''''''''''''''''''''''''
            paraValue.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            ' The same "_" test as the filter is used, so an incomplete date prints blank.
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(paraValues)

            paraValue.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(paraValues)
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '''''''''''''View Report Name''''''''''''''''''''''
            paraValue.Value = "ليست صادره كالا"
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("NameR").ApplyCurrentValues(paraValues)

            ''''''''''''''''''View Anbar Filter''''''''''''''''''''
            paraValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            ' Empty warehouse prints the all-warehouses caption, otherwise "code / name".
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(paraValues)

            ''''''''''''''''''''''''''''''''''''''''''''''''
            paraValue.Value = IIf(Prn_Msg.rowStr.Item("PM_Title"), sysLogin.CompanyName, " ")
            ' The company name is printed only when the PM_Title print setting is true.
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(paraValues)

            ' Header text comes from PM_up_txt when PM_up_Yes is set, else a single space; the
            ' footer below follows the same rule with PM_dn_*.
            If Prn_Msg.rowStr.Item("PM_up_Yes") = True Then
                paraValue.Value = Prn_Msg.rowStr.Item("PM_up_txt")
            Else
                paraValue.Value = " "
            End If
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(paraValues)

            If Prn_Msg.rowStr.Item("PM_dn_Yes") = True Then
                paraValue.Value = Prn_Msg.rowStr.Item("PM_dn_txt")
            Else
                paraValue.Value = " "
            End If
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(paraValues)

            If Prn_Msg.rowStr.Item("PM_Big") = True Then
                ' Bold receives 1 or 0 from PM_Big.
                paraValue.Value = 1
            Else
                paraValue.Value = 0
            End If
            paraValues.Add(paraValue)
            cryRpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(paraValues)
            '======================================================================================
            rptView = New sysViewReport("")
            ' The viewer owns the report from here; CloseReport is wired to its FormClosed.
            rptView.CrView.ReportSource = cryRpt
            AddHandler rptView.FormClosed, AddressOf sysViewReport.CloseReport
            ' The loading item is ended before the viewer is shown.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            rptView.Show()
            rptView = Nothing
        Catch ex As Exception
            ' cryRpt is still Nothing if the error came before the report was created.
            sysViewReport.ReleaseReport(cryRpt)
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' Runs after both the success and the Catch paths.
        newThread = Nothing
    End Sub
#End Region

#Region "txtAnbar Information"
    ''' <summary>
    ''' A new dialog is created on each warehouse dropdown and disposed in its Closed handler.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.frmAnbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode means nothing was chosen, so the current warehouse is kept.
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    ''' <summary>
    ''' Looks the code up in Anbar and rewrites both boxes from the row. If no row exists, Read
    ''' returns False, Item throws, and the Catch leaves the title empty. ExecuteReader needs DBYear
    ''' already open; it is not opened here.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave

        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim rd As SqlDataReader = cmd.ExecuteReader()
        Try
            txtAnbar.Text = ""
            rd.Read()
            txtAnbar.Text = rd.Item(0).ToString
            cmbAnbar.Text = rd.Item(1).ToString
        Catch
            txtAnbar.Text = ""
        End Try
        rd.Close()

    End Sub
    ''' <summary>
    ''' Prefills the warehouse only when exactly one Anbar row has A_Flag = 1; zero or several rows,
    ''' or any error, leave the boxes unchanged.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim da As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables(0).Rows(0)(0)
                txtAnbar.Text = ds.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Form Function"

    ''' <summary>
    ''' Clears all tree checks first, so CheckInformation fails until the user selects a kind.
    ''' </summary>
    Private Sub rptfrmStrSadere_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        chKindSanadSadere.UnCheckAll()
        CheckForAnbarCount()
    End Sub

#End Region

#Region "txtFromGrp && txtToGrp Information"

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.frmGorohK, "", 2, txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.frmGorohK, "", 8, txtToGrp)
    End Sub
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    ''' <summary>
    ''' After a pick, the Leave handler is called to look the code up again and normalize both boxes
    ''' from GorohK.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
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
    ''' <summary>
    ''' Same lookup pattern as cmbAnbar_Leave. The title is cleared before Read, so an unknown code
    ''' leaves it blank while the typed code stays.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave

        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim rd As SqlDataReader = cmd.ExecuteReader()
        Try
            txtTitleFromGrp.Text = ""
            rd.Read()
            txtTitleFromGrp.Text = rd(0)
            txtFromGrp.Text = rd(1)
        Catch
        End Try
        rd.Close()

    End Sub

    ''' <summary>
    ''' Mirror of txtFromGrp_Leave for the upper bound of the group range.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave

        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If

        Dim cmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim rd As SqlDataReader = cmd.ExecuteReader()
        Try
            txtTitleToGrp.Text = ""
            rd.Read()
            txtTitleToGrp.Text = rd(0)
            txtToGrp.Text = rd(1)
        Catch
        End Try
        rd.Close()

    End Sub

#End Region

End Class
