Imports حقوق_و_دستمزد

''' <summary>
''' J331-J334: payroll fields, monthly work, tax brackets and per-person field amounts through
''' empHghParamt as the menu opens it, with dlgEmpFiled, dlgEmpKarkard1, dlgEmpMaliyat and
''' dlgEmpMazaya filled and confirmed, the payroll database read back.
''' </summary>
Public Class EmpHghParamtTests

    ''' <summary>
    ''' SeedBase lays down the base payroll data before each test.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
    End Sub

    ''' <summary>Opens the list for the year, picks code (when given), clicks button and fills its dialog.</summary>
    Private Function Through(ByVal mode As empHghParamt.frmName, ByVal code As String, ByVal button As String, ByVal fill As Action(Of Form)) As Integer
        ' UI.Run returns the lambda's result, which is the number of rows f.dv holds after the
        ' dialog is confirmed, read before the form closes.
        Return UI.Run(Function()
                          Dim f As empHghParamt = Hgh.Open(New empHghParamt(mode))
                          ' The year is set before any pick or click, so the list and its dialog
                          ' work on 1403.
                          Hgh.Ctl(Of NumericUpDown)(f, "txtYear").Value = 1403
                          ' An empty code skips the pick; the field mode passes "".
                          If code <> "" Then
                              Hgh.SetText(f, "cmbCode", code)
                              Hgh.Leave(f, "cmbCode")
                          End If
                          ' Registered before the click: the handler runs fill on the dialog and
                          ' then clicks its btnOK.
                          Hgh.OnNextDialog(fill, "btnOK")
                          Hgh.Click(f, button)
                          ' Pumping lets the list refresh before its rows are counted.
                          UI.Pump()
                          Dim n As Integer = f.dv.Count
                          f.Close()
                          Return n
                      End Function)
    End Function

    <Fact>
    Public Sub J331_PayrollFieldIsDefinedForTheYear()
        Dim shown As Integer = Through(empHghParamt.frmName.Filed, "", "btnAdd", Sub(d)
                                                                                   Hgh.SetText(d, "txtCode", "1")
                                                                                   Hgh.SetText(d, "txtOnvan", "حقوق پایه")
                                                                                   Hgh.SetText(d, "txtMab", "500000")
                                                                                   Hgh.Ctl(Of CheckBox)(d, "chBimeh").Checked = True
                                                                                   Hgh.Ctl(Of CheckBox)(d, "chMaliat").Checked = True
                                                                                   ' Checking rdbEzaf is stored as Fil_Kind 1 with
                                                                                   ' Fil_Ezaf true, as asserted below.
                                                                                   Hgh.Ctl(Of RadioButton)(d, "rdbEzaf").Checked = True
                                                                                   Hgh.Ctl(Of RadioButton)(d, "rdbDay").Checked = True
                                                                                   Hgh.Ctl(Of CheckBox)(d, "chkHghMbna").Checked = True
                                                                               End Sub)
        Dim r As DataRow = Hgh.Rows("Select * From Filed Where Fil_Code = 1 and Fil_Year = 1403").Rows(0)
        Assert.Equal("حقوق پایه", r("Fil_Name"))
        Assert.Equal(1, CInt(r("Fil_Kind")))
        Assert.Equal(500000.0, CDbl(r("Fil_Mab")))
        Assert.True(CBool(r("Fil_Bimeh")))
        Assert.True(CBool(r("Fil_Ezaf")))
        Assert.True(CBool(r("Fil_Day")))
        Assert.True(CBool(r("Fil_HghMbna")))
        ' The list shows exactly the one field defined for 1403.
        Assert.Equal(1, shown)
    End Sub

    ''' <summary>J331: the list's first field draws its «اضافه» tick, as the second does.</summary>
    <Fact>
    Public Sub J331_FirstListedFieldDrawsItsFlag()
        ' Fields 1 and 2 are each added through their own list opening, both marked «اضافه».
        For Each code As String In {"1", "2"}
            Through(empHghParamt.frmName.Filed, "", "btnAdd", Sub(d)
                                                                  Hgh.SetText(d, "txtCode", code)
                                                                  Hgh.SetText(d, "txtOnvan", "فیلد " & code)
                                                                  Hgh.Ctl(Of RadioButton)(d, "rdbEzaf").Checked = True
                                                              End Sub)
        Next
        UI.Run(Sub()
                   ' The list is reopened so both saved fields are drawn fresh.
                   Dim f As empHghParamt = Hgh.Open(New empHghParamt(empHghParamt.frmName.Filed))
                   Hgh.Ctl(Of NumericUpDown)(f, "txtYear").Value = 1403
                   UI.Pump()
                   Dim grd As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grd")
                   ' «اضافه» (column 3) ticked in both rows, «بیمه» (column 4) in neither
                   Assert.True(PartUI.Dark(grd, 1, 3) > PartUI.Dark(grd, 1, 4), "the second field is not ticked")
                   Assert.Equal(PartUI.Dark(grd, 1, 3), PartUI.Dark(grd, 0, 3))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub J332_MonthlyWorkIsRecordedForAPerson()
        ' The person code 901 picked in the list is stored as K_Code of the recorded work.
        Dim shown As Integer = Through(empHghParamt.frmName.Karkrd, "901", "btnAdd", Sub(d)
                                                                                        Hgh.SetText(d, "txtDay", "30")
                                                                                        Hgh.SetText(d, "txtEzafKar", "10")
                                                                                        Hgh.SetText(d, "txtShabDay", "0")
                                                                                        Hgh.SetText(d, "txt_tatilkari", "4")
                                                                                    End Sub)
        ' Joining an empty message list gives "", so no dialog message of any kind was shown.
        Assert.Equal("", String.Join(" | ", Dialogs.Messages))
        Dim r As DataRow = Hgh.Rows("Select * From Karkrd1 Where K_Code = 901").Rows(0)
        Assert.Equal(1403, CInt(r("K_Year")))
        ' The dialog is given no month, and the row is stored with month 0.
        Assert.Equal(0, CInt(r("K_Mon")))
        Assert.Equal(30, CInt(r("K_Karkrd")))
        Assert.Equal(10, CInt(r("K_EzafKar")))
        Assert.Equal(4, CInt(r("K_tatilkari")))
        Assert.Equal(1, shown)
    End Sub

    <Fact>
    Public Sub J333_TaxBracketIsDefinedAndEditedForTheYear()
        ' Code 90 picked in the list is stored as Mal_Estkhdam of the bracket.
        Dim shown As Integer = Through(empHghParamt.frmName.Maliyat, "90", "btnAdd", Sub(d)
                                                                                        Hgh.SetText(d, "txtFromHgh", "10000000")
                                                                                        Hgh.SetText(d, "txtToHgh", "20000000")
                                                                                        Hgh.SetText(d, "txtDarsad", "10")
                                                                                    End Sub)
        Dim r As DataRow = Hgh.Rows("Select * From Maliyat Where Mal_Estkhdam = 90").Rows(0)
        Assert.Equal(1403, CInt(r("Mal_Year")))
        Assert.Equal(10000000.0, CDbl(r("Mal_Hogh1")))
        Assert.Equal(20000000.0, CDbl(r("Mal_Hogh2")))
        Assert.Equal(10.0, CDbl(r("Mal_Darsad")))
        Assert.Equal(1, shown)

        ' editing the bracket loads it back (its year as stored) and changes the rate
        Through(empHghParamt.frmName.Maliyat, "90", "btnEdit", Sub(d)
                                                                  Assert.Equal(1403D, Hgh.Ctl(Of NumericUpDown)(d, "txtYear").Value)
                                                                  Hgh.SetText(d, "txtDarsad", "15")
                                                              End Sub)
        ' The lower bound picks out the edited bracket, whose rate is now 15.
        Assert.Equal(15.0, CDbl(Hgh.Value("Select Mal_Darsad From Maliyat Where Mal_Estkhdam = 90 and Mal_Hogh1 = 10000000")))
    End Sub

    <Fact>
    Public Sub J334_FieldAmountIsRecordedAndASecondBaseFieldIsRefused()
        ' SeedFields adds the payroll fields that the amount dialog looks up.
        Hgh.SeedFields()
        Dim shown As Integer = Through(empHghParamt.frmName.Mazaya, "901", "btnAdd", Sub(d)
                                                                                        Hgh.SetText(d, "txtFilCode", "1")
                                                                                        ' Leaving the code box looks field 1 up before the
                                                                                        ' amount is typed.
                                                                                        Hgh.Leave(d, "txtFilCode")
                                                                                        Hgh.SetText(d, "txtMab", "600000")
                                                                                        ' The ticked box is stored as Maz_Repet.
                                                                                        Hgh.Ctl(Of CheckBox)(d, "chMostmr").Checked = True
                                                                                    End Sub)
        Dim r As DataRow = Hgh.Rows("Select * From Mazaya Where Maz_Code = 901").Rows(0)
        Assert.Equal(1, CInt(r("Maz_No")))
        Assert.Equal(0, CInt(r("Maz_Mon")))
        Assert.Equal(600000.0, CDbl(r("Maz_Mab")))
        Assert.True(CBool(r("Maz_Repet")))
        Assert.Equal(1, shown)

        ' a second base-salary field for the same person and month is refused
        Hgh.Exec("Insert Into Filed Values (4, 1403, N'مبنای دوم', 1, 1, 1, 1, 1, 1, 1, 1)")
        ' No amount is filled; Through still clicks btnOK on the dialog.
        Through(empHghParamt.frmName.Mazaya, "901", "btnAdd", Sub(d)
                                                                 Hgh.SetText(d, "txtFilCode", "4")
                                                                 Hgh.Leave(d, "txtFilCode")
                                                             End Sub)
        ' The refusal leaves no amount row for field 4 and shows the message checked next.
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Mazaya Where Maz_Code = 901 and Maz_No = 4")))
        Assert.Contains(".برای این شخص فیلد مبناء تعیین شده است", Dialogs.Messages)
    End Sub

End Class
