Imports حقوق_و_دستمزد

''' <summary>
''' J324-J330: loans, closing the month, choosing the run month, computing the payroll and its
''' lists, each through its form as the menu opens it, the figures read back.
''' </summary>
Public Class PayrollTests

    ''' <summary>
    ''' Only the base and the fields are seeded here. Tests that need the month's amounts, tax
    ''' brackets and work call SeedMonth themselves.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
        Hgh.SeedFields()
    End Sub

    ''' <summary>
    ''' 901: 30 days, 10 hours overtime, 1,000,000 advance, base 500,000 a day, housing 2,000,000,
    ''' deduction 100,000. 902: 30 days at 1,000,000 a day. Tax brackets of 1403: to 10,000,000
    ''' nothing, to 20,000,000 10%, above 20%, after a 10,000,000 exemption.
    ''' </summary>
    Private Sub SeedMonth()
        ' The columns are person, year, month index, field, amount and a flag. J325 shows that the
        ' two rows flagged 1 carry into the next month and field 3, flagged 0, does not.
        Hgh.Exec("Insert Into Mazaya Values (901, 1403, 0, 1, 500000, 1); Insert Into Mazaya Values (901, 1403, 0, 2, 2000000, 1); " & _
                 "Insert Into Mazaya Values (901, 1403, 0, 3, 100000, 0); Insert Into Mazaya Values (902, 1403, 0, 1, 1000000, 1)")
        ' The brackets belong to employment type 90 and give a from amount, a to amount and a
        ' percent.
        Hgh.Exec("Insert Into Maliyat Values (1403, 90, 0, 10000000, 0); Insert Into Maliyat Values (1403, 90, 10000000, 20000000, 10); " & _
                 "Insert Into Maliyat Values (1403, 90, 20000000, 999999999, 20)")
        ' For 901 this is 30 days, 10 hours of overtime and an advance (K_KolMsd) of 1,000,000.
        ' For 902 it is 30 days with no overtime or advance.
        Hgh.Exec("Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 901, 30, 10, 0, 0, 0, 0, 1000000, 0); " & _
                 "Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 902, 30, 0, 0, 0, 0, 0, 0, 0)")
    End Sub

    Private Sub RunPayroll()
        ' The computation is started from menu leaf 327. Its outcome is read afterwards from the
        ' Payment tables and from Dialogs.Messages.
        UI.Run(Sub() PartUI.OpenLeaf(327))
    End Sub

    ''' <summary>«اضافه»: a loan of kind 90 to person, granted on loanDate, its instalments from 1403/01/15, «تایید».</summary>
    Private Shared Sub AddLoan(ByVal f As empVamPerson, ByVal person As String, ByVal loanDate As String, ByVal amount As String, ByVal count As String)
        ' The handler must be registered before btnAdd opens the dialog. Because a button is
        ' named, btnOK is pressed only after the fill returns, so message boxes raised by saving
        ' are answered too.
        Hgh.OnNextDialog(Sub(d)
                             Hgh.SetText(d, "txtVCode", "90")
                             ' Leave is raised after each code so the dialog's leave handlers run,
                             ' as a change of focus would run them.
                             Hgh.Leave(d, "txtVCode")
                             Hgh.SetText(d, "txtPCode", person)
                             Hgh.Leave(d, "txtPCode")
                             Hgh.SetText(d, "txtDate", loanDate)
                             ' The first instalment date is fixed, so three instalments fall on
                             ' the 15th of months 1, 2 and 3, as J324 asserts.
                             Hgh.SetText(d, "txtDateS", "1403/01/15")
                             Hgh.SetText(d, "txtMabKol", amount)
                             Hgh.SetText(d, "txtNo", count)
                         End Sub, "btnOK")
        Hgh.Click(f, "btnAdd")
    End Sub

    <Fact>
    Public Sub J324_LoanIsGrantedInMonthlyInstalments()
        UI.Run(Sub()
                   Dim f As empVamPerson = Hgh.Open(New empVamPerson)
                   AddLoan(f, "901", "1403/01/10", "900000", "3")
                   ' the loan shows in the list at once, and «ویرایش» opens it
                   UI.Pump()
                   Assert.Equal(1, Hgh.Ctl(Of DataGrid)(f, "grd").VisibleRowCount)
                   Dim edited As String = Nothing
                   ' No button is named here, so the dialog is only read and then closed by
                   ' OnNextDialog's Finally, and nothing is saved.
                   Hgh.OnNextDialog(Sub(d) edited = Hgh.Ctl(Of Control)(d, "txtPName").Text)
                   Hgh.Click(f, "btnEdit")
                   Assert.Equal("رضایی علی", edited)
                   ' after a loan is added or saved, the row clicked is the one «ویرایش» opens and «حذف» deletes
                   AddLoan(f, "902", "1403/01/10", "900000", "3")
                   ' Row 1 is the second row, 902's loan. It is chosen through the grid's mouse
                   ' path so that the form's own row tracking updates.
                   Hgh.ClickRow(f, "grd", 1)
                   ' This time btnOK is pressed, so the edit dialog of 902's loan is saved as well
                   ' as read.
                   Hgh.OnNextDialog(Sub(d) edited = Hgh.Ctl(Of Control)(d, "txtPName").Text, "btnOK")
                   Hgh.Click(f, "btnEdit")
                   Assert.Equal("احمدی مریم", edited)
                   ' once the first loan's instalments are all paid, «بازخوانی» ticks its «اتمام وام» and not the other's
                   Hgh.Exec("Update VamPerson2 Set Vam2_DateP = '1403/04/01' Where Vam2 In (Select Vam1 From VamPerson1 Where Vam1_Code = 901)")
                   f.btnRefresh_Click()
                   UI.Pump()
                   Dim grd As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grd")
                   ' Column 7 is compared by darkness between the two rows, and the ticked cell of
                   ' row 0 is expected to draw darker.
                   Assert.True(PartUI.Dark(grd, 0, 7) > PartUI.Dark(grd, 1, 7), "the finished loan is not ticked")
                   Hgh.ClickRow(f, "grd", 1)
                   Hgh.Click(f, "btnDelete")
                   f.Close()
               End Sub)
        ' The delete question is the only message, so neither loan save nor the refresh raised
        ' one.
        Assert.Equal("آیا وام احمدی مریم حذف شود؟", String.Join(" | ", Dialogs.Messages))
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From VamPerson1 Where Vam1_Code = 902")))
        Dim v As DataRow = Hgh.Rows("Select * From VamPerson1 Where Vam1_Code = 901").Rows(0)
        Assert.Equal(90, CInt(v("Vam1_Kind")))
        Assert.Equal(900000.0, CDbl(v("Vam1_MabKol")))
        Dim inst As DataTable = Hgh.Rows("Select * From VamPerson2 Where Vam2 = @p0 Order By Vam2_Radif", v("Vam1"))
        Assert.Equal(3, inst.Rows.Count)
        Assert.Equal("1403/01/15", inst.Rows(0)("Vam2_Date"))
        Assert.Equal("1403/02/15", inst.Rows(1)("Vam2_Date"))
        Assert.Equal("1403/03/15", inst.Rows(2)("Vam2_Date"))
        ' Only the total of the three instalments is checked, which must equal the 900,000 loan.
        Assert.Equal(900000.0, CDbl(inst.Compute("Sum(Vam2_Mab)", "")))
    End Sub

    ''' <summary>J324: a loan granted in 1400, its instalments starting in the run year, is saved.</summary>
    <Fact>
    Public Sub J324_ALoanGrantedInTheYear1400IsSaved()
        UI.Run(Sub()
                   Dim f As empVamPerson = Hgh.Open(New empVamPerson)
                   ' The loan date lies in 1400, while AddLoan still places the instalments from
                   ' 1403/01/15.
                   AddLoan(f, "901", "1400/11/10", "600000", "2")
                   f.Close()
               End Sub)
        ' An empty message list means the save raised no warning or error.
        Assert.Equal("", String.Join(" | ", Dialogs.Messages))
        Assert.Equal("1400/11/10", Hgh.Value("Select Vam1_Date From VamPerson1 Where Vam1_Code = 901"))
    End Sub

    <Fact>
    Public Sub J325_ClosingTheMonthCarriesRecurringAmountsToTheNext()
        SeedMonth()
        UI.Run(Sub()
                   ' The assertion runs inside the fill and checks that the dialog preselects
                   ' index 1, the month after the active month 0.
                   Hgh.OnNextDialog(Sub(d) Assert.Equal(1, Hgh.Ctl(Of ComboBox)(d, "cmbMonth").SelectedIndex), "btnOK")
                   Dim f As New dlgHghMonth(dlgHghMonth.frmName.ActiveMonth)
                   f.ShowDialog()
                   f.Dispose()
               End Sub)
        Assert.Equal(1, GeneralModule.MonthEmpActive)
        Assert.True(CBool(Hgh.Value("Select Active From MonthHgh Where [Year] = 1403 and [Month] = 1")))
        Assert.False(CBool(Hgh.Value("Select Active From MonthHgh Where [Year] = 1403 and [Month] = 0")))
        ' the recurring base and housing amounts move on, the one-off deduction does not
        Dim moved As DataTable = Hgh.Rows("Select Maz_No, Maz_Mab From Mazaya Where Maz_Code = 901 and Maz_Year = 1403 and Maz_Mon = 1 Order By Maz_No")
        ' Only fields 1 and 2, whose flag is 1, are copied. The rows come ordered by Maz_No, so
        ' row 1 is field 2.
        Assert.Equal(2, moved.Rows.Count)
        Assert.Equal(500000.0, CDbl(moved.Rows(0)("Maz_Mab")))
        Assert.Equal(2, CInt(moved.Rows(1)("Maz_No")))
    End Sub

    <Fact>
    Public Sub J326_TheRunMonthIsChosen()
        ' SeedBase leaves only month 0 in MonthHgh, so this adds month index 1 for the dialog to
        ' offer.
        Hgh.Exec("Insert Into MonthHgh Values (1403, 1, 0, 0)")
        UI.Run(Sub()
                   Hgh.OnNextDialog(Sub(d) Hgh.Ctl(Of ComboBox)(d, "cmbMonth").SelectedIndex = 1, "btnOK")
                   Dim f As New dlgHghMonth(dlgHghMonth.frmName.InMonth)
                   f.ShowDialog()
                   f.Dispose()
               End Sub)
        Assert.Equal(1, GeneralModule.MonthEmpIn)
        Assert.True(CBool(Hgh.Value("Select InMonth From MonthHgh Where [Year] = 1403 and [Month] = 1")))
        Assert.False(CBool(Hgh.Value("Select InMonth From MonthHgh Where [Year] = 1403 and [Month] = 0")))
    End Sub

    <Fact>
    Public Sub J327_PayrollIsComputedForEveryoneWithWork()
        SeedMonth()
        Hgh.Exec("Insert Into Personly (P_Code, P_Name, P_Family, P_KindE, P_Markz, P_Vhed, P_Post) Values (903, N'بی', N'کارکرد', 90, 90, 90, 90)")
        RunPayroll()
        Assert.Contains(".حقوق کلیه پرسنل محاسبه شد", Dialogs.Messages)
        Dim p As DataRow = Hgh.Rows("Select * From Payment1 Where P1_Code = 901 and P1_Year = 1403 and P1_Mon = 0").Rows(0)
        ' 500,000 x 30 + 2,000,000 = 17,000,000; overtime 10 h x 62,500 x 140% = 875,000
        Assert.Equal(17000000.0, CDbl(p("P1_MabMazaya")))
        Assert.Equal(875000.0, CDbl(p("P1_Mab_Ezafkar")))
        Assert.Equal(17875000.0, CDbl(p("P1_Mab_KolMazaya")))
        ' insurance 7% and employer 20% of 17,875,000; taxable 7,875,000 stays in the free bracket
        Assert.Equal(1251250.0, CDbl(p("P1_Mab_Bimeh")))
        Assert.Equal(3575000.0, CDbl(p("P1_Mab_BimehKarfarma")))
        Assert.Equal(0.0, CDbl(p("P1_Mab_Maliat")))
        ' deductions: insurance, advance 1,000,000 and the 100,000 field
        Assert.Equal(2351250.0, CDbl(p("P1_MabKosorat")))
        Assert.Equal(15523750.0, CDbl(p("P1_MabPrdkhti")))
        Assert.Equal(3, CInt(Hgh.Value("Select Count(*) From Payment2 Where P2_Payment = @p0", p("P1_No"))))

        Dim q As DataRow = Hgh.Rows("Select * From Payment1 Where P1_Code = 902").Rows(0)
        ' 30,000,000: insurance 2,100,000; taxable 20,000,000 gives 10% of 10,000,000
        Assert.Equal(2100000.0, CDbl(q("P1_Mab_Bimeh")))
        Assert.Equal(1000000.0, CDbl(q("P1_Mab_Maliat")))
        Assert.Equal(26900000.0, CDbl(q("P1_MabPrdkhti")))
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Payment1 Where P1_Code = 903")))
    End Sub

    <Fact>
    Public Sub PayrollTakesTheMonthsLoanInstalmentAndReportsNegativePay()
        SeedMonth()
        ' This is a two-instalment loan of 600,000 for 901. Only the instalment dated 1403/01/15
        ' falls in the run month.
        Hgh.Exec("Insert Into VamPerson1 (Vam1_Kind, Vam1_Code, Vam1_Date, Vam1_Year, Vam1_Mon, Vam1_No, Vam1_MabKol, Vam1_DateS) Values (90, 901, '1403/01/10', 14, 1, 2, 600000, '1403/01/15')")
        Dim vam As Object = Hgh.Value("Select Max(Vam1) From VamPerson1")
        Hgh.Exec("Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) Values (@p0, 1, '1403/01/15', 300000); " & _
                 "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab) Values (@p0, 2, '1403/02/15', 300000)", vam)
        ' An advance of 50,000,000 exceeds 902's net of 26,900,000, so 902's pay turns negative.
        Hgh.Exec("Update Karkrd1 Set K_KolMsd = 50000000 Where K_Code = 902")
        RunPayroll()
        ' 15,523,750 - 300,000 = 15,223,750, since only the first instalment is taken and then
        ' marked paid.
        Assert.Equal(15223750.0, CDbl(Hgh.Value("Select P1_MabPrdkhti From Payment1 Where P1_Code = 901")))
        Assert.Equal("1403/01/15", Hgh.Value("Select Vam2_DateP From VamPerson2 Where Vam2 = @p0 and Vam2_Radif = 1", vam))
        Assert.True(IsDBNull(Hgh.Value("Select Vam2_DateP From VamPerson2 Where Vam2 = @p0 and Vam2_Radif = 2", vam)))
        ' The negative pay leaves no Payment1 row for 902, and the message names the person.
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Payment1 Where P1_Code = 902")))
        Assert.Contains(".حقوق پرسنل با شماره های '902'منفی می باشد", Dialogs.Messages)
    End Sub

End Class
