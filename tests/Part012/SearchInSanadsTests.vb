''' <summary>J1219: sysSearchInSanads finds vouchers and market-load rows by date and description.</summary>
Public Class SearchInSanadsTests
    Inherits Part012Test

    ''' <summary>
    ''' Opens the form and picks a search kind by combo index. The dates are fixed to 1403/09/01
    ''' through 1403/09/30, the range that holds the fixture below.
    ''' </summary>
    Private Shared Function Search(ByVal kind As Integer, ByVal text As String) As DataTable
        Return UI.Run(Function()
                          Dim f As Form = Open(Menu("sysSearchInSanads"))
                          Ctl(Of ComboBox)(f, "cmbKind").SelectedIndex = kind
                          SetText(f, "txtDateFrom", "1403/09/01")
                          SetText(f, "txtDateTo", "1403/09/30")
                          SetText(f, "txtShrh", text)
                          Click(f, "btnSearch")
                          ' Copy gives the caller a separate table that is still usable after the
                          ' form is closed.
                          Dim dt As DataTable = CType(Field(f, "dt"), DataTable).Copy
                          f.Close()
                          Return dt
                      End Function)
    End Function

    <Fact>
    Public Sub VouchersAndLoadRowsAreFoundByDateAndText()
        ' Removes every row that the insert below creates, using the 96xx codes, so the test can
        ' run repeatedly.
        Exec("Delete From Bar2 Where B2_No = 9601; Delete From Bar1 Where B_No = 9601; Delete From SanadITM Where S_Sanad = 9601; Delete From Sanad Where S_Sanad = 9601; " & _
             "Delete From Kala Where K_Code = 96001; Delete From Moshtari Where M_Code = 960001; Delete From Anbar Where A_Code = 96; Delete From GorohK Where GK_Code = 96")
        ' Voucher 9601 is dated inside the range. Load 9601 is dated 1403/08/01, outside the
        ' range, but its Bar2 row has a sale date of 1403/09/12 inside it. Both descriptions
        ' contain the search word.
        Exec("Insert Into GorohK (GK_Code, GK_Name) Values (96, N'گروه جستجو'); Insert Into Anbar (A_Code, A_Name, A_Flag) Values (96, N'انبار جستجو', 1); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (96001, 96, N'سیب', N'کیلو'); Insert Into Moshtari (M_Code, M_Name) Values (960001, N'بارفروش'); " & _
             "Insert Into Sanad (S_Sanad, S_Date) Values (9601, '1403/09/10'); " & _
             "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes) Values (9601, 1, '1001', N'پرداخت کرایه جستجو', 5000, 0); " & _
             "Insert Into Bar1 (B_No, B_Date, B_Anbar, B_Prsn, B_Kala) Values (9601, '1403/08/01', 96, 960001, 96001); " & _
             "Insert Into Bar2 (B2_No, B2_Radif, B2_Moshtari, B2_DateF, B2_Sharh, B2_Mab) Values (9601, 1, 960001, '1403/09/12', N'فروش سیب جستجو', 7000)")
        ' Kind index 0 returns both sources, with the voucher row first and the load row second.
        Dim all As DataTable = Search(0, "جستجو")
        Assert.Equal({"سند حسابداری", "خروجی بار"}, all.Rows.Cast(Of DataRow).Select(Function(r) r("Kind").ToString).ToArray)
        ' a load row is found by its sale date (B2_DateF), not by the load's date
        Dim loads As DataTable = Search(4, "سیب")
        ' Kind index 4 with the item's name finds exactly the one Bar2 row.
        Assert.Equal(1, loads.Rows.Count)
        ' The result's Date column holds B2_DateF, not the load's own B_Date.
        Assert.Equal("1403/09/12", loads.Rows(0)("Date").ToString)
    End Sub

End Class
