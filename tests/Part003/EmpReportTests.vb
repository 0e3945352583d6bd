Imports حقوق_و_دستمزد

''' <summary>
''' J328-J330: the wages and benefits lists and the pay statement through rptEmpMazaya as the menu
''' opens it, on a payroll computed for the run month.
''' </summary>
Public Class EmpReportTests

    ''' <summary>
    ''' Each test starts from SeedBase's type, centre, unit and post 90 and people 901 and 902, plus
    ''' fields 1 to 3, then adds the amounts and work of 1403 month index 0. SeedBase deletes every
    ''' Maliyat row and none is inserted here, so no tax brackets apply.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
        Hgh.SeedFields()
        Hgh.Exec("Insert Into Mazaya Values (901, 1403, 0, 1, 500000, 1); Insert Into Mazaya Values (901, 1403, 0, 2, 2000000, 1); " & _
                 "Insert Into Mazaya Values (901, 1403, 0, 3, 100000, 0); Insert Into Mazaya Values (902, 1403, 0, 1, 1000000, 1)")
        Hgh.Exec("Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 901, 30, 10, 0, 0, 0, 0, 1000000, 0); " & _
                 "Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 902, 30, 0, 0, 0, 0, 0, 0, 0)")
        ' These calls run once per person, after both the Mazaya and the Karkrd1 rows exist, and
        ' the report tests read the payment figures left for that month without opening the
        ' payroll form.
        Hgh.Exec("exec dbo.emp_SetPaymentFiles 901, 1403, 0; exec dbo.emp_SetPaymentFiles 902, 1403, 0")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread and returns the report shown. CloseReports comes first so that
    ''' LastReport cannot return a window left by an earlier call.
    ''' </summary>
    Private Function Report(ByVal mode As rptEmpMazaya.frmName) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Return UI.Run(Function()
                          Hgh.CloseReports()
                          Dim f As rptEmpMazaya = Hgh.Open(New rptEmpMazaya(mode))
                          ' 90 is the employment type and centre code that SeedBase creates. Each
                          ' text is followed by a raised Leave so the form's leave handlers run as
                          ' they would when focus moves on.
                          Hgh.SetText(f, "txtEstkhdam", "90")
                          Hgh.Leave(f, "txtEstkhdam")
                          Hgh.SetText(f, "txtMCodeFrom", "90")
                          Hgh.Leave(f, "txtMCodeFrom")
                          Hgh.Click(f, "btnPrint")
                          UI.Pump()
                          Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Hgh.LastReport()
                          f.Close()
                          Return rpt
                      End Function)
    End Function

    <Fact>
    Public Sub J328_WagesListShowsEachPersonsFigures()
        Dim rpt = Report(rptEmpMazaya.frmName.none)
        Assert.IsType(Of rptHghMazaya)(rpt)
        Dim dt As DataTable = Hgh.ReportData(rpt)
        Assert.Equal(2, dt.Rows.Count)
        Dim r As DataRow = dt.Select("P_Code = 901")(0)
        ' MabDay is field 1's daily 500,000. The net 15,523,750 is 17,875,000 of earnings less
        ' 1,251,250 insurance, the 1,000,000 advance and field 3's 100,000, with no tax.
        Assert.Equal(500000.0, CDbl(r("MabDay")))
        Assert.Equal(15523750.0, CDbl(r("P1_MabPrdkhti")))
        ' Both values come from the centre 90 row SeedBase inserts, which holds the employer name
        ' and the code '123'.
        Assert.Equal("کارفرمای آزمون", Hgh.ReportParam(rpt, "pvMNameKar"))
        Assert.Equal("123", Hgh.ReportParam(rpt, "pvMCode"))
    End Sub

    <Fact>
    Public Sub J329_WagesSummaryUsesTheSummaryLayout()
        Dim rpt = Report(rptEmpMazaya.frmName.Kol)
        Assert.IsType(Of rptHghMazayaKol)(rpt)
        Dim dt As DataTable = Hgh.ReportData(rpt)
        ' 901 is paid 15,523,750 and 902 (no tax brackets this year) 27,900,000
        Assert.Equal(2, dt.Rows.Count)
        ' 902's 27,900,000 is 30 x 1,000,000 less 7% insurance of 2,100,000, and 15,523,750 +
        ' 27,900,000 = 43,423,750.
        Assert.Equal(43423750.0, CDbl(dt.Compute("Sum(P1_MabPrdkhti)", "")))
    End Sub

    <Fact>
    Public Sub J330_PayStatementSetsDeductionsBesideEarnings()
        Dim rpt = Report(rptEmpMazaya.frmName.Status)
        Assert.IsType(Of rptHghStatus)(rpt)
        ' Table 0 holds one row per person and table 1 holds the statement lines, tied to their
        ' person by P2_Payment = P1_No.
        Dim people As DataTable = Hgh.ReportData(rpt, 0)
        Assert.Equal(2, people.Rows.Count)
        Dim lines As DataTable = Hgh.ReportData(rpt, 1)
        Dim no As Object = people.Select("P_Code = 901")(0)("P1_No")
        ' earnings of 901: base, housing, overtime; deductions: advance, insurance, the 100,000 field
        Assert.Equal(15000000.0 + 2000000.0 + 875000.0, CDbl(lines.Compute("Sum(P2_Mab)", "P2_Payment = " & no)))
        ' The earnings total 17,875,000 and the deductions 2,351,250, and their difference is
        ' 901's net of 15,523,750.
        Assert.Equal(1000000.0 + 1251250.0 + 100000.0, CDbl(lines.Compute("Sum(P2_Mab2)", "P2_Payment = " & no)))
    End Sub

End Class
