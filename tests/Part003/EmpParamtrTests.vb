Imports حقوق_و_دستمزد

''' <summary>
''' J308-J321: the base code lists, arrears and separation through empParamtr as the menu opens it,
''' the add dialog filled and confirmed, the payroll database read back.
''' </summary>
Public Class EmpParamtrTests

    ''' <summary>
    ''' xUnit builds a fresh instance of this class for each test, so every test runs these three
    ''' steps in this order: sign in, clear the recorded dialogs, then seed the base data. Each test
    ''' therefore starts from the same seed and an empty message list.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
    End Sub

    ''' <summary>Opens the list, clicks Add, fills the dialog with fill, confirms it and closes the list.</summary>
    Private Sub AddThrough(ByVal mode As empParamtr.frmName, ByVal fill As Action(Of Form))
        ' The dialog handler is registered before btnAdd is clicked, because the Add click is what
        ' brings the dialog up. Fill and the OK press must already be queued when it appears.
        ' Closing the list afterwards keeps each call self-contained.
        UI.Run(Sub()
                   Dim f As empParamtr = Hgh.Open(New empParamtr(mode))
                   Hgh.OnNextDialog(fill, "btnOK")
                   Hgh.Click(f, "btnAdd")
                   f.Close()
               End Sub)
    End Sub

    Private Sub AddCodeName(ByVal mode As empParamtr.frmName, ByVal table As String, ByVal fldCode As String, ByVal fldName As String, ByVal name As String)
        ' Rows matching either the code 95 or the name are removed first. A leftover from an
        ' earlier run on either column cannot sit beside the new row, so the read-back below can
        ' only see what this add wrote.
        Hgh.Exec("Delete From " & table & " Where " & fldCode & " = 95 Or " & fldName & " = @p0", name)
        AddThrough(mode, Sub(d)
                             Hgh.SetText(d, "txtCode", "95")
                             Hgh.SetText(d, "txtName", name)
                         End Sub)
        ' The row is read back by code alone and compared by name. This proves the dialog stored
        ' the typed name under the typed code, not under some other code.
        Assert.Equal(name, Hgh.Value("Select " & fldName & " From " & table & " Where " & fldCode & " = 95"))
    End Sub

    ''' <summary>
    ''' The list of posts goes through the generic code-and-name path with mode Post.
    ''' </summary>
    <Fact>
    Public Sub J308_PostIsAdded()
        AddCodeName(empParamtr.frmName.Post, "Post", "Pos_Code", "Pos_Name", "مدیر آزمون")
    End Sub

    ''' <summary>J308: a post no one holds is deleted from the list, its row clicked and «حذف» confirmed.</summary>
    <Fact>
    Public Sub J308_AnUnusedPostIsDeleted()
        ' One batch clears code 95 and inserts it again. The positional Values list (code, name)
        ' depends on Post having exactly those two columns in that order.
        Hgh.Exec("Delete From Post Where Pos_Code = 95; Insert Into Post Values (95, N'پست حذفی')")
        UI.Run(Sub()
                   Dim f As empParamtr = Hgh.Open(New empParamtr(empParamtr.frmName.Post))
                   Dim grd As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grd")
                   Dim row As Integer = 0
                   ' Cells of column 0 are scanned row by row until code 95 turns up. Finding it
                   ' is the only way out of the loop, so the test depends on the new post being
                   ' listed.
                   While CInt(grd(row, 0)) <> 95
                       row += 1
                   End While
                   ' Clicking the found row makes it the current one before btnDelete is pressed.
                   Hgh.ClickRow(f, "grd", row)
                   Hgh.Click(f, "btnDelete")
                   f.Close()
               End Sub)
        ' A count of 0 checks the database itself, not just the grid, so the row is really gone.
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Post Where Pos_Code = 95")))
    End Sub

    <Fact>
    Public Sub J309_LeaveTypeIsAddedWithItsCoefficients()
        ' The N prefix keeps the Persian literal as Unicode in SQL Server, so the Delete can match
        ' the stored name.
        Hgh.Exec("Delete From Morkhsy Where Mor_Code = 95 Or Mor_Name = N'استحقاقی جدید'")
        AddThrough(empParamtr.frmName.Morkhsi, Sub(d)
                                                   Hgh.SetText(d, "txtCode", "95")
                                                   Hgh.SetText(d, "txtName", "استحقاقی جدید")
                                                   Hgh.SetText(d, "txtZribKsrKar", "1")
                                                   Hgh.SetText(d, "txtZribJrime", "2")
                                                   Hgh.SetText(d, "txtSghfSal", "26")
                                               End Sub)
        ' Only the name and Mor_SghfSal are read back. The two coefficients typed into
        ' txtZribKsrKar and txtZribJrime are entered but not checked.
        Dim r As DataRow = Hgh.Rows("Select * From Morkhsy Where Mor_Code = 95").Rows(0)
        Assert.Equal("استحقاقی جدید", r("Mor_Name"))
        Assert.Equal(26.0, CDbl(r("Mor_SghfSal")))
    End Sub

    <Fact>
    Public Sub J310_MissionTypeIsAddedWithItsDailyRate()
        Hgh.Exec("Delete From Mamoriat Where Mam_Code = 95 Or Mam_Name = N'ماموریت شهرستان'")
        AddThrough(empParamtr.frmName.Mamoriat, Sub(d)
                                                    Hgh.SetText(d, "txtCode", "95")
                                                    Hgh.SetText(d, "txtName", "ماموریت شهرستان")
                                                    Hgh.SetText(d, "txtMab", "250000")
                                                    Hgh.Ctl(Of CheckBox)(d, "chkBimeh").Checked = True
                                                End Sub)
        ' chkBimeh is ticked and the Maliyat box is left alone. The true/false pair asserted next
        ' shows each box maps to its own column, with an untouched box stored as false.
        Dim r As DataRow = Hgh.Rows("Select * From Mamoriat Where Mam_Code = 95").Rows(0)
        Assert.Equal(250000.0, CDbl(r("Mam_Mab")))
        Assert.True(CBool(r("Mam_Bimeh")))
        Assert.False(CBool(r("Mam_Maliyat")))
    End Sub

    <Fact>
    Public Sub J311_SpecialityIsAdded()
        AddCodeName(empParamtr.frmName.Takhasos, "Takhasos", "Tak_Code", "Tak_Name", "حسابداری آزمون")
    End Sub

    <Fact>
    Public Sub J312_LoanTypeIsAdded()
        AddCodeName(empParamtr.frmName.Vam, "Vam", "V_Code", "V_Name", "وام ضروری آزمون")
    End Sub

    <Fact>
    Public Sub J313_DegreeIsAdded()
        ' The mode is used as it stands (Mardak), and the rows land in table Madrak.
        AddCodeName(empParamtr.frmName.Mardak, "Madrak", "Mad_Code", "Mad_Name", "دیپلم آزمون")
    End Sub

    <Fact>
    Public Sub J314_SkillIsAdded()
        AddCodeName(empParamtr.frmName.Maharat, "Maharat", "Mah_Code", "Mah_Name", "رانندگی آزمون")
    End Sub

    <Fact>
    Public Sub J315_BankBranchIsAddedWithItsBranchCode()
        Hgh.Exec("Delete From Bank Where Ban_Code = 95 Or Ban_Name = N'ملت آزمون'")
        AddThrough(empParamtr.frmName.Bank, Sub(d)
                                                Hgh.SetText(d, "txtCode", "95")
                                                Hgh.SetText(d, "txtName", "ملت آزمون")
                                                Hgh.SetText(d, "txtShbe", "1234")
                                            End Sub)
        ' The text typed into txtShbe is read back from Ban_Hsab. The box and the column have
        ' different names, and "1234" compares as a string, so the value is kept as text.
        Dim r As DataRow = Hgh.Rows("Select * From Bank Where Ban_Code = 95").Rows(0)
        Assert.Equal("ملت آزمون", r("Ban_Name"))
        Assert.Equal("1234", r("Ban_Hsab"))
    End Sub

    <Fact>
    Public Sub J316_UnitIsAdded()
        AddCodeName(empParamtr.frmName.Vahed, "Vahed", "Vah_Code", "Vah_Name", "اداری آزمون")
    End Sub

    <Fact>
    Public Sub J317_CentreIsAddedWithItsWorkshopData()
        Hgh.Exec("Delete From Markz Where Mar_Code = 95 Or Mar_Name = N'کارگاه دوم آزمون'")
        AddThrough(empParamtr.frmName.Markz, Sub(d)
                                                 Hgh.SetText(d, "txtCode", "95")
                                                 Hgh.SetText(d, "txtName", "کارگاه دوم آزمون")
                                                 Hgh.SetText(d, "txtNo", "4455")
                                                 Hgh.SetText(d, "txtNameKar", "کارفرما")
                                                 Hgh.SetText(d, "txtAddress", "اصفهان")
                                             End Sub)
        ' Of the five boxes filled, only Mar_No and Mar_Address are checked. The employer name is
        ' entered but not read back.
        Dim r As DataRow = Hgh.Rows("Select * From Markz Where Mar_Code = 95").Rows(0)
        Assert.Equal("4455", r("Mar_No"))
        Assert.Equal("اصفهان", r("Mar_Address"))
    End Sub

    <Fact>
    Public Sub J318_EmploymentTypeIsAddedWithItsRules()
        Hgh.Exec("Delete From Estekhdam Where ES_Code = 95 Or ES_Name = N'پیمانی آزمون'")
        AddThrough(empParamtr.frmName.Estekhdam, Sub(d)
                                                     Hgh.SetText(d, "txtCode", "95")
                                                     Hgh.SetText(d, "txtName", "پیمانی آزمون")
                                                     Hgh.SetText(d, "txtBimeh", "7")
                                                     Hgh.SetText(d, "txtKarfrma", "20")
                                                     Hgh.SetText(d, "txtMinHogh", "120000")
                                                     Hgh.SetText(d, "txtKolKar", "8")
                                                     Hgh.SetText(d, "txtZribEzafkr", "140")
                                                 End Sub)
        ' txtKarfrma (20) is filled but not asserted. The other four numbers are read back as
        ' Double, so each column holds a numeric value equal to the typed text, for example "140"
        ' to 140.0.
        Dim r As DataRow = Hgh.Rows("Select * From Estekhdam Where ES_Code = 95").Rows(0)
        Assert.Equal("پیمانی آزمون", r("ES_Name"))
        Assert.Equal(7.0, CDbl(r("ES_Bimeh")))
        Assert.Equal(120000.0, CDbl(r("ES_MinHogh")))
        Assert.Equal(8.0, CDbl(r("ES_KolKR")))
        Assert.Equal(140.0, CDbl(r("ES_ZribEzafKr")))
    End Sub

    <Fact>
    Public Sub J319_ClothingKindIsAdded()
        AddCodeName(empParamtr.frmName.KindLbaskar, "KindLbaskar", "LK_Code", "LK_Name", "کفش ایمنی آزمون")
    End Sub

    <Fact>
    Public Sub J320_ArrearsAreRecordedForAPerson()
        ' No Delete comes before this add. Rows(0) takes the first Moavghe row for 901, so the
        ' check relies on no earlier row for that person coming first. Leaving txtPCode lets the
        ' dialog react to the code as it would for a user.
        AddThrough(empParamtr.frmName.Moavaghe, Sub(d)
                                                    Hgh.SetText(d, "txtPCode", "901")
                                                    Hgh.Leave(d, "txtPCode")
                                                    Hgh.SetText(d, "txtYear", "99")
                                                    Hgh.SetText(d, "txtMon", "5")
                                                    Hgh.SetText(d, "txtKarkrd", "3")
                                                    Hgh.SetText(d, "txtEzafkar", "10")
                                                End Sub)
        ' The two-digit year 99 and month 5 are stored as typed, and the worked days (3) and
        ' overtime hours (10) come back as numbers.
        Dim r As DataRow = Hgh.Rows("Select * From Moavghe Where Mo_Code = 901").Rows(0)
        Assert.Equal(99, CInt(r("Mo_Year")))
        Assert.Equal(5, CInt(r("Mo_Mon")))
        Assert.Equal(3.0, CDbl(r("Mo_Karkrd")))
        Assert.Equal(10.0, CDbl(r("Mo_Ezafkar")))
    End Sub

    <Fact>
    Public Sub J321_APersonIsSeparatedAndReinstated()
        ' Separation goes through the same Add dialog, with only the person's code entered and
        ' left.
        UI.Run(Sub()
                   Dim f As empParamtr = Hgh.Open(New empParamtr(empParamtr.frmName.Enfsal))
                   Hgh.OnNextDialog(Sub(d)
                                        Hgh.SetText(d, "txtPCode", "902")
                                        Hgh.Leave(d, "txtPCode")
                                    End Sub, "btnOK")
                   Hgh.Click(f, "btnAdd")
                   f.Close()
               End Sub)
        ' After separation the person's row is found by P_LastCode = 902. It is inactive, its
        ' P_Code is no longer 902, and no row holds code 902 any more, so the old code lives on
        ' only in P_LastCode.
        Dim r As DataRow = Hgh.Rows("Select * From Personly Where P_LastCode = 902").Rows(0)
        Assert.False(CBool(r("P_Active")))
        Assert.NotEqual(902L, CLng(r("P_Code")))
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Personly Where P_Code = 902")))

        ' No row is picked before btnDelEnfsal is clicked. Reinstatement therefore acts on
        ' whatever separated record the form has current when it opens.
        UI.Run(Sub()
                   Dim f As empParamtr = Hgh.Open(New empParamtr(empParamtr.frmName.Enfsal))
                   Hgh.Click(f, "btnDelEnfsal")
                   f.Close()
               End Sub)
        ' Reinstating reverses both changes: the row is found again under P_Code 902, it is
        ' active, and P_LastCode is back to NULL.
        r = Hgh.Rows("Select * From Personly Where P_Code = 902").Rows(0)
        Assert.True(CBool(r("P_Active")))
        Assert.True(IsDBNull(r("P_LastCode")))
    End Sub

End Class
