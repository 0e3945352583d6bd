' Runs the query text from GetCommandText against DBYear, reshapes the returned rows according to
' the report selected in cName, then builds the matching Crystal ReportDocument and shows it in a
' sysViewReport window. RptDiffForsoh reads two result sets into a DataSet, and every other report
' reads one table. After the data is ready, parameter fields are filled from the form's date,
' warehouse, group, customer and option controls and from the Prn_Msg print settings. Each way out
' of OpenReport (empty result, shown report or exception) calls frmMain.EndLoadReport(indxRpt) and
' then clears indxRpt and newThread.
Imports System.Data.SqlClient
Imports Class_Library
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports الماس

Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

#Region "Methods"

    Private Sub OpenReport()
        Try

            ' The adapter fills either dt, named "tbl", or ds. Only RptDiffForsoh uses ds, because
            ' its query returns two result sets and each one becomes a separate table.
            Dim da As New SqlDataAdapter(GetCommandText(), DBYear)
            Dim dt As New DataTable("tbl")
            Dim ds As New DataSet

            ' Gives the query up to 600 seconds before it times out. A timeout raises an
            ' exception, which the Catch below handles.
            da.SelectCommand.CommandTimeout = 600
            ' These columns are declared before Fill, so Fill matches result columns to them by
            ' name and keeps the String and Decimal types given here. Any other columns the query
            ' returns are added automatically.
            If cName = RptName.RptMizanForosh Then
                dt.Columns.Add("Code", Type.GetType("System.String"))
                dt.Columns.Add("Name", Type.GetType("System.String"))
                dt.Columns.Add("SumAvg", Type.GetType("System.Decimal"))
                dt.Columns.Add("SumRial", Type.GetType("System.Decimal"))
                dt.Columns.Add("NumForoosh", Type.GetType("System.Decimal"))
            ElseIf cName = RptName.RptSodKala Then
                dt.Columns.Add("Code", Type.GetType("System.String"))
                dt.Columns.Add("K_Name", Type.GetType("System.String"))
                dt.Columns.Add("K_Vahed", Type.GetType("System.String"))
                dt.Columns.Add("SumVarede", Type.GetType("System.Decimal"))
                dt.Columns.Add("SumForosh", Type.GetType("System.Decimal"))
                dt.Columns.Add("NumForoosh", Type.GetType("System.Decimal"))
            End If
            ' IIf passes the DataSet only for RptDiffForsoh, so for that report dt stays empty.
            da.Fill(IIf(cName = RptName.RptDiffForsoh, ds, dt))

            ' RptDiffForsoh is left out of the empty check because its rows are in ds, not dt. For
            ' other reports an empty result shows an information message, releases the loading
            ' slot, clears the shared state and exits before any report object is created.
            If dt.Rows.Count = 0 AndAlso cName <> RptName.RptDiffForsoh Then
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                newThread = Nothing : indxRpt = Nothing
                Exit Sub
            End If

            ' One adapter is reused for every row. Its parameters are cleared on each pass so that
            ' names added by AddWithValue do not pile up from earlier rows.
            Dim daAdjustment As New SqlDataAdapter("", DBYear)
            Dim dtAdjustment As New DataTable
            If cName = RptName.RptMizanForosh Or cName = RptName.RptSodKala Then
                For Each drRow As DataRow In dt.Rows
                    ' A row with a nonzero NumForoosh gets its value recomputed by a stored
                    ' procedure. A row with zero NumForoosh keeps its value and has its sales
                    ' amount column set to 0.
                    If drRow("NumForoosh") <> 0 Then
                        daAdjustment.SelectCommand.Parameters.Clear()
                        ' "____/__/__" is the untouched mask of the start-date box. In that case
                        ' the procedure without @DateFrom is used; otherwise the From variant is
                        ' used and receives the start date as well.
                        If txtDateFrom.Text = "____/__/__" Then
                            daAdjustment.SelectCommand.CommandText = "exec str_GetSumVarede @Code, -1, @Anbar, @DateTo, @Num"
                        Else
                            daAdjustment.SelectCommand.CommandText = "exec str_GetSumVaredeFrom @Code, -1, @Anbar, @DateFrom, @DateTo, @Num"
                            daAdjustment.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                        End If
                        daAdjustment.SelectCommand.Parameters.AddWithValue("@Code", drRow("Code"))
                        ' An empty warehouse combo sends "-1", the same literal passed as the
                        ' procedure's second argument.
                        daAdjustment.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(cmbAnbar.Text = "", "-1", cmbAnbar.Text))
                        daAdjustment.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
                        daAdjustment.SelectCommand.Parameters.AddWithValue("@Num", drRow("NumForoosh"))
                        ' The table is cleared before each Fill so that Rows(0)(0) is this row's
                        ' result and not a leftover from an earlier row. If the procedure returns
                        ' no row, Rows(0) throws and the Catch ends the report.
                        dtAdjustment.Clear()
                        daAdjustment.Fill(dtAdjustment)
                        ' The result goes to SumAvg for RptMizanForosh and to SumVarede for
                        ' RptSodKala.
                        drRow.Item(IIf(cName = RptName.RptMizanForosh, "SumAvg", "SumVarede")) = dtAdjustment.Rows(0)(0)
                    Else
                        drRow.Item(IIf(cName = RptName.RptMizanForosh, "SumRial", "SumForosh")) = 0
                    End If
                Next
            ElseIf cName = RptName.RptMISForosh Then
                ' A null cell's ToString is "", so the check turns nulls (and empty strings) in
                ' the twelve monthly columns, suffixes 1 to 12, into 0 before the report reads
                ' them.
                For Each drRow As DataRow In dt.Rows
                    For i As Integer = 1 To 12
                        If drRow("Num" & i).ToString = "" Then drRow("Num" & i) = 0
                        If drRow("K_FMonth" & i).ToString = "" Then drRow("K_FMonth" & i) = 0
                    Next
                Next
            ElseIf cName = RptName.RptDiffKhridFrshPishbini Then
                ' Same null-to-zero pass as above, adding the NumKh1 to NumKh12 columns.
                For Each drRow As DataRow In dt.Rows
                    For i As Integer = 1 To 12
                        If drRow("Num" & i).ToString = "" Then drRow("Num" & i) = 0
                        If drRow("NumKh" & i).ToString = "" Then drRow("NumKh" & i) = 0
                        If drRow("K_FMonth" & i).ToString = "" Then drRow("K_FMonth" & i) = 0
                    Next
                Next
            ElseIf cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Then
                ' Null-to-zero pass over the monthly Num and Mab columns.
                For Each drRow As DataRow In dt.Rows
                    For i As Integer = 1 To 12
                        If drRow("Num" & i).ToString = "" Then drRow("Num" & i) = 0
                        If drRow("Mab" & i).ToString = "" Then drRow("Mab" & i) = 0
                    Next
                Next
            ElseIf cName = RptName.RptMISHsbPrsn Then
            ElseIf cName = RptName.RptKharidForosh Then
                ' Null-to-zero pass over the four purchase and sales totals of each row.
                For Each drRow As DataRow In dt.Rows
                    If drRow("NumKharid").ToString = "" Then drRow("NumKharid") = 0
                    If drRow("NumForoshd").ToString = "" Then drRow("NumForoshd") = 0
                    If drRow("SumKharid").ToString = "" Then drRow("SumKharid") = 0
                    If drRow("SumForosh").ToString = "" Then drRow("SumForosh") = 0
                Next
            ElseIf cName = RptName.RptSodKala Then
                For Each drRow As DataRow In dt.Rows
                    If drRow("NumForoshd").ToString = "" Then drRow("NumForoshd") = 0
                    If drRow("SumForosh").ToString = "" Then drRow("SumForosh") = 0
                    If drRow("SumVarede").ToString = "" Then drRow("SumVarede") = 0
                Next
            ElseIf cName = RptName.RptSefareshMonth Then
                ' Null-to-zero pass over the four monthly count columns for months 1 to 12.
                For Each drRow As DataRow In dt.Rows
                    For i As Integer = 1 To 12
                        If drRow("Cnt" & i).ToString = "" Then drRow("Cnt" & i) = 0
                        If drRow("CntAnjamnashode" & i).ToString = "" Then drRow("CntAnjamnashode" & i) = 0
                        If drRow("CntInAnjam" & i).ToString = "" Then drRow("CntInAnjam" & i) = 0
                        If drRow("CntAnjam" & i).ToString = "" Then drRow("CntAnjam" & i) = 0
                    Next
                Next
            ElseIf cName = RptName.RptDiffForsoh Then
                ' Column names are built with SetCode(i, 2). The Select filters below show the
                ' resulting names as Num101 to Num112 in table 0 and Num201 to Num212 in table 1,
                ' so for i = 3 the first table's column is Num103.
                For Each drRow As DataRow In ds.Tables(0).Rows
                    For i As Integer = 1 To 12
                        If drRow("Num1" & SetCode(i, 2)).ToString = "" Then drRow("Num1" & SetCode(i, 2)) = 0
                    Next
                Next
                For Each drRow As DataRow In ds.Tables(1).Rows
                    For i As Integer = 1 To 12
                        If drRow("Num2" & SetCode(i, 2)).ToString = "" Then drRow("Num2" & SetCode(i, 2)) = 0
                    Next
                Next

                ' This has to run after the null pass, because a null cell would not equal 0 and
                ' such a row would stay. Select returns an array, so rows can be removed from the
                ' table while that array is being looped over.
                Dim drRows() As DataRow = ds.Tables(0).Select("Num101 = 0 and Num102 = 0 and Num103 = 0 and Num104 = 0 and Num105 = 0 and Num106 = 0 and Num107 = 0 and Num108 = 0 and Num109 = 0 and Num110 = 0 and Num111 = 0 and Num112 = 0")
                For Each drRow As DataRow In drRows
                    ds.Tables(0).Rows.Remove(drRow)
                Next
                ' The same removal is applied to the second result set, using its Num2xx columns.
                Dim drRows1() As DataRow = ds.Tables(1).Select("Num201 = 0 and Num202 = 0 and Num203 = 0 and Num204 = 0 and Num205 = 0 and Num206 = 0 and Num207 = 0 and Num208 = 0 and Num209 = 0 and Num210 = 0 and Num211 = 0 and Num212 = 0")
                For Each drRow As DataRow In drRows1
                    ds.Tables(1).Rows.Remove(drRow)
                Next
            End If

            Dim rptNewParam As New ParameterValues
            Dim rptNewParamDef As New ParameterDiscreteValue
            ' Only the matching report object is constructed. Any name not listed gets
            ' rptStrMISHsbPrsn.
            Dim rpt As ReportDocument = If(cName = RptName.RptMizanForosh, New rptStrMizanForosh, _
                        If(cName = RptName.RptMISForosh, New rptStrMISFMonth, _
                        If(cName = RptName.RptDiffKhridFrshPishbini, New rptStrMISFMonthKhrdFrsh, _
                        If(cName = RptName.RptKhMonth, New rptStrFrshKhrdMonth, _
                        If(cName = RptName.RptFMonth, New rptStrFrshKhrdMonth, _
                        If(cName = RptName.RptKharidForosh, New rptStrMISKhridForosh, _
                        If(cName = RptName.RptSodKala, New rptStrMISSodKala, _
                        If(cName = RptName.RptSefareshKala, New rptStrSefareshKala, _
                        If(cName = RptName.RptSefareshMonth, New rptStrSefareshMonth, _
                        If(cName = RptName.RptDiffForsoh, New rptStrDiffForosh, _
                        New rptStrMISHsbPrsn))))))))))
            ' The two report tables are bound in result-set order: the first query result goes to
            ' table 0 and the second to table 1.
            If cName = RptName.RptDiffForsoh Then
                rpt.Database.Tables(0).SetDataSource(ds.Tables(0))
                rpt.Database.Tables(1).SetDataSource(ds.Tables(1))
            Else
                rpt.Database.Tables(0).SetDataSource(dt)
            End If
            ' K_Float is set only for these six report kinds. K_RGHM, the two dates and the group
            ' and header fields after it are set for every report.
            If cName = RptName.RptMizanForosh Or cName = RptName.RptKhMonth Or _
               cName = RptName.RptKharidForosh Or cName = RptName.RptSodKala Or _
               cName = RptName.RptMISHsbPrsn Or cName = RptName.RptFMonth Then
                rptNewParamDef.Value = KindVahed.K_Float
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(rptNewParam)
            End If
            rptNewParamDef.Value = KindVahed.K_RGHM
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(rptNewParam)
            ' A mask with any "_" means no full date was typed, so the report gets "" instead of
            ' "____/__/__" or "1403/__/__".
            rptNewParamDef.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(rptNewParam)
            rptNewParamDef.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(rptNewParam)
            If cName = RptName.RptMISHsbPrsn Then
                ' The checkbox is sent to the report as 1 or 0.
                rptNewParamDef.Value = IIf(chkMande.Checked, 1, 0)
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("mande").ApplyCurrentValues(rptNewParam)
            End If
            If cName = RptName.RptMISForosh Or cName = RptName.RptDiffKhridFrshPishbini Or cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Then
                ' The calendar choice is sent as 1 when rdbShamsi is checked, 2 when rdbMiladi is
                ' checked, and 3 when neither is checked.
                rptNewParamDef.Value = IIf(rdbShamsi.Checked, 1, IIf(rdbMiladi.Checked, 2, 3))
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvMonth").ApplyCurrentValues(rptNewParam)
            End If
            If cName = RptName.RptFMonth Or cName = RptName.RptKhMonth Then
                ' The form's caption is passed as the report name. The same caption becomes the
                ' viewer's title further down.
                rptNewParamDef.Value = Text
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvRptName").ApplyCurrentValues(rptNewParam)
            End If
            If cName = RptName.RptMISHsbPrsn Then
                rptNewParamDef.Value = True
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvHsbPrsn").ApplyCurrentValues(rptNewParam)
                ' With no warehouse chosen, RptMISHsbPrsn gets a blank label while the other
                ' reports get a fixed all-warehouses label. A chosen warehouse is shown as "code /
                ' name".
                rptNewParamDef.Value = IIf(cmbAnbar.Text = "", "", cmbAnbar.Text & " / " & txtAnbar.Text)
            Else
                rptNewParamDef.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            End If
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(rptNewParam)
            ' The group range bounds are shown as "code / title", for example "12 / Title", and
            ' are left blank when no code was entered.
            rptNewParamDef.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(rptNewParam)
            rptNewParamDef.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(rptNewParam)
            If cName = RptName.RptMISHsbPrsn Then
                rptNewParamDef.Value = IIf(cmbMoshtari.Text = "", "", "ویزیتور: " & cmbMoshtari.Text & " / " & txtMoshtari.Text)
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvVisitor").ApplyCurrentValues(rptNewParam)
            End If
            ' Both halves of the range are joined with no separator, and either half may be empty,
            ' so the text can be empty, one bound, or both bounds.
            rptNewParamDef.Value = IIf(txtFromKala.Text = "", "", "از مشتری: " & txtFromKala.Text & " / " & txtTitleFromKala.Text) & _
            IIf(txtToKala.Text = "", "", "تا مشتری: " & txtToKala.Text & " / " & txtTitleToKala.Text)
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(rptNewParam)
            ' The company name is printed only when the PM_Title setting is true; otherwise a
            ' single space is sent.
            rptNewParamDef.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(rptNewParam)
            If cName = RptName.RptMISHsbPrsn Then
                rptNewParamDef.Value = "درصد سقف مانده حساب: " & mande & " %"
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvMadeHsb").ApplyCurrentValues(rptNewParam)
            End If
            If cName = RptName.RptDiffForsoh Then
                rptNewParamDef.Value = title
                rptNewParam.Add(rptNewParamDef)
                rpt.DataDefinition.ParameterFields("pvTitle").ApplyCurrentValues(rptNewParam)
            End If
            ' Header and footer texts come from Prn_Msg and are replaced by a single space when
            ' their flag is off.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then rptNewParamDef.Value = Prn_Msg.rowStr("PM_up_txt") Else rptNewParamDef.Value = " "
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(rptNewParam)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then rptNewParamDef.Value = Prn_Msg.rowStr("PM_dn_txt") Else rptNewParamDef.Value = " "
            rptNewParam.Add(rptNewParamDef)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(rptNewParam)
            ' The viewer is opened modeless. The loading slot is released before Show, so it is
            ' freed even though OpenReport does not wait for the window to close.
            Dim frm As New sysViewReport("")
            frm.CrView.ReportSource = rpt
            frm.Text = Text
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frm.Show() : frm = Nothing

        Catch Ex As Exception
            ' On any failure the wait cursor is turned off and the loading slot released before
            ' the error text is shown. No report window is opened in that case.
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(Ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        ' This runs after both the normal path and the Catch. The empty-data exit has already
        ' cleared newThread itself before Exit Sub.
        newThread = Nothing
    End Sub

#End Region

End Class
