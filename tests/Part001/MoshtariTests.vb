Imports انبار

''' <summary>J102: a person through strMoshtaris with its ledger account (str_Ins2Moshtari), edited, an empty name refused.</summary>
Public Class MoshtariTests

    ''' <summary>
    ''' Each test starts from group 1 with no persons and no accounts of eight characters starting
    ''' 1301, so the counts and prefixes asserted below see only the test's own rows.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        ' The MoshtariTkmili rows are deleted first because their subquery finds group-1 persons
        ' through Moshtari, which the next statement empties.
        Exec("Delete From MoshtariTkmili Where M_CodeM In (Select M_Code From Moshtari Where M_Goroh = 1); Delete From Moshtari Where M_Goroh = 1; " & _
             "Delete From Onvan Where O_Acc Like '1301____'; Delete From GorohM Where GM_Code = 1")
        Exec("Insert Into GorohM Values (1, N'مشتریان', 1, 1, 0)")
    End Sub

    <Fact>
    Public Sub NewPersonGetsItsAccount()
        UI.Run(Sub()
                   Dim f As strMoshtaris = Open(New strMoshtaris)
                   Click(f, "btnNew")
                   SetText(f, "cmbtp2GrpMoshtari", "1")
                   ' SetText changes only the text, so the combo's Leave handler is called
                   ' directly to let the form act on the chosen group.
                   Raise(f, "cmbtp2GrpMoshtari_Leave")
                   SetText(f, "txtName", "علی محمدی")
                   ' the boxes that switch the keyboard layout are entered, typed in and left
                   FocusOn(f, "txtNameL")
                   TypeIn(f, "txtNameL", "Ali")
                   ' The email box lies on the second tab page, so that page is shown first; a
                   ' control on a hidden page cannot take the focus.
                   Ctl(Of TabControl)(f, "TabControl1").SelectedIndex = 1
                   FocusOn(f, "txtEmail")
                   TypeIn(f, "txtEmail", "ali@example.com")
                   FocusOn(f, "txtName")
                   SetText(f, "txtTel1", "02188776655")
                   SetText(f, "txtCodeK", "13")
                   ' With group 1 and code 13, the new account is expected to start with 1301, as
                   ' checked below.
                   Raise(f, "txtCodeK_Leave")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select M_Code, M_Name, M_Tel1, M_Acc, M_Email From Moshtari Where M_Goroh = 1")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Dim acc As String = CStr(dt.Rows(0)("M_Acc"))
        Assert.Equal("علی محمدی", dt.Rows(0)("M_Name"))
        Assert.Equal("02188776655", dt.Rows(0)("M_Tel1"))
        Assert.Equal("ali@example.com", dt.Rows(0)("M_Email"))
        Assert.StartsWith("1301", acc)
        Assert.Equal("علی محمدی", Value("Select O_Name From Onvan Where O_Acc = @p0", acc))

        Dim code As Integer = CInt(dt.Rows(0)("M_Code"))
        UI.Run(Sub()
                   Dim f As strMoshtaris = Open(New strMoshtaris)
                   ' The second session reopens the form and selects the saved person. It saves a
                   ' new phone, then tries an empty name, which must be refused and is dropped
                   ' with Cancel.
                   SelectRow(f, "grdMoshtari", "dvMoshtari", "M_Code", code)
                   Click(f, "btnEdit")
                   SetText(f, "txtTel1", "02111112222")
                   Click(f, "btnOK")
                   Click(f, "btnEdit")
                   SetText(f, "txtName", "")
                   Click(f, "btnOK")
                   Click(f, "btnCancel")
                   f.Close()
               End Sub)
        ' The phone from the first save survives, so the refused edit changed nothing in the
        ' table.
        Assert.Equal("02111112222", Value("Select M_Tel1 From Moshtari Where M_Code = @p0", code))
        Assert.Contains(".عنوان شخص را وارد نمایید", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub LongNameIsKeptWhenAnEditMovesTheAccount()
        Dim name As String = "شرکت بازرگانی و پخش مواد غذایی تهران"
        Dim address As String = "تهران، خیابان ولیعصر، بالاتر از میدان ونک، کوچه نگار، پلاک ۱۲، واحد ۳"
        ' Account 13010001 is Kol 13, Moein 01 and Tfzili 0001 joined. With the code changed to
        ' 30, the edit is expected to write 30010001, so any earlier row for that account is
        ' removed first.
        Exec("Delete From Onvan Where O_Acc = '30010001'; " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Kol, M_Moein, M_Tfzili, M_Acc) Values (10001, 1, N'رضا', '13', '01', '0001', '13010001'); " & _
             "Insert Into Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) Values ('13010001', N'رضا', 1, 10, 0, '13', '1301', '0001', 1)")
        UI.Run(Sub()
                   ' The form is opened through the menu leaf numbered 102 instead of its
                   ' constructor.
                   Dim f As Form = PartUI.OpenLeaf(102)
                   SelectRow(f, "grdMoshtari", "dvMoshtari", "M_Code", 10001)
                   Click(f, "btnEdit")
                   SetText(f, "txtName", name)
                   SetText(f, "txtAdress", address)
                   SetText(f, "txtCodeK", "30")
                   PartUI.Leave(f, "txtCodeK")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' Both strings are compared whole, so any shortening of the name in the person or ledger
        ' row, or of the address, fails the test.
        Assert.Equal(name, Value("Select M_Name From Moshtari Where M_Code = 10001"))
        Assert.Equal(name, Value("Select O_Name From Onvan Where O_Acc = '30010001'"))
        Assert.Equal(address, Value("Select M_Address From Moshtari Where M_Code = 10001"))
    End Sub

    <Fact>
    Public Sub NameWithAnApostropheIsFoundAndF3GoesToTheNext()
        Exec("Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Acc) Values (10001, 1, N'd''Arc A', '13010001'); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Acc) Values (10002, 1, N'd''Arc B', '13010002')")
        Dim found As New List(Of Integer)
        UI.Run(Sub()
                   Dim f As strMoshtaris = Open(New strMoshtaris)
                   Dim dv As DataView = CType(Member(f, "dvMoshtari"), DataView)
                   Dim cm As CurrencyManager = CType(Member(f, "cm"), CurrencyManager)
                   FocusOn(f, "txtSearch")
                   ' Each key goes through the box's KeyPress, as typing does, and the current row
                   ' of the form's own view is read after the search.
                   TypeIn(f, "txtSearch", "d'Arc")
                   found.Add(CInt(dv(cm.Position)("M_Code")))
                   ' F3 (the search button) goes on to the next match
                   PartUI.PressKey(f, Keys.F3)
                   found.Add(CInt(dv(cm.Position)("M_Code")))
                   f.Close()
               End Sub)
        Assert.Equal(New Integer() {10001, 10002}, found.ToArray())
    End Sub

End Class
