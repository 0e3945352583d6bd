' Builds a per-item Crystal report for one warehouse that sets the MojV/MabV sums against the
' MojS/MabS sums. Each group of sums comes from the kinds ticked in the chVarede and chSadere
' trees, limited by an optional date range and item group range. The report button calls
' CheckInformation, which validates the form and stores SQL fragments and kind lists in fields.
' OpenReport then finishes those fragments and runs one SQL batch that fills the temporary table
' #tmpCompVS and aggregates it. The result is bound to rptStrCompVS and shown in a sysViewReport.
' Drop-down pop-ups and Leave lookups fill the warehouse and group codes with their titles.
Imports System.Threading
Imports Class_Library
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports الماس

Public Class rptfrmStrCompVS
    ''' <summary>
    ''' Holds the handle returned by StartLoadReport while a report is loading; every exit path of
    ''' OpenReport hands it to EndLoadReport and resets it to Nothing, so a non-Nothing value blocks
    ''' further report clicks.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Thread
    ''' <summary>
    ''' Date filter fragment for the Factor rows, built by CheckInformation and trimmed and appended
    ''' by OpenReport.
    ''' </summary>
    Dim whereCluse As String
    ''' <summary>
    ''' Group range filter fragment applied to the Goroh column of #tmpCompVS in the final select.
    ''' </summary>
    Dim WhereTmp As String
    ''' <summary>
    ''' KindSadere and KindVarede hold comma-terminated lists of F_Kind codes from the checked tree
    ''' nodes; OpenReport rewrites them in place, so CheckInformation must rebuild them before every
    ''' run.
    ''' </summary>
    Dim KindSadere As String
    Dim KindVarede As String

    ''' <summary>
    ''' Returns False after showing a message and focusing the offending control, and True only when
    ''' both trees have a choice and a warehouse code is present; it also refreshes all four filter
    ''' fields as a side effect.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        ' A date bound is used only when its text contains no underscore, so a partly filled mask
        ' drops that bound. With only a start date this gives " Where  F_Date >= @DateFrom and ",
        ' whose trailing "and " OpenReport removes; with neither date it is just " Where ", which
        ' OpenReport skips.
        whereCluse = " Where " + _
                    IIf(InStr(txtDateFrom.Text, "_") < 1, " F_Date >= @DateFrom and ", "") + _
                    IIf(InStr(txtDateTo.Text, "_") < 1, " F_Date <= @DateTo", "")

        ' A group bound is used only when its box is non-empty, following the same trailing-"and "
        ' and bare-"Where" pattern as the date fragment.
        WhereTmp = " Where " + _
                    IIf(txtFromGrp.Text <> "", " Goroh >= @FromGrp and ", "") + _
                    IIf(txtToGrp.Text <> "", " Goroh <= @ToGrp", "")

        Dim tmpTree As TreeNode
        tmpTree = chVarede.Nodes(0)
        ' Node positions map to kind codes as 0→0, 1→1, 3→3, 4→5, 5→6, 6→21, 7→4 and 8→7. Node 2
        ' adds no code; OpenReport turns it into an F_Kind = 2 clause on F_Anbar2. Ticking nodes 0
        ' and 1 yields " 0 , 1 ,".
        KindVarede = IIf(tmpTree.Nodes(0).Checked, " 0 ,", "") & _
                    IIf(tmpTree.Nodes(1).Checked, " 1 ,", "") & _
                    IIf(tmpTree.Nodes(3).Checked, " 3 ,", "") & _
                    IIf(tmpTree.Nodes(4).Checked, " 5 ,", "") & _
                    IIf(tmpTree.Nodes(5).Checked, " 6 ,", "") & _
                    IIf(tmpTree.Nodes(6).Checked, " 21 ,", "") & _
                    IIf(tmpTree.Nodes(7).Checked, " 4 ,", "") & _
                    IIf(tmpTree.Nodes(8).Checked, " 7 ,", "")
        tmpTree = Nothing

        tmpTree = chSadere.Nodes(0)
        ' Nodes 0, 2, 3, 4, 5, 6 and 7 map to 10, 13, 12, 14, 15, 20 and 16. Node 1 adds no code;
        ' OpenReport turns it into an F_Kind = 2 clause on F_Anbar.
        KindSadere = IIf(tmpTree.Nodes(0).Checked, " 10 ,", "") & _
                    IIf(tmpTree.Nodes(2).Checked, " 13 ,", "") & _
                    IIf(tmpTree.Nodes(3).Checked, " 12 ,", "") & _
                    IIf(tmpTree.Nodes(4).Checked, " 14 ,", "") & _
                    IIf(tmpTree.Nodes(5).Checked, " 15 ,", "") & _
                    IIf(tmpTree.Nodes(6).Checked, " 20 ,", "") & _
                    IIf(tmpTree.Nodes(7).Checked, " 16 ,", "")

        tmpTree = Nothing

        ' An empty code list is still accepted when the tree's F_Kind = 2 node is ticked, because
        ' that node alone adds a condition to the query.
        If KindVarede = "" And chVarede.Nodes(0).Nodes(2).Checked = False Then
            MessageBox.ShowMessage(".اسناد وارده مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Information)
            chVarede.Focus()
            Return False
        Else

            If KindSadere = "" And chSadere.Nodes(0).Nodes(1).Checked = False Then
                MessageBox.ShowMessage(".اسناد صادره مورد نظر را انتخاب نمایید", MessageBox.MessageDlgType.Information)
                chSadere.Focus()
                Return False
            Else

                If cmbAnbar.Text = "" Then
                    MessageBox.ShowMessage(".كد انبار را وارد نمایید", MessageBox.MessageDlgType.Information)
                    cmbAnbar.Focus()
                    Return False
                Else

                    Return True
                End If
            End If
        End If

    End Function
    ''' <summary>
    ''' Does nothing while indxRpt is set, so a second click cannot start another load before the
    ''' first finishes or fails.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If Not indxRpt Is Nothing Then

        Else
            If الماس.clsGeneralModule.sysAccess.U_List = False Then
                MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Information)
                Exit Sub
            Else

                ' StartLoadReport is called only after validation succeeds, so a rejected form
                ' never leaves a load indicator open.
                If CheckInformation() = False Then Exit Sub
                indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("مقایسه خرید و فروش كالا")
                OpenReport()


            End If

        End If

    End Sub
    ''' <summary>
    ''' Runs the whole query as a single batch on the shared DBYear connection and always ends the
    ''' load indicator, whether it shows the viewer, a message or an error.
    ''' </summary>
    Private Sub OpenReport()
        ' An empty list becomes " -1 " so the IN (...) clause remains valid SQL when only the
        ' F_Kind = 2 node was ticked.
        If KindVarede = "" Then
            KindVarede = " -1 "
        Else
            ' Strips the final comma, turning " 0 , 1 ," into " 0 , 1 ".
            KindVarede = KindVarede.Substring(0, Len(KindVarede) - 1)
        End If

        If KindSadere = "" Then
            KindSadere = " -1 "
        Else
            KindSadere = KindSadere.Substring(0, Len(KindSadere) - 1)
        End If

        Try
            ' #tmpCompVS belongs to the connection's session, so a table left by an earlier run on
            ' the same connection is dropped first; the error raised when no such table exists is
            ' swallowed.
            Dim tmpAdp As New SqlDataAdapter("drop table #tmpCompVS", الماس.clsGeneralModule.DBYear)
            Dim DsSetF As New DataSet
            tmpAdp.Fill(DsSetF)
        Catch
        End Try

        Dim adp As New SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
        ' When chVarede node 0 is ticked, the batch first inserts current KalaM rows for the
        ' warehouse as kind 0, with quantity Sum(KM_Moj) and amount Sum(KM_Moj * KM_Arzesh). It
        ' then inserts Factor rows in which each CASE routes a group's sums to the V or the S
        ' columns by kind and warehouse. Because the CASE wraps the aggregates, a group matching
        ' neither side contributes zeros.
        adp.SelectCommand.CommandText = _
                    " Create table #tmpCompVS(Anbar int, Goroh int, Kind int,Kala int,NameK nvarchar(60),Vahed nvarchar(10),Fani nvarchar(30),MojV bigint, MojS bigint, MabV Float, MabS Float) " & _
                    IIf(chVarede.Nodes(0).Nodes(0).Checked, " Insert Into #tmpCompVS  Select Km_Anbar, K_Goroh, 0, KalaM.KM_Code, Kala.K_Name, Kala.K_Vahed, K_Fani, Sum(KalaM.KM_Moj) AS MojV,0, Sum(KM_Moj * KM_Arzesh) as MabV,0  From Kala Join KalaM On K_Code = KM_Code  Where KM_Anbar = @Anbar  GROUP BY KM_Code, K_Name, K_Vahed, KM_Anbar, K_Goroh, K_Fani ", "") & _
                    " Insert Into #tmpCompVS" & _
                    " SELECT    F_Anbar,K_Goroh ,F_Kind, Factor2.FK_Kala as Code, Kala.K_Name as Name, Kala.K_Vahed as Vahed, K_Fani as Fani, " & _
                    vbTab & "Case When (F_Kind In (" & KindVarede & ")" & " and F_Anbar =" & "@Anbar" & " )" & IIf(chVarede.Nodes(0).Nodes(2).Checked, " or ( F_Kind = 2 and F_Anbar2 = " & "@Anbar" & ")", "") & _
                    vbTab & vbTab & "Then SUM(Factor2.FK_Num) else 0  end AS MojV , " & _
                    vbTab & "Case When (F_Kind In (" & KindSadere & ")" & " and F_Anbar =" & "@Anbar" & " )" & IIf(chSadere.Nodes(0).Nodes(1).Checked, " or ( F_Kind = 2 and F_Anbar = " & "@Anbar" & ") ", "") & _
                    vbTab & vbTab & "Then SUM(Factor2.FK_Num) else 0  end AS MojS , " & _
                    vbTab & "Case When (F_Kind In (" & KindVarede & ")" & " and F_Anbar =" & "@Anbar" & " )" & IIf(chVarede.Nodes(0).Nodes(2).Checked, " or ( F_Kind = 2 and F_Anbar2 = " & "@Anbar" & ") ", "") & _
                    vbTab & vbTab & "Then Sum(FK_Mab)  else 0 end AS MabV , " & _
                    vbTab & "Case When (F_Kind In (" & KindSadere & ")" & " and F_Anbar =" & "@Anbar" & " )" & IIf(chSadere.Nodes(0).Nodes(1).Checked, " or ( F_Kind = 2 and F_Anbar = " & "@Anbar" & ")  ", "") & _
                    vbTab & vbTab & "Then Sum(FK_Mab)  else 0 end AS MabS  " & _
                    " FROM      Factor1 INNER JOIN Factor2 ON Factor1.F_Factor = Factor2.FK_Factor " & _
                    vbTab & "  INNER JOIN  Kala ON Factor2.FK_Kala = Kala.K_Code "

        ' The date fragment limits only the Factor insert; the KalaM rows are not date filtered.
        If Trim(whereCluse) <> "Where" Then
            ' Removes the dangling "and " left when only the start date is set, for example "
            ' Where  F_Date >= @DateFrom and " becomes " Where  F_Date >= @DateFrom ".
            If whereCluse.Substring(Len(whereCluse) - 4, 4) = "and " Then whereCluse = whereCluse.Substring(0, Len(whereCluse) - 4)
            adp.SelectCommand.CommandText &= whereCluse
        End If
        adp.SelectCommand.CommandText &= " GROUP BY F_Date,Factor2.FK_Kala, Kala.K_Name, Kala.K_Vahed,Kala.K_Fani, F_Anbar,K_Goroh ,F_Kind ,F_Anbar2  Order by FK_Kala "

        ' This final SELECT is the only statement in the batch that returns rows, so it becomes
        ' DSet.Tables(0); it collapses the per-kind rows into one row per item.
        adp.SelectCommand.CommandText &= " Select Kala as Code,Vahed, NameK as Name,Fani,sum(Mojv) as MojV,sum(MojS) as MojS,  sum(MabS) as MabS,sum(MabV) as MabV From #tmpCompVS "

        ' The group range is checked against the Goroh value copied into the temporary table, so
        ' it applies to both the KalaM and the Factor rows.
        If Trim(WhereTmp) <> "Where" Then
            If WhereTmp.Substring(Len(WhereTmp) - 4, 4) = "and " Then WhereTmp = WhereTmp.Substring(0, Len(WhereTmp) - 4)
            adp.SelectCommand.CommandText &= WhereTmp
        End If
        ' The HAVING clause drops items whose four sums are all zero.
        adp.SelectCommand.CommandText &= " Group by Kala, Fani, NameK, Vahed    having sum(mojV) <> 0 or sum(mojS) <> 0 or sum(mabS) <> 0 or sum(mabV) <> 0 order  by kala" & vbTab

        ' All five parameters are always added, even when a fragment that uses them was left out
        ' of the text; every value is passed as the raw control text.
        adp.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
        adp.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        adp.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        adp.SelectCommand.Parameters.AddWithValue("@FromGrp", txtFromGrp.Text)
        adp.SelectCommand.Parameters.AddWithValue("@ToGrp", txtToGrp.Text)

        Dim DSet As New DataSet

        Try
            ' On failure the load indicator is closed and indxRpt is cleared, so the report button
            ' works again.
            adp.Fill(DSet)
        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newThread = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Exit Sub
        End Try
        If DSet.Tables(0).Rows.Count = 0 Then
            MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.OK)
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            newThread = Nothing
            Exit Sub
        End If

        Dim Cryparam As New ParameterValues
        Dim CrVal As New ParameterDiscreteValue
        Dim CrReport As New rptStrCompVS
        Try
            ' The single result table feeds the report's first table.
            CrReport.Database.Tables(0).SetDataSource(DSet.Tables(0))


            ' Each parameter reuses the same CrVal and Cryparam objects: the value is set, added,
            ' then applied to the named report field.
            CrVal.Value = الماس.clsGeneralModule.KindVahed.K_Float
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(Cryparam)

            CrVal.Value = الماس.clsGeneralModule.KindVahed.K_RGHM
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(Cryparam)

            ' Group bounds show as "code / title", or as blank when the box is empty.
            CrVal.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(Cryparam)


            CrVal.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(Cryparam)

            ' Dates follow the same underscore rule as the filter, so a partly filled mask prints
            ' blank rather than the incomplete text.
            CrVal.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(Cryparam)

            CrVal.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(Cryparam)


            CrVal.Value = "مقایسه خرید و فروش کالا"
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("NameR").ApplyCurrentValues(Cryparam)

            CrVal.Value = IIf(cmbAnbar.Text = "", "", txtAnbar.Text & " / " & cmbAnbar.Text)
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(Cryparam)

            ' The company name appears only when the PM_Title print setting is true; otherwise a
            ' single space is sent.
            CrVal.Value = IIf(الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Title"), الماس.clsGeneralModule.sysLogin.CompanyName, " ")
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(Cryparam)


            ' Header (pvBalanevis) and footer (pvZirnevis) texts are sent only when their
            ' PM_up_Yes and PM_dn_Yes flags are set; a single space is sent otherwise.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_Yes") = True Then
                CrVal.Value = الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_txt")
            Else
                CrVal.Value = " "
            End If
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(Cryparam)


            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_dn_Yes") = True Then
                CrVal.Value = الماس.clsGeneralModule.Prn_Msg.rowStr("PM_dn_txt")
            Else
                CrVal.Value = " "
            End If
            Cryparam.Add(CrVal)
            CrReport.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(Cryparam)

            ' PM_Big is passed to the Bold field as 1 or 0.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Big") = True Then
                CrVal.Value = 1
            Else
                CrVal.Value = 0
            End If
            Cryparam.Add(CrVal)

            CrReport.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(Cryparam)

            ' The load indicator is ended before the viewer is shown non-modally, so the form is
            ' free for another report while the viewer stays open.
            Dim VRpt As New sysViewReport("")
            VRpt.CrView.ReportSource = CrReport
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            VRpt.Show()
            VRpt = Nothing


        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing

    End Sub
    Private WithEvents PopupMenu As dlgAccMenuCode
    ''' <summary>
    ''' Opens the code pop-up bound to cmbAnbar; the result is collected in PopupMenu_Closed.
    ''' </summary>
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Kala, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode leaves the current code and title unchanged; the pop-up is disposed
        ' in either case.
        If PopupMenu.returnCode <> "" Then
            cmbAnbar.Text = PopupMenu.returnCode
            txtAnbar.Text = PopupMenu.returnTitle
        End If
        PopupMenu.Dispose()
    End Sub
    ''' <summary>
    ''' Checks a typed warehouse code against Anbar. If no row matches, Read returns False and
    ''' reading a column throws, so the catch clears both the code and the title.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave

        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
        Else

            Dim sendCmd As New SqlCommand("SELECT A_Code, A_Name FROM Anbar WHERE A_Code = @Code", الماس.clsGeneralModule.DBYear)
            sendCmd.Parameters.AddWithValue("@Code", cmbAnbar.Text)
            Dim BrowsReader As SqlDataReader = sendCmd.ExecuteReader
            Try
                BrowsReader.Read()
                txtAnbar.Text = BrowsReader(1)
                cmbAnbar.Text = BrowsReader(0)
            Catch
                txtAnbar.Text = ""
                cmbAnbar.Text = ""
            End Try
            ' The reader is closed after the lookup so the shared connection can run the next
            ' command.
            BrowsReader.Close()

        End If
    End Sub

    Private Sub CheckedKind()

        chVarede.UnCheckAll()

        chSadere.UnCheckAll()
    End Sub

    ''' <summary>
    ''' Clears every check in both trees so the user must pick kinds explicitly; CheckInformation
    ''' rejects an empty choice.
    ''' </summary>
    Private Sub rptfrmStrVarede_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckedKind()
        CheckForAnbarCount()

    End Sub

    ''' <summary>
    ''' Pre-fills the warehouse only when exactly one row has A_Flag = 1; with none or several the
    ''' field is left for the user, and any query error is ignored.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim adp As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", الماس.clsGeneralModule.DBYear)
        Dim DsSet As New DataSet
        Try
            adp.Fill(DsSet)
            If DsSet.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = DsSet.Tables(0).Rows(0)(0)
                txtAnbar.Text = DsSet.Tables(0).Rows(0)(1)
            End If
        Catch
        End Try
    End Sub

    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    ''' <summary>
    ''' Both group pop-ups read GorohK; the numeric arguments differ between the start and end boxes
    ''' and are passed as they stand.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        Me.PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohK, "", 2, Me.txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        Me.PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohK, "", 8, Me.txtToGrp)
    End Sub
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If Me.PopupMenuFGrp.returnCode <> "" Then
            Me.txtFromGrp.Text = Me.PopupMenuFGrp.returnCode
            Me.txtTitleFromGrp.Text = Me.PopupMenuFGrp.returnTitle
            ' Runs the Leave check on the chosen code, so a selection that is not found in GorohK
            ' is cleared just like a typed one.
            Me.txtFromGrp_Leave(Nothing, Nothing)
        End If
        Me.PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If Me.PopupMenuTGrp.returnCode <> "" Then
            Me.txtToGrp.Text = Me.PopupMenuTGrp.returnCode
            Me.txtTitleToGrp.Text = Me.PopupMenuTGrp.returnTitle
            Me.txtToGrp_Leave(Nothing, Nothing)
        End If
        Me.PopupMenuTGrp.Dispose()
    End Sub
    ''' <summary>
    ''' Empties the title when the code is empty. Otherwise it looks up the code in GorohK and
    ''' copies back the name and the stored code, and it clears both boxes when no row matches.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If Me.txtFromGrp.Text = "" Then Me.txtTitleFromGrp.Text = "" : Exit Sub

        Dim sendCmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
        sendCmd.Parameters.AddWithValue("@Code", Me.txtFromGrp.Text)
        Dim BrowsReader As SqlDataReader = sendCmd.ExecuteReader
        Try
            BrowsReader.Read()
            Me.txtTitleFromGrp.Text = BrowsReader(0)
            Me.txtFromGrp.Text = BrowsReader(1)
        Catch
            Me.txtFromGrp.Text = ""
            Me.txtTitleFromGrp.Text = ""
        End Try
        BrowsReader.Close()

    End Sub
    ''' <summary>
    ''' Works the same way as txtFromGrp_Leave for the end of the group range.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If Me.txtToGrp.Text = "" Then Me.txtTitleToGrp.Text = "" : Exit Sub
        Dim sendCmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
        sendCmd.Parameters.AddWithValue("@Code", Me.txtToGrp.Text)
        Dim BrowsReader As SqlDataReader = sendCmd.ExecuteReader
        Try
            BrowsReader.Read()
            Me.txtTitleToGrp.Text = BrowsReader(0)
            Me.txtToGrp.Text = BrowsReader(1)
        Catch
            Me.txtTitleToGrp.Text = ""
            Me.txtToGrp.Text = ""
        End Try
        BrowsReader.Close()

    End Sub

End Class
