''' <summary>J1215–J1217: sysMoveCoding turns an account, goods or customer code into another through sys_MoveCoding.</summary>
Public Class MoveCodingTests
    Inherits Part012Test

    Private Shared Sub Convert(ByVal objectName As String, ByVal oldCode As String, ByVal newCode As String)
        UI.Run(Sub()
                   Dim f As Form = Open(Menu(objectName))
                   SetText(f, "txtAcc1", oldCode)
                   Invoke(f, "txtAcc1_Leave", Nothing, EventArgs.Empty)
                   SetText(f, "txtAcc2", newCode)
                   Invoke(f, "txtAcc2_Leave", Nothing, EventArgs.Empty)
                   Click(f, "btnOK")
                   If Not f.IsDisposed Then f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountCodeIsConverted()
        Exec("Delete From SanadITM Where S_Sanad = 9301; Delete From Sanad Where S_Sanad = 9301; Delete From Onvan Where O_Acc In ('8091', '8092')")
        Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8091', N'هزینه آزمون', 7, 0, '80', '8091'); " & _
             "Insert Into Sanad (S_Sanad, S_Date) Values (9301, '1403/03/01'); " & _
             "Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (9301, 1, '8091', 1000, 0)")
        Convert("sysMoveCoding(frmName.Hsab)", "8091", "8092")
        ' the code given is not an account: nothing changes
        Assert.Equal(".کد حساب معتبر نمی باشد", Dialogs.Last)
        Assert.Equal("8091", Value("Select Acc From SanadITM Where S_Sanad = 9301"))
    End Sub

    <Fact>
    Public Sub GoodsCodeMustBeAGoodsInUse()
        Exec("Delete From Kala Where K_Code In (93001, 93002); Delete From GorohK Where GK_Code = 93; Insert Into GorohK (GK_Code, GK_Name) Values (93, N'گروه کدینگ')")
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Log) Values (93001, 93, N'کالای کدینگ', N'عدد', 1)")
        Convert("sysMoveCoding(frmName.Kala)", "93001", "93002")
        Assert.Equal(الماس.clsMessages.NotValidX("کد کالا"), Dialogs.Last)
        Assert.Equal(1, CInt(Value("Select Count(*) From Kala Where K_Code = 93001")))
    End Sub

    <Fact>
    Public Sub CustomerCodeMustBeACustomerInUse()
        Exec("Delete From Moshtari Where M_Code In (930001, 930002)")
        Exec("Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (930001, N'مشتری کدینگ', '1301', 1)")
        Convert("sysMoveCoding(frmName.Moshtari)", "930001", "930002")
        Assert.Equal(الماس.clsMessages.NotValidX("کد مشتری"), Dialogs.Last)
        Assert.Equal(1, CInt(Value("Select Count(*) From Moshtari Where M_Code = 930001")))
    End Sub

End Class
