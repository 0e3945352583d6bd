''' <summary>J1218: sysRaas averages due dates weighted by amount and prints the result.</summary>
Public Class RaasTests
    Inherits Part012Test

    <Fact>
    Public Sub WeightedAverageDaysAndDateAreComputedAndPrinted()
        UI.Run(Sub()
                   CloseReports()
                   Dim f As Form = Open(Menu("sysRaas"))
                   SetText(f, "txtDate", "1403/01/01")
                   ' The test edits the form's own table through Field instead of typing into the
                   ' grid. It relies on row 0 being present when the form opens.
                   Dim dt As DataTable = CType(Field(f, "dt"), DataTable)
                   dt.Rows(0)("Date") = "1403/01/11"
                   dt.Rows(0)("Mab1") = 1000
                   ' The values follow the table's column order. The 3000 in this row is the
                   ' amount counted into the 4,000 total.
                   dt.Rows.Add(2, "1403/01/31", 0, 3000, 0, 0, 0)
                   ' Calling the amount Leave handler recalculates each row's Roz, the weighted
                   ' day count and the sum.
                   Invoke(f, "colMab_txtLeave", Nothing, EventArgs.Empty)
                   ' (1000 × 10 + 3000 × 30) / 4000 = 25 days after the base date
                   Assert.Equal("10", dt.Rows(0)("Roz").ToString)
                   Assert.Equal("30", dt.Rows(1)("Roz").ToString)
                   ' Roz counts days from txtDate to each row's date. Moving 25 days on from
                   ' 1403/01/01 gives 1403/01/26, and lblSum1 shows 4000 with a thousands
                   ' separator.
                   Assert.Equal("25", Ctl(Of Control)(f, "lblDays1").Text)
                   Assert.Equal("1403/01/26", Ctl(Of Control)(f, "lblDate1").Text)
                   Assert.Equal("4,000", Ctl(Of Control)(f, "lblSum1").Text)

                   Invoke(f, "btnPrint_Click")
                   UI.Pump()
                   Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = LastReport()
                   Assert.IsType(Of سیستمی.rptSysRaas)(rpt)
                   Assert.Equal("25", ReportParam(rpt, "pvRoz").ToString)
                   Assert.Equal("1403/01/26", ReportParam(rpt, "pvDateR"))
                   ' Both grid rows reach the report data.
                   Assert.Equal(2, ReportData(rpt).Rows.Count)
                   CloseReports()
                   f.Close()
               End Sub)
    End Sub

End Class
