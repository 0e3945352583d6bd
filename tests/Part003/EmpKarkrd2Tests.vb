Imports حقوق_و_دستمزد

''' <summary>
''' J323: daily attendance through empKarkrd2 as the menu opens it: a person's month chosen, the
''' days' times entered, saved, and the month's totals posted to the monthly work.
''' </summary>
Public Class EmpKarkrd2Tests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
    End Sub

    <Fact>
    Public Sub J323_DailyTimesAreSavedAndTheMonthIsPosted()
        UI.Run(Sub()
                   Dim f As empKarkrd2 = Hgh.Open(New empKarkrd2)
                   Hgh.Ctl(Of NumericUpDown)(f, "txtYear").Value = 1403
                   Hgh.Ctl(Of ComboBox)(f, "cmbMonth").SelectedIndex = 0
                   Hgh.SetText(f, "cmbPrson", "901")
                   Hgh.Leave(f, "cmbPrson")
                   Assert.Equal(31, f.dt.Rows.Count)
                   Hgh.Click(f, "btnEdit")
                   ' three days of 8 hours, and 2:30 of overtime on the third
                   For d As Integer = 0 To 2
                       f.dt.Rows(d)("Start1") = "08:00"
                       f.dt.Rows(d)("End1") = "16:00"
                       f.dt.Rows(d)("Modat1") = "08:00"
                   Next
                   f.dt.Rows(2)("Start2") = "16:00"
                   f.dt.Rows(2)("End2") = "18:30"
                   f.dt.Rows(2)("Modat2") = "02:30"
                   Hgh.Invoke(f, "CalcSumOfTime1")
                   Hgh.Invoke(f, "CalcSumOfTime2")
                   Hgh.Click(f, "btnOK")
                   Hgh.Click(f, "btnRunKarkard")
                   f.Close()
               End Sub)
        Dim k2 As DataTable = Hgh.Rows("Select * From Karkrd2 Where K2_Code = 901 and K2_Year = 1403 and K2_Mon = 0")
        Assert.Equal(1, k2.Rows.Count)
        ' day 1 starts at ordinal 3; day 3's second span ends at 3 + 2 * 6 + 4
        Assert.Equal("08:00", k2.Rows(0)(3))
        Assert.Equal("18:30", k2.Rows(0)(3 + 12 + 4))
        Assert.Equal(3, CInt(k2.Rows(0)("K_Karkrd")))
        Dim k1 As DataRow = Hgh.Rows("Select * From Karkrd1 Where K_Code = 901 and K_Year = 1403 and K_Mon = 0").Rows(0)
        Assert.Equal(3, CInt(k1("K_Karkrd")))
        Assert.Equal(CInt(k2.Rows(0)("K_EzafKar")), CInt(k1("K_EzafKar")))
        Assert.True(CInt(k1("K_EzafKar")) >= 2)
    End Sub

End Class
