Imports انبار

''' <summary>
''' Stock reports (J154, J161) on documents the test puts in: two warehouses, purchases, sales,
''' a transfer and a sales return (Part001.SeedStock).
''' </summary>
Public Class StockReportsTests

    ''' <summary>
    ''' Runs before every test, so each test starts from the same seeded stock and an empty list of
    ''' messages.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
    End Sub

    <Fact>
    Public Sub StockFunctionsFollowTheDocuments()
        ' 10 opening + 20 bought - 8 - 2 sold - 5 sent to warehouse 72
        Assert.Equal(15.0, CDbl(Value("Select dbo.GetMojodi(71001, 71, '____/__/__')")))
        Assert.Equal(5.0, CDbl(Value("Select dbo.GetMojodi(71001, 72, '____/__/__')")))
        Assert.Equal(20.0, CDbl(Value("Select dbo.GetMojodi(71001, -1, '____/__/__')")))
        ' up to the end of the first month: 10 + 20 - 8
        Assert.Equal(22.0, CDbl(Value("Select dbo.GetMojodi(71001, 71, '1403/01/31')")))
        ' 1200 is the price of the later purchase of 71001; the weighted average is checked to 6
        ' decimal places because 34000 / 30 has no exact decimal form.
        Assert.Equal(1200.0, CDbl(Value("Select dbo.GetLastKharid(71001, -1, '____/__/__')")))
        ' (10 * 1000 + 20 * 1200) / 30
        Assert.Equal(34000.0 / 30, CDbl(Value("Select dbo.AvgVazni(71001, -1, '____/__/__')")), 6)
    End Sub

    <Fact>
    Public Sub GoodsBelowTheReorderPoint()
        ' The warehouse is put into the combo with SetText; 71001 with 15 in stock against 50 is
        ' the only good returned.
        Dim rpt = UI.Run(Function() RunReport(New rptfrmStrUnderSefaresh, Sub(f) SetText(f, "cmbAnbar", "71")))
        Dim dt As DataTable = ReportData(rpt)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(71001, CInt(dt.Rows(0)("Code")))
        Assert.Equal(15.0, CDbl(dt.Rows(0)("Moj")))
        Assert.Equal(50.0, CDbl(dt.Rows(0)("MojKol")))
    End Sub

    <Fact>
    Public Sub ReorderReportRefusesAnEmptyWarehouse()
        UI.Run(Sub()
                   ' No warehouse is entered, so btnReport only gives the message checked below;
                   ' Dialogs.Reset in the constructor means Messages holds only this test's
                   ' messages.
                   CloseReports()
                   Dim f As rptfrmStrUnderSefaresh = Open(New rptfrmStrUnderSefaresh)
                   Click(f, "btnReport")
                   f.Close()
               End Sub)
        Assert.Contains(".كد انبار را وارد نمایید", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub OpeningStockList()
        Dim rpt = UI.Run(Function() RunReport(New rptfrmStrMojFirst, Sub(f)
                                                                          ' Groups 71 to 72 take the three seeded goods, and
                                                                          ' their opening stock adds up to 15.
                                                                          SetText(f, "txtFromGrp", "71")
                                                                          SetText(f, "txtToGrp", "72")
                                                                      End Sub))
        Dim dt As DataTable = ReportData(rpt)
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal(15.0, SumOf(dt, "Moj"))
    End Sub

End Class
