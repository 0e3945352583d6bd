''' <summary>
''' J202 (cbnGhest, ورود اطلاعات دفترچه قسط) and J203 (cbnGhestShow, نمایش اقساط): the booklet of
''' person 24501 of the year database, opened from the menu leaves.
''' </summary>
Public Class GhestTests
    Implements IDisposable

    ''' <summary>
    ''' Runs before each test: removes persons 24501 and 24502 and their instalments (Ghest rows
    ''' before Moshtari rows), then re-inserts the two persons.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        PartUI.Exec("Delete From Ghest Where GH_Moshtari In (24501, 24502); Delete From Moshtari Where M_Code In (24501, 24502)")
        PartUI.Exec("Insert Into Moshtari (M_Code, M_Name, M_Tel1, M_Mobil, M_Log) Values (24501, N'وام گیرنده آزمون', '021555', '0912000', 1)")
        ' Person 24502 only provides instalments of another person in the paid-date test, which
        ' must stay out of 24501's list.
        PartUI.Exec("Insert Into Moshtari (M_Code, M_Name, M_Log) Values (24502, N'وام گیرنده دوم', 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        PartUI.Exec("Delete From Ghest Where GH_Moshtari In (24501, 24502); Delete From Moshtari Where M_Code In (24501, 24502)")
    End Sub

    <Fact>
    Public Sub NewBookletIsSavedWithAnInstalmentAMonth()
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(202)
                   ' without a person the booklet is refused
                   PartUI.Click(f, "btnSave")
                   Assert.Contains(".کد مشتری را وارد نمایید", Dialogs.Messages)

                   PartUI.SetText(f, "txtMoshtari", "24501")
                   ' Leaving the code box looks the person up and fills the title label.
                   PartUI.Leave(f, "txtMoshtari")
                   Assert.Equal("وام گیرنده آزمون", PartUI.Ctl(Of Label)(f, "txtMoshtariTitle").Text)
                   PartUI.SetText(f, "txtMeliV", "0012345678")
                   ' the loan date the pick emptied is left empty, then typed
                   Dim dateV As Control = PartUI.Ctl(Of Control)(f, "txtDateV")
                   ' Leaving the inner mask box while it is empty must keep the composite date
                   ' control empty.
                   PartUI.Leave(dateV, "MaskTextBox1")
                   Assert.Equal("", dateV.Text)
                   ' Only digits are typed. The mask supplies the slashes, giving 1403/01/20,
                   ' which is stored as GH_DATEVAM.
                   Part001.TypeIn(f, "txtDateV", "14030120")
                   PartUI.Leave(dateV, "MaskTextBox1")
                   PartUI.SetText(f, "txtMabV", "3,000,000")
                   Dim grd As DataGrid = PartUI.Ctl(Of DataGrid)(f, "grd")
                   ' Row 0 is filled directly: column 1 is the due date, column 2 the amount,
                   ' column 5 the note.
                   grd.Item(0, 1) = "1403/02/01"
                   grd.Item(0, 2) = "1000000"
                   grd.Item(0, 5) = "قسط خودرو"
                   ' each new row copies amount and note and moves the date on a month
                   PartUI.Click(f, "btnRowNew")
                   PartUI.Click(f, "btnRowNew")
                   Assert.Equal("3", PartUI.Ctl(Of Label)(f, "lblCount").Text)
                   ' 3 × 1,000,000 equals the 3,000,000 loan amount, so the mismatch message must
                   ' not appear.
                   PartUI.Click(f, "btnSave")
                   Assert.Contains("!اطلاعات قسط ذخیره شد", Dialogs.Messages)
                   Assert.DoesNotContain("مبلغ وام با جمع اقساط برابر نیست", Dialogs.Messages)
                   f.Close()
               End Sub)
        Dim dt As DataTable = Db.Query(PartUI.YearDb, "Select GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh, GH_CODEMELI, GH_DATEVAM, GH_MABKOLVAM From Ghest Where GH_Moshtari = 24501 Order By GH_No")
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal(New String() {"1403/02/01", "1403/03/01", "1403/04/01"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("GH_Date").ToString).ToArray)
        For Each r As DataRow In dt.Rows
            Assert.Equal(1000000.0, CDbl(r("GH_Mab")))
            ' Unpaid instalments store the empty mask pattern as their paid date.
            Assert.Equal("____/__/__", r("GH_DateV").ToString)
            Assert.Equal("قسط خودرو", r("GH_Shrh").ToString)
            ' National code, loan date and loan total from the header are repeated on every
            ' instalment row.
            Assert.Equal("0012345678", r("GH_CODEMELI").ToString)
            Assert.Equal("1403/01/20", r("GH_DATEVAM").ToString)
            Assert.Equal(3000000.0, CDbl(r("GH_MABKOLVAM")))
        Next
    End Sub

    <Fact>
    Public Sub BookletThatFailedToLoadIsNotSavedOverTheStoredOne()
        PartUI.Exec("Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh) Values (24501, 1, '1403/02/01', 1000000, '____/__/__', N'قسط'); " & _
                 "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh) Values (24501, 2, '1403/03/01', 1000000, '____/__/__', N'قسط')")
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(202)
                   ' the server fails the booklet's query while the chosen customer is loaded
                   PartUI.Exec("Exec sp_rename 'Ghest', 'Ghest2'")
                   Try
                       PartUI.SetText(f, "txtMoshtari", "24501")
                       PartUI.Leave(f, "txtMoshtari")
                   Finally
                       PartUI.Exec("Exec sp_rename 'Ghest2', 'Ghest'")
                   End Try
                   ' Saving after the failed load must leave the two stored instalments untouched,
                   ' which the count checks.
                   PartUI.Click(f, "btnSave")
                   f.Close()
               End Sub)
        Assert.Equal(2, CInt(PartUI.Value("Select Count(*) From Ghest Where GH_Moshtari = 24501")))
    End Sub

    <Fact>
    Public Sub PaidDateIsSetOnTheChosenInstalment()
        PartUI.Exec("Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh) Values (24501, 1, '1403/02/01', 1000000, '____/__/__', N'قسط'); " & _
                 "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh) Values (24501, 2, '1403/03/01', 1000000, '____/__/__', N'قسط'); " & _
                 "Insert Into Ghest (GH_Moshtari, GH_No, GH_Date, GH_Mab, GH_DateV, GH_Shrh) Values (24502, 1, '1403/02/15', 400000, '1403/02/15', N'قسط')")
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(203)
                   PartUI.SetText(f, "txtMoshtari", "24501")
                   ' Only unpaid instalments are listed: 24501's two, 2 × 1,000,000 = 2,000,000.
                   PartUI.Ctl(Of RadioButton)(f, "rdbNotV").Checked = True
                   UI.Pump()
                   Assert.Equal("2", PartUI.Ctl(Of Label)(f, "lblCount").Text)
                   Assert.Equal("2,000,000", PartUI.Ctl(Of Label)(f, "lblSum").Text)
                   Dim grd As DataGrid = PartUI.Ctl(Of DataGrid)(f, "grd")
                   ' Row 0 is instalment 1, due 1403/02/01.
                   grd.CurrentRowIndex = 0
                   PartUI.OnNextDialog(Sub(d)
                                        PartUI.SetText(d, "txtDate", "1403/02/03")
                                        PartUI.Click(d, "btnOK")
                                    End Sub)
                   ' After the paid date is set, that instalment leaves the unpaid list, leaving
                   ' one row and 1,000,000.
                   PartUI.Click(f, "btnDateV")
                   Assert.Equal("1", PartUI.Ctl(Of Label)(f, "lblCount").Text)
                   Assert.Equal("1,000,000", PartUI.Ctl(Of Label)(f, "lblSum").Text)
                   f.Close()
               End Sub)
        Assert.Equal("1403/02/03", PartUI.Value("Select GH_DateV From Ghest Where GH_Moshtari = 24501 And GH_No = 1").ToString)
        ' Only the chosen instalment gets the date; instalment 2 keeps the empty pattern.
        Assert.Equal("____/__/__", PartUI.Value("Select GH_DateV From Ghest Where GH_Moshtari = 24501 And GH_No = 2").ToString)
    End Sub

End Class
