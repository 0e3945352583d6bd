Imports System.Reflection
Imports حقوق_و_دستمزد

''' <summary>
''' J322: a personnel decree through empHokm as the menu opens it: header typed, a payroll-field
''' line entered, saved, printed, and its change paid in the month it takes effect.
''' </summary>
Public Class EmpHokmTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Hgh.SeedBase()
        Hgh.SeedFields()
        Hgh.Exec("Insert Into Mazaya Values (901, 1403, 0, 1, 500000, 1); Insert Into Mazaya Values (901, 1403, 0, 2, 2000000, 1)")
    End Sub

    ''' <summary>«اضافه», a decree of person 901 with the base codes 90 and one line typed in, «تایید».</summary>
    Friend Shared Sub SaveDecree(ByVal f As empHokm, ByVal no As String, ByVal field As String, ByVal amount As String)
        Try
            Hgh.Click(f, "btnNew")
        Catch ex As TargetInvocationException When TypeOf ex.InnerException Is IndexOutOfRangeException
            ' Mono's DataGrid has not laid out the line just added (as in J322_DecreeIsSavedPrintedAndPaid).
        End Try
        Hgh.SetText(f, "txtNo", no)
        Hgh.SetText(f, "txtPCode", "901")
        Hgh.Leave(f, "txtPCode")
        Hgh.SetText(f, "txtDate", "1403/01/" & no.PadLeft(2, "0"c))
        For Each c As String In New String() {"txtYear1", "txtMon1", "txtYear2", "txtMon2", "txtKindE", "txtMdrak", "txtMarkz", "txtVahed", "txtPost"}
            Hgh.SetText(f, c, If(c.StartsWith("txtYear"), "03", If(c.StartsWith("txtMon"), "1", "90")))
            Hgh.Leave(f, c)
        Next
        Dim grid As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grdITM")
        PartUI.TypeInCell(grid, 2, field)
        PartUI.TypeInCell(grid, 5, amount)
        PartUI.TypeInCell(grid, 6, "")
        Hgh.Click(f, "btnOK")
    End Sub

    ''' <summary>Clicks the tab of the decree list, which then lists the decrees saved meanwhile.</summary>
    Private Shared Sub ShowList(ByVal f As empHokm)
        Dim tabs As TabControl = Hgh.Ctl(Of TabControl)(f, "TabPage")
        PartUI.MouseDown(tabs, tabs.GetTabRect(0))
    End Sub

    <Fact>
    Public Sub J322_DecreeIsSavedPrintedAndPaid()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   Hgh.CloseReports()
                   Dim f As empHokm = Hgh.Open(New empHokm)
                   Try
                       Hgh.Click(f, "btnNew")
                   Catch ex As TargetInvocationException When TypeOf ex.InnerException Is IndexOutOfRangeException
                       ' Mono's DataGrid has not laid out the line just added when its field cell
                       ' takes the focus; the new decree and its empty line are in place.
                   End Try
                   Hgh.SetText(f, "txtNo", "7")
                   Hgh.SetText(f, "txtPCode", "901")
                   Hgh.Leave(f, "txtPCode")
                   Hgh.SetText(f, "txtDate", "1403/01/10")
                   Hgh.SetText(f, "txtYear1", "03")
                   Hgh.SetText(f, "txtMon1", "1")
                   Hgh.SetText(f, "txtYear2", "03")
                   Hgh.SetText(f, "txtMon2", "1")
                   Hgh.SetText(f, "txtShrh", "افزایش سالانه")
                   ' field 1 typed into the line's «کد فیلد» is looked up as the cell is left
                   Dim grid As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grdITM")
                   PartUI.TypeInCell(grid, 2, "1")
                   PartUI.TypeInCell(grid, 5, "")
                   Assert.Equal("حقوق پایه", grid(0, 3).ToString)
                   ' F10 on the code cell opens the field picker, closed again with Esc
                   PartUI.TypeInCell(grid, 2, "")
                   PartUI.PressKey(CType(grid.TableStyles(0).GridColumnStyles(2), DataGridTextBoxColumn).TextBox, Keys.F10)
                   Dim picker As Control = f.GetType().GetField("_PopupField", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                   Assert.True(picker IsNot Nothing AndAlso picker.Visible, "no field picker")
                   PartUI.PressKey(Hgh.Ctl(Of Control)(picker, "grdCode"), Keys.Escape)
                   PartUI.TypeInCell(grid, 5, "600000")
                   PartUI.TypeInCell(grid, 6, "")
                   Hgh.Click(f, "btnOK")
                   f.btnPrint_Click()
                   UI.Pump()
                   rpt = Hgh.LastReport()
                   f.Close()
               End Sub)
        Assert.Equal("", String.Join(" | ", Dialogs.Messages))
        Dim h As DataRow = Hgh.Rows("Select * From Hokm1 Where H1_No = 7").Rows(0)
        Assert.Equal(901L, CLng(h("H1_Code")))
        Assert.Equal(3, CInt(h("H1_Year2")))
        Assert.Equal(1, CInt(h("H1_Mon2")))
        Dim l As DataRow = Hgh.Rows("Select * From Hokm2 Where H2_No = 7").Rows(0)
        Assert.Equal(1, CInt(l("H2_Filed")))
        Assert.Equal(600000.0, CDbl(l("H2_Mab2")))
        ' field 1 is already among the person's amounts, so the line is a change
        Assert.Equal(0, CInt(l("H2_State")))

        Assert.IsType(Of rptEmpHokm)(rpt)
        Assert.Equal(1, Hgh.ReportData(rpt, 0).Rows.Count)
        Assert.Equal("افزایش حقوق پایه", Hgh.ReportData(rpt, 1).Rows(0)("Shrh"))

        ' the month the decree takes effect pays the difference
        Hgh.Exec("Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_KolMsd, K_tatilkari) Values (1403, 0, 901, 30, 0, 0, 0, 0, 0, 0, 0)")
        Hgh.Exec("exec dbo.emp_SetPaymentFiles 901, 1403, 0")
        Assert.Equal(100000.0, CDbl(Hgh.Value("Select P1_Mab_Hokm From Payment1 Where P1_Code = 901")))
        Assert.Equal(17100000.0, CDbl(Hgh.Value("Select P1_Mab_KolMazaya From Payment1 Where P1_Code = 901")))
    End Sub

    <Fact>
    Public Sub J322_SecondDecreeWithListedOnesIsSavedAndListedDecreeOpens()
        Dim titles As New List(Of String)
        UI.Run(Sub()
                   Dim f As empHokm = Hgh.Open(New empHokm)
                   SaveDecree(f, "9", "1", "600000")
                   ShowList(f)
                   ' a second decree, with the first one listed and the same codes
                   SaveDecree(f, "10", "1", "700000")
                   Assert.Equal("", Dialogs.Last)
                   titles.Add(f.Text)
                   ' «ویرایش» and «انصراف» on the saved decree's own tab
                   Hgh.Click(f, "btnEdit")
                   titles.Add(f.Text)
                   Hgh.Click(f, "btnCancel")
                   ShowList(f)
                   ' the first decree's row clicked and «ویرایش», «انصراف», then its row double-clicked
                   Dim grid As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grdHdr")
                   PartUI.MouseDown(grid, grid.GetCellBounds(0, 1))
                   Hgh.Click(f, "btnEdit")
                   titles.Add(f.Text & " " & Hgh.Ctl(Of Control)(f, "txtNo").Text)
                   Hgh.Click(f, "btnCancel")
                   PartUI.MouseDown(grid, grid.GetCellBounds(0, 1), 2)
                   titles.Add(f.Text & " " & Hgh.Ctl(Of Control)(f, "txtNo").Text)
                   f.Close()
               End Sub)
        Assert.Equal("", String.Join(" | ", Dialogs.Messages))
        Assert.Equal(New String() {" نمایش حکم کارگزینی 10", " ویرایش حکم کارگزینی 10", " ویرایش حکم کارگزینی 9 9", " نمایش حکم کارگزینی 9 9"}, titles.ToArray)
        Assert.Equal(700000.0, CDbl(Hgh.Value("Select H2_Mab2 From Hokm2 Where H2_No = '10'")))
        Assert.Equal(90, CInt(Hgh.Value("Select H1_KindE From Hokm1 Where H1_No = '10'")))
        ' closing the month takes the field's amount from the decree with the greater number, 10 after 9
        Hgh.Exec("exec emp_ExportDataMon 1403, 1")
        Assert.Equal(700000.0, CDbl(Hgh.Value("Select Maz_Mab From Mazaya Where Maz_Code = 901 and Maz_Mon = 1 and Maz_No = 1")))
    End Sub

    <Fact>
    Public Sub J322_ListedDecreeIsDeletedWithItsLinesAfterTheQuestion()
        Dim listed As String = ""
        UI.Run(Sub()
                   Dim f As empHokm = Hgh.Open(New empHokm)
                   SaveDecree(f, "9", "1", "600000")
                   ShowList(f)
                   SaveDecree(f, "10", "1", "700000")
                   ShowList(f)
                   ' decree 9's row clicked, «حذف» answered «انصراف», then «حذف» again answered «تایید»
                   Dim grid As DataGrid = Hgh.Ctl(Of DataGrid)(f, "grdHdr")
                   PartUI.MouseDown(grid, grid.GetCellBounds(0, 1))
                   Dialogs.Answer = DialogResult.Cancel
                   Hgh.Click(f, "btnDelete")
                   Assert.Equal(2, CInt(Hgh.Value("Select Count(*) From Hokm2")))
                   Dialogs.Answer = DialogResult.OK
                   Hgh.Click(f, "btnDelete")
                   listed = grid(0, 0).ToString
                   f.Close()
               End Sub)
        Assert.Equal("آیا حکم کارگزینی 9 حذف شود؟ | آیا حکم کارگزینی 9 حذف شود؟", String.Join(" | ", Dialogs.Messages))
        Assert.Equal("10", listed)
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Hokm1 Where H1_No = '9'")))
        ' decree 9's line went with it, decree 10's stays
        Assert.Equal("10", Hgh.Value("Select H2_No From Hokm2"))
        Assert.Equal(1, CInt(Hgh.Value("Select Count(*) From Hokm2")))
    End Sub

    <Fact>
    Public Sub J322_BadFieldCodeIsRefused()
        UI.Run(Sub()
                   Dim f As empHokm = Hgh.Open(New empHokm)
                   SaveDecree(f, "9", "99", "600000")
                   f.Close()
               End Sub)
        Assert.Equal(".کد فیلد حقوق را وارد نمایید", String.Join(" | ", Dialogs.Messages))
        Assert.Equal(0, CInt(Hgh.Value("Select Count(*) From Hokm1")))
    End Sub

End Class
