''' <summary>
''' J401 (CurrencyPersonReportForm), J402 (rptfrmArzHsbTafPrsn) and J403 (rptfrmArzHesabHa): the
''' currency lines of person 24503 (account 24503001) in four balanced documents, reported from
''' the menu leaves. Dollars: 100 in on 1403/01/15 and 40 out on 1403/03/10 (centre 1), 20 in on
''' 1403/04/01 (centre 2); euros: 10 in on 1403/04/05.
''' </summary>
Public Class CurrencyTests
    Implements IDisposable

    ''' <summary>
    ''' Clean runs before seeding so that rows left by an earlier run cannot break the inserts, and
    ''' Dispose cleans again after each test.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Clean()
        ' 24503001 is the person's account. 24503002 takes the opposite line of every document, so
        ' each document balances.
        PartUI.Exec("Insert Into Onvan (O_Acc, O_Name, O_Sub) Values ('24503001', N'شخص ارزی آزمون', 0); Insert Into Onvan (O_Acc, O_Name, O_Sub) Values ('24503002', N'صندوق ارزی آزمون', 0)")
        ' This row ties person code 24503 to account 24503001. Its phone 021777 is what pvTel
        ' shows.
        PartUI.Exec("Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Tel1, M_Address, M_Log) Values (24503, N'شخص ارزی آزمون', '24503001', '021777', N'تهران', 1)")
        Doc(2450301, "1403/01/15", 1, 50000000, 100, 1, "فروش ارزی")
        Doc(2450302, "1403/03/10", 1, -20000000, -40, 1, "دریافت ارز")
        Doc(2450303, "1403/04/01", 2, 11000000, 20, 1, "فروش مرکز دو")
        ' A_Code 1 is dollars and 2 is euros. Document 2450303 is the only one in centre 2.
        Doc(2450304, "1403/04/05", 1, 5500000, 10, 2, "فروش یورو")
    End Sub

    Private Sub Clean()
        ' The range 2450301 to 2450399 covers every document number used, including 2450305.
        PartUI.Exec("Delete From SanadITM Where S_Sanad Between 2450301 And 2450399; Delete From Sanad Where S_Sanad Between 2450301 And 2450399; " & _
                   "Delete From Moshtari Where M_Code = 24503; Delete From Onvan Where O_Acc In ('24503001', '24503002')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clean()
    End Sub

    ''' <summary>A document: the person's line (debit when positive) and the cash line against it.</summary>
    Private Sub Doc(ByVal no As Integer, ByVal dt As String, ByVal markaz As Integer, ByVal rial As Double, ByVal arz As Double, ByVal arzCode As Integer, ByVal sharh As String)
        ' Each signed amount is split by Math.Max. For -20,000,000 and -40, the person line gets
        ' Bes 20,000,000 and ArzBes 40, and the cash line gets Bed 20,000,000 and ArzBed 40.
        PartUI.Exec("Insert Into Sanad (S_Sanad, S_Date, S_Markaz) Values (@p0, @p1, @p2)", no, dt, markaz)
        PartUI.Exec("Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes, ArzBed, ArzBes, A_Code) Values (@p0, 1, '24503001', @p1, @p2, @p3, @p4, @p5, @p6)", _
                   no, sharh, Math.Max(rial, 0), Math.Max(-rial, 0), Math.Max(arz, 0), Math.Max(-arz, 0), arzCode)
        PartUI.Exec("Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes, ArzBed, ArzBes, A_Code) Values (@p0, 2, '24503002', @p1, @p2, @p3, @p4, @p5, @p6)", _
                   no, sharh, Math.Max(-rial, 0), Math.Max(rial, 0), Math.Max(-arz, 0), Math.Max(arz, 0), arzCode)
    End Sub

    Private Shared Function Column(ByVal rows As List(Of String()), ByVal name As String) As String()
        ' rows(0) is the header row. A missing name gives index -1, and the lookup then throws.
        Dim i As Integer = Array.IndexOf(rows(0), name)
        Return rows.Skip(1).Select(Function(r) r(i)).ToArray
    End Function

    <Fact>
    Public Sub PersonStatementInDollarsOfCentreOneWithTheBalanceBroughtForward()
        ' This half-dollar receipt in centre 1 exists only for this test.
        Doc(2450305, "1403/03/20", 1, -250000, -0.5, 1, "دریافت نیم دلار")
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                          ' The first OK is pressed with the code empty, which
                                          ' raises the message asserted below. Only then are the
                                          ' fields filled.
                                          PartUI.Click(d, "btnOK")
                                          PartUI.SetText(d, "txtCode", "24503")
                                          ' The 100 dollars of 1403/01/15 fall before this date
                                          ' and open the statement as the balance brought forward.
                                          ' The balance then runs 100, 100 - 40 = 60 and 60 - 0.5
                                          ' = 59.5.
                                          PartUI.SetText(d, "txtDateFrom", "1403/02/01")
                                          PartUI.SetText(d, "txtDateTo", "1403/12/29")
                                          PartUI.Click(d, "btnOK")
                                      End Sub)
                   PartUI.OpenLeaf(401)
                   rpt = PartUI.LastReport()
               End Sub)
        Assert.Contains(".عنوان شخص را وارد نمایید", Dialogs.Messages)
        Dim rows As List(Of String()) = PartUI.ReportRows(rpt)
        Assert.Equal(New String() {"مانده از قبل", "دریافت ارز", "دریافت نیم دلار"}, Column(rows, "Sharh"))
        Assert.Equal(New String() {"100", "0", "0"}, Column(rows, "Bed"))
        Assert.Equal(New String() {"0", "40", "0.5"}, Column(rows, "Bes"))
        Assert.Equal(New String() {"100", "60", "59.5"}, Column(rows, "Mande"))
        Assert.Equal("شخص ارزی آزمون - 24503", PartUI.ReportParam(rpt, "pvName"))
        Assert.Equal("تلفن: 021777", PartUI.ReportParam(rpt, "pvTel"))
        UI.Run(Sub() PartUI.CloseReports())
    End Sub

    <Fact>
    Public Sub PersonsCurrencyAccountDetailedAndSummary()
        Dim riz As List(Of String()) = Nothing
        Dim koli As List(Of String()) = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                          PartUI.SetText(d, "txtCode", "24503")
                                          PartUI.Click(d, "btnOK")
                                          ' The detailed rows are read while the dialog is still
                                          ' open. Switching to rbKoli and pressing OK again gives
                                          ' the summary from the same dialog.
                                          riz = PartUI.ReportRows(PartUI.LastReport())
                                          PartUI.Ctl(Of RadioButton)(d, "rbKoli").Checked = True
                                          PartUI.Click(d, "btnOK")
                                          koli = PartUI.ReportRows(PartUI.LastReport())
                                      End Sub)
                   PartUI.OpenLeaf(402)
               End Sub)
        Dim rows As List(Of String()) = riz
        ' dollars of centre 1 only: 100 in, 40 out
        Assert.Equal(New String() {"فروش ارزی", "دریافت ارز"}, Column(rows, "Sharh"))
        Assert.Equal(New String() {"100", "60"}, Column(rows, "Mande"))
        rows = koli
        ' The summary has a single dollar row: 100 in, 40 out and 60 left.
        Assert.Equal(New String() {"دلار"}, Column(rows, "ArzName"))
        Assert.Equal(New String() {"100"}, Column(rows, "Bed"))
        Assert.Equal(New String() {"40"}, Column(rows, "Bes"))
        Assert.Equal(New String() {"60"}, Column(rows, "Mande"))
        UI.Run(Sub() PartUI.CloseReports())
    End Sub

    <Fact>
    Public Sub AccountTurnoverInDollarsOpensWithTheBalanceToTheFromDate()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                          ' An empty account is tried first, giving the message
                                          ' asserted after the run.
                                          PartUI.Click(d, "btnOK")
                                          PartUI.SetText(d, "txtHsb", "24503001")
                                          PartUI.SetText(d, "txtDateFrom", "1403/02/01")
                                          PartUI.Click(d, "btnOK")
                                      End Sub)
                   PartUI.OpenLeaf(403)
                   rpt = PartUI.LastReport()
               End Sub)
        Assert.Contains(".كد حساب را وارد نمایید", Dialogs.Messages)
        Dim rows As List(Of String()) = PartUI.ReportRows(rpt)
        ' Without a to date, the rows after the brought-forward 100 include centre 2's 20 of
        ' 1403/04/01. The euro document does not appear.
        Assert.Equal(New String() {" مانده تا تاريخ 1403/02/01", "دریافت ارز", "فروش مرکز دو"}, Column(rows, "S_Sharh"))
        Assert.Equal(New String() {"100", "0", "20"}, Column(rows, "Bed"))
        Assert.Equal(New String() {"0", "40", "0"}, Column(rows, "Bes"))
        Assert.Equal("24503001", PartUI.ReportParam(rpt, "Acc"))
        ' The report window is closed so that none stays open after the test.
        UI.Run(Sub() PartUI.CloseReports())
    End Sub

End Class
