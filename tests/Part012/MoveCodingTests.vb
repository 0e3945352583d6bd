''' <summary>J1215–J1217: sysMoveCoding turns an account, goods or customer code into another through sys_MoveCoding.</summary>
Public Class MoveCodingTests
    Inherits Part012Test

    ''' <summary>
    ''' Enters oldCode and newCode in txtAcc1 and txtAcc2 and confirms; each Leave handler is
    ''' invoked by hand, because setting Text does not raise it.
    ''' </summary>
    Private Shared Sub Convert(ByVal objectName As String, ByVal oldCode As String, ByVal newCode As String)
        UI.Run(Sub()
                   Dim f As Form = Open(Menu(objectName))
                   SetText(f, "txtAcc1", oldCode)
                   Invoke(f, "txtAcc1_Leave", Nothing, EventArgs.Empty)
                   SetText(f, "txtAcc2", newCode)
                   Invoke(f, "txtAcc2_Leave", Nothing, EventArgs.Empty)
                   Click(f, "btnOK")
                   ' The form may already be gone after btnOK, so it is closed here only if it has
                   ' not been disposed.
                   If Not f.IsDisposed Then f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountCodeIsConverted()
        Exec("Delete From SanadITM Where S_Sanad = 9301; Delete From Sanad Where S_Sanad = 9301; Delete From Onvan Where O_Acc In ('8091', '8092')")
        ' Onvan rows 8091 and 8092 each have O_Moein equal to their own code, and one SanadITM row
        ' posts 1000 to 8091.
        Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8091', N'هزینه آزمون', 7, 0, '80', '8091'); " & _
             "Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8092', N'هزینه آزمون ۲', 7, 0, '80', '8092'); " & _
             "Insert Into Sanad (S_Sanad, S_Date) Values (9301, '1403/03/01'); " & _
             "Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (9301, 1, '8091', 1000, 0)")
        Convert("sysMoveCoding(frmName.Hsab)", "8091", "8092")
        Assert.Equal(".اطلاعات تغییر یافت", Dialogs.Last)
        ' The posting now uses 8092.
        Assert.Equal("8092", Value("Select Acc From SanadITM Where S_Sanad = 9301"))
        ' The Onvan row 8091 is kept: only the rows that refer to the code are rewritten.
        Assert.Equal(1, CInt(Value("Select Count(*) From Onvan Where O_Acc = '8091'")))
    End Sub

    <Fact>
    Public Sub AccountCodeMustBeAnAccount()
        Exec("Delete From Onvan Where O_Acc In ('8095', '8096')")
        ' Only 8095 is seeded; 8096 has no Onvan row, and the conversion ends with the message
        ' asserted below.
        Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8095', N'هزینه آزمون ۵', 7, 0, '80', '8095')")
        Convert("sysMoveCoding(frmName.Hsab)", "8095", "8096")
        Assert.Equal(".کد حساب معتبر نمی باشد", Dialogs.Last)
    End Sub

    <Fact>
    Public Sub GoodsCodeIsConverted()
        Exec("Delete From Factor1 Where F_Factor = 9302; Delete From Kala Where K_Code In (93001, 93002); Delete From GorohK Where GK_Code = 93; Insert Into GorohK (GK_Code, GK_Name) Values (93, N'گروه کدینگ')")
        ' Two Kala rows in group 93, and one invoice whose single Factor2 row uses 93001.
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Log) Values (93001, 93, N'کالای کدینگ', N'عدد', 1); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Log) Values (93002, 93, N'کالای کدینگ ۲', N'عدد', 1); " & _
             "Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date) Values (9302, 9302, 1, '1403/03/01'); " & _
             "Insert Into Factor2 (FK_Factor, FK_Radif, FK_Kala, FK_Num) Values (9302, 1, 93001, 5)")
        Convert("sysMoveCoding(frmName.Kala)", "93001", "93002")
        Assert.Equal(".اطلاعات تغییر یافت", Dialogs.Last)
        ' FK_Kala of that row now holds the new code 93002.
        Assert.Equal(93002, CInt(Value("Select FK_Kala From Factor2 Where FK_Factor = 9302")))
    End Sub

    <Fact>
    Public Sub CustomerCodeAndItsAccountAreConverted()
        Exec("Delete From SanadITM Where S_Sanad = 9303; Delete From Sanad Where S_Sanad = 9303; Delete From Factor1 Where F_Factor = 9303; " & _
             "Delete From Moshtari Where M_Code In (930001, 930002); Delete From Onvan Where O_Acc In ('8093', '8094')")
        ' Each customer has its own Onvan account, 930001 on 8093 and 930002 on 8094; invoice 9303
        ' and the SanadITM row both refer to the old ones.
        Exec("Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8093', N'مشتری کدینگ', 7, 0, '80', '8093'); " & _
             "Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Sub, O_Kol, O_Moein) Values ('8094', N'مشتری کدینگ ۲', 7, 0, '80', '8094'); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (930001, N'مشتری کدینگ', '8093', 1); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (930002, N'مشتری کدینگ ۲', '8094', 1); " & _
             "Insert Into Factor1 (F_Factor, F_No, F_Kind, F_Date, F_Moshtari) Values (9303, 9303, 1, '1403/03/01', 930001); " & _
             "Insert Into Sanad (S_Sanad, S_Date) Values (9303, '1403/03/01'); " & _
             "Insert Into SanadITM (S_Sanad, Radif, Acc, Bed, Bes) Values (9303, 1, '8093', 2000, 0)")
        Convert("sysMoveCoding(frmName.Moshtari)", "930001", "930002")
        Assert.Equal(".اطلاعات تغییر یافت", Dialogs.Last)
        Assert.Equal(930002, CInt(Value("Select F_Moshtari From Factor1 Where F_Factor = 9303")))
        ' Converting the customer also moves the posting from 8093 to 8094, the M_Acc of the new
        ' customer.
        Assert.Equal("8094", Value("Select Acc From SanadITM Where S_Sanad = 9303"))
        ' the old customer keeps its own account
        Assert.Equal("8093", Value("Select M_Acc From Moshtari Where M_Code = 930001"))
    End Sub

End Class
