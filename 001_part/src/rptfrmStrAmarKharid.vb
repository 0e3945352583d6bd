' Produces a per-item report of quantities and amounts from `Factor1`/`Factor2` invoices: totals
' for invoices of kind 1 minus totals for kind 14, filtered by the ranges and codes entered on the
' form. The report button checks permission and registers a loading item with `frmMain`.
' `OpenReport` then builds one SQL string in which a shared filter clause is repeated in every
' subquery and in the outer WHERE, fills a `DataSet`, and passes it to a Crystal report shown in a
' `sysViewReport` window. The dropdown, popup-closed and Leave handlers fill each code box and its
' title box from lookup tables. The Load event pre-fills the center and warehouse boxes when only
' one active row exists.
Imports Class_Library
Imports System.Data.SqlClient
Imports الماس

Partial Public Class rptfrmStrAmarKharid
    ''' <summary>
    ''' Holds the item returned by `frmMain.StartLoadReport` while a report is being built. It is
    ''' non-Nothing only during that time, and every exit path of report generation passes it to
    ''' `EndLoadReport` and resets it to Nothing.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread
    ''کلید های منوی دسترسی سریع
    Private WithEvents PopupMenuFGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As الماس.dlgAccMenuCode

    Private WithEvents PopupMenuFPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTPrsn As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Serves the warehouse box `cmbAnbar`, as set up by `txtCodeK_DropDown`.
    ''' </summary>
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A second click while a report is still loading is ignored, because `indxRpt` is cleared
        ' only when loading ends or fails.
        If Not (indxRpt Is Nothing) Then Exit Sub
        If sysAccess.U_List = False Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        ' `indxRpt` must be set before `OpenReport` runs, since `OpenReport` ends this same item
        ' on success, on an empty result and on a report error.
        indxRpt = frmMain.StartLoadReport("آمار خريد")
        Try
            OpenReport()
        Catch ex As Exception
            ' Catches failures raised inside `OpenReport` before its own Try block, such as a
            ' failing `Fill` or a filter value that cannot convert to `Int`. The loading item is
            ' ended here so the button works again.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    Private Sub OpenReport()
        Dim Str_SQL As String = "" & _
        "SELECT Factor2.FK_Kala as Code, Kala.K_Name as Name,K_Fani as fani, Kala.K_Vahed as Vahed,"
        Dim myAPT As New SqlClient.SqlDataAdapter(Microsoft.VisualBasic.Command, DBYear)


        ' Builds one filter fragment that starts with "and " so it can follow an existing
        ' condition. Each filled box adds a condition ending in " and ", except the to-date, which
        ' ends without it. A date box still showing the mask "____/__/__" counts as empty.
        ' Example: with only the from-group filled, the fragment is "and  K_Goroh >= @FromGrp and
        ' ".
        Dim str_share As String = "and " & _
        IIf(txtFromGrp.Text <> "", " K_Goroh >= @FromGrp and ", "") & _
        IIf(txtToGrp.Text <> "", " K_Goroh <= @ToGrp and ", "") & _
        IIf(txtFromPrsn.Text <> "", " M_Goroh >= @FromPrsn and ", "") & _
        IIf(txtToPrsn.Text <> "", " M_Goroh <= @ToPrsn and ", "") & _
        IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") & _
        IIf(cmbAnbar.Text <> "", " F_Anbar = @Anbar and ", "") & _
        IIf(txtDateFrom.Text <> "____/__/__", " F_Date >= @DateFrom and ", "") & _
        IIf(txtDateTo.Text <> "____/__/__", "F_Date <= @DateTo", "")

        ' Removes a trailing "and " so the fragment stays valid SQL. In the example above it
        ' becomes "and  K_Goroh >= @FromGrp ". With no filters at all it becomes an empty string.
        ' The fragment always has at least four characters, so the `Substring` call cannot go out
        ' of range.
        If str_share.Substring(Len(str_share) - 4, 4) = "and " Then str_share = str_share.Substring(0, Len(str_share) - 4)
        ' For each `Kala` code found on kind-1 invoices, `Num` is the kind-1 quantity sum minus
        ' the kind-14 quantity sum, and `MabKol` is the same difference for quantity times
        ' `FK_mab`. The CASE turns a missing kind-14 sum into 0, because subtracting NULL would
        ' make the whole column NULL. Example: a kind-1 sum of 10 with no kind-14 rows gives 10,
        ' and with a kind-14 sum of 3 gives 7. The filter fragment is repeated inside every
        ' subquery so all sums respect the same filters.
        Str_SQL = _
         "SELECT F2.FK_Kala as Code, Kala.K_Name as Name,K_Fani as fani, Kala.K_Vahed as Vahed," & _
         "  (SELECT     SUM(dbo.Factor2.FK_Num)  " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         " WHERE     (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 1)" + str_share + " ) - CASE WHEN " & _
            "    ((SELECT     SUM(dbo.Factor2.FK_Num) " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         "    WHERE      (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 14)" + str_share + ")) IS NULL THEN 0 ELSE " & _
         " (SELECT     SUM(dbo.Factor2.FK_Num)  " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         "    WHERE     (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 14)" + str_share + ") END AS Num, " & _
         " (SELECT     SUM(dbo.Factor2.FK_Num * dbo.Factor2.FK_mab) AS Expr1  " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         "    WHERE     (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 1)" + str_share + ") - CASE WHEN " & _
         " ((SELECT     SUM(dbo.Factor2.FK_Num * dbo.Factor2.FK_mab) AS Expr1  " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         "     WHERE      (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 14)" + str_share + ")) IS NULL THEN 0 ELSE " & _
         " (SELECT     SUM(dbo.Factor2.FK_Num * dbo.Factor2.FK_mab) AS Expr1  " & _
         "FROM dbo.Kala INNER JOIN dbo.Factor2 ON dbo.Kala.K_Code = dbo.Factor2.FK_Kala INNER JOIN dbo.Factor1 ON dbo.Factor2.FK_Factor = dbo.Factor1.F_Factor INNER JOIN dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code " & _
         "    WHERE     (dbo.Kala.K_Code = F2.FK_Kala) AND (dbo.Factor1.F_Kind = 14)" + str_share + ") END AS MabKol  " & _
         " FROM  Factor2 F2 Join Kala On F2.FK_Kala = Kala.K_Code Join  " & _
         " Factor1 ON F2.FK_Factor = Factor1.F_Factor   " & _
         "Join dbo.Moshtari ON dbo.Factor1.F_Moshtari = dbo.Moshtari.M_Code   WHERE (Factor1.F_Kind = 1) "

        ' Replaces the adapter built at the top with one that runs the finished query on `DBYear`.
        myAPT = New SqlClient.SqlDataAdapter(Str_SQL, DBYear)
        ' Each parameter is added under exactly the same test that put its placeholder into the
        ' fragment. The two must stay in step, or the query names an undeclared variable or
        ' carries an unused one. One named parameter serves every repetition of the fragment.
        With myAPT.SelectCommand.Parameters
            ' The code boxes hold text, but these parameters are typed `Int`, so the text is
            ' converted when the command runs. Non-numeric text fails there and is reported by the
            ' caller's Catch.
            If txtFromGrp.Text <> "" Then .Add("@FromGrp", SqlDbType.Int).Value = txtFromGrp.Text
            If txtToGrp.Text <> "" Then .Add("@ToGrp", SqlDbType.Int).Value = txtToGrp.Text
            If txtFromPrsn.Text <> "" Then .Add("@FromPrsn", SqlDbType.Int).Value = txtFromPrsn.Text
            If txtToPrsn.Text <> "" Then .Add("@ToPrsn", SqlDbType.Int).Value = txtToPrsn.Text
            If cmbMarkaz.Text <> "" Then .Add("@Markaz", SqlDbType.Int).Value = cmbMarkaz.Text
            If cmbAnbar.Text <> "" Then .Add("@Anbar", SqlDbType.Int).Value = cmbAnbar.Text
            ' Dates are sent as the masked text exactly as typed, with no conversion.
            If txtDateFrom.Text <> "____/__/__" Then .AddWithValue("@DateFrom", txtDateFrom.Text)
            If txtDateTo.Text <> "____/__/__" Then .AddWithValue("@DateTo", txtDateTo.Text)
        End With
        ' The fragment is added after the outer `WHERE (Factor1.F_Kind = 1)`. Its leading "and "
        ' joins it to that condition.
        myAPT.SelectCommand.CommandText += str_share
        ' When the total option `rdbKoli` is checked, `K_Zarib` also becomes part of the group
        ' key. In that case one item can produce a row for each distinct `K_Zarib` value. HAVING
        ' drops items whose summed kind-1 quantity is not positive.
        myAPT.SelectCommand.CommandText += " GROUP BY F2.FK_Kala, Kala.K_Name,K_Fani, Kala.K_Vahed " & _
                                           IIf(rdbKoli.Checked, ", K_Zarib ", "") & _
                                           "Having  SUM(F2.FK_Num) > 0 "


        Dim dtsT As New DataSet()
        myAPT.Fill(dtsT)
        ' When nothing matches, the user gets a warning and the loading item is ended here,
        ' because no report is built and control never reaches the code that would end it.
        If dtsT.Tables(0).Rows.Count = 0 Then
            MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Warning)
            frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If

        ' A single discrete value object is reused. Its `Value` is set before each
        ' `ApplyCurrentValues` call, so each report parameter receives the value set just before
        ' that call.
        Dim pvCollection As New CrystalDecisions.Shared.ParameterValues()
        Dim pv As New CrystalDecisions.Shared.ParameterDiscreteValue()
        Dim rpt As New rptStrAmarForoosh()
        Try
            ' The report reads its rows from the first table of the filled `DataSet`.
            rpt.Database.Tables(0).SetDataSource(dtsT.Tables(0))

            pv.Value = KindVahed.K_Float
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(pvCollection)

            pv.Value = KindVahed.K_RGHM
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(pvCollection)

            ' The date is sent as blank only when the text starts with an underscore, meaning its
            ' year part was left unfilled. Otherwise the masked text is passed as shown.
            pv.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(pvCollection)

            pv.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(pvCollection)

            ' The warehouse heading shows "code / name", or the fixed all-warehouses text when no
            ' warehouse code was entered.
            pv.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            pvCollection.Add(pv)
            rpt.dataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(pvCollection)

            ' Group range headings show "code / title", or stay blank when their box is empty.
            pv.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            pvCollection.Add(pv)
            rpt.dataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(pvCollection)

            pv.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            pvCollection.Add(pv)
            rpt.dataDefinition.ParameterFields("pvTo").ApplyCurrentValues(pvCollection)

            pv.Value = "آمار خريد كالا"
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("pvReportName").ApplyCurrentValues(pvCollection)

            ' The company name is printed only when the print settings row has `PM_Title` set. A
            ' single space is sent otherwise.
            pv.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pvCollection)

            ' Header and footer texts come from the print settings row and apply only when their
            ' Yes flags are true. Otherwise a single space is sent.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then pv.Value = Prn_Msg.rowStr("PM_up_txt") Else pv.Value = " "
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pvCollection)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then pv.Value = Prn_Msg.rowStr("PM_dn_txt") Else pv.Value = " "
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pvCollection)

            ' `Bold` is sent as 1 or 0 according to `PM_Big`.
            If Prn_Msg.rowStr("PM_Big") = True Then pv.Value = 1 Else pv.Value = 0
            pvCollection.Add(pv)
            rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(pvCollection)

            Dim sysFrmViewReport As New sysViewReport("")
            sysFrmViewReport.CrView.ReportSource = rpt
            sysFrmViewReport.Text = "آمار فروش كالا"
            ' The loading item is ended and cleared before the viewer opens, so a new report can
            ' be requested while this one stays on screen.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            sysFrmViewReport.Show()
            sysFrmViewReport = Nothing
        Catch ex As Exception
            ' Any failure while binding data or setting parameters lands here. The method resets
            ' the wait cursor and the loading item, then shows the message.
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try

        newThread = Nothing
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        ' Opens the code picker over the `Markaz` table, anchored to `cmbMarkaz`. Its Closed event
        ' is handled by `PopupMenuMarkaz_Closed`.
        PopupMenuMarkaz = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty return code means nothing was chosen, so the typed values are left as they are.
        ' The dialog is disposed in both cases.
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        ' An empty center code clears the title and skips the lookup. This method reads from
        ' `DBBase`, while the warehouse and group lookups read from `DBYear`.
        If cmbMarkaz.Text = "" Then txtMarkaz.Text = "" : Exit Sub

        Dim cmdSQL As New SqlClient.SqlCommand("SELECT  Z_Code , Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        cmdSQL.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        ' When no row matches, reading a column throws. The Catch then sets the code to 0 and
        ' clears the title, and that 0 still filters the report as `F_Mrkaz = 0`. The reader is
        ' closed after the Try.
        Try
            objDRd.Read()
            txtMarkaz.Text = objDRd(1)
            cmbMarkaz.Text = objDRd(0)
        Catch
            cmbMarkaz.Text = 0
            txtMarkaz.Text = ""
        End Try
        objDRd.Close()
    End Sub


    ''' <summary>
    ''' Despite its name, this handler serves the warehouse box `cmbAnbar` through the `PopupMenu`
    ''' field.
    ''' </summary>
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub

        Dim cmdSQL As New SqlClient.SqlCommand("SELECT  A_Code, A_Name FROM Anbar WHERE A_Code = @Code", DBYear)
        ' The warehouse code is bound as `Int`. A code with no matching row is replaced by 0 in
        ' the Catch below, just as the center lookup does.
        cmdSQL.Parameters.Add("@Code", SqlDbType.Int).Value = cmbAnbar.Text
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        Try
            objDRd.Read()
            cmbAnbar.Text = objDRd(0)
            txtAnbar.Text = objDRd(1)
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = 0
        End Try
        objDRd.Close()
    End Sub
    ''' <summary>
    ''' When exactly one warehouse has `A_Flag = 1`, its code and name are filled in. With zero or
    ''' several such rows, or on any error, the boxes are left unchanged.
    ''' </summary>
    Private Sub CheckForAnbarCount()

        Dim myAPT As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dtsT As New DataSet()

        Try
            myAPT.Fill(dtsT)

            If dtsT.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = dtsT.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = dtsT.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Works like the warehouse check, but reads active centers (`Z_Flag = 1`) from `DBBase`.
    ''' </summary>
    Private Sub CheckForMarkazCount()

        Dim myAPT As New SqlClient.SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dtsT As New DataSet()

        Try
            myAPT.Fill(dtsT)

            If dtsT.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = dtsT.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = dtsT.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs both single-row checks when the form opens, so a setup with one active center or one
    ''' active warehouse needs no selection.
    ''' </summary>
    Private Sub rptfrmStrAmarKharid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForMarkazCount()
        CheckForAnbarCount()
    End Sub
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        ' Both group pickers use the `GorohK` table. The from-box passes 2 as the third argument,
        ' while the to-box below passes 8.
        PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 2, txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 8, txtToGrp)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler serves the from-group picker `PopupMenuFGrp`. After copying
    ''' the choice, it calls the Leave handler so the code and title are reloaded from `GorohK`.
    ''' </summary>
    Private Sub PopupMenuFPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            Me.txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            Me.txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()

    End Sub

    ''' <summary>
    ''' The title is cleared before reading. An unknown code therefore leaves a blank title, but the
    ''' typed code is kept and still filters `K_Goroh`. Unlike the center and warehouse lookups, it
    ''' is not replaced by 0.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then txtTitleFromGrp.Text = "" : Exit Sub
        Dim cmdSQL As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdSQL.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        Try
            txtTitleFromGrp.Text = ""
            objDRd.Read()
            txtTitleFromGrp.Text = objDRd(0)
            txtFromGrp.Text = objDRd(1)
        Catch
        End Try
        objDRd.Close()

    End Sub
    ''' <summary>
    ''' Same lookup as the from-group box, applied to the upper group limit.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then txtTitleToGrp.Text = "" : Exit Sub
        Dim cmdSQL As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmdSQL.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            objDRd.Read()
            txtTitleToGrp.Text = objDRd(0)
            txtToGrp.Text = objDRd(1)
        Catch
        End Try
        objDRd.Close()
    End Sub

    Private Sub txtFromPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.DropDown
        ' Customer-group pickers use the `GorohM` table. The values they return feed the `M_Goroh`
        ' range in the report filter.
        PopupMenuFPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohM, "", 2, txtFromPrsn)
    End Sub
    Private Sub txtToPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.DropDown
        PopupMenuTPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohM, "", 8, txtToPrsn)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler serves the from-customer-group picker `PopupMenuFPrsn`, then
    ''' re-validates the chosen code through `txtFromPrsn_Leave`.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFPrsn.Closed
        If PopupMenuFPrsn.returnCode <> "" Then
            txtFromPrsn.Text = PopupMenuFPrsn.returnCode
            txtTitleFromPrsn.Text = PopupMenuFPrsn.returnTitle
            Me.txtFromPrsn_Leave(Nothing, Nothing)
        End If
        PopupMenuFPrsn.Dispose()
    End Sub
    Private Sub PopupMenuTPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTPrsn.Closed
        If PopupMenuTPrsn.returnCode <> "" Then
            txtToPrsn.Text = PopupMenuTPrsn.returnCode
            txtTitleToPrsn.Text = PopupMenuTPrsn.returnTitle
            Me.txtToPrsn_Leave(Nothing, Nothing)
        End If
        PopupMenuTPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' The title is cleared and then filled from `GorohM`. A code without a matching row keeps its
    ''' typed text and a blank title, since the Catch does nothing.
    ''' </summary>
    Private Sub txtFromPrsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.Leave
        If txtFromPrsn.Text = "" Then txtTitleFromPrsn.Text = "" : Exit Sub

        Dim cmdSQL As New SqlClient.SqlCommand("SELECT GM_Name ,GM_Code FROM GorohM WHERE GM_Code = @Code", DBYear)
        cmdSQL.Parameters.AddWithValue("@Code", txtFromPrsn.Text)
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        Try
            txtTitleFromPrsn.Text = ""
            objDRd.Read()
            txtTitleFromPrsn.Text = objDRd(0)
            txtFromPrsn.Text = objDRd(1)
        Catch
        End Try
        objDRd.Close()
    End Sub
    Private Sub txtToPrsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.Leave
        If txtToPrsn.Text = "" Then txtTitleToPrsn.Text = "" : Exit Sub

        Dim cmdSQL As New SqlClient.SqlCommand("SELECT GM_Name ,GM_Code FROM GorohM WHERE GM_Code = @Code", DBYear)
        cmdSQL.Parameters.AddWithValue("@Code", txtToPrsn.Text)
        Dim objDRd As SqlClient.SqlDataReader = cmdSQL.ExecuteReader
        Try
            txtTitleToPrsn.Text = ""
            objDRd.Read()
            txtTitleToPrsn.Text = objDRd(0)
            txtToPrsn.Text = objDRd(1)
        Catch
        End Try
        objDRd.Close()
    End Sub

End Class
