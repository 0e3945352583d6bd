' Builds and shows a sales statistics report for goods, as net quantity sold per item, from
' optional ranges of item groups, customer groups, branch, warehouse and dates. btnOK_Click checks
' print permission, registers a loading entry on the main form in indxRpt, and calls OpenReport.
' OpenReport builds one of two SQL shapes: a twelve-column per-month table staged in a temp table,
' or a grouped per-item total with an optional per-branch split. It fills a DataSet and binds it
' to one of three report layouts with header and footer parameters. The lookup popups and Leave
' handlers keep each code box paired with its title, and checkbox, calendar and sort choices are
' kept in the registry between sessions.
Imports Class_Library.MessageBox
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class rptfrmStrAmarForoosh

    ''' <summary>
    ''' Each popup field holds the lookup dialog opened by one DropDown handler; WithEvents lets the
    ''' matching Closed handler read the chosen code and title back.
    ''' </summary>
    Private WithEvents PopupMenuFPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuFGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode
    ''' <summary>
    ''' Non-Nothing while a report is being built; btnOK_Click exits early on it, and every path
    ''' that finishes or fails hands it to EndLoadReport and clears it.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As Threading.Thread

#Region "Click"

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A report is already loading, so a second click does nothing until the first one has
        ' ended.
        If indxRpt IsNot Nothing Then Exit Sub
        If الماس.clsGeneralModule.sysAccess.U_List = False Then
            ShowMessage("!این کاربر اجازه چاپ ندارید", MessageDlgType.Error)
            Exit Sub
        End If
        ' The returned item is the main form's loading entry, and the same item must be passed to
        ' EndLoadReport on every exit path.
        indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("آمار فروش")

        ' Errors raised by OpenReport outside its own Try land here, for example CInt on a
        ' non-numeric code or a failing Fill. The loading entry is then ended so the button works
        ' again.
        Try
            OpenReport()
        Catch ex As Exception
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        ' The branch and month checkbox states are saved after each run, whether it succeeded or
        ' not, and read back in the Load handler.
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "rptF", "0", chkMarkaz.Checked)
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "rptF", "1", chkMonth.Checked)
    End Sub

    ''' <summary>
    ''' Builds the SQL for the chosen mode, adds only the parameters whose conditions were added,
    ''' and fills a DataSet. It then binds the first table to the chosen layout and sets its
    ''' parameters. With no rows it shows a message and ends the loading entry instead of opening a
    ''' viewer.
    ''' </summary>
    Private Sub OpenReport()
        Dim AmarForooshDA As New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
        Dim ds As New DataSet
        ' Month mode needs the checkbox to be both enabled and checked; otherwise the grouped
        ' per-item query further down is built.
        If chkMonth.Enabled And chkMonth.Checked Then
            Dim ExcludeMoshtari As String
            ' Each optional filter ends in " and ", and the string starts with " and " so it can
            ' follow the fixed conditions in each monthly subquery. A date joins the filters only
            ' when its mask holds no underscore.
            ExcludeMoshtari = " and " & IIf(txtFromPrsn.Text <> "", " M_Goroh >= @FromPrsn and ", "") & _
                                       IIf(txtToPrsn.Text <> "", " M_Goroh <= @ToPrsn and ", "") & _
                                       IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") & _
                                       IIf(cmbAnbar.Text <> "", " F_Anbar = @Anbar and ", "") & _
                                       IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") & _
                                       IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and ", "")
            ' Dropping the last four characters removes the trailing "and ", keeping its space.
            ' For a branch-only filter, " and  F_Mrkaz = @Markaz and " becomes " and  F_Mrkaz =
            ' @Markaz ". With no filters, " and " shrinks to a single space, so nothing is added.
            ExcludeMoshtari = ExcludeMoshtari.Substring(0, Len(ExcludeMoshtari) - 4)

            Try
                ' The temp table is dropped if it already exists; without this, a second month
                ' report on the same connection session would fail at Create Table. Any error from
                ' the drop is ignored.
                Dim SalesCMD As New SqlClient.SqlCommand("if exists (Select * From tempdb..SysObjects Where [name] Like '#tmpAmarForoosh%')  " & _
                                                        "        Drop Table #tmpAmarForoosh ", الماس.clsGeneralModule.DBYear)
                SalesCMD.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            ' Each NumN column is a correlated subquery for one month, matched on characters 6-7
            ' of F_Date ("1403/05/12" gives '05'). Kind 10 rows add quantity and kind 6 rows
            ' subtract it. With rdbKoli, the net is divided by K_Zarib unless it is 0: 24 of kind
            ' 10, 4 of kind 6 and K_Zarib 12 give 20/12 = 1.67. An item with no matching rows gets
            ' 0. Items must appear in some kind 6 or 10 invoice, the group range filters the outer
            ' Kala rows, and SumNum adds the twelve months.
            AmarForooshDA.SelectCommand.CommandText = _
                    "Create Table #tmpAmarForoosh( K_Code int, K_Name nvarchar(60), Num1 Float, Num2 Float, Num3 Float, Num4 Float, Num5 Float, Num6 Float, Num7 Float, Num8 Float, Num9 Float, Num10 Float, Num11 Float, Num12 Float) " & _
                    " Insert Into #tmpAmarForoosh " & _
                    "Select K_Code, LTrim(K_Name),  " & _
                    "  (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '01' " & ExcludeMoshtari & ") AS 'Num1', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind in (6, 10)and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '02' " & ExcludeMoshtari & ") AS 'Num2', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '03' " & ExcludeMoshtari & ") AS 'Num3', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '04' " & ExcludeMoshtari & ") AS 'Num4', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '05' " & ExcludeMoshtari & ") AS 'Num5', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '06' " & ExcludeMoshtari & ") AS 'Num6', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '07' " & ExcludeMoshtari & ") AS 'Num7', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '08' " & ExcludeMoshtari & ") AS 'Num8', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '09' " & ExcludeMoshtari & ") AS 'Num9', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '10' " & ExcludeMoshtari & ") AS 'Num10', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '11' " & ExcludeMoshtari & ") AS 'Num11', " & _
                    "   (Select Case When SUM(FK_Num) is null Then 0 Else " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " End AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Join Moshtari on M_Code = F_Moshtari Where F_Kind  in (6, 10) and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '12' " & ExcludeMoshtari & ") AS 'Num12' " & _
                    " FROM Kala " & _
                    " Where K_Code In (Select Distinct FK_Kala From Factor1 Join Factor2 On FK_Factor = F_Factor Where F_Kind in (6, 10)) " & IIf(txtFromGrp.Text <> "", " and K_Goroh >= @FromGrp", "") & IIf(txtToGrp.Text <> "", " and K_Goroh <= @ToGrp", "") & _
                     " Select *, Num1 + Num2 + Num3 + Num4 + Num5 + Num6 + Num7 + Num8 + Num9 + Num10 + Num11 + Num12 AS SumNum " & _
                     " From #tmpAmarForoosh " & _
                     " Order By " & IIf(rdbCode.Checked, "K_Code", IIf(rdbName.Checked, "K_Name", "SumNum Desc"))
        Else
            ' Grouped mode gives one row per item, or per branch and item when chkMarkaz is set.
            ' Num is the same net quantity, optionally divided by K_Zarib, and MabKol is net value
            ' as FK_Num * FK_Mab with kind 6 subtracted. K_Zarib is returned as 0 when rdbKoli is
            ' off, so the layout always finds the column.
            AmarForooshDA.SelectCommand.CommandText = _
              " SELECT " & IIf(chkMarkaz.Checked, "F_Mrkaz, Z_Name,", "") & " FK_Kala as Code, K_Name as Name, K_Fani as fani, " & _
              "  K_Vahed as Vahed, " & IIf(rdbKoli.Checked, "Case K_Zarib When 0 Then Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) Else Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))/K_Zarib End", "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End))") & " AS Num,Sum((Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - (Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) AS MabKol " & IIf(rdbKoli.Checked, ", K_Zarib", ",0 As K_Zarib") & _
              " FROM  Factor2 JOIN Kala ON FK_Kala = K_Code JOIN Factor1 ON FK_Factor = F_Factor " & _
              " JOIN Moshtari on M_Code = F_Moshtari " & IIf(chkMarkaz.Checked, "Join FentedorMain..Markaz On Z_Code = F_Mrkaz ", "") & _
              " WHERE F_Kind in(6, 10) "
            ' Unlike the month query, this filter string also carries the item-group range. Its
            ' last piece ends in " and" with no trailing space, so the four-character cut below
            ' still leaves a well-formed condition.
            Dim GoroohMoshtari As String = " and " & IIf(txtFromGrp.Text <> "", " K_Goroh >= @FromGrp and ", "") & _
                                                IIf(txtToGrp.Text <> "", " K_Goroh <= @ToGrp and ", "") & _
                                                IIf(txtFromPrsn.Text <> "", " M_Goroh >= @FromPrsn and ", "") & _
                                                IIf(txtToPrsn.Text <> "", " M_Goroh <= @ToPrsn and ", "") & _
                                                IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") & _
                                                IIf(cmbAnbar.Text <> "", " F_Anbar = @Anbar and ", "") & _
                                                IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") & _
                                                IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and", "")
            ' Trims the dangling " and"; with no filters at all only a space is appended after
            ' "F_Kind in(6, 10)".
            AmarForooshDA.SelectCommand.CommandText += GoroohMoshtari.Substring(0, Len(GoroohMoshtari) - 4)
            ' Grouping must list every non-aggregated selected column, so the branch columns and
            ' K_Zarib appear here under the same checkbox and radio tests as in the SELECT. HAVING
            ' drops items whose summed quantity across kinds 6 and 10 is not above zero.
            AmarForooshDA.SelectCommand.CommandText += " GROUP BY " & IIf(chkMarkaz.Checked, "F_Mrkaz, Z_Name,", "") & "FK_Kala, K_Name, K_Fani, K_Vahed " & IIf(rdbKoli.Checked, ", K_Zarib ", "") & "Having  SUM(Factor2.FK_Num) > 0 Order by FK_Kala "
        End If
        ' Each parameter is added under the same test that added its condition, so the SQL and the
        ' parameter list stay in step. CInt throws on non-numeric text, and the exception reaches
        ' btnOK_Click.
        If txtFromGrp.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@FromGrp", CInt(txtFromGrp.Text))
        If txtToGrp.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@ToGrp", CInt(txtToGrp.Text))
        If txtFromPrsn.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@FromPrsn", CInt(txtFromPrsn.Text))
        If txtToPrsn.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@ToPrsn", CInt(txtToPrsn.Text))
        If cmbMarkaz.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@Markaz", CInt(cmbMarkaz.Text))
        If cmbAnbar.Text <> "" Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@Anbar", CInt(cmbAnbar.Text))
        ' A date counts as blank unless fully typed: InStr returns 0 only when there is no
        ' underscore at all, so a partly typed date ("1403/__/__") adds no condition.
        If InStr(txtDateFrom.Text, "_") = 0 Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        If InStr(txtDateTo.Text, "_") = 0 Then AmarForooshDA.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        ' The timeout is set to 200 seconds because the month query runs twelve correlated
        ' subqueries per item.
        AmarForooshDA.SelectCommand.CommandTimeout = 200
        ' Fill opens the connection itself if it is closed. The month batch returns the final
        ' Select from the temp table as its first result table.
        AmarForooshDA.Fill(ds)
        ' An empty result ends the loading entry here, because no viewer will be shown to do it.
        If ds.Tables(0).Rows.Count = 0 Then
            Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            newThread = Nothing
            indxRpt = Nothing
            Exit Sub
        End If


        Dim ParameterValues As New ParameterValues
        Dim paramValue As New ParameterDiscreteValue
        ' The month layout wins over the branch layout, matching the query branch above. Only the
        ' chosen report object is constructed.
        Dim rptdoc As ReportDocument = If(chkMonth.Checked, New rptStrAmarForooshMonth, If(chkMarkaz.Checked, New rptStrAmarForooshMrkz, New rptStrAmarForoosh))

        Try
            ' The layout's first table takes the DataSet's first table, so the column names from
            ' the SQL above must match the layout's fields.
            rptdoc.Database.Tables(0).SetDataSource(ds.Tables(0))
            ' The month layout is given no K_Float value; the other two layouts receive it from
            ' the unit settings.
            If chkMonth.Checked = False Then
                paramValue.Value = الماس.clsGeneralModule.KindVahed.K_Float
                ParameterValues.Add(paramValue)
                rptdoc.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(ParameterValues)
            End If
            ' Report date labels follow the same rule as the SQL: a date with any underscore left
            ' prints as blank.
            paramValue.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(ParameterValues)

            paramValue.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(ParameterValues)

            ' With no warehouse chosen the label is a fixed text; otherwise it shows code and name
            ' joined by " / ".
            paramValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(ParameterValues)

            ' The group range labels show "code / title" and stay blank when the range end is
            ' empty, matching the omitted SQL condition.
            paramValue.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(ParameterValues)

            paramValue.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(ParameterValues)

            ' K_RGHM comes from the same shared unit settings as K_Float, but it is set for every
            ' layout.
            paramValue.Value = الماس.clsGeneralModule.KindVahed.K_RGHM
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(ParameterValues)

            ' pvMonth exists only in the month layout. It uses the same 1/2/3 calendar code that
            ' the Closing handler writes to the registry.
            If chkMonth.Checked Then
                paramValue.Value = IIf(rdbShamsi.Checked, 1, (IIf(rdbMiladi.Checked, 2, 3)))
                ParameterValues.Add(paramValue)
                rptdoc.DataDefinition.ParameterFields("pvMonth").ApplyCurrentValues(ParameterValues)
            End If

            paramValue.Value = "آمار فروش كالا"
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("pvReportName").ApplyCurrentValues(ParameterValues)

            ' The print settings row decides whether the company name heads the report; a single
            ' space is passed otherwise.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Title") = True Then
                paramValue.Value = الماس.clsGeneralModule.sysLogin.CompanyName
            Else
                paramValue.Value = " "
            End If
            ParameterValues.Add(paramValue)
            rptdoc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ParameterValues)


            ' Header text is printed only when its flag is set; otherwise a single space is
            ' passed.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_Yes") = True Then
                paramValue.Value = الماس.clsGeneralModule.Prn_Msg.rowStr("PM_up_txt")
            Else
                paramValue.Value = " "
            End If
            ParameterValues.Add(paramValue)


            rptdoc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(ParameterValues)

            ' Footer text follows the same flag-or-space rule as the header.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_dn_Yes") = True Then
                paramValue.Value = الماس.clsGeneralModule.Prn_Msg.rowStr("PM_dn_txt")
            Else
                paramValue.Value = " "
            End If
            ParameterValues.Add(paramValue)

            rptdoc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(ParameterValues)

            ' Bold is passed as 1 or 0 from the PM_Big flag.
            If الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Big") = True Then
                paramValue.Value = 1
            Else
                paramValue.Value = 0
            End If
            ParameterValues.Add(paramValue)

            rptdoc.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(ParameterValues)

            ' The viewer is shown without blocking, so the loading entry is ended just before Show
            ' and this form stays usable.
            Dim frmViewReport As New الماس.sysViewReport("")
            frmViewReport.CrView.ReportSource = rptdoc
            frmViewReport.Text = "آمار فروش كالا"
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frmViewReport.Show()
            frmViewReport = Nothing

        Catch ex As Exception
            Me.UseWaitCursor = False
            الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing

    End Sub

#Region "Select From Title"

    ''' <summary>
    ''' A new lookup dialog is created on each drop-down and bound to cmbMarkaz; its Closed handler
    ''' copies the result back.
    ''' </summary>
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Markaz, "", الماس.dlgAccMenuCode.SortBy.Code, cmbMarkaz)
    End Sub

    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode means nothing was picked, so the current code and title are left as
        ' they are.
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        ' Each dialog is disposed once it closes; the next drop-down creates a fresh one.
        PopupMenuMarkaz.Dispose()
    End Sub

    ''' <summary>
    ''' Checks a typed branch code against Markaz in the DBBase connection and fills its name.
    ''' </summary>
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave

        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If
        Dim SearchCMD As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", الماس.clsGeneralModule.DBBase)
        SearchCMD.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader
        Try
            ' The code is set to 0 before reading. If no row exists, SearchDR(0) throws and the
            ' catch leaves the code at 0 with a blank name. OpenReport then treats "0" as a real
            ' branch filter.
            cmbMarkaz.Text = 0
            SearchDR.Read()
            cmbMarkaz.Text = SearchDR(0)
            txtMarkaz.Text = SearchDR(1)
        Catch ex As Exception
            cmbMarkaz.Text = 0
            txtMarkaz.Text = ""
        End Try
        SearchDR.Close()

    End Sub

    ''' <summary>
    ''' Opens the warehouse lookup for cmbAnbar.
    ''' </summary>
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", الماس.dlgAccMenuCode.SortBy.Code, cmbAnbar)
    End Sub

    ''' <summary>
    ''' Copies the picked warehouse code and title back; an empty code changes nothing.
    ''' </summary>
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode

        End If
        PopupMenu.Dispose()
    End Sub


    ''' <summary>
    ''' Validates a typed warehouse code in DBYear. The query returns the name first and the code
    ''' second, which is why the indexes are the reverse of the branch lookup.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim SearchCMD As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", الماس.clsGeneralModule.DBYear)
        SearchCMD.Parameters.AddWithValue("@Code", cmbAnbar.Text)
        Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader

        Try
            SearchDR.Read()
            txtAnbar.Text = SearchDR(0)
            cmbAnbar.Text = SearchDR(1)
        Catch ex As Exception
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        SearchDR.Close()
    End Sub

    ''' <summary>
    ''' If exactly one warehouse has A_Flag = 1, it is filled in as the default. Zero or several
    ''' active warehouses, or any error, leave the fields untouched.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim FactorDA As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", الماس.clsGeneralModule.DBYear)
        Dim FactorDS As New DataSet

        Try
            FactorDA.Fill(FactorDS)
            If FactorDS.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = FactorDS.Tables(0).Rows(0)(0)
                txtAnbar.Text = FactorDS.Tables(0).Rows(0)(1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same for branches, reading Markaz through DBBase with Z_Flag = 1.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim FactorDA As New SqlClient.SqlDataAdapter("SELECT  Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", الماس.clsGeneralModule.DBBase)
        Dim FactorDS As New DataSet
        Try
            FactorDA.Fill(FactorDS)
            If FactorDS.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = FactorDS.Tables(0).Rows(0)(0)
                txtMarkaz.Text = FactorDS.Tables(0).Rows(0)(1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Defaults are prefilled before the saved settings are read. Missing registry values fall back
    ''' to False for the checkboxes and to 1 for the calendar and sort choices.
    ''' </summary>
    Private Sub rptfrmStrAmarForoosh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CheckForMarkazCount()
        CheckForAnbarCount()
        chkMarkaz.Checked = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "rptF", "0", False)
        chkMonth.Checked = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "rptF", "1", False)
        Dim Amount As String = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "AmrMnth", "0", 1)
        ' The stored string is compared with the numbers 1 and 2. Any other value selects the
        ' third option, so 3 means Ghamari for the calendar and Sum for the sort.
        Select Case Amount
            Case 1
                rdbShamsi.Checked = True
            Case 2
                rdbMiladi.Checked = True
            Case Else
                rdbGhamari.Checked = True
        End Select

        Amount = GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "AmrMnth", "1", 1)
        Select Case Amount
            Case 1
                rdbCode.Checked = True
            Case 2
                rdbName.Checked = True
            Case Else
                rdbSum.Checked = True
        End Select
        ' Setting Checked raises CheckedChanged only when the value changes, so the handler is
        ' called directly to sync the enabled states when month mode stays off.
        chkMonth_CheckedChanged(Nothing, Nothing)
    End Sub
