Imports انبار

''' <summary>
''' Statistics and document reports (J118-J140) through their forms, on the documents
''' Part001.SeedStock puts in: purchases, sales, a transfer and a sales return in two warehouses.
''' </summary>
Public Class StatisticsReportsTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test here signs in, clears the recorded
    ''' dialogs and seeds the stock documents again, and no test sees another's changes.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
    End Sub

    ''' <summary>
    ''' Fills and runs a report form inside UI.Run and returns one table of its data; button picks
    ''' which button starts the report (btnReport unless given), table picks which of the report's
    ''' tables is read (the first unless given).
    ''' </summary>
    Private Shared Function Run(ByVal f As Form, ByVal fill As Action(Of Form), Optional ByVal button As String = "btnReport", Optional ByVal table As Integer = 0) As DataTable
        Return UI.Run(Function() ReportData(RunReport(f, fill, button), table))
    End Function

    ''' <summary>Moves to the check box of the good's row, clicks it and leaves the grid, as the user ticks (or unticks) a good.</summary>
    Private Shared Sub Tick(ByVal f As Form, ByVal grid As String, ByVal view As String, ByVal key As String, ByVal value As String)
        ' First throws if no row of the view has value in its key column, so a good missing from
        ' the seeded data fails here and not at the assertions.
        Dim g As DataGrid = Ctl(Of DataGrid)(f, grid)
        Dim dv As DataView = Member(f, view)
        Dim row As Integer = Enumerable.Range(0, dv.Count).First(Function(i) CStr(dv(i)(key)) = value)
        ' The grid is found by the mapping name of its Check column style, so the click still
        ' reaches the check box if the columns are reordered.
        Dim col As Integer = g.TableStyles(0).GridColumnStyles.IndexOf(g.TableStyles(0).GridColumnStyles("Check"))
        ' The current cell is set before the click, so the click lands on the row and column that
        ' were found.
        g.CurrentCell = New DataGridCell(row, col)
        Dim r As Rectangle = g.GetCellBounds(row, col)
        ' OnMouseDown is protected, so it is called through reflection at the centre of the cell,
        ' as a real left click would be; each call toggles the box, so calling Tick twice unticks
        ' the good (see J136).
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, New Object() {New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)})
        ' Leaving the grid lets the form act on the ticked rows before the report runs.
        PartUI.Leave(f, grid)
    End Sub

    <Fact>
    Public Sub J118_OrderSheetOfTickedGoods()
        ' This form starts its report with btnOK, not the default btnReport.
        Dim dt As DataTable = Run(New rptfrmAccSQR, Sub(f)
                                                      Enter(f, "cmbAnbar", "71")
                                                      Ctl(Of CheckBox)(f, "ch_mojodi").Checked = True
                                                      Ctl(Of CheckBox)(f, "ch_kharid").Checked = True
                                                      Tick(f, "grdCbtPrsn", "dvrptSQR", "Code", "71001")
                                                  End Sub, "btnOK")
        ' stock and last purchase price in warehouse 71 of the ticked goods only
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        ' 15 is the book stock of 71001 in warehouse 71 (10 + 20 - 8 - 2 - 5, as StockReportsTests
        ' works out), and 1200 is its last purchase price.
        Assert.Equal(15.0, Cell(dt, "K_Code", 71001, "K_Zarib"))
        Assert.Equal(1200.0, Cell(dt, "K_Code", 71001, "K_ForoshH"))
    End Sub

    <Fact>
    Public Sub J119_SalesStatistics()
        Dim dt As DataTable = Run(New rptfrmStrAmarForoosh, Sub(f)
                                                              ' With the month and centre options off, the report
                                                              ' gives one row per good across the whole year
                                                              ' range.
                                                              Ctl(Of CheckBox)(f, "chkMonth").Checked = False
                                                              Ctl(Of CheckBox)(f, "chkMarkaz").Checked = False
                                                              SetText(f, "txtDateFrom", "1403/01/01")
                                                              SetText(f, "txtDateTo", "1403/12/29")
                                                          End Sub)
        ' sold 8 + 2 of goods 1; 3 of goods 2 less 1 returned; 6 of goods 3
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        Assert.Equal(10.0, Cell(dt, "Code", 71001, "Num"))
        ' 15200 is the value of the 10 sold (8 and 2) of 71001; for 71002, 3 sold for 7800 less 1
        ' returned for 2600 leaves 2 for 5200.
        Assert.Equal(15200.0, Cell(dt, "Code", 71001, "MabKol"))
        Assert.Equal(2.0, Cell(dt, "Code", 71002, "Num"))
        Assert.Equal(5200.0, Cell(dt, "Code", 71002, "MabKol"))
        ' The total 26100 leaves 26100 - 15200 - 5200 = 5700 for the 6 of 72001.
        Assert.Equal(26100.0, SumOf(dt, "MabKol"))
    End Sub

    <Fact>
    Public Sub J119_SalesStatisticsByMonth()
        Dim dt As DataTable = Run(New rptfrmStrAmarForoosh, Sub(f)
                                                              Ctl(Of CheckBox)(f, "chkMonth").Checked = True
                                                              SetText(f, "txtDateFrom", "1403/01/01")
                                                              SetText(f, "txtDateTo", "1403/12/29")
                                                          End Sub)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' By month the 10 of 71001 splits into 8 in Num1 and 2 in Num2; the 6 of 72001 fall in
        ' Num3, and SumNum adds the months back up to 10.
        Assert.Equal(8.0, Cell(dt, "K_Code", 71001, "Num1"))
        Assert.Equal(2.0, Cell(dt, "K_Code", 71001, "Num2"))
        Assert.Equal(6.0, Cell(dt, "K_Code", 72001, "Num3"))
        Assert.Equal(10.0, Cell(dt, "K_Code", 71001, "SumNum"))
    End Sub

    <Fact>
    Public Sub J120_PurchaseStatistics()
        ' Nothing as the fill action runs the report with the form's starting values.
        Dim dt As DataTable = Run(New rptfrmStrAmarKharid, Nothing)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        Assert.Equal(20.0, Cell(dt, "Code", 71001, "Num"))
        ' Of the 73000 bought, 21000 is 71002 and 28000 is the 40 of 72001 (J121), which leaves
        ' 24000, that is 20 × 1200, for 71001 (J139).
        Assert.Equal(21000.0, Cell(dt, "Code", 71002, "MabKol"))
        Assert.Equal(73000.0, SumOf(dt, "MabKol"))
    End Sub

    <Fact>
    Public Sub J120_PurchaseStatisticsRunAgainAfterARunThatFailed()
        Dim dt As DataTable = Nothing
        Dim shown As String = ""
        UI.Run(Sub()
                   ' Report windows are closed first so that LastReport, read later, can only be
                   ' the report from this run.
                   CloseReports()
                   ' OnNextDialog is registered before OpenLeaf because the callback runs when the
                   ' form opened by OpenLeaf shows; the nested registration further down catches
                   ' the error box the first click brings up.
                   PartUI.OnNextDialog(Sub(f)
                                           ' a group code with a decimal point can't be sent as the whole number the query takes
                                           TypeIn(f, "txtFromGrp", "7.5")
                                           PartUI.Leave(f, "txtFromGrp")
                                           ' The text of the error box is kept in shown and
                                           ' checked once UI.Run has finished.
                                           PartUI.OnNextDialog(Sub(d) shown = d.Text)
                                           Click(f, "btnReport")
                                           ' Clearing the group code and leaving the field again
                                           ' shows that one failed run does not stop the next run
                                           ' from giving the full three rows.
                                           SetText(f, "txtFromGrp", "")
                                           PartUI.Leave(f, "txtFromGrp")
                                           Click(f, "btnReport")
                                           dt = ReportData(LastReport())
                                       End Sub)
                   PartUI.OpenLeaf(120)
               End Sub)
        Assert.Equal("General Error", shown)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
    End Sub

    <Fact>
    Public Sub J121_GoodsStatisticsOfSales()
        Dim dt As DataTable = Run(New rptfrmStrAmarKalaPrsn(rptfrmStrAmarKalaPrsn.frmname.frmStrTKala), Sub(f)
                                                                                                            Enter(f, "cmbAnbar", "72")
                                                                                                            ' Index 1 of the document kind list gives the
                                                                                                            ' purchases into warehouse 72, as the assertions
                                                                                                            ' show.
                                                                                                            Ctl(Of ComboBox)(f, "cmbKindSanad").SelectedIndex = 1
                                                                                                        End Sub)
        ' purchases into warehouse 72
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        Assert.Equal(40.0, Cell(dt, "Code", 72001, "Moj"))
        ' 28000 for 40 pieces is 700 each; J122 then reads the same 40 in currency.
        Assert.Equal(28000.0, Cell(dt, "Code", 72001, "Arzesh"))
    End Sub

    <Fact>
    Public Sub J122_GoodsStatisticsInCurrency()
        ' Putting currency 2 on the lines of document 7 makes the currency report value the 40
        ' pieces at 2 each, giving 80 in place of the 28000 of J121.
        Exec("Update Factor2 Set FK_Arz = 2, FK_KindArz = 1 Where FK_Factor = 7")
        Dim dt As DataTable = Run(New rptfrmStrAmarKalaPrsn(rptfrmStrAmarKalaPrsn.frmname.frmArzTKala), Sub(f)
                                                                                                            Enter(f, "cmbAnbar", "72")
                                                                                                            Enter(f, "cmbArz", "1")
                                                                                                        End Sub)
        ' 40 bought at 2 dollars
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        Assert.Equal(80.0, Cell(dt, "Code", 72001, "Arzesh"))
    End Sub

    <Fact>
    Public Sub J123_DocumentStatistics()
        Dim dt As DataTable = Run(New rptfrmStrAmarSanads, Nothing)
        Assert.True(dt.Rows.Count = 4, Dump(dt))
        ' Kind 1 holds three purchase documents worth 73000, the same total as J120.
        Assert.Equal(3.0, Cell(dt, "Kind", 1, "NumSanad"))
        Assert.Equal(73000.0, Cell(dt, "Kind", 1, "SumMab"))
        ' Kind 10 counts lines, not documents: 8 of 71001 for 12000, invoice 2's 3200 and 7800,
        ' and 5700 for 72001 make 4 lines and 28700, which is the 26100 of J119 before the 2600
        ' return is taken off.
        Assert.Equal(4.0, Cell(dt, "Kind", 10, "NumRadif"))
        Assert.Equal(28700.0, Cell(dt, "Kind", 10, "SumMab"))
    End Sub

    <Fact>
    Public Sub J124_J125_ProductionAndConsumption()
        ' goods 3 is made of 2 of goods 1; a production receipt of 4 and a consumption issue of 8
        Exec("Insert Into KalaT (T_Kala, T_Radif, T_KalaITM, T_Num, T_Mab) Values (72001, 1, 71001, 2, 1200)")
        ' The production receipt of 4 of 72001 at 2400 is what gives the FK_Sum of 4 × 2400 = 9600
        ' read below.
        Doc(9, 1, 5, "1403/03/05", 72, Nothing, New Object() {72001, 4, 2400})
        Doc(10, 1, 13, "1403/03/05", 71, Nothing, New Object() {71001, 8, 1200})
        Dim made As DataTable = Run(New rptfrmStrAmarTolidMasraf(rptfrmStrAmarTolidMasraf.frmName.AmarTolid), Sub(f) Enter(f, "txtKala", "72001"), "btnOK")
        Assert.True(made.Rows.Count = 1, Dump(made))
        Assert.Equal(9600.0, Cell(made, "K_Code", 72001, "FK_Sum"))
        ' The same form in its consumption mode lists the part 71001, at 2 per unit from the KalaT
        ' row above, and 4 made × 2 = 8 as NumMasraf.
        Dim used As DataTable = Run(New rptfrmStrAmarTolidMasraf(rptfrmStrAmarTolidMasraf.frmName.AmarMasraf), Sub(f) Enter(f, "txtKala", "72001"), "btnOK")
        Assert.True(used.Rows.Count = 1, Dump(used))
        Assert.Equal(2.0, Cell(used, "K_Code", 71001, "T_Num"))
        Assert.Equal(8.0, Cell(used, "K_Code", 71001, "NumMasraf"))
    End Sub

    <Fact>
    Public Sub J126_ListOfDocuments()
        Dim dt As DataTable = Run(New rptfrmStrAnbar, Sub(f)
                                                        ' Index 8 of the kind list selects the sales
                                                        ' invoices, and rbAll takes every document of that
                                                        ' kind.
                                                        Ctl(Of RadioButton)(f, "RadioButton1").Checked = True
                                                        Ctl(Of RadioButton)(f, "rbAll").Checked = True
                                                        Ctl(Of ComboBox)(f, "cmbKindSanad").SelectedIndex = 8
                                                    End Sub)
        ' the three sales invoices
        Assert.True(dt.Rows.Count = 3, Dump(dt))
    End Sub

    <Fact>
    Public Sub J127_ReprintOfOneInvoice()
        Dim dt As DataTable = Run(New rptfrmStrAnbar, Sub(x)
                                                        ' RadioButton2 with invoice number 2 narrows the
                                                        ' report to the lines of that one invoice.
                                                        Ctl(Of RadioButton)(x, "RadioButton2").Checked = True
                                                        Ctl(Of ComboBox)(x, "cmbKindSanad").SelectedIndex = 8
                                                        SetText(x, "txt_from_F_Faktor", "2")
                                                    End Sub)
        ' the lines of sales invoice 2
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        ' 3200 and 7800 add up to the 11000 of invoice 2, whose two lines are among the 4 counted
        ' in J123.
        Assert.Equal(3200.0, Cell(dt, "FK_Kala", 71001, "FK_Sum"))
        Assert.Equal(7800.0, Cell(dt, "FK_Kala", 71002, "FK_Sum"))
    End Sub

    <Fact>
    Public Sub J128_CountDiscrepancy()
        ' Goods 2 is given a count of 13, equal to its book stock (J129), so only goods 1 differs
        ' and is listed.
        Exec("Update KalaM Set KM_Shomaresh = 12 Where KM_Code = 71001 And KM_Anbar = 71; Update KalaM Set KM_Shomaresh = 13 Where KM_Code = 71002 And KM_Anbar = 71")
        Dim dt As DataTable = Run(New rptfrmStrAnbarGardani, Sub(f)
                                                                Enter(f, "cmbAnbar", "71")
                                                                Ctl(Of RadioButton)(f, "rbAll").Checked = True
                                                            End Sub)
        ' the count of goods 1 is 12 against 15 in the books; goods 2 agrees
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        Assert.Equal(15.0, Cell(dt, "Code", 71001, "Mojodi"))
        Assert.Equal(12.0, Cell(dt, "Code", 71001, "MOGH"))
    End Sub

    <Fact>
    Public Sub J129_CountSheet()
        Dim dt As DataTable = Run(New rptfrmStrAnbarList, Sub(f)
                                                            Enter(f, "cmbAnbar", "71")
                                                            ' rbWPrice is chosen; the stock columns checked
                                                            ' below are 15 for 71001 and 13 for 71002.
                                                            Ctl(Of RadioButton)(f, "rbWPrice").Checked = True
                                                        End Sub)
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(15.0, Cell(dt, "Code", 71001, "Mojodi"))
        Assert.Equal(13.0, Cell(dt, "Code", 71002, "Mojodi"))
    End Sub

    <Fact>
    Public Sub J130_LinesOfAPersonsDocuments()
        Dim dt As DataTable = Run(New rptfrmStrAsnadAnbar, Sub(f)
                                                             Enter(f, "cmbPrsn", "710001")
                                                             ' The incoming and outgoing kind lists are both
                                                             ' checked, so purchases and sales of the person
                                                             ' appear together.
                                                             CheckKinds(f, "lstVarede")
                                                             CheckKinds(f, "lstSadere")
                                                         End Sub, "btnOK")
        ' purchase 1, purchase 2 and sale 3 of person 1
        Assert.True(dt.Rows.Count = 3, Dump(dt))
    End Sub

    <Fact>
    Public Sub J131_PurchasesAgainstSales()
        Dim dt As DataTable = Run(New rptfrmStrCompVS, Sub(f)
                                                         Enter(f, "cmbAnbar", "71")
                                                         ' The index argument selects which kind in each list
                                                         ' is checked; the assertions show purchases counted
                                                         ' as MojV and sales as MojS.
                                                         CheckKinds(f, "chVarede", 1)
                                                         CheckKinds(f, "chSadere", 0)
                                                     End Sub)
        ' goods 1: 20 bought, 10 sold; goods 2: 10 bought, 3 sold
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(20.0, Cell(dt, "Code", 71001, "MojV"))
        Assert.Equal(10.0, Cell(dt, "Code", 71001, "MojS"))
        Assert.Equal(3.0, Cell(dt, "Code", 71002, "MojS"))
    End Sub

    <Fact>
    Public Sub J132_J133_MonthlyForecastAndOrders()
        ' Num1 of the forecast matches the 8 of 71001 in Num1 of the monthly sales statistics; the
        ' purchase form puts the 20 of 71001 in Num1 and the 40 of 72001 in Num2.
        Dim fc As DataTable = Run(New rptfrmStrFMonth(rptfrmStrFMonth.RptName.RptFmonth), Nothing)
        Assert.Equal(8.0, Cell(fc, "K_Code", 71001, "Num1"))
        Dim kh As DataTable = Run(New rptfrmStrFMonth(rptfrmStrFMonth.RptName.RptKhSMonth), Nothing)
        Assert.Equal(20.0, Cell(kh, "K_Code", 71001, "Num1"))
        Assert.Equal(40.0, Cell(kh, "K_Code", 72001, "Num2"))
    End Sub

    <Fact>
    Public Sub J134_QuarterlySales()
        ' Two rows, one per customer: 710002 bought 12000 + 3200 + 7800 = 23000 and returned 2600,
        ' while the 5700 sale of 72001 went to 710001 (J130).
        Dim dt As DataTable = Run(New rptfrmStrFasli, Nothing)
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(23000.0, Cell(dt, "M_Code", 710002, "Mab"))
        Assert.Equal(2600.0, Cell(dt, "M_Code", 710002, "MabMrjo"))
    End Sub

    <Fact>
    Public Sub J135_PurchasesAndSalesByGroup()
        Dim dt As DataTable = Run(New rptfrmStrForosh, Nothing)
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' Rows are found by the Expr2 column here, since this report has no Code column; NumF and
        ' SumF repeat the 20 and the 28000 bought.
        Assert.Equal(20.0, Cell(dt, "Expr2", 71001, "NumF"))
        Assert.Equal(28000.0, Cell(dt, "Expr2", 72001, "SumF"))
    End Sub

    <Fact>
    Public Sub J136_CommissionGoods()
        Dim dt As DataTable = Run(New rptfrmStrHagholamalKar, Sub(f)
                                                                Enter(f, "cmbPrsn", "710001")
                                                                SetText(f, "txtDarsad", "10")
                                                                ' 71002 is ticked and then unticked, so 71001 is the
                                                                ' only ticked good and the report has one row.
                                                                Tick(f, "grdKala", "dv", "K_Code", "71001")
                                                                Tick(f, "grdKala", "dv", "K_Code", "71002")
                                                                ' a second click unticks it
                                                                Tick(f, "grdKala", "dv", "K_Code", "71002")
                                                            End Sub)
        Assert.True(dt.Rows.Count = 1, Dump(dt))
        ' bought 20 from the person, plus the opening stock of 10 since no start date is entered
        Assert.Equal(30.0, Cell(dt, "K_Code", 71001, "NumV"))
        Assert.Equal(10.0, Cell(dt, "K_Code", 71001, "NumS"))
    End Sub

    <Fact>
    Public Sub J136_EmptyGoodsGridIsClickedAndLeft()
        ' no commission goods, so the grid opens with no row (K_Log is put back afterwards)
        Exec("Update Kala Set K_Log = Null Where K_Log = 1")
        Try
            UI.Run(Sub()
                       Dim f As Form = Open(New rptfrmStrHagholamalKar)
                       Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdKala")
                       Assert.Equal(0, CType(Member(f, "dv"), DataView).Count)
                       g.Focus()
                       ' The click lands at x 20 and half the grid's height, where there is no
                       ' row; the test passes if the form is still there after the click and the
                       ' leave.
                       GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 20, g.Height \ 2, 0)})
                       PartUI.Leave(f, "grdKala")
                       Assert.False(f.IsDisposed)
                       f.Close()
                   End Sub)
        Finally
            Exec("Update Kala Set K_Log = 1 Where K_Log Is Null")
        End Try
    End Sub

    <Fact>
    Public Sub J137_CommissionKardexOfAPerson()
        Dim dt As DataTable = Run(New rptfrmStrKardeXprsn, Sub(f)
                                                             Enter(f, "cmbPrsn", "710001")
                                                             Enter(f, "cmbKala", "71001")
                                                         End Sub)
        ' bought 20 from the person, then 8 and 2 sold
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' One purchase row of 20 and two sale rows of 8 and 2 make the three rows, 20 in and 10
        ' out.
        Assert.Equal(20.0, SumOf(dt, "NumV"))
        Assert.Equal(10.0, SumOf(dt, "NumS"))
    End Sub

    <Fact>
    Public Sub J138_MovementsOfOneItem()
        Dim dt As DataTable = Run(New rptfrmStrKhasKala, Sub(f)
                                                           Enter(f, "cmbKala", "71001")
                                                           ' Index 0 of the outgoing kinds gives the two sales
                                                           ' of 71001, 8 and 2.
                                                           CheckKinds(f, "chSadere", 0)
                                                       End Sub)
        Assert.True(dt.Rows.Count = 2, Dump(dt))
        Assert.Equal(10.0, SumOf(dt, "Num"))
    End Sub

    <Fact>
    Public Sub J139_IncomingGoods()
        Dim dt As DataTable = Run(New rptfrmStrVarede, Sub(f) CheckKinds(f, "chKindSanad", 1))
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' MabR 24000 is the 20 of 71001 at 1200; the list form with the same kind checked also
        ' gives three rows.
        Assert.Equal(24000.0, Cell(dt, "Code", 71001, "MabR"))
        Assert.Equal(40.0, Cell(dt, "Code", 72001, "Moj"))
        Dim l As DataTable = Run(New rptfrmStrListVaredeSadere(rptfrmStrListVaredeSadere.RptName.RptListVarede), Sub(f) CheckKinds(f, "chKindSanadVarede", 1))
        Assert.True(l.Rows.Count = 3, Dump(l))
    End Sub

    <Fact>
    Public Sub J140_OutgoingGoods()
        Dim dt As DataTable = Run(New rptfrmStrSadere, Sub(f) CheckKinds(f, "chKindSanadSadere", 0))
        Assert.True(dt.Rows.Count = 3, Dump(dt))
        ' The 10 sold of 71001 are worth the 15200 of J119.
        Assert.Equal(10.0, Cell(dt, "Code", 71001, "moj"))
        Assert.Equal(15200.0, Cell(dt, "Code", 71001, "MabR"))
        Dim l As DataTable = Run(New rptfrmStrListVaredeSadere(rptfrmStrListVaredeSadere.RptName.RptListSadere), Sub(f) CheckKinds(f, "chKindSanadSadere", 0))
        Assert.True(l.Rows.Count = 3, Dump(l))
    End Sub

End Class
