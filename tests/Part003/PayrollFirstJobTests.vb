Imports حقوق_و_دستمزد

''' <summary>
''' A fresh session (this class runs in a runner process of its own) whose first payroll job is
''' J301's save, then J331 and J322 as the menu opens them: all work in the active year, 1403.
''' </summary>
Public Class PayrollFirstJobTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase(False)
    End Sub

    <Fact>
    Public Sub J301_PersonSavedFirstLeavesFieldsAndDecreesInTheActiveYear()
        UI.Run(Sub()
                   Dim p As empPersonly = Hgh.Open(New empPersonly(empPersonly.tpName.Personl))
                   Hgh.Click(p, "btnAdd")
                   EmpPersonlyTests.FillPerson(p, "کریمی", "حسن", "1234")
                   Hgh.Click(p, "btnOK")
                   p.Close()
                   ' J331 opens on the active year; a field is added there
                   Dim f As empHghParamt = Hgh.Open(New empHghParamt(empHghParamt.frmName.Filed))
                   Hgh.OnNextDialog(Sub(d)
                                        Hgh.SetText(d, "txtCode", "1")
                                        Hgh.SetText(d, "txtOnvan", "حقوق پایه")
                                        Hgh.SetText(d, "txtMab", "500000")
                                    End Sub, "btnOK")
                   Hgh.Click(f, "btnAdd")
                   UI.Pump()
                   f.Close()
                   Dim h As empHokm = Hgh.Open(New empHokm)
                   EmpHokmTests.SaveDecree(h, "9", "1", "600000")
                   h.Close()
               End Sub)
        Assert.Equal(".اطلاعات پرسنل با شماره 903 ثبت شد", String.Join(" | ", Dialogs.Messages))
        Assert.Equal(1403, CInt(Hgh.Value("Select Fil_Year From Filed Where Fil_Code = 1")))
        Assert.Equal(1403, CInt(Hgh.Value("Select H2_Year From Hokm2 Where H2_No = '9'")))
    End Sub

End Class
