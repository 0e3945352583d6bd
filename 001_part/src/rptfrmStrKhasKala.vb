' Builds an item-movement report from Factor1 and Factor2 rows joined to Kala, Moshtari and Onvan,
' and shows it in a Crystal Reports viewer. The rows are filtered by the chosen Anbar, Kala,
' Markaz, Prsn and Porsant codes, a date range, and the document kinds checked in the chVarede and
' chSadere trees. Each code combo gets its value either from a picker dialog, whose Closed handler
' writes back the code and title, or from typing, which its Leave handler checks against the
' database. On load the form prefills Anbar and Markaz when only one flagged row exists and
' restores the tree checks from saved settings. Clicking the report button checks permission,
' requires at least one checked kind, runs the report and then saves the checks.
Imports الماس

''' <summary>
''' Each WithEvents popup field is reassigned on every drop-down, so its Closed handler always runs
''' for the dialog opened most recently.
''' </summary>
Public Class rptfrmStrKhasKala
    ''' <summary>
    ''' PopupMenu serves the Anbar combo only; the other pickers have their own fields so their
    ''' Closed handlers stay separate.
    ''' </summary>
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private WithEvents PopupMenuPrsn As dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private WithEvents PopupPorsant As dlgAccMenuCode
    ''' <summary>
    ''' Holds the item returned by StartLoadReport; OpenReport hands it back to EndLoadReport on
    ''' each of its exit paths and then clears it.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As System.Threading.Thread
    ''' <summary>
    ''' Returns True as soon as any of the first eight children under the chVarede root is checked;
    ''' only when none is does it test the chSadere root's first eight children the same way,
    ''' warning and focusing chSadere if those are all unchecked too. Each root must have at least
    ''' eight children, or the indexing throws.
    ''' </summary>
    Private Function CheckInf()
        Dim nv As TreeNode = Me.chVarede.Nodes(0)
        If nv.Nodes(0).Checked = False And nv.Nodes(1).Checked = False And nv.Nodes(2).Checked = False And _
            nv.Nodes(3).Checked = False And nv.Nodes(4).Checked = False And nv.Nodes(5).Checked = False And _
            nv.Nodes(6).Checked = False And nv.Nodes(7).Checked = False Then
            Dim ns As TreeNode = Me.chSadere.Nodes(0)
            If ns.Nodes(0).Checked = False And ns.Nodes(1).Checked = False And ns.Nodes(2).Checked = False And _
     ns.Nodes(3).Checked = False And ns.Nodes(4).Checked = False And ns.Nodes(5).Checked = False And _
     ns.Nodes(6).Checked = False And ns.Nodes(7).Checked = False Then
                ' Reached only when all sixteen kind boxes are unchecked, which would otherwise
                ' leave the kind group of the WHERE clause empty.
                Class_Library.MessageBox.ShowMessage(".اسناد صادره مورد نظر را انتخاب نمایید", Class_Library.MessageBox.MessageDlgType.Warning)
                chSadere.Focus()
                Return False
            Else
                Return True
            End If
        Else
            nv = Nothing
            Return True
        End If
    End Function
    ''' <summary>
    ''' The order matters: permission first, then the kind check, then the load indicator, because
    ''' OpenReport ends the indicator on every path. Save_Info runs even when the report is empty or
    ''' fails, since OpenReport handles its own errors and returns normally.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Warning)
        Else
            If CheckInf() = False Then Exit Sub
            indxRpt = الماس.clsGeneralModule.frmMain.StartLoadReport("خاص كالا")
            OpenReport()
            Save_Info()
        End If
    End Sub
    ''' <summary>
    ''' Builds the WHERE clause and the SELECT, fills a DataSet, sets the report parameters and
    ''' opens the viewer, all synchronously within this call. Any exception is caught and shown
    ''' without rethrowing.
    ''' </summary>
    Private Sub OpenReport()
        Try
            Dim LoadReportData As System.Threading.ThreadStart
            LoadReportData = AddressOf OpenReport
            newThread = New System.Threading.Thread(LoadReportData)
            Dim dsReport As DataSet
            Dim sysReport As sysViewReport
            Dim crParameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue
            Dim crParameterValues As CrystalDecisions.Shared.ParameterValues
            Dim rpt As rptStrKhasKala
            Dim cmd As SqlClient.SqlDataAdapter
            Dim SQL_STR As String
            Try
                ' Each field filter ends in "and " and each document type ends in " Or "; the
                ' leftover tokens at the end are trimmed below. The tree child order must match
                ' these kind codes: incoming 0 to 7 map to 1, 2, 3, 5, 6, 21, 4, 7 and outgoing 0
                ' to 7 map to 10, 2, 13, 12, 14, 15, 20, 16, matching the CASE labels in the
                ' select. When the incoming transfer type is checked, the warehouse filter also
                ' accepts rows whose F_Anbar2 is the chosen warehouse. A date filter is added
                ' only when its masked text has no "_".
                SQL_STR = " Where " + _
                         IIf(cmbAnbar.Text <> "", " ( F_Anbar = @Anbar" + IIf(chVarede.Nodes(0).Nodes(1).Checked = True, " Or F_Anbar2 = @Anbar", "") + ") and ", "") +
                         IIf(cmbKala.Text <> "", " K_Code = @Kala and ", "") +
                         IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") +
                         IIf(cmbPrsn.Text <> "", " F_Moshtari = @Prsn and ", "") +
                         IIf(cmbPorsant.Text <> "", " F_Porsant = @Porsant and ", "") +
                         IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") +
                         IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and ", "") +
                         " ( " + IIf(chVarede.Nodes(0).Nodes(0).Checked = True, " F_Kind = 1    Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(1).Checked = True, " ( F_Kind = 2 and F_Anbar2 = @Anbar )   Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(2).Checked = True, " F_Kind = 3   Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(3).Checked = True, " F_Kind = 5   Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(4).Checked = True, " F_Kind = 6    Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(5).Checked = True, " F_Kind = 21   Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(6).Checked = True, " F_Kind = 4    Or ", "") +
                         IIf(chVarede.Nodes(0).Nodes(7).Checked = True, " F_Kind = 7    Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(1).Checked = True, " F_Kind = 2   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(0).Checked = True, " F_Kind = 10   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(2).Checked = True, " F_Kind = 13   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(3).Checked = True, " F_Kind = 12   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(4).Checked = True, " F_Kind = 14   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(5).Checked = True, " F_Kind = 15   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(6).Checked = True, " F_Kind = 20   Or ", "") +
                         IIf(chSadere.Nodes(0).Nodes(7).Checked = True, " F_Kind = 16 ", "")
                ' Example: if only incoming node 0 is checked, the group reads " ( F_Kind = 1
                ' Or "; removing the last four characters and adding " ) " gives " ( F_Kind = 1
                ' ) ". When outgoing node 7 is checked the text ends in "F_Kind = 16 ", so nothing
                ' is trimmed.
                If SQL_STR.Substring(Len(SQL_STR) - 4, 4) = " Or " Then
                    SQL_STR = SQL_STR.Substring(0, Len(SQL_STR) - 4)
                End If
                ' Closes the group opened by " ( ". The field filters before it all end in "and ",
                ' so the kind group is what follows that last "and ".
                SQL_STR += " ) "
                ' The adapter starts with empty text on DBYear. All seven parameters are added
                ' whatever the filters, so the built text may reference any subset of them; values
                ' are the raw combo and masked-box text.
                cmd = New SqlClient.SqlDataAdapter("", DBYear)
                cmd.SelectCommand.Parameters.AddWithValue("@Anbar", cmbAnbar.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@Kala", cmbKala.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@Markaz", cmbMarkaz.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@Prsn", cmbPrsn.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@Porsant", cmbPorsant.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
                ' Turns F_Kind into a display label. For kind 2 the label depends on the
                ' warehouse: with a chosen Anbar, rows whose F_Anbar2 equals it get one label and
                ' all others get another, and with no Anbar a single label is used. NamePrsn comes
                ' from Onvan for kind 13 and from Moshtari otherwise. The left joins keep rows
                ' that have no Moshtari or Onvan match, while the inner joins drop headers without
                ' Factor2 lines and lines without a Kala row.
                cmd.SelectCommand.CommandText = " SELECT F_Date AS Date, CASE F_Kind WHEN 1 THEN 'فاكتور خرید' WHEN 2 THEN " + _
                            IIf(cmbAnbar.Text = "", "'انتقالی'", " Case F_Anbar2 When @Anbar then '(انتقالی(رسیده' else '(انتقالی(ارسالی' end") + _
                            " WHEN 3 THEN 'تعدیل اضافه ' WHEN 4 THEN ' قبض برگشت ' WHEN 5 THEN 'رسید تولید' " + _
                            " WHEN 6 THEN 'مرجوع فروش' WHEN 7 THEN 'رسید انبار' WHEN 10 THEN 'فاكتور فروش'  WHEN 12 THEN 'تعدیل كسر' WHEN 13 THEN 'حواله مصرف' " + _
                            " WHEN 14 THEN 'مرجوع خرید ' WHEN 15 THEN 'فروش امانی' WHEN 16 THEN 'حواله انبار' WHEN 20 THEN  'پیش فاكتور ' WHEN 21 THEN 'سفارش خرید ' ELSE '' END AS KindP, dbo.Factor1.F_No AS NoP, " + _
                            "Case F_Kind When 13 Then O_Name Else M_Name End AS NamePrsn, K_Name AS NameKala, " + _
                            " dbo.Factor2.FK_Num AS Num, dbo.Factor2.FK_Mab AS Fee " + _
                            " FROM Factor1 Left Outer JOIN " + _
                            " Moshtari ON Factor1.F_Moshtari = Moshtari.M_Code JOIN " + _
                            " Factor2 ON Factor1.F_Factor = Factor2.FK_Factor JOIN " + _
                            " Kala ON Factor2.FK_Kala = Kala.K_Code Left Outer Join Onvan On O_Acc = F_AccAnbar "

                If SQL_STR <> " Where " Then

                    ' Handles an empty kind group. Example: with only cmbKala set and no kind
                    ' checked the text is " Where  K_Code = @Kala and  (  ) "; removing the
                    ' six-character " (  ) " and then the trailing "and " leaves " Where  K_Code =
                    ' @Kala ". When the group is not empty the text ends in " ) ", so neither trim
                    ' applies.
                    If SQL_STR.Substring(Len(SQL_STR) - 6, 6) = " (  ) " Then
                        SQL_STR = SQL_STR.Substring(0, Len(SQL_STR) - 6)
                    End If
                    If SQL_STR.Substring(Len(SQL_STR) - 4, 4) = "and " Then
                        SQL_STR = SQL_STR.Substring(0, Len(SQL_STR) - 4)
                    End If
                    If SQL_STR.Substring(Len(SQL_STR) - 4, 4) = " Or " Then
                        SQL_STR = SQL_STR.Substring(0, Len(SQL_STR) - 4)
                    End If
                    cmd.SelectCommand.CommandText += SQL_STR
                End If
                cmd.SelectCommand.CommandText += " Order by F_Date"
                ' CommandTimeout is in seconds, so this allows long scans over large date ranges.
                cmd.SelectCommand.CommandTimeout = 10000
                dsReport = New DataSet
                cmd.Fill(dsReport)
                ' With no rows the method ends the load indicator and exits before any report
                ' object is created, so no viewer opens.
                If dsReport.Tables(0).Rows.Count = 0 Then
                    Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                    الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                    newThread = Nothing
                    indxRpt = Nothing
                    Exit Sub
                End If
                ' One value object and one value collection are reused for every parameter below.
                ' Each name passed to ParameterFields must match a parameter defined in
                ' rptStrKhasKala; otherwise the lookup fails and the Catch block reports the
                ' error.
                crParameterValues = New CrystalDecisions.Shared.ParameterValues
                crParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                rpt = New rptStrKhasKala
                ' The first report table receives the filled table directly, so the column aliases
                ' in the SELECT are the names this table carries.
                rpt.Database.Tables(0).SetDataSource(dsReport.Tables(0))
                crParameterDiscreteValue.Value = KindVahed.K_Float
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = KindVahed.K_RGHM
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crParameterValues)
                ' Here a date prints only when its text has no "_" anywhere, the same test used
                ' for filtering.
                crParameterDiscreteValue.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(crParameterValues)
                ' Header texts are shown as "code / title" and left empty when no code was chosen.
                ' Anbar instead falls back to a fixed label, and pvMarkaz and pvVizitor show only
                ' the title boxes.
                crParameterDiscreteValue.Value = IIf(cmbPrsn.Text = "", "", cmbPrsn.Text & " / " & txtPrsn.Text)
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvPrsn").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = txtMarkaz.Text
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = txtPorsant.Text
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvVizitor").ApplyCurrentValues(crParameterValues)
                crParameterDiscreteValue.Value = IIf(cmbKala.Text = "", "", cmbKala.Text & " / " & txtKala.Text)
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvKala").ApplyCurrentValues(crParameterValues)
                ' Prn_Msg.rowStr flags decide whether the company name, header text and footer
                ' text print; when a flag is off, a single space is passed instead of an empty
                ' string.
                If Prn_Msg.rowStr("PM_Title") = True Then
                    crParameterDiscreteValue.Value = sysLogin.CompanyName
                Else
                    crParameterDiscreteValue.Value = " "
                End If
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParameterValues)
                If Prn_Msg.rowStr("PM_up_Yes") = True Then
                    crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_up_txt")
                Else
                    crParameterDiscreteValue.Value = " "
                End If
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crParameterValues)
                If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                    crParameterDiscreteValue.Value = Prn_Msg.rowStr("PM_dn_txt")
                Else
                    crParameterDiscreteValue.Value = " "
                End If
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crParameterValues)
                ' Bold receives 1 or 0 from the PM_Big flag rather than a Boolean.
                If Prn_Msg.rowStr("PM_Big") = True Then
                    crParameterDiscreteValue.Value = 1
                Else
                    crParameterDiscreteValue.Value = 0
                End If
                crParameterValues.Add(crParameterDiscreteValue)
                rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crParameterValues)
                ' The viewer is shown without a modal loop, so the form stays usable. The load
                ' indicator is ended before Show, and the local reference is dropped once the
                ' window is open.
                sysReport = New sysViewReport("")
                sysReport.CrView.ShowExportButton = True
                sysReport.CrView.ReportSource = rpt
                sysReport.Text = "خاص كالا"
                الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                sysReport.Show()
                sysReport = Nothing
            Catch ex As Exception
                ' Any failure while querying or building the report ends the load indicator and
                ' shows the message. The method then returns normally, so btnOK_Click still calls
                ' Save_Info.
                Me.UseWaitCursor = False
                الماس.clsGeneralModule.frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            End Try
        Finally

        End Try
        newThread = Nothing
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' Opens the Anbar picker bound to cmbAnbar; the result arrives through
        ' PopupMenuAnbar_Closed.
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, Me.cmbAnbar)
    End Sub

    Private Sub PopupMenuAnbar_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' Copies the picked code and title only when a code came back; cancelling leaves the
        ' current values. The dialog is disposed either way.
        If PopupMenu.returnCode <> "" Then
            Me.txtAnbar.Text = PopupMenu.returnTitle
            Me.cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub cmbAnbar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        ' An empty code also clears the title, so the header parameter never shows a stale name.
        If Me.cmbAnbar.Text = "" Then Me.txtAnbar.Text = "" : Exit Sub
        ' Checks a typed code against Anbar on DBYear, which must already be open because
        ' ExecuteReader is called directly. When no row matches, Read returns False and reading
        ' Item throws, so the Catch clears both boxes; a match rewrites the code with the stored
        ' value.
        Dim cmd As New SqlClient.SqlCommand("SELECT A_Name, A_Code FROM Anbar WHERE A_code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.cmbAnbar.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            Me.txtAnbar.Text = dr.Item(0)
            Me.cmbAnbar.Text = dr.Item(1)
        Catch
            Me.cmbAnbar.Text = ""
            Me.txtAnbar.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub cmbMarkaz_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, Me.cmbMarkaz)
    End Sub
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            Me.cmbMarkaz.Text = PopupMenuMarkaz.returnCode
            Me.txtMarkaz.Text = PopupMenuMarkaz.returnTitle
        End If
        PopupMenuMarkaz.Dispose()
    End Sub
    Private Sub cmbMarkaz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If Me.cmbMarkaz.Text = "" Then Me.txtMarkaz.Text = "" : Exit Sub

        ' Markaz is read from DBBase, not DBYear, and its columns come back code first, so the
        ' item indexes are reversed from the Anbar lookup.
        Dim cmd As New SqlClient.SqlCommand("SELECT  Z_Code , Z_Name FROM Markaz WHERE Z_Code = @Code", DBBase)
        cmd.Parameters.AddWithValue("@Code", Me.cmbMarkaz.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            Me.txtMarkaz.Text = dr.Item(1)
            Me.cmbMarkaz.Text = dr.Item(0)
        Catch
            Me.cmbMarkaz.Text = ""
            Me.txtMarkaz.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub txtCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrsn.DropDown
        ' Person picker over the Moshtari bank, bound to cmbPrsn.
        PopupMenuPrsn = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 2, Me.cmbPrsn)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuPrsn.Closed
        If PopupMenuPrsn.returnCode <> "" Then
            Me.cmbPrsn.Text = PopupMenuPrsn.returnCode
            Me.txtPrsn.Text = PopupMenuPrsn.returnTitle
        End If
        PopupMenuPrsn.Dispose()
    End Sub

    Private Sub txtCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrsn.Leave
        If Me.cmbPrsn.Text = "" Then txtPrsn.Text = "" : Exit Sub
        ' Same validation pattern on Moshtari: an unknown code clears both cmbPrsn and txtPrsn.
        Dim cmd As New SqlClient.SqlCommand("SELECT M_Code, M_Name FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.cmbPrsn.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            Me.cmbPrsn.Text = dr.Item(0)
            Me.txtPrsn.Text = dr.Item(1)
        Catch
            Me.cmbPrsn.Text = ""
            Me.txtPrsn.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub cmbKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKala.DropDown
        ' Kala uses a different picker class that takes only the bank and the target combo.
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Kala, Me.cmbKala)
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnCode <> "" Then
            Me.cmbKala.Text = PopupMenuKala.returnCode
            Me.txtKala.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub
    Private Sub cmbKala_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKala.Leave
        If Me.cmbKala.Text = "" Then txtKala.Text = "" : Exit Sub
        ' Validates the typed item code against Kala; a failed read clears both boxes, so the
        ' K_Code filter is then dropped from the report.
        Dim cmd As New SqlClient.SqlCommand("SELECT K_Code, K_Name FROM Kala WHERE K_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.cmbKala.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        Try
            dr.Read()
            Me.cmbKala.Text = dr.Item(0)
            Me.txtKala.Text = dr.Item(1)
        Catch
            Me.cmbKala.Text = ""
            Me.txtKala.Text = ""
        End Try
        dr.Close()
    End Sub

    Private Sub cmbPorsant_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPorsant.DropDown
        ' Same Moshtari bank as the person picker but with 0 as the third argument. Its Closed
        ' handler tests returnTitle instead of returnCode.
        PopupPorsant = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0, cmbPorsant)
    End Sub
    Private Sub PopupPorsant_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupPorsant.Closed
        If PopupPorsant.returnTitle <> "" Then
            Me.cmbPorsant.Text = PopupPorsant.returnCode
            Me.txtPorsant.Text = PopupPorsant.returnTitle
        End If
        PopupPorsant.Dispose()
    End Sub
    Private Sub cmbPorsant_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPorsant.Leave
        ' Unlike the other Leave handlers this one clears the title and tags first and, when no
        ' row is found, keeps the typed code in cmbPorsant with an empty title. On success it also
        ' stores M_Acc in txtPorsant.Tag.
        If Me.cmbPorsant.Text = "" Then Me.txtPorsant.Text = "" : Exit Sub
        Dim cmd As New SqlClient.SqlCommand(" SELECT M_Name, M_Acc FROM Moshtari WHERE M_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", Me.cmbPorsant.Text)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
        Try
            Me.txtPorsant.Text = ""
            Me.txtPorsant.Tag = ""
            Me.cmbPorsant.Tag = ""
            dr.Read()
            Me.txtPorsant.Text = dr.Item(0)
            Me.txtPorsant.Tag = dr.Item(1)
        Catch
        End Try
        dr.Close()
    End Sub

    ''' <summary>
    ''' Prefills the warehouse only when exactly one Anbar row has A_Flag = 1; with zero or several
    ''' rows, or on a query error, the boxes stay as they are.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim cmd As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dataTable As New DataSet
        Try
            cmd.Fill(dataTable)
            If dataTable.Tables(0).Rows.Count = 1 Then
                Me.cmbAnbar.Text = dataTable.Tables(0).Rows(0).Item(0)
                Me.txtAnbar.Text = dataTable.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub

    Private Sub CheckForMarkazCount()
        ' Same single-row prefill for Markaz, read from DBBase.
        Dim cmd As New SqlClient.SqlDataAdapter("SELECT  Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim dataTable As New DataSet
        Try
            cmd.Fill(dataTable)
            If dataTable.Tables(0).Rows.Count = 1 Then
                Me.cmbMarkaz.Text = dataTable.Tables(0).Rows(0).Item(0)
                Me.txtMarkaz.Text = dataTable.Tables(0).Rows(0).Item(1)
            End If
        Catch
        End Try
    End Sub
    Private Sub rptfrmStrKhasKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Prefills run before the trees are expanded and the saved checks restored, so the
        ' restored checks are the last thing applied.
        CheckForMarkazCount()
        CheckForAnbarCount()
        chSadere.ExpandAll()
        chVarede.ExpandAll()

        Load_Info()
    End Sub
    ''' <summary>
    ''' Stores check states with SaveSetting under ProgramRegEdit. The section is "rpt" plus the
    ''' form name plus "S" for chSadere or "V" for chVarede, the key is the node Index, and the
    ''' value is 1 or 0.
    ''' </summary>
    Private Sub Save_Info()
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name & "S", chSadere.Nodes(0).Index, IIf(chSadere.Nodes(0).Checked, 1, 0))
        SaveSetting(ProgramRegEdit, "rpt" & Me.Name & "V", chVarede.Nodes(0).Index, IIf(chVarede.Nodes(0).Checked, 1, 0))
        Dim Nod As TreeNode
        For Each Nod In Me.chSadere.Nodes(0).Nodes
            SaveSetting(ProgramRegEdit, "rpt" & Me.Name & "S", Nod.Index, IIf(Nod.Checked, 1, 0))
        Next
        For Each Nod In Me.chVarede.Nodes(0).Nodes
            SaveSetting(ProgramRegEdit, "rpt" & Me.Name & "V", Nod.Index, IIf(Nod.Checked, 1, 0))
        Next

    End Sub

    ''' <summary>
    ''' Reads back what Save_Info wrote, with "0" as the default, so on first use every box is
    ''' unchecked and CheckInf will warn until something is checked. Any stored value other than 0
    ''' counts as checked.
    ''' </summary>
    Private Sub Load_Info()
        Dim Checked As Integer
        Checked = GetSetting(ProgramRegEdit, "rpt" & Me.Name & "S", chSadere.Nodes(0).Index, "0")
        If Checked = 0 Then
            chSadere.Nodes(0).Checked = False
        Else
            chSadere.Nodes(0).Checked = True
        End If
        Checked = GetSetting(ProgramRegEdit, "rpt" & Me.Name & "V", chVarede.Nodes(0).Index, "0")
        If Checked = 0 Then
            chVarede.Nodes(0).Checked = False
        Else
            chVarede.Nodes(0).Checked = True
        End If
        Dim Nod As TreeNode
        For Each Nod In Me.chSadere.Nodes(0).Nodes
            Checked = GetSetting(ProgramRegEdit, "rpt" & Me.Name & "S", Nod.Index, "0")
            If Checked = 0 Then
                Nod.Checked = False
            Else
                Nod.Checked = True
            End If
        Next
        For Each Nod In Me.chVarede.Nodes(0).Nodes
            Checked = GetSetting(ProgramRegEdit, "rpt" & Me.Name & "V", Nod.Index, "0")
            If Checked = 0 Then
                Nod.Checked = False
            Else
                Nod.Checked = True
            End If
        Next
    End Sub

    Private Sub txtDateTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTo.Load
    End Sub

    Private Sub txtDateFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load
    End Sub
End Class