#End Region

#Region "Select From To Grp"

    ''' <summary>
    ''' The From popup lists item groups sorted by code, while the To popup further down sorts by
    ''' name.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GroupK, "", الماس.dlgAccMenuCode.SortBy.Code, txtFromGrp)

    End Sub

    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GroupK, "", الماس.dlgAccMenuCode.SortBy.Name, txtToGrp)
    End Sub

    ''' <summary>
    ''' A picked group is copied in and then re-checked through txtFromGrp_Leave, which reloads the
    ''' title and the stored code from GorohK.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    ''' <summary>
    ''' Mirrors the From handler for the upper end of the item-group range.
    ''' </summary>
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()

    End Sub


    ''' <summary>
    ''' Looks up an item group by code in DBYear. The title is blanked before reading, so an unknown
    ''' code keeps the typed text with an empty title. Any exception is swallowed.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
        Else

            Dim SearchCMD As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
            SearchCMD.Parameters.AddWithValue("@Code", txtFromGrp.Text)
            Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader


            Try
                txtTitleFromGrp.Text = ""
                SearchDR.Read()
                txtTitleFromGrp.Text = SearchDR(0)
                ' Rewrites the box with the code as stored, so the value passed to CInt in
                ' OpenReport is the database's form.
                txtFromGrp.Text = SearchDR(1)
            Catch ex As Exception

            End Try
            SearchDR.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup for the upper end of the item-group range.
    ''' </summary>
    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
        Else

            Dim SearchCMD As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", الماس.clsGeneralModule.DBYear)
            SearchCMD.Parameters.AddWithValue("@Code", txtToGrp.Text)
            Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader


            Try
                txtTitleToGrp.Text = ""
                SearchDR.Read()
                txtTitleToGrp.Text = SearchDR(0)
                txtToGrp.Text = SearchDR(1)
            Catch ex As Exception

            End Try
            SearchDR.Close()
        End If
    End Sub

#End Region

#Region "Select From To Prsn"

    ''' <summary>
    ''' Customer-group popups use GroupM. As with item groups, From sorts by code and To by name.
    ''' </summary>
    Private Sub txtFromPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.DropDown
        PopupMenuFPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GroupM, "", الماس.dlgAccMenuCode.SortBy.Code, txtFromPrsn)
    End Sub

    Private Sub txtToPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.DropDown
        PopupMenuTPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GroupM, "", الماس.dlgAccMenuCode.SortBy.Name, txtToPrsn)
    End Sub

    ''' <summary>
    ''' The picked customer group is copied in and then re-checked through txtFromPrsn_Leave.
    ''' </summary>
    Private Sub PopupMenuFPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFPrsn.Closed
        If PopupMenuFPrsn.returnCode <> "" Then
            txtFromPrsn.Text = PopupMenuFPrsn.returnCode
            txtTitleFromPrsn.Text = PopupMenuFPrsn.returnTitle
            txtFromPrsn_Leave(Nothing, Nothing)
        End If
        PopupMenuFPrsn.Dispose()
    End Sub

    ''' <summary>
    ''' Mirrors the From handler for the upper end of the customer-group range.
    ''' </summary>
    Private Sub PopupMenuTPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTPrsn.Closed
        If PopupMenuTPrsn.returnCode <> "" Then
            txtToPrsn.Text = PopupMenuTPrsn.returnCode
            txtTitleToPrsn.Text = PopupMenuTPrsn.returnTitle
            txtToPrsn_Leave(Nothing, Nothing)
        End If
        PopupMenuTPrsn.Dispose()
    End Sub


    ''' <summary>
    ''' Looks up a customer group in GorohM. An unknown code leaves the text with a blank title, and
    ''' errors are ignored.
    ''' </summary>
    Private Sub txtFromPrsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.Leave
        If txtFromPrsn.Text = "" Then
            txtTitleFromPrsn.Text = ""
        Else

            Dim SearchCMD As New SqlClient.SqlCommand("SELECT GM_Name ,GM_Code FROM GorohM WHERE GM_Code = @Code", الماس.clsGeneralModule.DBYear)
            SearchCMD.Parameters.AddWithValue("@Code", txtFromPrsn.Text)
            Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader

            Try
                txtTitleFromPrsn.Text = ""
                SearchDR.Read()
                txtTitleFromPrsn.Text = SearchDR(0)
                txtFromPrsn.Text = SearchDR(1)
            Catch ex As Exception

            End Try
            SearchDR.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup for the upper end of the customer-group range.
    ''' </summary>
    Private Sub txtToPrsn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.Leave
        If txtToPrsn.Text = "" Then
            txtTitleToPrsn.Text = ""
        Else

            Dim SearchCMD As New SqlClient.SqlCommand("SELECT GM_Name ,GM_Code FROM GorohM WHERE GM_Code = @Code", الماس.clsGeneralModule.DBYear)
            SearchCMD.Parameters.AddWithValue("@Code", txtToPrsn.Text)
            Dim SearchDR As SqlClient.SqlDataReader = SearchCMD.ExecuteReader

            Try
                txtTitleToPrsn.Text = ""
                SearchDR.Read()
                txtTitleToPrsn.Text = SearchDR(0)
                txtToPrsn.Text = SearchDR(1)
            Catch ex As Exception

            End Try
            SearchDR.Close()
        End If
    End Sub

#End Region

#Region "CheckBox"
    ''' <summary>
    ''' The month query has no per-branch split, so the branch checkbox is disabled in month mode.
    ''' The calendar and sort groups feed only the month query and layout.
    ''' </summary>
    Private Sub chkMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMonth.CheckedChanged
        chkMarkaz.Enabled = Not chkMonth.Checked
        grpMonth.Enabled = chkMonth.Checked
        grpSort.Enabled = chkMonth.Checked
    End Sub
#End Region

#End Region

#Region "Close"
    ''' <summary>
    ''' Saves the calendar and sort radio choices as 1, 2 or 3, the same codes the Load handler
    ''' reads back.
    ''' </summary>
    Private Sub rptfrmStr_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "AmrMnth", "0", IIf(rdbShamsi.Checked, 1, (IIf(rdbMiladi.Checked, 2, 3))))
        SaveSetting(الماس.clsGeneralModule.ProgramRegEdit, "AmrMnth", "1", IIf(rdbCode.Checked, 1, (IIf(rdbName.Checked, 2, 3))))

    End Sub

    Private Sub cmbAnbar_Load(sender As Object, e As EventArgs) Handles cmbAnbar.Load

    End Sub
#End Region

End Class
