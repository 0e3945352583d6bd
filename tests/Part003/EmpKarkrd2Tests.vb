Imports System.Reflection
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

    ''' <summary>empKarkrd2 as the menu opens it: person 901's month 1403/1 chosen, its 31 days listed, «ویرایش».</summary>
    Private Shared Function EditMonth() As empKarkrd2
        Dim f As empKarkrd2 = Hgh.Open(New empKarkrd2)
        Hgh.Ctl(Of NumericUpDown)(f, "txtYear").Value = 1403
        Hgh.Ctl(Of ComboBox)(f, "cmbMonth").SelectedIndex = 0
        Hgh.SetText(f, "cmbPrson", "901")
        Hgh.Leave(f, "cmbPrson")
        Assert.Equal(31, f.dt.Rows.Count)
        Hgh.Click(f, "btnEdit")
        Return f
    End Function

    <Fact>
    Public Sub J323_DailyTimesAreSavedAndTheMonthIsPosted()
        UI.Run(Sub()
                   Dim f As empKarkrd2 = EditMonth()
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

    ''' <summary>J323: a person with no days saved yet shows none of the previous person's totals, and is saved with none.</summary>
    <Fact>
    Public Sub J323_APersonWithoutDaysTakesNoneOfThePreviousPersonsTotals()
        ' 901's month as saved: three days of 8 hours, 2 hours of overtime on the third
        Hgh.Exec("Insert Into Karkrd2 (K2_Year, K2_Mon, K2_Code, D01_Start1, D01_End1, D01_Modat1, D02_Start1, D02_End1, D02_Modat1, D03_Start1, D03_End1, D03_Modat1, D03_Start2, D03_End2, D03_Modat2, " & _
                 "K_Date1, K_Date2, K_Date3, K_Date4, K_Karkrd, K_EzafKar) Values (1403, 0, 901, '08:00', '16:00', '08:00', '08:00', '16:00', '08:00', '08:00', '16:00', '08:00', '16:00', '18:00', '02:00', " & _
                 "'____/__/__', '____/__/__', '____/__/__', '____/__/__', 3, 2)")
        UI.Run(Sub()
                   Dim f As empKarkrd2 = Hgh.Open(New empKarkrd2)
                   Hgh.Ctl(Of NumericUpDown)(f, "txtYear").Value = 1403
                   Hgh.Ctl(Of ComboBox)(f, "cmbMonth").SelectedIndex = 0
                   Hgh.SetText(f, "cmbPrson", "901")
                   Hgh.Leave(f, "cmbPrson")
                   Assert.Equal("3", Hgh.Ctl(Of Control)(f, "txtDay").Text)
                   Hgh.SetText(f, "cmbPrson", "902")
                   Hgh.Leave(f, "cmbPrson")
                   Assert.Equal("", Hgh.Ctl(Of Control)(f, "txtDay").Text)
                   Hgh.Click(f, "btnEdit")
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim k2 As DataRow = Hgh.Rows("Select * From Karkrd2 Where K2_Code = 902 and K2_Year = 1403 and K2_Mon = 0").Rows(0)
        Assert.True(IsDBNull(k2("K_Karkrd")))
        Assert.True(IsDBNull(k2("K_EzafKar")))
    End Sub

    ''' <summary>
    ''' J323 as the user types it: a day's cells entered, digits alone typed into each as the keyboard
    ''' does (KeyDown, then KeyPress), each cell left with Tab. A half-typed cell left ends nothing,
    ''' and a digit out of range (the 9 of 29) is refused.
    ''' </summary>
    <Fact>
    Public Sub J323_TimesTypedAsDigitsTakeTheMaskAndAreSaved()
        UI.Run(Sub()
                   Dim f As empKarkrd2 = EditMonth()
                   Dim grid As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grd1")
                   Dim typed As String()() = {New String() {"0800", "1600"}, New String() {"0930", "1700"}, New String() {"08", "29"}}
                   For d As Integer = 0 To 2
                       grid.CurrentCell = New DataGridCell(d, 2)
                       For c As Integer = 0 To 1
                           PartUI.TypeInCell(grid, 2 + c, typed(d)(c))
                           Dim box As TextBox = CType(grid.TableStyles(0).GridColumnStyles(2 + c), DataGridTextBoxColumn).TextBox
                           GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {Message.Create(box.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero)})
                           UI.Pump()
                       Next
                   Next
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim k2 As DataRow = Hgh.Rows("Select * From Karkrd2 Where K2_Code = 901 and K2_Year = 1403 and K2_Mon = 0").Rows(0)
        Assert.Equal("08:00|16:00|08:00", String.Join("|", k2(3), k2(4), k2(5)))
        Assert.Equal("09:30|17:00|07:30", String.Join("|", k2(9), k2(10), k2(11)))
        Assert.Equal("08:__|2_:__|__:__", String.Join("|", k2(15), k2(16), k2(17)))
    End Sub

End Class
