Imports حقوق_و_دستمزد

''' <summary>
''' J301-J307: personnel records and their detail tabs through empPersonly as the menu opens it on
''' the tab asked for, the rows kept with the tab's OK and saved with the form's OK, then read back.
''' </summary>
Public Class EmpPersonlyTests

    ''' <summary>
    ''' The base seed runs first. Then codes 90 in the leave-type, mission-type and clothing-kind
    ''' lists are deleted and inserted again, so the rows the tests pick by code 90 exist exactly
    ''' once with known values.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
        Hgh.Exec("Delete From Morkhsy Where Mor_Code = 90; Delete From Mamoriat Where Mam_Code = 90; Delete From KindLbaskar Where LK_Code = 90")
        ' Each Insert uses positional Values, so it depends on each table's column order. The
        ' other codes 90 that FillPerson and FillTahsil enter (employment kind, centre, unit,
        ' post, degree) are not inserted here.
        Hgh.Exec("Insert Into Morkhsy Values (90, N'استحقاقی آزمون', 1, 0, 26); Insert Into Mamoriat Values (90, N'شهرستان آزمون', 300000, 0, 0); " & _
                 "Insert Into KindLbaskar Values (90, N'کلاه ایمنی آزمون')")
    End Sub

    ''' <summary>Opens the form on tab, edits the person it shows, adds one row with fill and saves; returns that person's code.</summary>
    Private Function AddRow(ByVal tab As empPersonly.tpName, ByVal fill As Action(Of Form), ByVal okButton As String) As Long
        ' code is assigned inside the UI.Run lambda and returned after it, so UI.Run must have run
        ' the lambda by the time it returns. The code is read before btnEdit, so it belongs to the
        ' person the form shows on opening.
        Dim code As Long
        UI.Run(Sub()
                   Dim f As empPersonly = Hgh.Open(New empPersonly(tab))
                   code = CLng(Hgh.Ctl(Of Control)(f, "txtPCode").Text)
                   Hgh.Click(f, "btnEdit")
                   ' The order matters: the row is added, filled, kept with the tab's own OK
                   ' button, and only then saved with the form's btnOK. The fill callback gets the
                   ' whole form and sets that tab's boxes by name.
                   Hgh.Click(f, "btnAddRow")
                   fill(f)
                   Hgh.Click(f, okButton)
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Return code
    End Function

    ''' <summary>A person's names and the base codes 90, each code box left as the user leaves it.</summary>
    Friend Shared Sub FillPerson(ByVal f As empPersonly, ByVal family As String, ByVal name As String, ByVal shnas As String)
        Hgh.SetText(f, "txtFamily", family)
        Hgh.SetText(f, "txtName", name)
        Hgh.SetText(f, "txtShnas", shnas)
        ' Each code box is given "90" and then left, so whatever the form does when a code box
        ' loses focus runs just as it would by hand.
        For Each c As String In New String() {"txtKindE", "txtMarkz", "txtVahed", "txtPost"}
            Hgh.SetText(f, c, "90")
            Hgh.Leave(f, c)
        Next
    End Sub

    ''' <summary>An education row's degree, left as the user leaves it, its date and average.</summary>
    Private Shared Sub FillTahsil(ByVal f As Form, ByVal kind As String, ByVal dateE As String, ByVal moadel As String)
        ' The degree box is left right after typing so its leave handling runs. The date and
        ' average boxes are only set.
        Hgh.SetText(f, "txtTa_Kind", kind)
        Hgh.Leave(f, "txtTa_Kind")
        Hgh.SetText(f, "txtTa_DateE", dateE)
        Hgh.SetText(f, "txtTa_Moadel", moadel)
    End Sub

    <Fact>
    Public Sub J301_PersonIsAddedWithTheNextCode()
        ' With 901 and 902 already present, btnAdd proposes 903.
        UI.Run(Sub()
                   Dim f As empPersonly = Hgh.Open(New empPersonly(empPersonly.tpName.Personl))
                   Hgh.Click(f, "btnAdd")
                   Assert.Equal("903", Hgh.Ctl(Of Control)(f, "txtPCode").Text)
                   ' The first person gets a father's name and the female gender button. The
                   ' second, entered after another btnAdd, gets neither and should still be saved
                   ' under 904, as the two messages below show.
                   FillPerson(f, "کریمی", "حسن", "1234")
                   Hgh.SetText(f, "txtPdar", "محمد")
                   Hgh.Ctl(Of RadioButton)(f, "rdbGensF").Checked = True
                   Hgh.Click(f, "btnOK")
                   ' a second person, entered after «جدید», takes the same codes as the first
                   Hgh.Click(f, "btnAdd")
                   FillPerson(f, "نوری", "سارا", "5678")
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Assert.Contains(".اطلاعات پرسنل با شماره 903 ثبت شد", Dialogs.Messages)
        Assert.Contains(".اطلاعات پرسنل با شماره 904 ثبت شد", Dialogs.Messages)
        Dim r As DataRow = Hgh.Rows("Select * From Personly Where P_Code = 903").Rows(0)
        Assert.Equal("کریمی", r("P_Family"))
        Assert.Equal("محمد", r("P_Pdar"))
        ' Checking rdbGensF is stored as true in P_Gens. P_Active is true for a newly added person
        ' without any box set for it.
        Assert.True(CBool(r("P_Gens")))
        Assert.True(CBool(r("P_Active")))
        Assert.Equal(90, CInt(r("P_KindE")))
        Assert.Equal(90, CInt(r("P_Post")))
    End Sub

    <Fact>
    Public Sub J301_FirstPersonsEducationAndDependantAreAddedBeforeItsSave()
        ' Personnel is emptied, so the first person added gets code 1. The confirmation message
        ' and the Tahsil and Takfol look-ups all use that code.
        Hgh.Exec("Delete From Personly")
        UI.Run(Sub()
                   Dim f As empPersonly = Hgh.Open(New empPersonly(empPersonly.tpName.Personl))
                   Hgh.Click(f, "btnAdd")
                   FillPerson(f, "کریمی", "حسن", "1234")
                   ' The same btnAddRow button is clicked on two tabs. Which tab's row it adds
                   ' follows the selected tab, so the tab is switched first each time.
                   Hgh.Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Hgh.Ctl(Of TabPage)(f, "tpTahsil")
                   Hgh.Click(f, "btnAddRow")
                   FillTahsil(f, "90", "1400/06/01", "18")
                   Hgh.Click(f, "btnOKTahsil")
                   Hgh.Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Hgh.Ctl(Of TabPage)(f, "tpTakfol")
                   Hgh.Click(f, "btnAddRow")
                   Hgh.SetText(f, "txtT_NameT", "زهرا کریمی")
                   Hgh.Click(f, "btnOKTakfol")
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Assert.Contains(".اطلاعات پرسنل با شماره 1 ثبت شد", Dialogs.Messages)
        Assert.Equal(18.0, CDbl(Hgh.Value("Select Ta_Moadel From Tahsil Where Ta_Code = 1 and Ta_DateE = '1400/06/01'")))
        Assert.Equal("زهرا کریمی", Hgh.Value("Select T_NameT From Takfol Where T_Code = 1"))
    End Sub

    <Fact>
    Public Sub J301_NewPersonAfterAStoredOneStoresOnlyItsOwnEducation()
        ' Person 901 gets two education rows beforehand. The new person's tab must start empty and
        ' save only its own row, while 901's two rows stay untouched.
        Hgh.Exec("Insert Into Tahsil (Ta_Code, Ta_Kind, Ta_Year, Ta_DateE, Ta_Moadel) Values (901, 90, 1395, '1395/04/01', 16); " & _
                 "Insert Into Tahsil (Ta_Code, Ta_Kind, Ta_Year, Ta_DateE, Ta_Moadel) Values (901, 90, 1398, '1398/04/01', 17)")
        UI.Run(Sub()
                   Dim f As empPersonly = Hgh.Open(New empPersonly(empPersonly.tpName.Personl))
                   Hgh.Click(f, "btnAdd")
                   FillPerson(f, "نوری", "سارا", "5678")
                   Hgh.Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Hgh.Ctl(Of TabPage)(f, "tpTahsil")
                   ' DataSource is cast to a DataView. A Count of 0 means none of 901's rows are
                   ' shown for the new, still unsaved person.
                   Assert.Equal(0, CType(Hgh.Ctl(Of DataGrid)(f, "grdTahsil").DataSource, DataView).Count)
                   Hgh.Click(f, "btnAddRow")
                   FillTahsil(f, "90", "1400/06/01", "18")
                   Hgh.Click(f, "btnOKTahsil")
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' The dates for 903 are joined with spaces. A result of exactly "1400/06/01" therefore
        ' means code 903 has one education row and no copied ones.
        Assert.Equal("1400/06/01", String.Join(" ", Hgh.Rows("Select Ta_DateE From Tahsil Where Ta_Code = 903").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal(2, CInt(Hgh.Value("Select Count(*) From Tahsil Where Ta_Code = 901")))
    End Sub

    <Fact>
    Public Sub J302_DependentIsKeptWithItsGender()
        ' The radio-button suffix and the stored value differ. rdbT_Nsbat1 is stored as T_Nsbat 2,
        ' while rdbT_Gens1 is stored as true.
        Dim code As Long = AddRow(empPersonly.tpName.Takfol, Sub(f)
                                              Hgh.SetText(f, "txtT_NameT", "زهرا رضایی")
                                              Hgh.SetText(f, "txtT_DateT", "1385/03/01")
                                              Hgh.Ctl(Of RadioButton)(f, "rdbT_Nsbat1").Checked = True
                                              Hgh.Ctl(Of RadioButton)(f, "rdbT_Gens1").Checked = True
                                          End Sub, "btnOKTakfol")
        Dim r As DataRow = Hgh.Rows("Select * From Takfol Where T_Code = @p0", code).Rows(0)
        Assert.Equal("زهرا رضایی", r("T_NameT"))
        Assert.Equal(2, CInt(r("T_Nsbat")))
        ' the second gender button is female, stored as 1 like P_Gens
        Assert.True(CBool(r("T_Gens")))

        ' reloaded, the dependent still shows female, and saving again keeps it so
        UI.Run(Sub()
                   Dim f As empPersonly = Hgh.Open(New empPersonly(empPersonly.tpName.Takfol))
                   ' The current-row handler is invoked directly so the first dependent's values
                   ' load into the boxes without a grid click. The gender button is then checked
                   ' against the stored value.
                   Hgh.Invoke(f, "grdTakfol_CurrentRowChange", EventArgs.Empty)
                   Assert.True(Hgh.Ctl(Of RadioButton)(f, "rdbT_Gens1").Checked)
                   Hgh.Click(f, "btnEdit")
                   Hgh.Click(f, "btnAddRow")
                   Hgh.SetText(f, "txtT_NameT", "رضا رضایی")
                   ' The second dependent is saved with the other gender button. Both rows are
                   ' then read back by name, so the save must neither flip the earlier row nor
                   ' copy its gender onto the new one.
                   Hgh.Ctl(Of RadioButton)(f, "rdbT_Gens0").Checked = True
                   Hgh.Click(f, "btnOKTakfol")
                   Hgh.Click(f, "btnOK")
                   f.Close()
               End Sub)
        Assert.True(CBool(Hgh.Value("Select T_Gens From Takfol Where T_Code = @p0 and T_NameT = N'زهرا رضایی'", code)))
        Assert.False(CBool(Hgh.Value("Select T_Gens From Takfol Where T_Code = @p0 and T_NameT = N'رضا رضایی'", code)))
    End Sub

    <Fact>
    Public Sub J302_AnotherCodeOnTheTabShowsThatPersonsRows()
        Hgh.Exec("Insert Into Takfol (T_Code, T_NameT, T_Nsbat) Values (901, N'زهرا رضایی', 2); " & _
                 "Insert Into Takfol (T_Code, T_NameT, T_Nsbat) Values (902, N'سارا احمدی', 2)")
        UI.Run(Sub()
                   ' The form is opened through PartUI.OpenLeaf(302) rather than constructed here.
                   ' Typing 902 and leaving the code box should reload the dependents' grid and
                   ' boxes for that person.
                   Dim f As Form = PartUI.OpenLeaf(302)
                   Hgh.SetText(f, "txtPCode", "902")
                   PartUI.Leave(f, "txtPCode")
                   ' DataSource (an Object) is assigned straight to a DataView, which relies on
                   ' the project allowing implicit narrowing conversions.
                   Dim rows As DataView = Hgh.Ctl(Of DataGrid)(f, "grdTakfol").DataSource
                   Assert.Equal(1, rows.Count)
                   Assert.Equal("سارا احمدی", rows(0)("T_NameT"))
                   Assert.Equal("سارا احمدی", Hgh.Ctl(Of Control)(f, "txtT_NameT").Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub J303_LeaveIsRecorded()
        ' Leave type 90 is chosen and left, so the form picks up the seeded leave type before the
        ' dates are entered.
        Dim code As Long = AddRow(empPersonly.tpName.Morkhsi, Sub(f)
                                               Hgh.SetText(f, "txtMo_Kind", "90")
                                               Hgh.Leave(f, "txtMo_Kind")
                                               Hgh.SetText(f, "txtMo_DateS", "1303/02/10")
                                               Hgh.SetText(f, "txtMo_DateE", "1303/02/12")
                                               Hgh.SetText(f, "txtMo_Sharh", "سفر")
                                           End Sub, "btnOKMorkhsi")
        ' Mo_Roz counts both end dates. From 1303/02/10 to 1303/02/12 that is days 10, 11 and 12,
        ' so 3.
        Dim r As DataRow = Hgh.Rows("Select * From MorkhsyP Where Mo_Code = @p0", code).Rows(0)
        Assert.Equal(90, CInt(r("Mo_Kind")))
        Assert.Equal("1303/02/10", r("Mo_DateS"))
        Assert.Equal(3.0, CDbl(r("Mo_Roz")))
        Assert.Equal("سفر", r("Mo_Sharh"))
    End Sub

    <Fact>
    Public Sub J304_MissionIsRecordedWithItsCostAndDescription()
        Dim code As Long = AddRow(empPersonly.tpName.Mamoriat, Sub(f)
                                                Hgh.SetText(f, "txtMa_Kind", "90")
                                                Hgh.Leave(f, "txtMa_Kind")
                                                Hgh.SetText(f, "txtMa_DateS", "1303/02/01")
                                                Hgh.SetText(f, "txtMa_DateE", "1303/02/02")
                                                Hgh.SetText(f, "txtMa_Year", "1403")
                                                Hgh.SetText(f, "txtMa_Mon", "2")
                                                Hgh.SetText(f, "txtMa_Mamoriyt", "600000")
                                                Hgh.SetText(f, "txtMa_Hzenh", "150000")
                                                Hgh.SetText(f, "txtMa_Sharh", "بازدید کارگاه")
                                            End Sub, "btnOKMamoriat")
        ' Ma_Modat counts both ends, so 1303/02/01 to 02 gives 2 days. Ma_Kol adds the mission
        ' amount to the cost: 600000 + 150000 = 750000.
        Dim r As DataRow = Hgh.Rows("Select * From MamoriatP Where Ma_Code = @p0", code).Rows(0)
        Assert.Equal(2.0, CDbl(r("Ma_Modat")))
        Assert.Equal(750000.0, CDbl(r("Ma_Kol")))
        Assert.Equal("بازدید کارگاه", r("Ma_Sharh"))
    End Sub

    <Fact>
    Public Sub J305_EducationKeepsItsDegreeWhenSavedAgain()
        Dim code As Long = AddRow(empPersonly.tpName.Tahsil, Sub(f)
                                              FillTahsil(f, "90", "1380/04/01", "17")
                                              Hgh.SetText(f, "txtTa_Mahal", "تهران")
                                          End Sub, "btnOKTahsil")
        Assert.Equal(90, CInt(Hgh.Value("Select Ta_Kind From Tahsil Where Ta_Code = @p0", code)))
        ' a second row added later rewrites the first one, which keeps its degree
        Hgh.Exec("Delete From Madrak Where Mad_Code = 91; Insert Into Madrak Values (91, N'ارشد آزمون')")
        AddRow(empPersonly.tpName.Tahsil, Sub(f) FillTahsil(f, "91", "1384/04/01", "18"), "btnOKTahsil")
        ' Ordering by Ta_DateE puts the 1380 row first and the 1384 row second. The check can then
        ' expect 90 and then 91 in that order.
        Dim dt As DataTable = Hgh.Rows("Select Ta_Kind From Tahsil Where Ta_Code = @p0 Order By Ta_DateE", code)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(90, CInt(dt.Rows(0)("Ta_Kind")))
        Assert.Equal(91, CInt(dt.Rows(1)("Ta_Kind")))
    End Sub

    <Fact>
    Public Sub J306_TrainingCourseIsRecorded()
        Dim code As Long = AddRow(empPersonly.tpName.Amozesh, Sub(f)
                                               Hgh.SetText(f, "txtAm_Name", "ایمنی کار")
                                               Hgh.SetText(f, "txtAm_Mhal", "کارخانه")
                                               Hgh.SetText(f, "txtAm_Moasese", "فنی حرفه ای")
                                               Hgh.SetText(f, "txtAm_DateS", "1302/05/01")
                                               Hgh.SetText(f, "txtAm_DateE", "1302/05/10")
                                               Hgh.SetText(f, "txtAM_Hours", "40")
                                               Hgh.Ctl(Of CheckBox)(f, "chkAm_Final").Checked = True
                                           End Sub, "btnOKAmozesh")
        ' The hours typed as text come back as the integer 40, and the ticked chkAm_Final is
        ' stored as true.
        Dim r As DataRow = Hgh.Rows("Select * From Amozesh Where Am_Code = @p0", code).Rows(0)
        Assert.Equal("ایمنی کار", r("Am_Name"))
        Assert.Equal(40, CInt(r("AM_Hours")))
        Assert.True(CBool(r("Am_Final")))
    End Sub

    <Fact>
    Public Sub J307_WorkClothingIsRecorded()
        Dim code As Long = AddRow(empPersonly.tpName.Lbaskar, Sub(f)
                                               Hgh.SetText(f, "txtL_No", "90")
                                               Hgh.Leave(f, "txtL_No")
                                               Hgh.SetText(f, "txtL_DateD", "1303/01/05")
                                               Hgh.SetText(f, "txtL_DateP", "1303/12/05")
                                               Hgh.SetText(f, "txtL_Shrh", "سایز بزرگ")
                                           End Sub, "btnOKLbaskar")
        ' The clothing kind typed and left in txtL_No is stored as the code 90 itself. The
        ' delivery date and description are kept as typed.
        Dim r As DataRow = Hgh.Rows("Select * From Lbaskar Where L_Code = @p0", code).Rows(0)
        Assert.Equal(90, CInt(r("L_No")))
        Assert.Equal("1303/12/05", r("L_DateP"))
        Assert.Equal("سایز بزرگ", r("L_Shrh"))
    End Sub

    <Fact>
    Public Sub J303_TypedDatesAreKeptAndAnUntouchedOneIsAskedFor()
        ' The digits "14030501" go through the mask and come out as 1403/05/01. The end box first
        ' gets a Backspace and a Delete while still holding the empty mask.
        Dim code As Long = AddRow(empPersonly.tpName.Morkhsi, Sub(f)
                                               Hgh.SetText(f, "txtMo_Kind", "90")
                                               Hgh.Leave(f, "txtMo_Kind")
                                               TypeDate(f, "txtMo_DateS", "14030501")
                                               ' the end date still holds the form's empty date, Delete and Backspace in it too
                                               TypeDate(f, "txtMo_DateE", ChrW(8), Keys.Delete)
                                               ' Pressing the tab's OK inside fill, before a real
                                               ' end date exists, triggers the message asserted
                                               ' below. The end date is then typed, and AddRow
                                               ' presses the tab's OK again to keep the row.
                                               Hgh.Click(f, "btnOKMorkhsi")
                                               TypeDate(f, "txtMo_DateE", "14030503")
                                           End Sub, "btnOKMorkhsi")
        Assert.Contains(".تاریخ خاتمه را وارد نمایید", Dialogs.Messages)
        Dim r As DataRow = Hgh.Rows("Select * From MorkhsyP Where Mo_Code = @p0", code).Rows(0)
        Assert.Equal("1403/05/01", r("Mo_DateS"))
        Assert.Equal("1403/05/03", r("Mo_DateE"))
        ' 1403/05/01 to 1403/05/03 counted with both ends gives Mo_Roz 3.
        Assert.Equal(3.0, CDbl(r("Mo_Roz")))
    End Sub

    ''' <summary>Clicks into a date box, presses key (Delete) if given, types the digits as the keyboard does and leaves the box.</summary>
    Private Shared Sub TypeDate(ByVal f As Form, ByVal name As String, ByVal digits As String, Optional ByVal key As Keys = Keys.None)
        ' The named control is a wrapper, and typing goes to the first MaskTextBox inside it.
        ' First throws if there is none.
        Dim box As Component_Library.MaskTextBox = Hgh.Ctl(Of Control)(f, name).Controls.OfType(Of Component_Library.MaskTextBox)().First()
        box.Focus()
        ' A key is pressed only when one is given. If PressKey reports that it did not take
        ' effect, the selected text is cleared directly instead.
        If key <> Keys.None AndAlso Not PartUI.PressKey(box, key) Then box.SelectedText = ""
        Part001.TypeIn(f, name, digits)
        ' OnLeave is protected on Control, so it is called through reflection. This raises the
        ' box's Leave handling without moving focus elsewhere.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

End Class
