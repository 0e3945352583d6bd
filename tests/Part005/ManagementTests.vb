Imports Dundas.Charting.WinControl

''' <summary>
''' J501-J516, the management reports (مدیریت), opened from their menu leaves on documents of their
''' own: two ledger documents (expense 9702 against income 9701, 300,000 and 200,000 in Mehr 1403),
''' goods 24511/24512 of group 2451 in warehouse 2451 (a purchase, sales and a sales return),
''' receipts and payments, and cheques. Codes 245xx are this class's; everything is put back after.
''' </summary>
Public Class ManagementTests
    Implements IDisposable

    ''' <summary>
    ''' The program's current day, cut to its first ten characters. Cheque 24505010 is dated with
    ''' it, and J514 looks for it at the start of a dashboard line.
    ''' </summary>
    Private Shared ReadOnly Today As String = الماس.clsGeneralModule.sysInfo.today.Substring(0, 10)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this seeding runs before every test and
    ''' Dispose removes it afterwards. Every key lies in a 245xx range that Clean deletes.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        ' Cleaning first removes rows left by a run that ended before Dispose, so the inserts
        ' below do not hit existing keys.
        Clean()
        ' ledger
        PartUI.Exec("Insert Into Goroh (GH_Code, GH_Name, GH_Kind) Values (2451, N'درآمد آزمون', 3); Insert Into Goroh (GH_Code, GH_Name, GH_Kind) Values (2452, N'هزینه آزمون', 4)")
        ' Two intermediate accounts, each with one eight-digit sub-account. Documents post only to
        ' the sub-accounts, yet J502 and J515 expect the amounts under the four-digit codes.
        PartUI.Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('9701', N'درآمد فروش آزمون', 2451, 0); Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('97010001', N'فروش نقدی آزمون', 2451, 0); " & _
                   "Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('9702', N'هزینه اداری آزمون', 2452, 0); Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('97020001', N'آب و برق آزمون', 2452, 0)")
        ' Each document debits 97020001 and credits 97010001 by the same amount. Over both
        ' documents the income side therefore carries 500,000 credit and the expense side 500,000
        ' debit.
        Doc(2450501, "1403/07/05", 300000)
        Doc(2450502, "1403/07/20", 200000)
        ' goods
        PartUI.Exec("Insert Into GorohK (GK_Code, GK_Name) Values (2451, N'کالای مدیریت آزمون'); Insert Into Anbar (A_Code, A_Name, A_Flag) Values (2451, N'انبار مدیریت آزمون', 0)")
        ' 24511 gets both sale prices, 1800 and 1700, while 24512 gets only K_ForoshM. J513
        ' expects 1800 as the sale price.
        PartUI.Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_ForoshM, K_ForoshH) Values (24511, 2451, N'کالای مدیریت یک', N'عدد', 1800, 1700); " & _
                   "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_ForoshM) Values (24512, 2451, N'کالای مدیریت دو', N'عدد', 1000)")
        ' Opening stock in warehouse 2451 is five units of 24511 valued at 1000, and nothing of
        ' 24512. J511 counts these five units.
        PartUI.Exec("Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh) Values (24511, 2451, 5, 1000); Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh) Values (24512, 2451, 0, 0)")
        ' Both items share similarity group 2451, which is what makes J511 list 24512 next to
        ' 24511.
        PartUI.Exec("Insert Into GorohT (T_Code, T_Name) Values (2451, N'مشابه های آزمون'); Insert Into Tashaboh (T_Code, K_Code) Values (2451, 24511); Insert Into Tashaboh (T_Code, K_Code) Values (2451, 24512)")
        ' The asserted totals treat kind 1 as purchase, 10 as sale and 6 as sales return. 24511 is
        ' bought 10 at 1200 (12,000), sold 4 at 1500 and 2 at 1600, and 1 comes back at 1500.
        ' 24512 is sold 1 and then 2, both at 900.
        Factor(2450601, 1, "1403/02/10", 24511, 10, 1200)
        Factor(2450602, 10, "1403/02/20", 24511, 4, 1500)
        Factor(2450603, 10, "1403/03/05", 24511, 2, 1600, 24512, 1, 900)
        Factor(2450604, 6, "1403/03/06", 24511, 1, 1500)
        Factor(2450605, 10, "1403/03/25", 24512, 2, 900)
        ' persons, receipts and payments, cheques
        PartUI.Exec("Insert Into Moshtari (M_Code, M_Name, M_Log) Values (24505, N'صاحب چک آزمون', 1)")
        ' Kind 1 rows are receipts from person 24505, together 150,000. The kind 2 row is a
        ' payment of 70,000 to 97020001. All three share the month that J506 reads.
        PartUI.Exec("Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Moshtari, P1_Sum, P1_DateU, P1_TimeU) Values (1, 2450701, '1403/04/02', 24505, 100000, '1403/04/02', '10:00:00'); " & _
                   "Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Moshtari, P1_Sum, P1_DateU, P1_TimeU) Values (1, 2450702, '1403/04/28', 24505, 50000, '1403/04/28', '10:00:00'); " & _
                   "Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Acc2, P1_Sum, P1_DateU, P1_TimeU) Values (2, 2450703, '1403/04/10', '97020001', 70000, '1403/04/10', '10:00:00')")
        ' Kinds 1 and 6 split the cheques into two statuses that J512 and J516 count apart. On
        ' 97010001 there are 400,000 and 600,000 of kind 1 and 250,000 of kind 6. A further kind 6
        ' cheque of 120,000 on 97020001 takes Today through @p0.
        PartUI.Exec("Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name, C_Hesab) Values (24505001, '1403/08/12', '1', N'مرکزی', 400000, 1, N'چک یک', '97010001'); " & _
                   "Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name, C_Hesab) Values (24505002, '1403/08/14', '1', N'مرکزی', 600000, 1, N'چک دو', '97010001'); " & _
                   "Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name, C_Hesab) Values (24505003, '1403/08/12', '2', N'بازار', 250000, 6, N'چک سه', '97010001'); " & _
                   "Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name, C_Hesab) Values (24505010, @p0, '1', N'مرکزی', 120000, 6, N'چک امروز', '97020001')", Today)
        ' These are two movements of cheque 24505001. First a receipt from person 24505 with
        ' P2_KindC 1, then a kind 4 row with P2_KindC 2 against 97020001. J508 expects exactly
        ' these two rows, in this order.
        PartUI.Exec("Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Moshtari, P1_Sum, P1_DateU, P1_TimeU) Values (1, 2450711, '1403/08/01', 24505, 400000, '1403/08/01', '09:00:00'); " & _
                   "Insert Into Payment2 (P2_Kind, P2_No, P2_Check, P2_KindC, P2_Mab) Values (1, 2450711, 24505001, 1, 400000); " & _
                   "Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Acc2, P1_Sum, P1_DateU, P1_TimeU) Values (4, 2450712, '1403/08/05', '97020001', 400000, '1403/08/05', '09:00:00'); " & _
                   "Insert Into Payment2 (P2_Kind, P2_No, P2_Check, P2_KindC, P2_Mab) Values (4, 2450712, 24505001, 2, 400000)")
    End Sub

    ''' <summary>
    ''' Child rows go before their parents: Payment2, Factor2, SanadITM, Tashaboh and KalaM first.
    ''' Every statement deletes by key or range, so it does nothing when the rows are absent and can
    ''' run both before seeding and after.
    ''' </summary>
    Private Sub Clean()
        ' Payment2 rows are matched by payment number or by cheque number. Movements of the test
        ' cheques therefore go even when they belong to another payment.
        PartUI.Exec("Delete From Payment2 Where P2_No Between 2450701 And 2450799 Or P2_Check Between 24505001 And 24505099; Delete From Payment1 Where P1_No Between 2450701 And 2450799; " & _
                   "Delete From [Check] Where C_Check Between 24505001 And 24505099; Delete From Moshtari Where M_Code = 24505")
        PartUI.Exec("Delete From Factor2 Where FK_Factor Between 2450601 And 2450699; Delete From Factor1 Where F_Factor Between 2450601 And 2450699; " & _
                   "Delete From Tashaboh Where T_Code = 2451; Delete From GorohT Where T_Code = 2451; Delete From KalaM Where KM_Anbar = 2451; " & _
                   "Delete From Kala Where K_Code In (24511, 24512); Delete From Anbar Where A_Code In (2451, 2452); Delete From GorohK Where GK_Code = 2451")
        ' Accounts 9703 and 9704, warehouse 2452 and document 2450590 are added only by single
        ' tests, but they are always removed here.
        PartUI.Exec("Delete From SanadITM Where S_Sanad Between 2450501 And 2450599; Delete From Sanad Where S_Sanad Between 2450501 And 2450599; " & _
                   "Delete From Onvan Where O_Acc In ('9701', '97010001', '9702', '97020001', '9703', '9704'); Delete From Goroh Where GH_Code In (2451, 2452)")
        ' Staff member 24590 and their payment, added by J514, are removed through Db.Execute
        ' against FentedorEMP rather than through PartUI.Exec.
        Db.Execute("FentedorEMP", "Delete From Payment1 Where P1_Code = 24590; Delete From Personly Where P_Code = 24590")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Report windows are closed on the UI thread before the data they show is deleted.
        UI.Run(Sub() PartUI.CloseReports())
        Clean()
    End Sub

    ''' <summary>
    ''' Writes a balanced two-row ledger document: row 1 debits 97020001 by mab and row 2 credits
    ''' 97010001 by the same amount.
    ''' </summary>
    Private Sub Doc(ByVal no As Integer, ByVal dt As String, ByVal mab As Double)
        PartUI.Exec("Insert Into Sanad (S_Sanad, S_Date) Values (@p0, @p1)", no, dt)
        PartUI.Exec("Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (@p0, 1, '97020001', @p1, 0); Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (@p0, 2, '97010001', 0, @p1)", no, mab)
    End Sub

    ''' <summary>
    ''' lines holds (item, quantity, price) triples, and the header amount is the sum of quantity ×
    ''' price. For 2450603 that is 2 × 1600 + 1 × 900 = 4100. A count that is not a multiple of
    ''' three makes lines(i + 1) or lines(i + 2) read past the end and throw.
    ''' </summary>
    Private Sub Factor(ByVal id As Integer, ByVal kind As Integer, ByVal dt As String, ByVal ParamArray lines() As Object)
        Dim sum As Double = 0
        For i As Integer = 0 To lines.Length - 1 Step 3
            sum += CDbl(lines(i + 1)) * CDbl(lines(i + 2))
        Next
        ' @p0 fills both F_Factor and F_No, and @p3 fills both F_Mab and F_MabKol. Every factor
        ' goes to warehouse 2451.
        PartUI.Exec("Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date, F_Anbar, F_Mab, F_MabKol) Values (@p0, @p0, @p1, @p2, 2451, @p3, @p3)", id, kind, dt, sum)
        For i As Integer = 0 To lines.Length - 1 Step 3
            ' Row numbers come from the triple index: i = 0 gives row 1, and i = 3 gives row 2.
            PartUI.Exec("Insert Into Factor2 (FK_Factor, FK_Radif, FK_Kala, FK_Num, FK_Mab) Values (@p0, @p1, @p2, @p3, @p4)", id, i \ 3 + 1, lines(i), lines(i + 1), lines(i + 2))
        Next
    End Sub

    ''' <summary>The (X label, Y of series 0, Y of series 1) points of a chart.</summary>
    Private Shared Function Points(ByVal f As Form, ByVal chart As String) As Dictionary(Of String, Double())
        Dim c As Chart = PartUI.Ctl(Of Chart)(f, chart)
        Dim d As New Dictionary(Of String, Double())
        ' Points are paired by index, so series 1 needs at least as many points as series 0. A
        ' label seen twice keeps the later pair.
        For i As Integer = 0 To c.Series(0).Points.Count - 1
            d(c.Series(0).Points(i).AxisLabel) = New Double() {c.Series(0).Points(i).YValues(0), c.Series(1).Points(i).YValues(0)}
        Next
        Return d
    End Function

    ''' <summary>The rows a grid shows, as the view bound to it.</summary>
    Private Shared Function GridRows(ByVal f As Form, ByVal grid As String) As DataRowView()
        Dim src As Object = PartUI.Ctl(Of DataGrid)(f, grid).DataSource
        ' A grid bound to a DataTable is read through its DefaultView. Both cases then return rows
        ' in the order and filter the grid shows, and any other data source fails the cast.
        Dim dv As DataView = If(TypeOf src Is DataView, CType(src, DataView), CType(src, DataTable).DefaultView)
        Return dv.Cast(Of DataRowView).ToArray
    End Function

    ''' <summary>
    ''' Passing Nothing for dateFrom leaves both date boxes as the form opens them, and dateTo is
    ''' then ignored. MonthDelta relies on this.
    ''' </summary>
    Private Shared Function ChartOf(ByVal leaf As Integer, ByVal dateFrom As String, ByVal dateTo As String, ByVal chart As String) As Dictionary(Of String, Double())
        ' The form is opened, read and closed inside UI.Run, so the chart is read on the UI thread
        ' and no button is clicked after the dates are set.
        Return UI.Run(Function()
                          Dim f As Form = PartUI.OpenLeaf(leaf)
                          If dateFrom IsNot Nothing Then
                              PartUI.SetText(f, "txtDateFrom", dateFrom)
                              PartUI.SetText(f, "txtDateTo", dateTo)
                          End If
                          Dim p As Dictionary(Of String, Double()) = Points(f, chart)
                          f.Close()
                          Return p
                      End Function)
    End Function

    ''' <summary>
    ''' Income is group 2451 and expense is group 2452. Across the whole month the two documents
    ''' give 0 debit and 500,000 credit on income, and the mirror on expense. The second range
    ''' starts after the first document's date, so only the 200,000 document counts.
    ''' </summary>
    <Fact>
    Public Sub J501_TurnoverOfAccountGroupsSplitsTheNetIntoTwoBars()
        Dim p As Dictionary(Of String, Double()) = ChartOf(501, "1403/07/01", "1403/07/31", "Chart1")
        Assert.Equal(New Double() {0, 500000}, p("درآمد آزمون"))
        Assert.Equal(New Double() {500000, 0}, p("هزینه آزمون"))
        p = ChartOf(501, "1403/07/10", "1403/07/31", "Chart1")
        Assert.Equal(New Double() {0, 200000}, p("درآمد آزمون"))
    End Sub

    ''' <summary>
    ''' Postings go to 97010001 and 97020001, yet the chart labels carry the names of 9701 and 9702,
    ''' each holding the 500,000 of both documents.
    ''' </summary>
    <Fact>
    Public Sub J502_TurnoverOfAccountsRollsUpToTheIntermediateCode()
        Dim p As Dictionary(Of String, Double()) = ChartOf(502, "1403/07/01", "1403/07/31", "Chart1")
        Assert.Equal(New Double() {0, 500000}, p("درآمد فروش آزمون"))
        Assert.Equal(New Double() {500000, 0}, p("هزینه اداری آزمون"))
    End Sub

    ''' <summary>
    ''' Over the year, purchases are the single 12,000 factor. Sales add 6000, 3200, 900 and 1800 to
    ''' 11,900, and the 1500 return is not taken off. The narrower range keeps only the two sale
    ''' factors of that month, 4100 + 1800.
    ''' </summary>
    <Fact>
    Public Sub J503_PurchasesAndSalesOfAGoodsGroup()
        Dim p As Dictionary(Of String, Double()) = ChartOf(503, "1403/01/01", "1403/12/29", "Chart1")
        Assert.Equal(New Double() {12000, 6000 + 3200 + 900 + 1800}, p("کالای مدیریت آزمون"))
        p = ChartOf(503, "1403/03/01", "1403/03/31", "Chart1")
        Assert.Equal(4100 + 1800.0, p("کالای مدیریت آزمون")(1))
    End Sub

    ''' <summary>
    ''' Only the two items inside the entered range appear. 24511 shows 12,000 bought and 6000 +
    ''' 3200 = 9200 sold. 24512 shows 900 + 1800 = 2700 sold.
    ''' </summary>
    <Fact>
    Public Sub J504_PurchasesAndSalesOfEachItemInARange()
        Dim p As Dictionary(Of String, Double()) = UI.Run(Function()
                                                               Dim f As Form = PartUI.OpenLeaf(504)
                                                               PartUI.SetText(f, "txtKala1", "24511")
                                                               PartUI.SetText(f, "txtKala2", "24512")
                                                               PartUI.Leave(f, "txtKala2")
                                                               Dim r As Dictionary(Of String, Double()) = Points(f, "Chart1")
                                                               f.Close()
                                                               Return r
                                                           End Function)
        Assert.Equal(2, p.Count)
        Assert.Equal(New Double() {12000, 9200}, p("کالای مدیریت یک"))
        Assert.Equal(2700.0, p("کالای مدیریت دو")(1))
    End Sub

    ''' <summary>
    ''' On the goods form (leaf 101), 24511 gets a monthly forecast of 5, 6, 7.5 and 4 through the
    ''' btnFMonth dialog, whose handler is set before the click that opens it. The first season then
    ''' shows 4 + 2 = 6 sold against a 5 + 6 + 7.5 = 18.5 forecast. The second season shows 0 sold
    ''' against 4.
    ''' </summary>
    <Fact>
    Public Sub J505_SeasonSalesAgainstTheMonthlyForecastOfTheGoodsForm()
        UI.Run(Sub()
                   Dim k As Form = PartUI.OpenLeaf(101)
                   SelectRow(k, "grdKala", "dvKala", "K_Code", 24511)
                   PartUI.Click(k, "btnEdit")
                   PartUI.OnNextDialog(Sub(d)
                                          PartUI.SetText(d, "txtFMonth1", "5")
                                          PartUI.SetText(d, "txtFMonth2", "6")
                                          PartUI.SetText(d, "txtFMonth3", "7.5")
                                          PartUI.SetText(d, "txtFMonth4", "4")
                                          PartUI.Click(d, "btnOK")
                                      End Sub)
                   PartUI.Click(k, "btnFMonth")
                   PartUI.Click(k, "btnOK")
                   k.Close()
               End Sub)
        Dim p() As Dictionary(Of String, Double()) = UI.Run(Function()
                                                                 Dim f As Form = PartUI.OpenLeaf(505)
                                                                 PartUI.SetText(f, "txtKala1", "24511")
                                                                 PartUI.SetText(f, "txtKala2", "24512")
                                                                 PartUI.Leave(f, "txtKala2")
                                                                 Dim spring As Dictionary(Of String, Double()) = Points(f, "Chart1")
                                                                 ' Changing the season combo to index 1 is the only
                                                                 ' step before the chart is read again.
                                                                 PartUI.Ctl(Of ComboBox)(f, "cmbFsl").SelectedIndex = 1
                                                                 Dim r() As Dictionary(Of String, Double()) = {spring, Points(f, "Chart1")}
                                                                 f.Close()
                                                                 Return r
                                                             End Function)
        Assert.Equal(New Double() {6, 18.5}, p(0)("کالای مدیریت یک"))
        ' 24512 has sales in this season but no forecast, and it is expected to be missing from
        ' the chart.
        Assert.False(p(0).ContainsKey("کالای مدیریت دو"))
        Assert.Equal(New Double() {0, 4}, p(1)("کالای مدیریت یک"))
    End Sub

    ''' <summary>The monthly charts count every document of a month, not only its last day's.</summary>
    Private Shared Function MonthDelta(ByVal leaf As Integer, ByVal seed As Action, ByVal clean As Action) As Dictionary(Of String, Double())
        ' The monthly charts take no dates, so any other rows in the database feed them too.
        ' Removing and re-adding only this test's rows, then subtracting the before chart from the
        ' after chart, leaves just their share. Every label in after must also be in before, or
        ' before(k) throws.
        clean()
        Dim before As Dictionary(Of String, Double()) = ChartOf(leaf, Nothing, Nothing, "Chart1")
        seed()
        Dim after As Dictionary(Of String, Double()) = ChartOf(leaf, Nothing, Nothing, "Chart1")
        Dim d As New Dictionary(Of String, Double())
        For Each k As String In after.Keys
            d(k) = New Double() {after(k)(0) - before(k)(0), after(k)(1) - before(k)(1)}
        Next
        Return d
    End Function

    <Fact>
    Public Sub J506_ReceiptsAndPaymentsOfEachMonth()
        ' The rows are read before MonthDelta deletes them, then written back with only kind,
        ' number, date and sum. Their month then gains 100,000 + 50,000 received and 70,000 paid.
        Dim rows As DataTable = Db.Query(PartUI.YearDb, "Select * From Payment1 Where P1_No In (2450701, 2450702, 2450703)")
        Dim d As Dictionary(Of String, Double()) = MonthDelta(506,
            Sub()
                For Each r As DataRow In rows.Rows
                    PartUI.Exec("Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_Sum) Values (@p0, @p1, @p2, @p3)", r("P1_Kind"), r("P1_No"), r("P1_Date"), r("P1_Sum"))
                Next
            End Sub,
            Sub() PartUI.Exec("Delete From Payment1 Where P1_No In (2450701, 2450702, 2450703)"))
        Dim tir As String = Class_Library.clsDate.GetMonthName("4")
        Assert.Equal(New Double() {150000, 70000}, d(tir))
    End Sub

    ''' <summary>
    ''' Four factors are removed and re-added. The return 2450604 stays in both charts and cancels
    ''' out. Month two gains 12,000 bought and 6000 sold; month three gains 4100 + 1800 sold and
    ''' nothing bought.
    ''' </summary>
    <Fact>
    Public Sub J507_PurchasesAndSalesOfEachMonth()
        Dim d As Dictionary(Of String, Double()) = MonthDelta(507,
            Sub()
                Factor(2450601, 1, "1403/02/10", 24511, 10, 1200)
                Factor(2450602, 10, "1403/02/20", 24511, 4, 1500)
                Factor(2450603, 10, "1403/03/05", 24511, 2, 1600, 24512, 1, 900)
                Factor(2450605, 10, "1403/03/25", 24512, 2, 900)
            End Sub,
            Sub() PartUI.Exec("Delete From Factor2 Where FK_Factor In (2450601, 2450602, 2450603, 2450605); Delete From Factor1 Where F_Factor In (2450601, 2450602, 2450603, 2450605)"))
        Assert.Equal(New Double() {12000, 6000}, d(Class_Library.clsDate.GetMonthName("2")))
        Assert.Equal(New Double() {0, 4100 + 1800}, d(Class_Library.clsDate.GetMonthName("3")))
    End Sub

    ''' <summary>
    ''' Choosing cheque 24505001 lists its two Payment2 movements with the movement name, the cheque
    ''' status and the other party. That party is person 24505 on the receipt and account 97020001
    ''' on the second row.
    ''' </summary>
    <Fact>
    Public Sub J508_MovementOfACheque()
        Dim rows As DataRowView() = UI.Run(Function()
                                               Dim f As Form = PartUI.OpenLeaf(508)
                                               PartUI.SetText(f, "cmbCheck", "24505001")
                                               PartUI.Leave(f, "cmbCheck")
                                               Dim r As DataRowView() = GridRows(f, "grdCbtAnbar")
                                               f.Close()
                                               Return r
                                           End Function)
        Assert.Equal(2, rows.Length)
        Assert.Equal("دریافت", rows(0)("BName").ToString)
        Assert.Equal("در جریان وصول", rows(0)("C_KindName").ToString)
        Assert.Equal("صاحب چک آزمون", rows(0)("Name").ToString)
        Assert.Equal("وصول و واگذاری چک دریافتی", rows(1)("BName").ToString)
        Assert.Equal("واگذاری", rows(1)("C_KindName").ToString)
        Assert.Equal("آب و برق آزمون", rows(1)("Name").ToString)
        Assert.Equal("بانک ملی", rows(1)("C_BnkShobe").ToString)
    End Sub

    ''' <summary>
    ''' With no cheque chosen, all movements are listed, and 24505001 still has its two rows among
    ''' them.
    ''' </summary>
    <Fact>
    Public Sub J508_EveryChequeMovesWhenNoChequeIsChosen()
        Dim rows As DataRowView() = UI.Run(Function()
                                               Dim f As Form = PartUI.OpenLeaf(508)
                                               Dim r As DataRowView() = GridRows(f, "grdCbtAnbar")
                                               f.Close()
                                               Return r
                                           End Function)
        Assert.Equal(2, rows.Count(Function(r) r("C_Check").ToString = "24505001"))
    End Sub

    ''' <summary>
    ''' Typing only a start date gives 97010001 two documents, 2450501 to 2450502, with 500,000
    ''' credit, marked as the credit side; 97020001 is marked as the debit side. The second run
    ''' types only an end date that falls before the second document, so the period stops at
    ''' 2450501.
    ''' </summary>
    <Fact>
    Public Sub J509_DailyTurnoverOfEachAccount()
        Dim rows As DataRowView() = UI.Run(Function()
                                               Dim f As Form = PartUI.OpenLeaf(509)
                                               Part001.TypeIn(f, "txtDateFrom", "1403/07/01")
                                               PartUI.Click(f, "btnOK")
                                               Dim r As DataRowView() = GridRows(f, "grdCbtPrsn")
                                               f.Close()
                                               Return r
                                           End Function)
        Dim sale As DataRowView = rows.Single(Function(r) r("No").ToString = "97010001")
        Assert.Equal("2", sale("NumPeriod").ToString)
        Assert.Equal("2450501", sale("FromNo").ToString)
        Assert.Equal("2450502", sale("ToNo").ToString)
        Assert.Equal("500,000", sale("Bes").ToString)
        Assert.Equal("بس", sale("IsBed").ToString)
        Assert.Equal("بد", rows.Single(Function(r) r("No").ToString = "97020001")("IsBed").ToString)
        ' up to a typed date: the first document alone
        rows = UI.Run(Function()
                          Dim f As Form = PartUI.OpenLeaf(509)
                          Part001.TypeIn(f, "txtDateTo", "1403/07/10")
                          PartUI.Click(f, "btnOK")
                          Dim r As DataRowView() = GridRows(f, "grdCbtPrsn")
                          f.Close()
                          Return r
                      End Function)
        Assert.Equal("2450501", rows.Single(Function(r) r("No").ToString = "97010001")("ToNo").ToString)
    End Sub

    ''' <summary>
    ''' Net figures take off the return. For 24511: 10 bought for 12,000 at an average of 1200, and
    ''' 4 + 2 − 1 = 5 sold for 6000 + 3200 − 1500 = 7700. The report parameters total the grid:
    ''' 12,000 bought and 7700 + 2700 = 10,400 sold.
    ''' </summary>
    <Fact>
    Public Sub J510_NetPurchasesAndSalesOfEachItemWithTheirTotalsOnTheReport()
        Dim rows As DataRowView() = Nothing
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   Dim f As Form = PartUI.OpenLeaf(510)
                   PartUI.SetText(f, "txtGrpFrom", "2451")
                   PartUI.SetText(f, "txtGrpTo", "2451")
                   PartUI.Click(f, "btnOK")
                   rows = GridRows(f, "grd")
                   ' The print handler is called directly on the form object, and the report is
                   ' taken from PartUI.LastReport straight afterwards.
                   CType(f, الماس.clsForm).btnPrint_Click()
                   rpt = PartUI.LastReport()
                   f.Close()
               End Sub)
        Dim one As DataRowView = rows.Single(Function(r) CInt(r("K_Code")) = 24511)
        Assert.Equal(10.0, CDbl(one("NumVarede")))
        Assert.Equal(12000.0, CDbl(one("SumVarede")))
        Assert.Equal(5.0, CDbl(one("NumForoosh")))
        Assert.Equal(7700.0, CDbl(one("SumForosh")))
        Assert.Equal(1200.0, CDbl(one("MidVarede")))
        Assert.Equal(2700.0, CDbl(rows.Single(Function(r) CInt(r("K_Code")) = 24512)("SumForosh")))
        Assert.Equal("12000", PartUI.ReportParam(rpt, "SumKharid"))
        Assert.Equal("10400", PartUI.ReportParam(rpt, "SumForosh"))
    End Sub

    <Fact>
    Public Sub J511_StockOfTheSubstitutesOfAnItem()
        Dim rows As DataRowView() = UI.Run(Function()
                                               Dim f As Form = PartUI.OpenLeaf(511)
                                               PartUI.SetText(f, "cmbKala", "24511")
                                               PartUI.Leave(f, "cmbKala")
                                               Dim r As DataRowView() = GridRows(f, "grdCbtAnbar")
                                               f.Close()
                                               Return r
                                           End Function)
        ' Both items of similarity group 2451 are listed. 24512 started at zero and sold 1 + 2, so
        ' its stock is expected at −3, shown below zero as is.
        Assert.Equal(2, rows.Length)
        ' 5 at the start, 10 bought, 6 sold, 1 returned
        Assert.Equal(10.0, CDbl(rows.Single(Function(r) CInt(r("Code")) = 24511)("Moj")))
        Assert.Equal(-3.0, CDbl(rows.Single(Function(r) CInt(r("Code")) = 24512)("Moj")))
        Assert.Equal("انبار مدیریت آزمون", rows(0)("Anbar").ToString)
    End Sub

    ''' <summary>
    ''' Kind 1 cheques count as to collect and kind 6 as to pay. Day 12 holds 24505001 (400,000) to
    ''' collect and 24505003 to pay. The footer adds 400,000 + 600,000 for two to collect and
    ''' 250,000 for one to pay, which holds only while Today lies outside the range, since 24505010
    ''' is kind 6 too.
    ''' </summary>
    <Fact>
    Public Sub J512_ChequesToCollectAndPayPerDayAndWeek()
        Dim rows As DataRowView() = Nothing
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        Dim footer As String = ""
        Dim dayCheques As String() = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   Dim f As Form = PartUI.OpenLeaf(512)
                   PartUI.SetText(f, "txtDateFrom", "1403/08/01")
                   PartUI.SetText(f, "txtDateTo", "1403/08/30")
                   ' printing before the first refresh
                   PartUI.Click(f, "btnPrint")
                   rpt = PartUI.LastReport()
                   PartUI.Click(f, "btnOK")
                   rows = GridRows(f, "grdCbtCheck")
                   ' the cheques of a day, from the day's row
                   Dim grd As DataGrid = PartUI.Ctl(Of DataGrid)(f, "grdCbtCheck")
                   ' The grid's current row is moved to the day's row so that btnRiz opens that
                   ' day's cheques. The detail dialog is then taken as the last open form named
                   ' dlgManageCheck.
                   grd.CurrentRowIndex = Array.FindIndex(rows, Function(r) r("Date").ToString.Trim = "1403/08/12")
                   PartUI.Click(f, "btnRiz")
                   Dim riz As Form = Application.OpenForms.Cast(Of Form).Last(Function(x) x.Name = "dlgManageCheck")
                   ' Column 0 of the detail grid is read as the cheque number.
                   dayCheques = CType(PartUI.Ctl(Of DataGridView)(riz, "grdCheck").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
                   riz.Close()
                   footer = PartUI.Ctl(Of Label)(f, "txtNumChV").Text & "|" & PartUI.Ctl(Of Label)(f, "txtSumMabV").Text & "|" & _
                            PartUI.Ctl(Of Label)(f, "txtSumChP").Text & "|" & PartUI.Ctl(Of Label)(f, "txtSumMabP").Text
                   f.Close()
               End Sub)
        Dim day12 As DataRowView = rows.Single(Function(r) r("Date").ToString.Trim = "1403/08/12")
        Assert.Equal(1, CInt(day12("CountChV")))
        Assert.Equal(400000D, CDec(day12("SumChV")))
        Assert.Equal(1, CInt(day12("CountChP")))
        Assert.Equal("شنبه", day12("Week").ToString)
        ' The four footer labels are joined with "|" so that one assertion checks them all,
        ' thousands separators included.
        Assert.Equal("2|1,000,000|1|250,000", footer)
        Assert.Equal(New String() {"24505001", "24505003"}, dayCheques)
        ' ReportRows includes a header row, hence the − 1. The report printed before the first
        ' refresh is expected to hold three data rows.
        Assert.Equal(3, PartUI.ReportRows(rpt).Count - 1)
    End Sub

    ''' <summary>
    ''' 14030731 is not a valid date. btnOK is expected to produce one message, and printing with it
    ''' shows a box whose text is "General Error". Once the start date is replaced, printing gives
    ''' the same three rows as J512_ChequesToCollectAndPayPerDayAndWeek.
    ''' </summary>
    <Fact>
    Public Sub J512_ADateNotInTheCalendarIsReportedAndPrintingGoesOn()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        Dim shown As String = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   Dim f As Form = PartUI.OpenLeaf(512)
                   ' the date box takes a 31st of Mehr, which has 30 days
                   Part001.TypeIn(f, "txtDateFrom", "14030731")
                   Part001.TypeIn(f, "txtDateTo", "14030830")
                   PartUI.Click(f, "btnOK")
                   Assert.Equal(1, Dialogs.Messages.Count)
                   ' The handler must be set before btnPrint opens the box; UI.Pump then lets the
                   ' box be handled.
                   PartUI.OnNextDialog(Sub(box) shown = box.Text)
                   PartUI.Click(f, "btnPrint")
                   UI.Pump()
                   PartUI.SetText(f, "txtDateFrom", "")
                   Part001.TypeIn(f, "txtDateFrom", "14030801")
                   PartUI.Click(f, "btnPrint")
                   rpt = PartUI.LastReport()
                   f.Close()
               End Sub)
        Assert.Equal("General Error", shown)
        Assert.Equal(3, PartUI.ReportRows(rpt).Count - 1)
    End Sub

    ''' <summary>
    ''' For 24511 in warehouse 2451 the row shows stock 10, the last purchase price 1200 with its
    ''' date, and the sale price 1800 set in the constructor.
    ''' </summary>
    <Fact>
    Public Sub J513_StockOfAnItemInEachWarehouse()
        Dim rows As DataRowView() = UI.Run(Function()
                                               Dim f As Form = PartUI.OpenLeaf(513)
                                               PartUI.SetText(f, "cmbKala", "24511")
                                               PartUI.SetText(f, "txtDateTo", "1403/12/29")
                                               PartUI.Click(f, "btnOK")
                                               Dim r As DataRowView() = GridRows(f, "grdCbtAnbar")
                                               f.Close()
                                               Return r
                                           End Function)
        Dim w As DataRowView = rows.Single(Function(r) r("Code").ToString = "2451")
        Assert.Equal(10.0, CDbl(w("Moj")))
        Assert.Equal(1200.0, CDbl(w("End")))
        Assert.Equal("1403/02/10", w("DateEnd").ToString.Trim)
        Assert.Equal(1800.0, CDbl(w("Forosh")))
    End Sub

    ''' <summary>
    ''' UI.Pump(20) lets the dashboard fill before the tree is read. The payable node must hold
    ''' cheque 24505010: text starting with its number, two spaces and Today, and containing the
    ''' amount with separators.
    ''' </summary>
    <Fact>
    Public Sub J514_TodaysChequesAreOnTheDashboard()
        Dim payable As String() = UI.Run(Function()
                                             Dim f As Form = PartUI.OpenLeaf(514)
                                             UI.Pump(20)
                                             Dim tree As TreeView = PartUI.Ctl(Of TreeView)(f, "trvTodayReminder")
                                             Dim r As String() = tree.Nodes("ndCheckP").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray
                                             f.Close()
                                             Return r
                                         End Function)
        Assert.Contains(payable, Function(t) t.StartsWith("24505010  " & Today) AndAlso t.Contains("120,000"))
    End Sub

    <Fact>
    Public Sub J514_RootsThatGoOrMoveOnRefreshDoNotBreakTheBlinking()
        ' an unbalanced ledger document gives the last discrepancy root, and balancing it takes the root away
        Dim unbalance As String = "Insert Into Sanad (S_Sanad, S_Date) Values (2450590, '1403/07/01'); Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (2450590, 1, '97020001', 1000, 0)"
        Dim balance As String = "Delete From SanadITM Where S_Sanad = 2450590; Delete From Sanad Where S_Sanad = 2450590"
        ' Pumps messages 13 times, 100 ms apart, about 1.3 seconds, so the form's timers run while
        ' roots appear and vanish.
        Dim blink As Action = Sub()
                                  For i As Integer = 1 To 13
                                      Threading.Thread.Sleep(100)
                                      UI.Pump()
                                  Next
                              End Sub
        ' Document 2450590 lies inside Clean's range, so it is removed even if this test stops
        ' midway.
        PartUI.Exec(unbalance)
        UI.Run(Sub()
                   Dim f As الماس.clsForm = CType(PartUI.OpenLeaf(514), الماس.clsForm)
                   blink()
                   PartUI.Exec(balance)
                   f.btnRefresh_Click()
                   blink()
                   ' a staff member paid less than nothing this month gets a root after the discrepancy roots
                   Db.Execute("FentedorEMP", "Insert Into Personly (P_Code, P_Name, P_Family) Values (24590, N'منفی', N'آزمون'); " & _
                              "Insert Into Payment1 (P1_Code, P1_Year, P1_Mon, P1_MabPrdkhti) Select 24590, [Year], [Month], -1000 From MonthHgh Where Active = 1")
                   PartUI.Exec(unbalance)
                   f.btnRefresh_Click()
                   ' With the discrepancy root back, the staff root ndEmp must exist after the
                   ' refresh.
                   Assert.NotNull(PartUI.Ctl(Of TreeView)(f, "trvTodayReminder").Nodes("ndEmp"))
                   PartUI.Exec(balance)
                   f.btnRefresh_Click()
                   blink()
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>The instant profit and loss (J515) to 1403/07/31, at the intermediate level (rbMon) or the one the dialog opens with; the report's rows.</summary>
    Private Shared Function ProfitAndLossRows(ByVal intermediate As Boolean) As List(Of String())
        ' Leaf 515 opens its options dialog, so the handler is registered before OpenLeaf. rows is
        ' filled inside the handler and stays Nothing if the dialog never appears. Row 0 holds the
        ' column names that callers look up with IndexOf.
        Dim rows As List(Of String()) = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                          If intermediate Then PartUI.Ctl(Of RadioButton)(d, "rbMon").Checked = True
                                          PartUI.SetText(d, "txtDateTo", "1403/07/31")
                                          PartUI.Click(d, "btnOK")
                                          rows = PartUI.ReportRows(PartUI.LastReport())
                                      End Sub)
                   PartUI.OpenLeaf(515)
               End Sub)
        Return rows
    End Function

    ''' <summary>
    ''' At the intermediate level, income account 9701 shows −500,000 (credit as negative) and
    ''' expense account 9702 shows +500,000.
    ''' </summary>
    <Fact>
    Public Sub J515_InstantProfitAndLossAtTheIntermediateLevel()
        Dim rows As List(Of String()) = ProfitAndLossRows(True)
        Dim head As List(Of String) = rows(0).ToList
        ' Columns are found by name in the header row, so the report's column order does not
        ' matter.
        Dim income As String() = rows.Single(Function(r) r(head.IndexOf("O_Acc")) = "9701")
        Assert.Equal("-500000", income(head.IndexOf("Mande")))
        Assert.Equal("1", income(head.IndexOf("ID")))
        Assert.Equal("500000", rows.Single(Function(r) r(head.IndexOf("O_Acc")) = "9702")(head.IndexOf("Mande")))
    End Sub

    <Fact>
    Public Sub J515_StockIsNegativeAfterAnEmptyWarehouse()
        ' warehouse 2452 (stock account 9703) holds no goods, 2451 (9704) holds item 24511
        PartUI.Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('9703', N'موجودی انبار خالی آزمون', 2452, 0); Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub) Values ('9704', N'موجودی انبار آزمون', 2452, 0); " & _
                   "Insert Into Anbar (A_Code, A_Name, A_Flag, A_Acc19) Values (2452, N'انبار خالی آزمون', 0, '9703'); Update Anbar Set A_Acc19 = '9704' Where A_Code = 2451")
        ' False keeps the level the dialog opens with; only the sign of 9704's balance is
        ' asserted.
        Dim rows As List(Of String()) = ProfitAndLossRows(False)
        Dim head As List(Of String) = rows(0).ToList
        Assert.True(Double.Parse(rows.Single(Function(r) r(head.IndexOf("O_Acc")) = "9704")(head.IndexOf("Mande"))) < 0)
    End Sub

    ''' <summary>
    ''' With chkAll ticked and the account set to 97010001, the report holds a header and two rows.
    ''' Kind 1 covers 24505001 and 24505002; kind 6 covers 24505003 at 250,000. 24505010 is on
    ''' 97020001 and stays out.
    ''' </summary>
    <Fact>
    Public Sub J516_CountAndSumOfChequesPerAccountAndStatus()
        Dim rows As List(Of String()) = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                          PartUI.Ctl(Of CheckBox)(d, "chkAll").Checked = True
                                          PartUI.SetText(d, "txtAcc1", "97010001")
                                          PartUI.Leave(d, "txtAcc1")
                                          PartUI.Click(d, "btnOK")
                                          rows = PartUI.ReportRows(PartUI.LastReport())
                                      End Sub)
                   PartUI.OpenLeaf(516)
               End Sub)
        Dim head As List(Of String) = rows(0).ToList
        Assert.Equal(3, rows.Count)
        Dim collecting As String() = rows.Single(Function(r) r(head.IndexOf("C_Kind")) = "1")
        Assert.Equal("2", collecting(head.IndexOf("Cnt")))
        Assert.Equal("در جریان وصول", collecting(head.IndexOf("KindName")))
        ' The amount is parsed and printed again so the raw text's number format does not decide
        ' the comparison.
        Assert.Equal("250000", Double.Parse(rows.Single(Function(r) r(head.IndexOf("C_Kind")) = "6")(head.IndexOf("Mab"))).ToString)
    End Sub

End Class
