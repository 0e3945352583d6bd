''' <summary>J1211–J1214: sysMoveTo carries received cheques, issued cheques, unpaid instalments and (as coded) every cheque into another year of the ledger.</summary>
Public Class MoveToTests
    Inherits Part012Test

    ''' <summary>
    ''' Database name of year 1404 of ledger 1, the year every Move carries data into.
    ''' </summary>
    Private Const Target As String = "FentedorACC14041"

    ''' <summary>Year 1404 of ledger 1, made from the template as sys_CreateDB makes it, emptied of cheques and instalments.</summary>
    Public Sub New()
        ' The database is created only when master has no database of that name.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = @p0", Target)) = 0 Then
            Db.Execute("FentedorMain", "Exec sys_CreateDB @p0", Target)
        End If
        ' Move picks 1404 in txtYear, so the SysYear row that names Target as that year is added
        ' when it is missing.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From SysYear Where Y_Year = 1404 And Y_Daftar = 1")) = 0 Then
            Db.Execute("FentedorMain", "Insert Into SysYear (Y_Year, Y_Daftar, Y_Company, Y_DateF, Y_DateE, Y_DBName) Values (1404, 1, 1, '1404/01/01', '1404/12/29', @p0)", Target)
        End If
        ' Target is emptied of all Ghest and [Check] rows; in the session's year only the seeded
        ' customer's rows go, except [Check], which is emptied in both.
        Db.Execute(Target, "Delete From Ghest; Delete From [Check]; Delete From Moshtari Where M_Code = 920001")
        Exec("Delete From Ghest Where GH_Moshtari = 920001; Delete From [Check]; Delete From Moshtari Where M_Code = 920001")
        ' Three cheques with C_Kind 1, 6 and 0; each test expects a different set of them to reach
        ' Target.
        Exec("Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Mab, C_Kind, C_Name) Values (9201, '1403/12/20', '1', 100000, 1, N'دریافتی در جریان'); " & _
             "Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Mab, C_Kind, C_Name) Values (9202, '1403/12/21', '2', 200000, 6, N'پرداختی در جریان'); " & _
             "Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Mab, C_Kind, C_Name) Values (9203, '1403/05/01', '1', 300000, 0, N'وصول شده')")
    End Sub

    ''' <summary>
    ''' Opens the form, copies the list it shows, picks year 1404 and confirms; the copy is returned
    ''' so the list can still be checked after the form closes.
    ''' </summary>
    Private Shared Function Move(ByVal objectName As String) As DataTable
        Return UI.Run(Function()
                          Dim f As Form = Open(Menu(objectName))
                          ' Copy gives a table apart from the form's DataSet.
                          Dim listed As DataTable = CType(Field(f, "dsHdr"), DataSet).Tables(0).Copy
                          Dim years As ComboBox = Ctl(Of ComboBox)(f, "txtYear")
                          ' IndexOf compares with Equals against a boxed Integer, so the item is
                          ' found only if txtYear holds Integer items; a string item would give
                          ' -1.
                          years.SelectedIndex = years.Items.IndexOf(1404)
                          Click(f, "btnOK")
                          If Not f.IsDisposed Then f.Close()
                          Return listed
                      End Function)
    End Function

    Private Shared Function TargetChecks() As Integer()
        ' The cheque numbers in Target come back in ascending order, so a test can compare the
        ' whole array at once.
        Return Db.Query(Target, "Select C_Check From [Check] Order By C_Check").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray
    End Function

    <Fact>
    Public Sub ReceivedChequesInCollectionAreCarried()
        Dim listed As DataTable = Move("sysMoveTo(FormName.MoveCheckD)")
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal("در جریان وصول", listed.Rows(0)("C_KindName"))
        Assert.Equal("بانک ملی", listed.Rows(0)("Bank"))
        Assert.Equal(".اطلاعات انتقال داده شد", Dialogs.Last)
        Assert.Equal({9201}, TargetChecks())
        ' carried again: the cheque already there is skipped
        Move("sysMoveTo(FormName.MoveCheckD)")
        Assert.Equal({9201}, TargetChecks())
    End Sub

    <Fact>
    Public Sub IssuedChequesAreCarried()
        Move("sysMoveTo(FormName.MoveCheckP)")
        ' Only 9202, with C_Kind 6, arrives; 9201 and 9203 stay behind.
        Assert.Equal({9202}, TargetChecks())
        Assert.Equal("پرداختی در جریان", Db.Scalar(Target, "Select C_Name From [Check] Where C_Check = 9202"))
    End Sub

    <Fact>
    Public Sub UnpaidInstalmentsNeedTheCustomerInTheNewYear()
        ' Customer 920001 gets two Ghest rows: row 2 has a GH_DateV and row 1 has none; the
        ' customer exists in the session's year but not yet in Target.
        Exec("Insert Into Moshtari (M_Code, M_Name) Values (920001, N'وام گیرنده'); " & _
             "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab) Values (920001, 1, '1404/02/01', 500000); " & _
             "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV) Values (920001, 2, '1403/02/01', 500000, '1403/02/05')")
        Move("sysMoveTo(FormName.Ghest)")
        Assert.Equal(".قبل از انتقال، لطفا کدینگ مشتری را منتقل نمایید", Dialogs.Last)
        ' The refusal writes nothing: Target still has no Ghest row.
        Assert.Equal(0, CInt(Db.Scalar(Target, "Select Count(*) From Ghest")))

        Db.Execute(Target, "Insert Into Moshtari (M_Code, M_Name) Values (920001, N'وام گیرنده')")
        ' With the customer now in Target, only the row without GH_DateV is listed and moved, so
        ' the row count and GH_No are both 1.
        Dim listed As DataTable = Move("sysMoveTo(FormName.Ghest)")
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal(".اطلاعات انتقال داده شد", Dialogs.Last)
        Dim moved As DataTable = Db.Query(Target, "Select GH_No, GH_Mab From Ghest")
        Assert.Equal(1, moved.Rows.Count)
        Assert.Equal(1, CInt(moved.Rows(0)("GH_No")))
    End Sub

    <Fact>
    Public Sub MovingDocumentsBetweenLedgersCopiesEveryCheque()
        Move("sysMoveTo(FormName.MoveSanads)")
        ' All three cheques arrive whatever their C_Kind, including 9203 with C_Kind 0.
        Assert.Equal({9201, 9202, 9203}, TargetChecks())
    End Sub

End Class
