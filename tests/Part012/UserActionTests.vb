''' <summary>J1205: sysUserAction lists who made which voucher, stock document and cash/bank sheet.</summary>
Public Class UserActionTests
    Inherits Part012Test

    ''' <summary>
    ''' The combo indices choose the document kind and the number comparison. User code 1 is looked
    ''' up through its Leave handler, and the fixed dates cover all three fixture rows.
    ''' </summary>
    Private Shared Function Search(ByVal kind As Integer, ByVal op As Integer, ByVal no As String) As DataTable
        Return UI.Run(Function()
                          Dim f As Form = Open(Menu("sysUserAction"))
                          Ctl(Of ComboBox)(f, "cmbKind").SelectedIndex = kind
                          Ctl(Of ComboBox)(f, "cmbNo").SelectedIndex = op
                          SetText(f, "txtNo", no)
                          SetText(f, "txtUserCode", "1")
                          Invoke(f, "txtUserCode_Leave", Nothing, EventArgs.Empty)
                          SetText(f, "txtDateFrom", "1403/11/20")
                          SetText(f, "txtDateTo", "1403/11/22")
                          Click(f, "btnSearch")
                          Dim dt As DataTable = CType(Field(f, "dt"), DataTable).Copy
                          f.Close()
                          Return dt
                      End Function)
    End Function

    <Fact>
    Public Sub ListsEachKindWithItsUserAndCentre()
        ' Deletes the three rows numbered 9101. For Payment1, only kind 1 is deleted, matching the
        ' insert below.
        Exec("Delete From Sanad Where S_Sanad = 9101; Delete From Factor1 Where F_Factor = 9101; Delete From Payment1 Where P1_Kind = 1 And P1_No = 9101")
        ' One row per document type, each on its own day, all with user 1 and centre 1.
        Exec("Insert Into Sanad (S_Sanad, S_Date, S_User, S_Markaz, S_DateU, S_TimeU) Values (9101, '1403/11/20', 1, 1, '1403/11/20', '10:00'); " & _
             "Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date, F_User, F_Mrkaz, F_DateU, F_TimeU) Values (9101, 9101, 10, '1403/11/21', 1, 1, '1403/11/21', '11:00'); " & _
             "Insert Into Payment1 (P1_Kind, P1_No, P1_Date, P1_User, P1_Markaz, P1_DateU, P1_TimeU) Values (1, 9101, '1403/11/22', 1, 1, '1403/11/22', '12:00')")
        ' Index 0 in both combos with an empty number means every kind and no number filter.
        Dim all As DataTable = Search(0, 0, "")
        Assert.Equal(3, all.Rows.Count)
        ' Results come back as voucher, then the Factor1 row of F_Kind 10, then the Payment1 row
        ' of kind 1. Here that order is also date order.
        Assert.Equal({"سند حسابداری", "فاکتور فروش کالا", "برگه دریافت"}, all.Rows.Cast(Of DataRow).Select(Function(r) r("Kind").ToString).ToArray)
        ' User 1 is expected to resolve to the name admin, and centre 1 to its name in the next
        ' line.
        Assert.All(all.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("admin", r("UserName")))
        Assert.All(all.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("مرکز اصلی", r("Markz")))
        ' Radif numbers the results 1 to 3 in the order they are returned.
        Assert.Equal({1, 2, 3}, all.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Radif"))).ToArray)

        ' vouchers only, number greater than 9100
        Dim vouchers As DataTable = Search(1, 3, "9100")
        ' Kind index 1 keeps only vouchers, and comparison index 3 with 9100 keeps only higher
        ' numbers, which leaves voucher 9101.
        Assert.Equal(1, vouchers.Rows.Count)
        Assert.Equal(9101, CInt(vouchers.Rows(0)("No")))
    End Sub

End Class
