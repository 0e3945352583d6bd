Imports انبار

''' <summary>
''' The MIS, period and stock reports (J141-J162) through their forms on the documents
''' Part001.SeedStock puts in.
''' </summary>
Public Class MisReportsTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
    End Sub

    ''' <summary>
    ''' Run applies fill to the form through RunReport, then ReportData takes the report's table at
    ''' index table. Everything runs on the UI thread, which hands back the DataTable.
    ''' </summary>
    Private Shared Function Run(ByVal f As Form, ByVal fill As Action(Of Form), Optional ByVal table As Integer = 0) As DataTable
        Return UI.Run(Function() ReportData(RunReport(f, fill), table))
    End Function

    ''' <summary>
    ''' Mis opens rptfrmStrMIS on one report. A fill of Nothing leaves the form's defaults in place.
    ''' </summary>
    Private Shared Function Mis(ByVal name As rptfrmStrMIS.RptName, Optional ByVal fill As Action(Of Form) = Nothing, Optional ByVal table As Integer = 0) As DataTable
        Return Run(New rptfrmStrMIS(name), fill, table)
    End Function

    <Fact>
    Public Sub J141_SalesVolume()
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptMizanForosh)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' The 10 sold of 71001 is its 8 sold in month 1 plus 2 more.
        Assert.Equal(10.0, Cell(dt, "Code", 71001, "NumForoosh"))
    End Sub

    <Fact>
    Public Sub J142_PersonAccounts()
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptMISHsbPrsn)
        ' One row for each of the two seeded persons.
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        ' sales to person 2 less the goods it returned: 12000 + 11000 - 2600
        Assert.Equal(20400.0, Cell(dt, "M_Code", 710002, "SumForosh"))
    End Sub

    <Fact>
    Public Sub J143_SalesAgainstForecast()
        ' Num1 is month 1's sales of 71001 (8), shown against its forecast K_FMonth1 (5).
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptMISForosh)
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(8.0, Cell(dt, "K_Code", 71001, "Num1"))
        Assert.Equal(5.0, Cell(dt, "K_Code", 71001, "K_FMonth1"))
    End Sub

    <Fact>
    Public Sub J144_PurchaseAndSalesStatus()
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptKharidForosh)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        Assert.Equal(20.0, Cell(dt, "K_Code", 71001, "NumKharid"))
        Assert.Equal(10.0, Cell(dt, "K_Code", 71001, "NumForoshd"))
    End Sub

    <Fact>
    Public Sub J145_ProfitPerItem()
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptSodKala)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' The 15200 is the 12000 for the 8 sold in month 1 plus 3200 for the other 2.
        Assert.Equal(15200.0, Cell(dt, "Code", 71001, "SumForosh"))
    End Sub

    <Fact>
    Public Sub J146_SalesOfTwoYears()
        ' the year 1404 made as «ایجاد سال مالی» makes it; in each year a good sold only in month 10
        DropYear1404()
        ' DropYear1404 runs first, so each run creates and registers the year database afresh.
        Db.Execute("FentedorMain", "Exec sys_CreateDB 'FentedorACC14041'; Exec sys_Ins2Year 1, 1404, '1404/01/01', '1404/12/29', 1, 'FentedorACC14041'")
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (72002, 72, N'کالای آزمون چهار', N'عدد'); Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj) Values (72002, 72, 0)")
        Doc(9, 4, 10, "1403/10/05", 72, 710001, New Object() {72002, 3, 950})
        ' In the second year, item 72003 is sold on one line of 4 at 950, so F_Mab and F_MabKol
        ' are both 3800.
        Db.Execute("FentedorACC14041", "Insert Into GorohK Values (72, N'گروه آزمون ب', 1, 1, 0); Insert Into Anbar (A_Code, A_Name, A_Flag) Values (72, N'انبار آزمون دو', 1); " & _
                   "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (72003, 72, N'کالای سال دوم', N'عدد'); Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj) Values (72003, 72, 0); " & _
                   "Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date, F_Anbar, F_Mrkaz, F_Mab, F_MabKol, F_User, F_DateU, F_TimeU, F_Print) Values (1, 1, 10, '1404/10/05', 72, 1, 3800, 3800, 1, '1404/10/05', '10:00:00', 0); " & _
                   "Insert Into Factor2 (FK_Factor, FK_Radif, FK_Kala, FK_Num, FK_Mab) Values (1, 1, 72003, 4, 950)")
        ' txtYear2 names the year that the report compares with the current one.
        Dim second As Action(Of Form) = Sub(f) SetText(f, "txtYear2", "1404")
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptDiffForsoh, second)
        ' Table 1 of the same report holds the second year's rows.
        Dim other As DataTable = Mis(rptfrmStrMIS.RptName.RptDiffForsoh, second, 1)
        ' The year is dropped before the asserts, so a failing assert does not leave its database
        ' behind.
        DropYear1404()
        Assert.True(dt.Rows.Count = 4, Dump(dt))
        Assert.Equal(3.0, Cell(dt, "K_Code", 72002, "Num110"))
        Assert.True(other.Rows.Count = 1, Dump(other))
        Assert.Equal(4.0, Cell(other, "K_Code", 72003, "Num210"))
    End Sub

    Private Shared Sub DropYear1404()
        Db.Execute("FentedorMain", "Delete From SysYear Where Y_Year = 1404")
        ' The drop runs only if the database exists, so the first run and reruns both pass
        ' through.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = 'FentedorACC14041'")) > 0 Then Db.Execute("FentedorMain", "Drop Database FentedorACC14041")
    End Sub

    <Fact>
    Public Sub J147_J148_Orders()
        Exec("Insert Into Sefaresh1 (S1_No, S1_Mrkaz, S1_Date, S1_Kind, S1_User) Values (1, 1, '1403/02/01', 1, 1); " & _
             "Insert Into Sefaresh2 (S2_No, S2_Radif, S2_Kala, S2_Num, S2_Num2, S2_Kind) Values (1, 1, 71001, 30, 0, 0); " & _
             "Insert Into Sefaresh2 (S2_No, S2_Radif, S2_Kala, S2_Num, S2_Num2, S2_Kind, S2_DateR) Values (1, 2, 71002, 12, 12, 2, '1403/02/20')")
        ' orders not yet done: 30 of goods 1
        Dim dt As DataTable = Mis(rptfrmStrMIS.RptName.RptSefareshKala)
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        Assert.Equal(30.0, Cell(dt, "K_Code", 71001, "S2_Num"))
        ' both orders in the second month, goods 2 done
        Dim m As DataTable = Mis(rptfrmStrMIS.RptName.RptSefareshMonth)
        Assert.True(m.Rows.Count = 2, Dump(m))
        Assert.Equal(30.0, Cell(m, "K_Code", 71001, "CntAnjamnashode2"))
        Assert.Equal(12.0, Cell(m, "K_Code", 71002, "CntAnjam2"))
    End Sub

    <Fact>
    Public Sub J149_J150_J151_MonthlyPurchasesAndSales()
        Dim both As DataTable = Mis(rptfrmStrMIS.RptName.RptDiffKhridFrshPishbini)
        Assert.Equal(20.0, Cell(both, "K_Code", 71001, "NumKh1"))
        Assert.Equal(8.0, Cell(both, "K_Code", 71001, "Num1"))
        Dim kh As DataTable = Mis(rptfrmStrMIS.RptName.RptKhMonth)
        Assert.Equal(20.0, Cell(kh, "K_Code", 71001, "Num1"))
        ' 24000 for the 20 bought gives 1200 each.
        Assert.Equal(24000.0, Cell(kh, "K_Code", 71001, "Mab1"))
        Dim fr As DataTable = Mis(rptfrmStrMIS.RptName.RptFMonth)
        Assert.Equal(8.0, Cell(fr, "K_Code", 71001, "Num1"))
        ' 12000 for the 8 sold gives 1500 each.
        Assert.Equal(12000.0, Cell(fr, "K_Code", 71001, "Mab1"))
    End Sub

    <Fact>
    Public Sub J152_MonthlySalesPerPerson()
        Dim dt As DataTable = Run(New rptfrmStrMISForoshPrsn(rptfrmStrMISForoshPrsn.RptName.RptForoshPrsn), Nothing)
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(12000.0, Cell(dt, "M_Code", 710002, "Mab1"))
    End Sub

    <Fact>
    Public Sub J153_SalesByRegion()
        ' Region 7 is recreated and set on both seeded persons, so the report gathers all their
        ' documents under one row.
        Exec("Delete From Mantagh Where Code_Mantagh = 7; Insert Into Mantagh Values (7, N'مرکز شهر'); Update Moshtari Set M_CodeMantagh = 7 Where M_Code In (710001, 710002)")
        Dim dt As DataTable = Run(New rptfrmStrMantagh, Nothing)
        ' every document of the two persons of the region
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        Assert.Equal(104300.0, Cell(dt, "Code_Mantagh", 7, "F_MabKol"))
    End Sub

    <Fact>
    Public Sub J155_Stock()
        ' stock on a typed date: goods 1 before its sale of 1403/02/05 and the transfer, goods 2 before its purchase
        Dim dt As DataTable = Run(New rptfrmStrMojodi, Sub(f)
                                                         Enter(f, "cmbAnbar", "71")
                                                         TypeIn(f, "txtDateTo", "1403/02/01")
                                                     End Sub)
        ' By the typed date, 71001 holds 10 opening plus 20 bought less the 8 of month 1: 22.
        Assert.Equal(22.0, Cell(dt, "KM_Code", 71001, "KM_Moj"))
        Assert.Equal(5.0, Cell(dt, "KM_Code", 71002, "KM_Moj"))
        ' the date left empty: up to the year's end
        dt = Run(New rptfrmStrMojodi, Sub(f) Enter(f, "cmbAnbar", "71"))
        Assert.True(dt.Rows.Count >= 2, Dump(dt))
        ' Up to the year's end, the 22 falls by the 2 sold later and the 5 transferred out: 15.
        Assert.Equal(15.0, Cell(dt, "KM_Code", 71001, "KM_Moj"))
        Assert.Equal(13.0, Cell(dt, "KM_Code", 71002, "KM_Moj"))
    End Sub

    <Fact>
    Public Sub J156_Turnover()
        Dim dt As DataTable = Run(New rptfrmStrPeriod, Sub(f) Enter(f, "cmbAnbar", "71"))
        ' goods 1 in warehouse 71: 10 opening, 20 in, 8 + 2 sold and 5 sent out, 15 left
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(20.0, Cell(dt, "Code", 71001, "NumV"))
        Assert.Equal(15.0, Cell(dt, "Code", 71001, "NumS"))
        Assert.Equal(21200.0, Cell(dt, "Code", 71001, "MabS"))
        Assert.Equal(15.0, Cell(dt, "Code", 71001, "NumAvg"))
        ' NumV of 71002 counts 10 bought plus 1 returned: 11.
        Assert.Equal(11.0, Cell(dt, "Code", 71002, "NumV"))
    End Sub

    <Fact>
    Public Sub J157_Commission()
        Dim dt As DataTable = Run(New rptfrmStrPorsant, Nothing)
        ' the sales invoices and the sales return
        Assert.True(dt.Rows.Count = 4, Dump(dt))
        ' The four amounts are 12000, 11000 and 5700 sold plus the 2600 return, which make 31300.
        Assert.Equal(31300.0, SumOf(dt, "F_Mab"))
    End Sub

    <Fact>
    Public Sub J158_StagnantGoods()
        Dim dt As DataTable = Run(New rptfrmStrRakedKala, Sub(f)
                                                            Enter(f, "cmbAnbar", "71")
                                                            ' txtDateFrom is the date after which a good must
                                                            ' have had no sale to count as stagnant.
                                                            SetText(f, "txtDateFrom", "1403/02/10")
                                                        End Sub)
        ' goods 1 and 2 were last sold on 1403/02/05
        Assert.True(dt.Rows.Count = 2, Dump(dt))
    End Sub

    <Fact>
    Public Sub J159_ProfitPerInvoice()
        Dim dt As DataTable = Run(New rptfrmStrSoodFactor, Nothing)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' invoice 1: 12000 less 8 at the weighted cost 1133.33; invoice 3: 5700 less 6 at 700
        Assert.Equal(2933.33, Cell(dt, "NoP", 1, "F_Sood"), 2)
        Assert.Equal(1500.0, Cell(dt, "NoP", 3, "F_Sood"), 2)
        ' up to a typed date: the invoice of 1403/03/01 is left out
        dt = Run(New rptfrmStrSoodFactor, Sub(f) TypeIn(f, "txtDateTo", "1403/02/05"))
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(2933.33, Cell(dt, "NoP", 1, "F_Sood"), 2)
    End Sub

    <Fact>
    Public Sub J160_ProfitAndLoss()
        Dim dt As DataTable = Run(New rptfrmStrSoodoZian, Sub(f) Enter(f, "cmbAnbar", "71"))
        ' goods 1: 10 sold for 15200 at a weighted cost of 1133.33
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(15200.0, Cell(dt, "Code", 71001, "SumRial"))
        Assert.Equal(10.0, Cell(dt, "Code", 71001, "NumForoosh"))
        ' 11333.33 is the 10 sold times the weighted cost 1133.33.
        Assert.Equal(11333.33, Cell(dt, "Code", 71001, "SumAvg"), 2)
    End Sub

    <Fact>
    Public Sub J162_IncomingAndOutgoing()
        Dim dt As DataTable = Run(New rptfrmStrVaredeSadere, Sub(f)
                                                               Enter(f, "txtAnbar1", "71")
                                                               ' CheckKinds is given 1 for lstVarede and 0 for
                                                               ' lstSadere, which chooses the kinds the report
                                                               ' counts.
                                                               CheckKinds(f, "lstVarede", 1)
                                                               CheckKinds(f, "lstSadere", 0)
                                                           End Sub)
        ' the three sales lines and the transfer out of warehouse 71
        Assert.True(dt.Rows.Count = 4, Dump(dt))
        ' The 18 is 8 + 2 + 3 sold plus the 5 transferred out of warehouse 71.
        Assert.Equal(18.0, SumOf(dt, "مقدار"))
    End Sub

End Class
