Imports انبار

''' <summary>
''' J109: an invoice addition through strKAFactor with its ledger account (str_Ins2KAFactor);
''' J110: opening stock of an item in a warehouse through strMojodi, then a second entry of it refused; with two units its list shows the two-unit columns.
''' </summary>
Public Class KAFactorMojodiTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
    End Sub

    ''' <summary>strKAFactor opened on a new entry «هزینه حمل» with the given code, under accounts 80 and 02.</summary>
    Private Shared Function NewAddition(ByVal code As String) As strKAFactor
        ' Both tests build the entry through this helper, so each starts from the same code, name
        ' and account parts.
        Dim f As strKAFactor = Open(New strKAFactor)
        Click(f, "btnNew")
        SetText(f, "txtCode", code)
        SetText(f, "txtName", "هزینه حمل")
        ' txtCodeK and txtCodeM give the first parts of the ledger account. With entry code 9 the
        ' test below expects KA_Acc 80020009: 80, then 02, then 9 padded to four digits.
        SetText(f, "txtCodeK", "80")
        Raise(f, "txtCodeK_Leave")
        SetText(f, "txtCodeM", "02")
        Raise(f, "txtCodeM_Leave")
        Return f
    End Function

    <Fact>
    Public Sub AdditionIsSavedWithItsAccount()
        ' The entry and its account title in Onvan are both removed, since one save writes both.
        Exec("Delete From KAFactor Where KA_Factor = 9; Delete From Onvan Where O_Acc = '80020009'")
        UI.Run(Sub()
                   Dim f As strKAFactor = NewAddition("9")
                   ' Here txtDarsad 5 is expected in KA_Darsad. The control named txtkind is a
                   ' RadioButton, and checking it makes KA_Kind true.
                   SetText(f, "txtDarsad", "5")
                   Ctl(Of RadioButton)(f, "txtkind").Checked = True
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select KA_Name, KA_Kind, KA_Darsad, KA_Acc From KAFactor Where KA_Factor = 9")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal("هزینه حمل", dt.Rows(0)("KA_Name"))
        Assert.True(CBool(dt.Rows(0)("KA_Kind")))
        Assert.Equal(5.0, CDbl(dt.Rows(0)("KA_Darsad")))
        Assert.Equal("80020009", dt.Rows(0)("KA_Acc"))
        ' The new account's title in Onvan takes the entry's name.
        Assert.Equal("هزینه حمل", Value("Select O_Name From Onvan Where O_Acc = '80020009'"))
    End Sub

    <Fact>
    Public Sub CodeThatIsNotANumberIsRefusedAndTheNextSaveGoesThrough()
        Exec("Delete From KAFactor Where KA_Factor = 9; Delete From Onvan Where O_Acc = '80020009'")
        UI.Run(Sub()
                   ' a code pasted into the box, not a number
                   Dim f As strKAFactor = NewAddition("ab")
                   ' The save with "ab" must be refused and leave the form in insert mode, so the
                   ' corrected code can be saved in the same session.
                   Click(f, "btnOK")
                   SetText(f, "txtCode", "9")
                   SetText(f, "txtCodeT", "")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' Exactly one row shows that the refused attempt wrote nothing and the retry wrote once.
        Assert.True(CInt(Value("Select Count(*) From KAFactor Where KA_Factor = 9")) = 1, String.Join(" | ", Dialogs.Messages))
    End Sub

    <Fact>
    Public Sub CtrlDeleteOnTheTabsAsksOnceAndDeletesOneEntry()
        ' Two entries are seeded so the delete has to pick the selected one, 7, and leave 8.
        Exec("Delete From KAFactor Where KA_Factor In (7, 8); " & _
             "Insert Into KAFactor (KA_Factor, KA_Name, KA_Kind, KA_Darsad, KA_Sabet, KA_Acc) Values (7, N'هزینه بیمه', 1, 2, 0, '80020007'); " & _
             "Insert Into KAFactor (KA_Factor, KA_Name, KA_Kind, KA_Darsad, KA_Sabet, KA_Acc) Values (8, N'هزینه بسته بندی', 1, 3, 0, '80020008')")
        UI.Run(Sub()
                   ' OpenLeaf(109) opens the J109 form the way its menu entry does, so its key
                   ' handling is the one in real use.
                   Dim f As Form = PartUI.OpenLeaf(109)
                   ' SelectRow makes 7 the current row of grdKAFactor through the dvAddSub view.
                   SelectRow(f, "grdKAFactor", "dvAddSub", "KA_Factor", 7)
                   Dim tabs As Control = Ctl(Of Control)(f, "tabpage")
                   tabs.Select()
                   ' Ctrl+Delete is pressed while the tab control has focus, not the grid. The
                   ' entry must still be found as the current row.
                   PartUI.PressKey(tabs, Keys.Control Or Keys.Delete)
                   f.Close()
               End Sub)
        ' The whole message array is compared, not Contains, so the question must have been asked
        ' exactly once.
        Assert.Equal(New String() {"آیا کسورات و اضافات با کد '7' حذف شود؟"}, Dialogs.Messages.ToArray())
        Assert.Equal(0, CInt(Value("Select Count(*) From KAFactor Where KA_Factor = 7")))
        Assert.Equal(1, CInt(Value("Select Count(*) From KAFactor Where KA_Factor = 8")))
    End Sub

    <Fact>
    Public Sub OpeningStockIsSavedOncePerWarehouse()
        ' SeedStock runs, then any KalaM row of 72001 in warehouse 71 is deleted. The first pass
        ' of the loop then inserts, and the second meets an existing row.
        SeedStock()
        Exec("Delete From KalaM Where KM_Code = 72001 And KM_Anbar = 71")
        UI.Run(Sub()
                   ' The same entry is made twice through fresh forms. The second must be refused
                   ' with the already-exists message, leaving one row with the first pass's
                   ' values.
                   For i As Integer = 1 To 2
                       Dim f As strMojodi = Open(New strMojodi)
                       ' the search box, which switches the keyboard layout, is entered and left
                       FocusOn(f, "txtSearch")
                       FocusOn(f)
                       Click(f, "btnNew")
                       SetText(f, "cmbtp2Anbar", "71")
                       Raise(f, "cmbtp2Anbar_Leave")
                       SetText(f, "txtCode", "72001")
                       Raise(f, "txtcode_Leave")
                       SetText(f, "txtMoj", "12")
                       SetText(f, "txtArzesh", "800")
                       SetText(f, "txtMin", "3")
                       Click(f, "btnOK")
                       f.Close()
                   Next
               End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select KM_Moj, KM_Arzesh, KM_MinMoj From KalaM Where KM_Code = 72001 And KM_Anbar = 71")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(12.0, CDbl(dt.Rows(0)("KM_Moj")))
        Assert.Equal(800.0, CDbl(dt.Rows(0)("KM_Arzesh")))
        Assert.Contains(".كالا در این انبار وجود دارد", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub TwoUnitListShowsItsColumns()
        SeedStock()
        الماس.clsGeneralModule.KindVahed.K_Vahed = 2
        Try
            UI.Run(Sub()
                       Dim f As strMojodi = Open(New strMojodi)
                       Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdMojodi")
                       ' The grid style is looked up by the name of the table behind its DataView.
                       ' Columns 3 and 4 carry the two-unit headers.
                       Dim cols As GridColumnStylesCollection = g.TableStyles(CType(g.DataSource, DataView).Table.TableName).GridColumnStyles
                       Assert.Equal("واحد كلي|مقدار كلي", cols(3).HeaderText & "|" & cols(4).HeaderText)
                       ' g(0, 2) is row 0, column 2, which holds the first item's name.
                       Assert.Equal("کالای آزمون یک", g(0, 2))
                       f.Close()
                   End Sub)
        Finally
            الماس.clsGeneralModule.KindVahed.K_Vahed = 1
        End Try
    End Sub

End Class
