Imports System.Reflection
Imports حقوق_و_دستمزد

''' <summary>
''' J322: a personnel decree through empHokm as the menu opens it: header typed, a payroll-field
''' line entered, saved, printed, and its change paid in the month it takes effect.
''' </summary>
Public Class EmpHokmTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
        Hgh.SeedFields()
        Hgh.Exec("Insert Into Mazaya Values (901, 1403, 0, 1, 500000, 1); Insert Into Mazaya Values (901, 1403, 0, 2, 2000000, 1)")
    End Sub

    <Fact>
    Public Sub J322_DecreeIsSavedPrintedAndPaid()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   Hgh.CloseReports()
                   Dim f As empHokm = Hgh.Open(New empHokm)
                   Try
                       Hgh.Click(f, "btnNew")
                   Catch ex As TargetInvocationException When TypeOf ex.InnerException Is IndexOutOfRangeException
                       ' Mono's DataGrid has not laid out the line just added when its field cell
                       ' takes the focus; the new decree and its empty line are in place.
                   End Try
                   Hgh.SetText(f, "txtNo", "7")
                   Hgh.SetText(f, "txtPCode", "901")
                   Hgh.Leave(f, "txtPCode")
                   Hgh.SetText(f, "txtDate", "1403/01/10")
                   Hgh.SetText(f, "txtYear1", "03")
                   Hgh.SetText(f, "txtMon1", "1")
                   Hgh.SetText(f, "txtYear2", "03")
                   Hgh.SetText(f, "txtMon2", "1")
                   Hgh.SetText(f, "txtShrh", "افزایش سالانه")
                   ' the line as the grid leaves it once field 1 is picked and the new amount typed
                   Dim dt As DataTable = f.GetType().GetField("dtITM", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   dt.Rows(0)("Fil_Code") = "1"
                   dt.Rows(0)("Fil_Name") = "حقوق پایه"
                   dt.Rows(0)("H2_Mab1") = "500,000"
                   dt.Rows(0)("H2_Mab2") = "600,000"
                   dt.Rows(0)("H2_Repet") = True
                   Hgh.Click(f, "btnOK")
                   f.btnPrint_Click()
                   UI.Pump()
                   rpt = Hgh.LastReport()
                   f.Close()
               End Sub)
        Assert.Equal("", String.Join(" | ", Dialogs.Messages))
        Dim h As DataRow = Hgh.Rows("Select * From Hokm1 Where H1_No = 7").Rows(0)
        Assert.Equal(901L, CLng(h("H1_Code")))
        Assert.Equal(3, CInt(h("H1_Year2")))
        Assert.Equal(1, CInt(h("H1_Mon2")))
        Dim l As DataRow = Hgh.Rows("Select * From Hokm2 Where H2_No = 7").Rows(0)
        Assert.Equal(1, CInt(l("H2_Filed")))
        Assert.Equal(600000.0, CDbl(l("H2_Mab2")))
        ' field 1 is already among the person's amounts, so the line is a change
        Assert.Equal(0, CInt(l("H2_State")))

        Assert.IsType(Of rptEmpHokm)(rpt)
        Assert.Equal(1, Hgh.ReportData(rpt, 0).Rows.Count)
        Assert.Equal("افزایش حقوق پایه", Hgh.ReportData(rpt, 1).Rows(0)("Shrh"))

        ' the month the decree takes effect pays the difference
        Hgh.Exec("Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 901, 30, 0, 0, 0, 0, 0, 0, 0)")
        Hgh.Exec("exec dbo.emp_SetPaymentFiles 901, 1403, 0")
        Assert.Equal(100000.0, CDbl(Hgh.Value("Select P1_Mab_Hokm From Payment1 Where P1_Code = 901")))
        Assert.Equal(17100000.0, CDbl(Hgh.Value("Select P1_Mab_KolMazaya From Payment1 Where P1_Code = 901")))
    End Sub

End Class
