Imports انبار

''' <summary>
''' J104-J107: goods groups, person groups, units and regions, each through strParamtrVorodi as
''' the menu opens it, the add dialog filled and confirmed, the table read back.
''' </summary>
Public Class ParamtrVorodiTests

    ''' <summary>
    ''' Recorded dialog messages are cleared so the message assertions below see only this test's
    ''' dialogs.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
    End Sub

    ''' <summary>
    ''' The dialog handler must be in place before the click, since the add dialog opens during it.
    ''' OnNextDialog fills the dialog and closes it if fill left it open.
    ''' </summary>
    Private Sub AddThrough(ByVal mode As strParamtrVorodi.frmName, ByVal fill As Action(Of Form))
        UI.Run(Sub()
                   Dim f As strParamtrVorodi = Open(New strParamtrVorodi(mode))
                   OnNextDialog(fill)
                   Click(f, "btnAdd")
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub GoodsGroupIsAddedWithItsFlags()
        ' Rows are removed by code and by name, so neither a leftover code 91 nor the same name
        ' under another code can make the add fail as a duplicate.
        Exec("Delete From GorohK Where GK_Code = 91 Or GK_Name = N'ابزار آزمون'")
        AddThrough(strParamtrVorodi.frmName.GrpKala, Sub(d)
                                                         SetText(d, "txtCode", "91")
                                                         SetText(d, "txtName", "ابزار آزمون")
                                                         ' Only the sale box is cleared; the purchase flag is
                                                         ' expected to stay set from the dialog's default.
                                                         Ctl(Of CheckBox)(d, "chkForosh").Checked = False
                                                         Click(d, "btnOK")
                                                     End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select GK_Name, GK_inKharid, GK_inForosh From GorohK Where GK_Code = 91")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("ابزار آزمون", dt.Rows(0)("GK_Name"))
        Assert.True(CBool(dt.Rows(0)("GK_inKharid")))
        Assert.False(CBool(dt.Rows(0)("GK_inForosh")))
    End Sub

    <Fact>
    Public Sub PersonGroupIsAdded()
        ' Clearing by name too keeps a leftover row with the same name from making the add fail.
        Exec("Delete From GorohM Where GM_Code = 92 Or GM_Name = N'مشتریان آزمون'")
        AddThrough(strParamtrVorodi.frmName.GrpMoshtari, Sub(d)
                                                             SetText(d, "txtCode", "92")
                                                             SetText(d, "txtName", "مشتریان آزمون")
                                                             Click(d, "btnOK")
                                                         End Sub)
        Assert.Equal("مشتریان آزمون", Value("Select GM_Name From GorohM Where GM_Code = 92"))
    End Sub

    <Fact>
    Public Sub UnitIsAdded()
        ' As above, both the code and the name are cleared before the add.
        Exec("Delete From Vahed Where V_Code = 93 Or V_Name = N'بسته'")
        AddThrough(strParamtrVorodi.frmName.Vahed, Sub(d)
                                                       SetText(d, "txtCode", "93")
                                                       SetText(d, "txtName", "بسته")
                                                       Click(d, "btnOK")
                                                   End Sub)
        Assert.Equal("بسته", Value("Select V_Name From Vahed Where V_Code = 93"))
    End Sub

    <Fact>
    Public Sub RegionIsAddedAndAnEmptyNameIsRefused()
        ' Codes 94 and 95 and the name are cleared, so the first add cannot clash and the refused
        ' one can be shown absent by its code.
        Exec("Delete From Mantagh Where Code_Mantagh In (94, 95) Or Name_Mantagh = N'شمال'")
        AddThrough(strParamtrVorodi.frmName.Mantagh, Sub(d)
                                                         SetText(d, "txtCode", "94")
                                                         SetText(d, "txtName", "شمال")
                                                         Click(d, "btnOK")
                                                     End Sub)
        Assert.Equal("شمال", Value("Select Name_Mantagh From Mantagh Where Code_Mantagh = 94"))

        ' The second add has an empty name; OnNextDialog closes the dialog after the refusal, and
        ' no row for 95 may exist.
        AddThrough(strParamtrVorodi.frmName.Mantagh, Sub(d)
                                                         SetText(d, "txtCode", "95")
                                                         SetText(d, "txtName", "")
                                                         Click(d, "btnOK")
                                                     End Sub)
        Assert.Equal(0, CInt(Value("Select Count(*) From Mantagh Where Code_Mantagh = 95")))
        ' The refusal's wording is not checked, only that a dialog was recorded.
        Assert.NotEmpty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ADuplicateGroupNameIsRefused()
        ' Group 96 holds the name first, so adding it again under the fresh code 97 must be
        ' refused by the name alone.
        Exec("Delete From GorohK Where GK_Code In (96, 97)")
        Exec("Insert Into GorohK Values (96, N'تکراری آزمون', 1, 1, 0)")
        AddThrough(strParamtrVorodi.frmName.GrpKala, Sub(d)
                                                         SetText(d, "txtCode", "97")
                                                         SetText(d, "txtName", "تکراری آزمون")
                                                         Click(d, "btnOK")
                                                     End Sub)
        Assert.Equal(0, CInt(Value("Select Count(*) From GorohK Where GK_Code = 97")))
        Assert.Contains(".کد و یا نام تکراری می باشد", Dialogs.Messages)
    End Sub

End Class
