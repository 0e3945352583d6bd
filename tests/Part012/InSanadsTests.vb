''' <summary>J1220–J1222: sysInSanads lists numbering gaps, sheets without a voucher and sheets that disagree with their voucher.</summary>
Public Class InSanadsTests
    Inherits Part012Test

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with exactly Payment1 sheets
    ''' 9501 and 9503 of kind 5 and no Payment2 rows of that kind.
    ''' </summary>
    Public Sub New()
        ' collection/assignment sheets (P1_Kind 5) 9501 and 9503: 9502 is missing; none has a voucher or rows
        Exec("Delete From Payment2 Where P2_Kind = 5; Delete From Payment1 Where P1_Kind = 5; " & _
             "Insert Into Payment1 (P1_Kind, P1_No, P1_Date) Values (5, 9501, '1403/04/01'); " & _
             "Insert Into Payment1 (P1_Kind, P1_No, P1_Date) Values (5, 9503, '1403/04/03')")
    End Sub

    ''' <summary>
    ''' Opens the form for objectName and returns the texts of the items in list whose ListView
    ''' group is named group; items that belong to no group are skipped.
    ''' </summary>
    Private Shared Function Listed(ByVal objectName As String, ByVal list As String, ByVal group As String) As String()
        Return UI.Run(Function()
                          Dim f As Form = Open(Menu(objectName))
                          Dim lv As ListView = Ctl(Of ListView)(f, list)
                          ' The texts are copied into an array before the form is closed.
                          Dim items() As String = lv.Items.Cast(Of ListViewItem).Where(Function(i) i.Group IsNot Nothing AndAlso i.Group.Name = group).Select(Function(i) i.Text).ToArray
                          f.Close()
                          Return items
                      End Function)
    End Function

    <Fact>
    Public Sub NumberingGapsAreListed()
        ' 9502 is the only number between 9501 and 9503, so it is the one gap.
        Assert.Equal({"9502"}, Listed("sysInSanads(frmName.InSanads)", "lstPayment", "5"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub SheetsWithoutVoucherAreListed()
        ' Only 9503 gets a P1_Sanad, which leaves 9501 as the one sheet without a voucher.
        Exec("Update Payment1 Set P1_Sanad = 1 Where P1_Kind = 5 And P1_No = 9503")
        Assert.Equal({"9501"}, Listed("sysInSanads(frmName.HaveNotSanad)", "lstPayment2", "5"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub SheetsWithoutRowsAreDiscrepancies()
        ' 9503 now has a Payment2 row, so 9501, which still has none, is the only sheet reported.
        Exec("Insert Into Payment2 (P2_Kind, P2_No, P2_Mab) Values (5, 9503, 1000)")
        Assert.Equal({"9501"}, Listed("sysInSanads(frmName.Moghayerat)", "lstPayment3", "5"))
        Assert.Empty(Dialogs.Messages)
    End Sub

End Class
