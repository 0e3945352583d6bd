Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Class_Library.Functions


Partial Public Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the SQL text for the report kind in cName from the form's filter controls. Each
    ''' optional filter is added only when its control holds something: text boxes when not empty,
    ''' and date boxes only when their text contains no underscore, so a date still showing
    ''' placeholder underscores adds no bound. Several branches first build a clause list in which
    ''' every piece ends in " and ", then cut the tail off with Substring. The cut is 4 or 5
    ''' characters, depending on whether the list starts with " and " or "Where".
    ''' </summary>
    Private Function GetCommandText() As String


        ' Each Case returns its own complete statement. cName decides which one, so it must be set
        ' before this is called.
        Select Case cName
            Case RptName.RptMizanForosh
                Dim s As String, sWhere As String
                ' Starts with " and " because it is appended after the fixed "Where F_Kind in(6,
                ' 10)" condition. Numeric values pass through SqlNum, and single quotes in the
                ' dates are doubled. The customer filter is switched on by txtMoshtari having
                ' text, but it takes its value from cmbMoshtari.
                sWhere = " and " & _
                          IIf(cmbAnbar.Text <> "", " F_Anbar = " & SqlNum(cmbAnbar.Text) & " and ", "") & _
                          IIf(txtMoshtari.Text <> "", " F_Moshtari = " & SqlNum(cmbMoshtari.Text) & " and ", "") & _
                          IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= '" & txtDateFrom.Text.Replace("'", "''") & "' and ", "") & _
                          IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= '" & txtDateTo.Text.Replace("'", "''") & "' and ", "") & _
                          IIf(txtFromGrp.Text <> "", " K_Goroh >= " & SqlNum(txtFromGrp.Text) & " and ", "") & _
                          IIf(txtToGrp.Text <> "", " K_Goroh <= " & SqlNum(txtToGrp.Text) & " and ", "") & _
                          IIf(txtFromKala.Text <> "", " K_Code >= " & SqlNum(txtFromKala.Text) & " and ", "") & _
                          IIf(txtToKala.Text <> "", " K_Code <= " & SqlNum(txtToKala.Text) & " and ", "")

                ' Nets kind 10 lines against kind 6 lines for each item: kind 10 adds, kind 6
                ' subtracts, and any other kind adds 0. Example: an item with a kind 10 line of 5
                ' × 200 and a kind 6 line of 2 × 200 gets SumRial 1000 − 400 = 600 and NumForoosh
                ' 5 − 2 = 3. Substring(0, Len − 4) strips the trailing "and ", so " and  F_Anbar =
                ' 3 and " becomes " and  F_Anbar = 3 ". With no filters, only a blank is left.
                ' SumAvg is a constant 0 column.
                s = " Select Distinct K_Code as Code, K_Name as Name, K_Vahed, 0 AS SumAvg " & _
                " ,Sum((Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - (Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) as SumRial, " & _
                "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) AS NumForoosh  " & _
                "From Kala Join Factor2 On FK_Kala = K_Code Join Factor1 On F_Factor = FK_Factor  Where F_Kind in(6, 10) " & sWhere.Substring(0, Len(sWhere) - 4) & _
                                " Group By K_Code, K_Name, K_Vahed Order By K_Code "
                Return s

            ' Adds one correlated subquery per month for each item, summing quantity on kind 10
            ' factors into Num1..Num12. The month is the two characters at position 6 of F_Date,
            ' compared with SetCode(i, 2); for F_Date "1402/03/15", SubString(F_Date, 6, 2) is
            ' "03". A month with no matching lines yields NULL, not 0.
            Case RptName.RptMISForosh, RptName.RptDiffKhridFrshPishbini
                Dim s As String
                Dim i As Integer
                s = "Select K_Code, K_Name, "
                For i = 1 To 12
                    ' The store and date filters are repeated inside every subquery, because the
                    ' outer query reads Kala only and has no factor columns to filter on.
                    s += "(Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 10" & _
                        " and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, "and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, "and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") AS 'Num" & i & "', "
                Next i
                ' Only RptDiffKhridFrshPishbini adds the kind 1 columns NumKh1..NumKh12. The two
                ' reports sharing this branch therefore return different column sets.
                If cName = RptName.RptDiffKhridFrshPishbini Then
                    For i = 1 To 12
                        s += "(Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = 1" & _
                        " and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, "and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, "and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") AS 'NumKh" & i & "', "
                    Next i
                End If
                ' Each loop pass ends with ", ", and this K_FMonth1..K_FMonth12 list supplies the
                ' column that follows the last comma. An item is kept only if at least one
                ' K_FMonth value is not null and it appears on some factor of kind 10 (kind 1 or
                ' 10 for RptDiffKhridFrshPishbini). The group and code ranges filter Kala
                ' directly.
                s += " K_FMonth1, K_FMonth2, K_FMonth3, K_FMonth4, K_FMonth5, K_FMonth6, K_FMonth7, K_FMonth8, K_FMonth9, K_FMonth10, K_FMonth11, K_FMonth12 FROM Kala " & _
                " Where not ( K_FMonth1 is null and K_FMonth2 is null and K_FMonth3 is null and K_FMonth4 is null and K_FMonth5 is null and K_FMonth6 is null and K_FMonth7 is null and K_FMonth8 is null and K_FMonth9 is null and K_FMonth10 is null and K_FMonth11 is null and K_FMonth12 is null) " & _
                " and K_Code In (Select Distinct FK_Kala From Factor1 Join Factor2 On FK_Factor = F_Factor Where F_Kind " & IIf(cName = RptName.RptDiffKhridFrshPishbini, "in (1,10)", "= 10") & ") " & _
                        IIf(txtFromGrp.Text <> "", " and K_Goroh >= " & txtFromGrp.Text, "") & _
                        IIf(txtToGrp.Text <> "", " and K_Goroh <= " & txtToGrp.Text, "") & _
                        IIf(txtFromKala.Text <> "", " and K_Code >= " & txtFromKala.Text, "") & _
                        IIf(txtToKala.Text <> "", " and K_Code <= " & txtToKala.Text, "") & _
                        " Order By K_Code"
                Return s

            ' Same monthly layout for a single factor kind: 10 for RptFMonth, 1 for RptKhMonth.
            ' Num1..Num12 hold quantities and Mab1..Mab12 hold amounts.
            Case RptName.RptKhMonth, RptName.RptFMonth
                Dim s As String
                Dim i As Integer
                s = "Select K_Code, K_Name, "
                For i = 1 To 12
                    s += "(Select SUM(FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = " & IIf(cName = RptName.RptFMonth, 10, 1) & _
                        " and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, "and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, "and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") AS 'Num" & i & "', "
                Next i
                ' Uses exactly the same filters as the quantity loop, so MabN and NumN cover the
                ' same factor lines for a month. Change both loops together.
                For i = 1 To 12
                    s += "(Select SUM(FK_Mab*FK_Num) AS Num From Factor2 Join Factor1 ON FK_Factor = F_Factor Where F_Kind = " & IIf(cName = RptName.RptFMonth, 10, 1) & _
                        " and K_Code = FK_Kala and SubString(F_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                        IIf(cmbAnbar.Text <> "", "and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, "and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, "and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") AS 'Mab" & i & "', "
                Next i
                ' K_Vahed closes the column list after the two loops. The K_FMonth not-null test
                ' also applies here, so an item with all twelve K_FMonth values null is left out
                ' even when it has factors of the chosen kind.
                s += " K_Vahed FROM Kala " & _
                " Where not ( K_FMonth1 is null and K_FMonth2 is null and K_FMonth3 is null and K_FMonth4 is null and K_FMonth5 is null and K_FMonth6 is null and K_FMonth7 is null and K_FMonth8 is null and K_FMonth9 is null and K_FMonth10 is null and K_FMonth11 is null and K_FMonth12 is null) " & _
                " and K_Code In (Select Distinct FK_Kala From Factor1 Join Factor2 On FK_Factor = F_Factor Where F_Kind = " & IIf(cName = RptName.RptFMonth, 10, 1) & ") " & _
                        IIf(txtFromGrp.Text <> "", " and K_Goroh >= " & txtFromGrp.Text, "") & _
                        IIf(txtToGrp.Text <> "", " and K_Goroh <= " & txtToGrp.Text, "") & _
                        IIf(txtFromKala.Text <> "", " and K_Code >= " & txtFromKala.Text, "") & _
                        IIf(txtToKala.Text <> "", " and K_Code <= " & txtToKala.Text, "") & _
                        " Order By K_Code"
                Return s

            ' One row per customer, from factor lines of kinds 10 and 6 netted as in
            ' RptMizanForosh. MaxMandeHsb is a constant: SqlNum(txtMande.Text), or 1 when the box
            ' is empty, and non-numeric text becomes 0. MandeHsb sums Bed − Bes of Sanad rows on
            ' the customer's M_Acc within the date range. SumHazine1 and SumHazine2 sum kind 6
            ' payment lines whose P2_Acc or P2_Acc2 equals M_Acc. M_Acc is in the Group By so
            ' these correlated subqueries can use it. In this branch the code range tests M_Code,
            ' cmbAnbar tests FK_Kala, and the customer choice tests F_porsant.
            Case RptName.RptMISHsbPrsn
                Return "Select M_Code, M_Name, M_Atbar, Sum( " & _
                    "(Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - " & _
                    "(Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) As SumForosh, " & _
                    IIf(txtMande.Text = "", 1, SqlNum(txtMande.Text)) & _
                    " AS MaxMandeHsb, " & _
                    "(SELECT Sum(Bed-Bes) From Sanad Join SanadITM On Sanad.S_Sanad = SanadITM.S_Sanad Where Acc = M_Acc " & _
                    IIf(InStr(txtDateFrom.Text, "_") = 0, "and S_Date >= '" & txtDateFrom.Text & "'", "") & _
                    IIf(InStr(txtDateTo.Text, "_") = 0, "and S_Date <= '" & txtDateTo.Text & "'", "") & _
                    " ) As MandeHsb, " & _
                    "0 AS SumHazine, " & _
                    "(Select Sum(P2_Mab) From Payment1 Join Payment2 On P2_Kind = P1_Kind and P1_No = P2_No Where P1_Kind = 6 and P2_Acc = M_Acc) As SumHazine1, " & _
                    "(Select Sum(P2_Mab) From Payment1 Join Payment2 On P2_Kind = P1_Kind and P1_No = P2_No Where P1_Kind = 6 and P2_Acc2 = M_Acc ) AS SumHazine2, " & _
                    " dbo.GetLastDateForoshMoshtar(M_Code) as lastDateFaktor,dbo.GetLastDateForoshMoshtarfactor(M_Code) as  lastNoFaktor " & _
                    "From Factor1 Join Factor2 On F_Factor = FK_Factor Join Moshtari On M_Code = F_Moshtari Join GorohM On M_Goroh= GM_Code " & _
                    " Where F_Kind In (10, 6) " & _
                    IIf(txtMoshtari.Text <> "", " and F_porsant = " & cmbMoshtari.Text, "") & _
                    IIf(InStr(txtDateFrom.Text, "_") = 0, "and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                    IIf(InStr(txtDateTo.Text, "_") = 0, "and F_Date <= '" & txtDateTo.Text.Replace("'", "''") & "'", "") & _
                    IIf(txtFromGrp.Text <> "", "and M_Goroh >= " & txtFromGrp.Text, "") & _
                    IIf(txtToGrp.Text <> "", "and M_Goroh <= " & txtToGrp.Text, "") & _
                    IIf(txtFromKala.Text <> "", "and M_Code >= " & txtFromKala.Text, "") & _
                    IIf(txtToKala.Text <> "", "and M_Code<= " & txtToKala.Text, "") & _
                    IIf(cmbAnbar.Text <> "", "and FK_Kala = " & cmbAnbar.Text, "") & _
                    "Group By M_Code, M_Name, M_Acc, M_Atbar " & _
                    "Order By M_Code"

            ' sWhere begins with "Where" and every clause ends in " and ", so Substring(0, Length
            ' − 5) removes the final " and ". Example: "Where K_Code >= 5 and " becomes "Where
            ' K_Code >= 5". With no filters sWhere is just "Where"; its length of 5 cuts it to an
            ' empty string, and the query has no Where clause.
            Case RptName.RptKharidForosh
                Dim sWhere As String
                sWhere = "Where" & _
                       IIf(cmbAnbar.Text <> "", " KM_Anbar = " & cmbAnbar.Text & " and ", "") & _
                       IIf(txtFromGrp.Text <> "", " K_Goroh >= " & txtFromGrp.Text & " and ", "") & _
                       IIf(txtToGrp.Text <> "", " K_Goroh <= " & txtToGrp.Text & " and ", "") & _
                       IIf(txtFromKala.Text <> "", " K_Code >= " & txtFromKala.Text & " and ", "") & _
                       IIf(txtToKala.Text <> "", " K_Code <= " & txtToKala.Text & " and ", "")

                ' Four correlated sums per item: purchase and sale quantities (kinds 1 and 10) and
                ' their amounts. KalaM is joined so the store filter can test KM_Anbar. The Having
                ' clause repeats the four subqueries and keeps an item when any of them is above
                ' zero. An item with no factors in range gets NULL from all four, which never
                ' passes > 0, so it is dropped. NumP is a constant 0.
                Return "Select Distinct K_Code, K_Name, K_Vahed, 0 As NumP, " & _
                "(Select Sum(FK_Num) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 1 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") As NumKharid, " & _
                 "(Select Sum(FK_Num) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") As NumForoshd, " & _
                "(Select Sum(FK_Num * FK_Mab) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 1 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") As SumKharid, " & _
                "(Select Sum(FK_Num * FK_Mab) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") As SumForosh " & _
                "From Kala Join KalaM On K_Code = KM_Code " & sWhere.Substring(0, sWhere.Length - 5) & _
                "Group By K_Code, K_Name, K_Vahed Having " & _
                "(Select Sum(FK_Num) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 1 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") > 0 or " & _
                "(Select Sum(FK_Num) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") > 0 or " & _
                "(Select Sum(FK_Num * FK_Mab) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 1 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") > 0 or " & _
                "(Select Sum(FK_Num * FK_Mab) From Factor1 Join Factor2 ON F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code " & _
                        IIf(cmbAnbar.Text <> "", " and F_Anbar = " & cmbAnbar.Text, "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= '" & txtDateFrom.Text & "'", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= '" & txtDateTo.Text & "'", "") & _
                        ") > 0 " & _
                " Order By K_Code "

            ' Net sales per item, netted as in RptMizanForosh with the same " and " prefix and Len
            ' − 4 trim. Here the code range tests FK_Kala rather than K_Code, and values are not
            ' passed through SqlNum.
            Case RptName.RptSodKala
                Dim s As String, s2 As String
                s2 = " and " & _
                      IIf(cmbAnbar.Text <> "", " F_Anbar = " & cmbAnbar.Text & " and ", "") & _
                      IIf(txtFromGrp.Text <> "", " K_Goroh >= " & txtFromGrp.Text & " and ", "") & _
                      IIf(txtToGrp.Text <> "", " K_Goroh <= " & txtToGrp.Text & " and ", "") & _
                      IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= '" & txtDateFrom.Text & "' and ", "") & _
                      IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= '" & txtDateTo.Text & "' and ", "") & _
                      IIf(txtFromKala.Text <> "", " FK_Kala >= " & txtFromKala.Text & " and ", "") & _
                      IIf(txtToKala.Text <> "", " FK_Kala <= " & txtToKala.Text & " and ", "")

                ' Sort order follows the radio buttons: rdb1 sorts by code, rdb3 by net quantity
                ' descending, and any other choice by name. SumVarede is a constant 0.
                s = "Select Distinct K_Code As Code, K_Name, K_Vahed, 0 As SumVarede, " & _
                       "Sum((Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - (Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) As SumForosh, " & _
                       "Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) As NumForoosh " & _
                       "From Kala Join Factor2 On FK_Kala = K_Code Join Factor1 On F_Factor = FK_Factor  Where F_Kind In (6, 10) " & _
                        s2.Substring(0, Len(s2) - 4) & _
                       " Group By K_Code, K_Name, K_Vahed Order By " & IIf(rdb1.Checked, "K_Code", IIf(rdb3.Checked, "NumForoosh  Desc", "K_Name"))

                Return s

            ' Order lines from Sefaresh1 and Sefaresh2 with their item, using the " and " prefix
            ' and Len − 4 trim. The seller filter is a LIKE match on any part of S1_Foroshande,
            ' with single quotes doubled.
            Case RptName.RptSefareshKala
                Dim s As String, sWhere As String
                sWhere = " and " & _
                      IIf(InStr(txtDateFrom.Text, "_") = 0, " S1_Date >= '" & txtDateFrom.Text & "' and ", "") & _
                      IIf(InStr(txtDateTo.Text, "_") = 0, " S1_Date <= '" & txtDateTo.Text & "' and ", "") & _
                      IIf(txtForoshande.Text <> "", " S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%' and ", "") & _
                      IIf(txtFromGrp.Text <> "", " K_Goroh >= " & txtFromGrp.Text & " and ", "") & _
                      IIf(txtToGrp.Text <> "", " K_Goroh <= " & txtToGrp.Text & " and ", "") & _
                      IIf(txtFromKala.Text <> "", " K_Code >= " & txtFromKala.Text & " and ", "") & _
                      IIf(txtToKala.Text <> "", " K_Code <= " & txtToKala.Text & " and ", "")

                ' Each run lists one S2_Kind only: rdb1 gives 0, rdb2 gives 1, and otherwise 2.
                ' KindName maps 0 and 1 to their own fixed labels and every other value to a
                ' third.
                s = "Select K_Code, K_Name, K_Vahed, S2_Num, S1_Date, " & _
                        "Case S2_Kind When 0 Then 'انجام نشده' When 1 Then 'در حین انجام' Else 'انجام شده' End As KindName, S1_Foroshande " & _
                        "From Sefaresh1 Join Sefaresh2 On S1_No = S2_no Join Kala On S2_Kala = K_Code " & _
                        "Where S2_Kind = " & IIf(rdb1.Checked, "0", IIf(rdb2.Checked, "1", "2")) & sWhere.Substring(0, Len(sWhere) - 4) & _
                        " Order By K_Code"
                Return s

            ' Month-by-month order totals per item. sWhere uses the "Where" prefix and Length − 5
            ' trim, so with no filters the outer query has no Where clause.
            Case RptName.RptSefareshMonth
                Dim s As String, sWhere As String
                sWhere = "Where" & _
                      IIf(InStr(txtDateFrom.Text, "_") = 0, " S1_Date >= '" & txtDateFrom.Text & "' and ", "") & _
                      IIf(InStr(txtDateTo.Text, "_") = 0, " S1_Date <= '" & txtDateTo.Text & "' and ", "") & _
                      IIf(txtForoshande.Text <> "", " S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%' and ", "") & _
                      IIf(txtFromGrp.Text <> "", " K_Goroh >= " & txtFromGrp.Text & " and ", "") & _
                      IIf(txtToGrp.Text <> "", " K_Goroh <= " & txtToGrp.Text & " and ", "") & _
                      IIf(txtFromKala.Text <> "", " K_Code >= " & txtFromKala.Text & " and ", "") & _
                      IIf(txtToKala.Text <> "", " K_Code <= " & txtToKala.Text & " and ", "")

                Dim i As Integer
                s = "Select Distinct K_Code, K_Name, K_Vahed,"
                ' Four columns per month, sharing the date and seller filters; the group and item
                ' ranges are applied only by the outer Where. CntN is all ordered quantity, and
                ' CntInAnjamN is kind 1 quantity. CntAnjamnashodeN is kind 0 quantity plus what is
                ' still open on kind 2 lines (S2_Num − S2_Num2). CntAnjamN is kind 2 S2_Num2. The
                ' two parts of CntAnjamnashodeN each turn NULL into 0, so a missing part cannot
                ' make the sum NULL. Example: a kind 0 total of 4 and a kind 2 line of 10 with
                ' S2_Num2 7 give 4 + 3 = 7, and CntAnjam is 7.
                For i = 1 To 12
                    s += "(Select Sum(S2_Num) From Sefaresh1 Join Sefaresh2 On S1_No = S2_No Where S2_Kala = K_Code" & _
                           " and SubString(S1_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                           IIf(InStr(txtDateFrom.Text, "_") = 0, " and S1_Date >= '" & txtDateFrom.Text & "'", "") & _
                           IIf(InStr(txtDateTo.Text, "_") = 0, " and S1_Date <= '" & txtDateTo.Text & "'", "") & _
                           IIf(txtForoshande.Text <> "", " and S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%' ", "") & ") AS 'Cnt" & i & "', " & _
                           "(Select Case When Sum(S2_Num) is Null Then 0 Else Sum(S2_Num) End From Sefaresh1 Join Sefaresh2 On S1_No = S2_No " & _
                           "Where S2_Kind = 0 and S2_Kala = K_Code and SubString(S1_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                           IIf(InStr(txtDateFrom.Text, "_") = 0, " and S1_Date >= '" & txtDateFrom.Text & "'", "") & _
                           IIf(InStr(txtDateTo.Text, "_") = 0, " and S1_Date <= '" & txtDateTo.Text & "'", "") & _
                           IIf(txtForoshande.Text <> "", " and S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%'", "") & ") + " & _
                           "(Select Case When Sum(S2_Num-S2_Num2) is Null Then 0 Else Sum(S2_Num-S2_Num2) End From Sefaresh1 Join Sefaresh2 On S1_No = S2_No " & _
                           "Where S2_Kind = 2 and S2_Kala = K_Code and SubString(S1_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                           IIf(InStr(txtDateFrom.Text, "_") = 0, " and S1_Date >= '" & txtDateFrom.Text & "'", "") & _
                           IIf(InStr(txtDateTo.Text, "_") = 0, " and S1_Date <= '" & txtDateTo.Text & "'", "") & _
                           IIf(txtForoshande.Text <> "", " and S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%'", "") & ") AS 'CntAnjamnashode" & i & "', " & _
                            "(Select Sum(S2_Num) From Sefaresh1 Join Sefaresh2 On S1_No = S2_No " & _
                           "Where S2_Kind = 1 and S2_Kala = K_Code and SubString(S1_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                           IIf(InStr(txtDateFrom.Text, "_") = 0, " and S1_Date >= '" & txtDateFrom.Text & "'", "") & _
                           IIf(InStr(txtDateTo.Text, "_") = 0, " and S1_Date <= '" & txtDateTo.Text & "'", "") & _
                           IIf(txtForoshande.Text <> "", " and S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%'", "") & ") AS 'CntInAnjam" & i & "', " & _
                            "(Select Sum(S2_Num2) From Sefaresh1 Join Sefaresh2 On S1_No = S2_No " & _
                           "Where S2_Kind = 2 and S2_Kala = K_Code and SubString(S1_Date, 6, 2) = '" & SetCode(i, 2) & "' " & _
                           IIf(InStr(txtDateFrom.Text, "_") = 0, " and S1_Date >= '" & txtDateFrom.Text & "'", "") & _
                           IIf(InStr(txtDateTo.Text, "_") = 0, " and S1_Date <= '" & txtDateTo.Text & "'", "") & _
                           IIf(txtForoshande.Text <> "", " and S1_Foroshande Like '%" & txtForoshande.Text.Replace("'", "''") & "%'", "") & ") AS 'CntAnjam" & i & "', "
                Next
                ' K_Goroh takes the place after the loop's trailing comma. Outer rows come from
                ' order lines joined to Kala, and Distinct folds them into one row per item, since
                ' every selected column depends only on the item.
                s += "K_Goroh " & _
                        "From Sefaresh1 Join Sefaresh2 On S1_No = S2_no Join Kala On S2_Kala = K_Code " & sWhere.Substring(0, sWhere.Length - 5) & _
                        " Order By K_Code"
                Return s

            ' Compares kind 10 monthly sales between the databases "FentedorACC" & dbName1 and
            ' "FentedorACC" & dbName2, using database-qualified names (db..table). The text holds
            ' two Select statements separated by ";", so it returns two result sets, tagged in
            ' YearM with year1 and year2.
            Case RptName.RptDiffForsoh
                Dim s As String, sWhere As String
                ' Filters only Kala rows in both statements. The Length − 5 trim works as in
                ' RptKharidForosh: with no filters, there is no Where clause.
                sWhere = "Where" & _
                         IIf(txtFromGrp.Text <> "", " K_Goroh >= " & txtFromGrp.Text & " and ", "") & _
                         IIf(txtToGrp.Text <> "", " K_Goroh <= " & txtToGrp.Text & " and ", "") & _
                         IIf(txtFromKala.Text <> "", " K_Code >= " & txtFromKala.Text & " and ", "") & _
                         IIf(txtToKala.Text <> "", " K_Code <= " & txtToKala.Text & " and ", "")

                Dim i As Integer
                s = "Select Distinct K_Code , K_Name, " & year1 & " As YearM, "
                ' First-year columns are named Num1 followed by SetCode(i, 2). The optional
                ' customer filter on F_Moshtari applies inside each month's subquery.
                For i = 1 To 12
                    s += "(Select Sum(FK_Num) From FentedorACC" & dbName1 & "..Factor2 Join FentedorACC" & dbName1 & _
                         "..Factor1 On F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code and SubString(F_Date, 6, 2) = '" & _
                         SetCode(i, 2) & "' " & _
                         IIf(txtMoshtari.Text <> "", "and F_Moshtari = " & cmbMoshtari.Text, "") & ") As Num1" & _
                         SetCode(i, 2) & ", "
                Next i
                ' Ends the first statement with K_Vahed and its Where clause, then starts the
                ' second statement after the ";".
                s += "K_Vahed From FentedorACC" & dbName1 & "..KalaM Join FentedorACC" & dbName1 & "..Kala On K_Code = KM_Code " & sWhere.Substring(0, sWhere.Length - 5) & _
                     "; Select Distinct K_Code , K_Name, " & year2 & " As YearM, "
                ' Second-year columns use the prefix Num2, so the two result sets have different
                ' column names.
                For i = 1 To 12
                    s += "(Select Sum(FK_Num) From FentedorACC" & dbName2 & "..Factor2 Join FentedorACC" & dbName2 & _
                         "..Factor1 On F_Factor = FK_Factor Where F_Kind = 10 and FK_Kala = K_Code and SubString(F_Date, 6, 2) = '" & _
                         SetCode(i, 2) & "' " & _
                         IIf(txtMoshtari.Text <> "", "and F_Moshtari = " & cmbMoshtari.Text, "") & ") As Num2" & _
                         SetCode(i, 2) & ", "
                Next i
                s += "K_Vahed From FentedorACC" & dbName2 & "..KalaM Join FentedorACC" & dbName2 & "..Kala On K_Code = KM_Code " & sWhere.Substring(0, sWhere.Length - 5)
                Return s

            ' Any other report kind gets an empty string instead of an exception.
            Case Else
                Return ""

        End Select

    End Function

    ''' <summary>
    ''' Turns text into a SQL number literal. Val reads the leading numeric part, with '.' as the
    ''' decimal point, and gives 0 when there is none. Invariant culture keeps '.' in the output
    ''' whatever the machine's locale. Examples: "12abc" gives "12", "" gives "0", "3.5" gives
    ''' "3.5". In this file it is used by RptMizanForosh and for MaxMandeHsb.
    ''' </summary>
    Private Function SqlNum(ByVal s As String) As String
        Return Val(s).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
