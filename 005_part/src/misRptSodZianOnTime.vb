' Builds a Crystal report of account balances for the code level picked by rbKol, rbMon or the
' remaining option, and shows it in a viewer window. The OK button checks print permission,
' registers a loading item with frmMain and calls OpenReport. OpenReport runs one three-part UNION
' query against DBYear, negates positive ID 4 balances, binds the table to one of two report
' classes and fills the header parameters. The indxRpt field links these steps: it is set before
' the build and cleared after success or failure, and while it is set further clicks are ignored.
' OpenReport1 is a longer variant that also fills per-account totals and names through read_data.
Imports الماس

Public Class misRptSodZianOnTime
    ''' <summary>
    ''' Holds the item returned by frmMain.StartLoadReport while a report is being built; a
    ''' non-Nothing value blocks new clicks, so every path that ends a build must pass it to
    ''' EndLoadReport and reset it.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    ''' <summary>
    ''' Never started in the shown code; both report routines only reset it to Nothing when they
    ''' finish.
    ''' </summary>
    Dim newThread As Threading.Thread

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Ignores the click while an earlier build still holds indxRpt, so two reports cannot be
        ' built at the same time.
        If Not indxRpt Is Nothing Then Exit Sub
        ' Stops here when sysAccess.U_List is false, before any loading item is registered, so
        ' indxRpt stays Nothing and the button can be clicked again.
        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        ' The loading item has to exist before OpenReport runs, because OpenReport passes indxRpt
        ' to EndLoadReport on both its success and error paths.
        indxRpt = frmMain.StartLoadReport("لیست چکها")

        ' Called directly from the click handler, so the whole query and report build runs on the
        ' UI thread and the form stays busy until the viewer is shown.
        OpenReport()
    End Sub

    ''' <summary>
    ''' Builds "select &lt;fild&gt; from &lt;table&gt; where &lt;where&gt;" by plain concatenation
    ''' and returns the first column of the first row as a string. If there is no row, the value is
    ''' DBNull, or the command fails, it returns an empty string instead of raising an error.
    ''' </summary>
    Function read_data(ByVal fild As String, ByVal table As String, ByVal where As String) As String
        Dim re As String = ""

        Try
            ' Puts the exact SQL text into TextBox1 before it runs, so the last statement sent is
            ' visible on the form.
            TextBox1.Text = "select " + fild + " from " + table + " where " + where
            Dim rcmd As New SqlClient.SqlCommand("select " + fild + " from " + table + " where " + where, DBYear)
            Dim rrd As SqlClient.SqlDataReader
            rrd = rcmd.ExecuteReader
            Try
                ' Read's result is not checked: with no row, the indexer below throws and the
                ' inner Catch returns "". A DBNull value also fails the String assignment and ends
                ' up as "".
                rrd.Read()
                re = rrd(0)
                rrd.Close()
            Catch ex As Exception
                re = ""
                rrd.Close()
            End Try
            Return re
        Catch ex As Exception
            Return re
        End Try
    End Function

    ''' <summary>
    ''' Uses the same main query as OpenReport but always uses rptMisSodZianOnTime01. It also runs
    ''' about a dozen read_data lookups to fill the per-account total and name parameters. Unlike
    ''' OpenReport, it has no outer Try, so an error here ends the routine before indxRpt is
    ''' cleared.
    ''' </summary>
    Sub OpenReport1()

        ' An underscore means the masked date box is not fully typed. In that case sDate is "" and
        ' the first UNION branch gets no Sanad join and no date limit. Otherwise it holds the
        ' parameter name "@DateTo".
        Dim sDate As String = IIf(InStr(txtDateTo.Text, "_") > 0, "", "@DateTo")

        ' Number of leading characters of SanadITM.Acc compared with O_Acc: LenOfCode.Kol for
        ' rbKol, 4 for rbMon, and LenOfCode.Taf otherwise.
        Dim Acc As Integer = IIf(rbKol.Checked, LenOfCode.Kol, IIf(rbMon.Checked, 4, LenOfCode.Taf))
        ' Branch one sums Bed-Bes per account in groups of GH_Kind 3 or 4, with ID 1 for kind 3
        ' and 2 for kind 4. Branch two sums exact-account postings for accounts listed as A_Acc9
        ' in Anbar, with ID 3 and no date limit. Branch three values stock per A_Acc19 account
        ' with ID 4, as the chosen unit-price function times dbo.GetMojodi at @DateTo.
        Dim da As New SqlClient.SqlDataAdapter(" Select O_Acc,O_Goroh, O_Name, GH_Name, Sum(Bed-Bes) As Mande," & _
                                                " Case GH_Kind" & _
                                                " When 3 Then 1" & _
                                                " Else 2" & _
                                                " End As ID " & _
                                                " From Goroh" & _
                                                " Inner Join Onvan On GH_Code = O_Goroh " & _
                                                " Inner Join SanadITM On SubString(Acc, 1, " & Acc & ") = O_Acc " & _
                                                IIf(sDate = "", "", " Inner Join Sanad On Sanad.S_Sanad = SanadITM.S_Sanad ") & _
                                                " Where GH_Kind in (3, 4) " & _
                                                IIf(sDate <> "", "and S_Date <= " & sDate, "") & _
                                                " Group By GH_Kind, SubString(Acc, 1, " & Acc & "), O_Acc,O_Goroh, O_Name, GH_Name " & _
                                                " Union " & _
                                                " Select O_Acc, O_Goroh,O_Name, GH_Name, Sum(Bed-Bes) As Mande, 3 As ID " & _
                                                " From Onvan Inner Join Goroh On GH_Code = O_Goroh Inner Join SanadITM On Acc = O_Acc " & _
                                                " Where O_Acc In ( Select Distinct A_Acc9 From Anbar) " & _
                                                " Group By O_Acc,O_Goroh, O_Name, GH_Name " & _
                                                " Union " & _
                                                " Select O_Acc,O_Goroh, O_Name, GH_Name, " & _
                                                "(Select Sum(" & IIf(rdbVazni.Checked, "dbo.AvgVazni", "dbo.GetLastKharid") & "(KM_Code, KM_Anbar,@DateTo) * dbo.GetMojodi(KM_Code, KM_Anbar, @DateTo)) From KalaM Join Anbar On A_Code = KM_Anbar Where A_Acc19 = O_Acc) As Mande, 4 As ID " & _
                                                " From Anbar Join Onvan On O_Acc = A_Acc19 Join Goroh On GH_Code = O_Goroh " & _
                                                " Group By O_Acc,O_Goroh, O_Name, GH_Name ", DBYear)

        Dim Sndp As New DataSet, dtb As New DataSet

        da.SelectCommand.CommandTimeout = 300
        ' Added even when sDate is "", because the third UNION branch always passes @DateTo to its
        ' stock functions.
        da.SelectCommand.Parameters.Add("@DateTo", SqlDbType.VarChar).Value = txtDateTo.Text
        da.Fill(dtb)

        Dim drow As DataRow, Rows As DataRow()
        Try
            ' Every ID 4 row with a positive Mande is negated, so 1500 becomes -1500 and -200
            ' stays unchanged. Any error in this loop is swallowed, and the rows after it are left
            ' as they are.
            Rows = dtb.Tables(0).Select("ID = 4")

            For Each drow In Rows
                If drow("Mande") > 0 Then

                    drow("Mande") *= -1

                End If

            Next
        Catch ex As Exception

        End Try

        Dim PV As New CrystalDecisions.Shared.ParameterValues
        Dim PVal As New CrystalDecisions.Shared.ParameterDiscreteValue

        Dim rpt As New rptMisSodZianOnTime01

        rpt.Database.Tables(0).SetDataSource(dtb.Tables(0))

        ' In every lookup below, the prefix length is the literal 2, 4 or 8 rather than the
        ' LenOfCode values used by the main query. This one sums Bed-Bes over documents whose
        ' S_Type is not 'E' for accounts whose prefix matches an a_acc9 prefix in anbar.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bed) - SUM(dbo.SanadITM.Bes) ", "  dbo.SanadITM INNER JOIN " & _
                  "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                  "     (dbo.Sanad.S_Type <> 'E') AND (SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc9, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))")

        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("MojodiAvalDore").
                ApplyCurrentValues(pv)

        ' Reads the prefix of the first matching posting with the same filter, then uses it to
        ' look up that account's O_Name for the N_ parameter.
        Dim Acc8 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                   "     (dbo.Sanad.S_Type <> 'E') AND (SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & _
                   ") IN  (SELECT      SUBSTRING(a_acc9, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))")
        pv.Add(PVal)

        ' The code is appended without quotes. If the lookup above returned "", the where clause
        ' ends in "O_Acc =", the query fails, and the name becomes "".
        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc8)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_MojodiAvalDore").
                ApplyCurrentValues(pv)

        ' Matches a_acc1 prefixes. When rbKol is not checked, it also excludes prefixes that
        ' belong to a_acc14. At the rbKol level no exclusion is added.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bed) - SUM(dbo.SanadITM.Bes) ", "  dbo.SanadITM INNER JOIN " & _
                 "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                 "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc1, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc14, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("KharidKala").
            ApplyCurrentValues(pv)

        Dim Acc1 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                 "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                    "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc1, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc14, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))

        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc1)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_KharidKala").
                ApplyCurrentValues(pv)

        ' Mirror of the KharidKala lookup: matches a_acc14 prefixes and, except at the rbKol
        ' level, excludes a_acc1 prefixes.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bed) - SUM(dbo.SanadITM.Bes) ", "  dbo.SanadITM INNER JOIN " & _
                  "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                  "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc14, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc1, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))")).ToString()
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("BargashKharid").
            ApplyCurrentValues(pv)

        MessageBox.Show("6")
        Dim Acc2 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                      "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                      "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc14, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc1, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))

        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc2)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_BargashKharid").
            ApplyCurrentValues(pv)

        MessageBox.Show("7")
        ' Same pattern with a_acc19 prefixes and no exclusion clause.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bed) - SUM(dbo.SanadITM.Bes) ", "  dbo.SanadITM INNER JOIN " & _
            "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                 "     (dbo.Sanad.S_Type <> 'E') AND (SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc19, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))")
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("MojodiPayanDore").
            ApplyCurrentValues(pv)

        MessageBox.Show("8")

        Dim Acc3 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                                   "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                                              "     (dbo.Sanad.S_Type <> 'E') AND (SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc19, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))")
        pv.Add(PVal)

        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc3)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_MojodiPayanDore").
            ApplyCurrentValues(pv)

        MessageBox.Show("9")
        ' Matches a_acc10 prefixes and, except at the rbKol level, excludes a_acc6 prefixes.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bed) - SUM(dbo.SanadITM.Bes) ", "  dbo.SanadITM INNER JOIN " & _
        "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
        "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc10, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc6, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))

        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("ForoshKala").
            ApplyCurrentValues(pv)

        MessageBox.Show("10")
        Dim Acc4 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                 "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                 "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc10, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc6, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))

        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc4)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_ForoshKala").
            ApplyCurrentValues(pv)

        MessageBox.Show("11")

        ' Uses Bes minus Bed, the reverse sign of the other totals, over a_acc6 prefixes excluding
        ' a_acc10 ones.
        PVal.Value = read_data(" SUM(dbo.SanadITM.Bes) - SUM(dbo.SanadITM.Bed) ", "  dbo.SanadITM INNER JOIN " & _
            "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                  "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc6, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc10, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("BargashtForosh").
            ApplyCurrentValues(pv)

        MessageBox.Show("12")

        Dim Acc5 As String = read_data("  SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")  ", "  dbo.SanadITM INNER JOIN " & _
                    "  dbo.Sanad ON dbo.SanadITM.S_Sanad = dbo.Sanad.S_Sanad ", _
                           "     (dbo.Sanad.S_Type <> 'E') AND ( SUBSTRING(dbo.SanadITM.Acc,1, " & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") IN  (SELECT      SUBSTRING(a_acc6, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "  FROM         anbar))" & IIf(rbKol.Checked = True, "", "  AND (SUBSTRING(dbo.SanadITM.Acc, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ") NOT IN  (SELECT     SUBSTRING(a_acc10, 1," & IIf(rbKol.Checked, "2", IIf(rbMon.Checked, "4", "8")) & ")" & "   FROM         anbar))"))

        PVal.Value = read_data(" O_Name ", " dbo.Onvan ", " O_Acc =" & Acc5)
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("N_BargashtForosh").
            ApplyCurrentValues(pv)


        MessageBox.Show("13")

        ' From here on, the header parameters are filled the same way as in OpenReport.
        PVal.Value = KindVahed.K_Float
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("K_Float").
            ApplyCurrentValues(pv)

        PVal.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("DateTo").
            ApplyCurrentValues(pv)

        PVal.Value = clsGeneralModule.DateTime()
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("DateTime").
            ApplyCurrentValues(pv)

        PVal.Value = "گزارش سود و زیان بر اساس کد "

        PVal.Value &= IIf(rbKol.Checked, "کل", IIf(rbMon.Checked, "معین", "تفصیلی"))
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("Sharh").
            ApplyCurrentValues(pv)

        PVal.Value = If(Prn_Msg.rowAcc.Item("PM_Title") = True, sysLogin.CompanyName, " ")
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("SystemName").
            ApplyCurrentValues(pv)

        PVal.Value = If(Prn_Msg.rowAcc.Item("PM_up_Yes") = True, Prn_Msg.rowAcc.Item("PM_up_txt"), " ")
        pv.Add(PVal)
        rpt.DataDefinition.ParameterFields("pvBalanevis").
            ApplyCurrentValues(pv)

        Dim f As New sysViewReport("")
        f.CrView.ReportSource = rpt
        f.Text = "گزارش سود و زیان لحظه ای"
        MessageBox.Show("4")

        ' The loading item is ended before the viewer opens, which lets btnPrint_Click accept new
        ' clicks again.
        frmMain.EndLoadReport(indxRpt)
        indxRpt = Nothing
        f.Show()
        f = Nothing
        newThread = Nothing

    End Sub

    ''' <summary>
    ''' Main report path called by the OK button. The whole build sits in a Try, so both outcomes
    ''' end the loading item and reset indxRpt. Success shows the viewer, and failure shows the
    ''' exception message.
    ''' </summary>
    Sub OpenReport()
        Try
            ' If the date box still holds an underscore, the first branch covers every posting
            ' date. Branch three's stock functions still receive the raw text through @DateTo.
            Dim sDate As String = IIf(InStr(txtDateTo.Text, "_") > 0, "", "@DateTo")

            Dim Acc As Integer = IIf(rbKol.Checked, LenOfCode.Kol, IIf(rbMon.Checked, 4, LenOfCode.Taf))

            ' Same three-branch UNION as in OpenReport1; see the comments there for what each ID
            ' value selects. The query text is rebuilt on each run from the current radio buttons
            ' and date.
            Dim da As New SqlClient.SqlDataAdapter(" Select O_Acc,O_Goroh, O_Name, GH_Name, Sum(Bed-Bes) As Mande," & _
                                                    " Case GH_Kind" & _
                                                    " When 3 Then 1" & _
                                                    " Else 2" & _
                                                    " End As ID " & _
                                                    " From Goroh" & _
                                                    " Inner Join Onvan On GH_Code = O_Goroh " & _
                                                    " Inner Join SanadITM On SubString(Acc, 1, " & Acc & ") = O_Acc " & _
                                                    IIf(sDate = "", "", " Inner Join Sanad On Sanad.S_Sanad = SanadITM.S_Sanad ") & _
                                                    " Where GH_Kind in (3, 4) " & _
                                                    IIf(sDate <> "", "and S_Date <= " & sDate, "") & _
                                                    " Group By GH_Kind, SubString(Acc, 1, " & Acc & "), O_Acc, O_Goroh,O_Name, GH_Name " & _
                                                    " Union " & _
                                                    " Select O_Acc,O_Goroh, O_Name, GH_Name, Sum(Bed-Bes) As Mande, 3 As ID " & _
                                                    " From Onvan Inner Join Goroh On GH_Code = O_Goroh Inner Join SanadITM On Acc = O_Acc " & _
                                                    " Where O_Acc In ( Select Distinct A_Acc9 From Anbar) " & _
                                                    " Group By O_Acc,O_Goroh, O_Name, GH_Name " & _
                                                    " Union " & _
                                                    " Select O_Acc, O_Goroh,O_Name, GH_Name, " & _
                                                    "(Select Sum(" & IIf(rdbVazni.Checked, "dbo.AvgVazni", "dbo.GetLastKharid") & "(KM_Code, KM_Anbar,@DateTo) * dbo.GetMojodi(KM_Code, KM_Anbar, @DateTo)) From KalaM Join Anbar On A_Code = KM_Anbar Where A_Acc19 = O_Acc) As Mande, 4 As ID " & _
                                                    " From Anbar Join Onvan On O_Acc = A_Acc19 Join Goroh On GH_Code = O_Goroh " & _
                                                    " Group By O_Acc,O_Goroh, O_Name, GH_Name,O_Goroh ", DBYear)


            Dim dtb As New DataSet

            da.SelectCommand.CommandTimeout = 300
            ' Must be added unconditionally because branch three refers to @DateTo even when sDate
            ' is "".
            da.SelectCommand.Parameters.Add("@DateTo", SqlDbType.VarChar).Value = txtDateTo.Text
            da.Fill(dtb)

            Dim drow As DataRow, Rows As DataRow()
            Try
                Rows = dtb.Tables(0).Select("ID = 4")

                For Each drow In Rows
                    ' Branch three's subquery gives NULL for accounts with no KalaM rows. The
                    ' DBNull check lets the loop skip those rows instead of throwing and leaving
                    ' later rows unnegated.
                    If Not IsDBNull(drow("Mande")) AndAlso drow("Mande") > 0 Then

                        drow("Mande") *= -1

                    End If

                Next
            Catch ex As Exception

            End Try

            Dim PV As New CrystalDecisions.Shared.ParameterValues
            Dim PVal As New CrystalDecisions.Shared.ParameterDiscreteValue

            ' RadioButton4 picks rptMisSodZianOnTime; otherwise rptMisSodZianOnTimeG is used. Both
            ' are handled as a ReportDocument, so the binding code below works for either.
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(RadioButton4.Checked, CType(New rptMisSodZianOnTime, CrystalDecisions.CrystalReports.Engine.ReportDocument), New rptMisSodZianOnTimeG)
            rpt.Database.Tables(0).SetDataSource(dtb.Tables(0))

            ' Each parameter is filled the same way: set the value on the shared PVal, add it to
            ' PV, then apply PV to the named field. The order is fixed, so each field is applied
            ' right after its value is set.
            PVal.Value = KindVahed.K_Float
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(PV)

            ' Sends the typed date, or "" when the box still holds an underscore, matching the
            ' rule used for sDate.
            PVal.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(PV)

            PVal.Value = clsGeneralModule.DateTime()
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(PV)

            PVal.Value = "گزارش سود و زیان بر اساس کد "
            ' The header text ends with one of three fixed words chosen by the same radio buttons
            ' that set the code length.
            PVal.Value &= IIf(rbKol.Checked, "کل", IIf(rbMon.Checked, "معین", "تفصیلی"))
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("Sharh").ApplyCurrentValues(PV)

            ' The company name is printed only when PM_Title in Prn_Msg.rowAcc is true; otherwise
            ' a single space is sent.
            PVal.Value = If(Prn_Msg.rowAcc.Item("PM_Title") = True, sysLogin.CompanyName, " ")
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(PV)

            ' PM_up_Yes decides whether the PM_up_txt text or a single space fills pvBalanevis.
            PVal.Value = If(Prn_Msg.rowAcc.Item("PM_up_Yes") = True, Prn_Msg.rowAcc.Item("PM_up_txt"), " ")
            PV.Add(PVal)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(PV)

            Dim f As New sysViewReport("")
            f.CrView.ReportSource = rpt
            f.Text = "گزارش سود و زیان لحظه ای"

            ' Ends the loading item before the non-modal Show, so the form is ready for another
            ' run while the viewer stays open.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            f.Show()
            f = Nothing

        Catch ex As Exception
            ' Even on failure, the loading item is ended and indxRpt is reset; without this, the
            ' guard in btnPrint_Click would block every later click.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

        ' Runs after both the success and error paths.
        newThread = Nothing

    End Sub

    ''' <summary>
    ''' Has no body; RadioButton1 is not read anywhere in this class.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Has no body; RadioButton2 is not read anywhere in this class.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Does nothing on load; the controls are read only when OpenReport builds the query.
    ''' </summary>
    Private Sub misRptSodZianOnTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
