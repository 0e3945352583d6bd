''' <summary>J1209: sysSetCalendar adds and edits occasions and keeps the Shamsi–lunar day offsets.</summary>
Public Class CalendarTests
    Inherits Part012Test

    <Fact>
    Public Sub OccasionIsAddedAndEditedAndOffsetsAreReplaced()
        ' Removing the occasion keeps the add from meeting a duplicate. Emptying DateDiff makes
        ' exactly two offset rows expected at the end.
        Db.Execute("FentedorMain", "Delete From Calendar Where C_Type = 'SH' And C_Date = '01/13'; Delete From DateDiff")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysSetCalendar"))
                   ' The handler is registered before btnAdd, since the occasion dialog is modal
                   ' and opened by that click.
                   OnNextDialog(Sub(d As Form)
                                    UI.Pump()
                                    Ctl(Of ComboBox)(d, "cmbType").SelectedIndex = 0
                                    Ctl(Of ComboBox)(d, "cmbMonth").SelectedIndex = 0
                                    ' Both indexes are zero-based. Month 0 is the first month, and
                                    ' day index 12 is day 13, which gives C_Date '01/13' and the
                                    ' "13" asserted below.
                                    Ctl(Of ComboBox)(d, "cmbDay").SelectedIndex = 12
                                    SetText(d, "txtMainMsg", "روز طبیعت")
                                    Check(d, "chkVacation", True)
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnAdd")
                   ' Field reads the form's private dataset, so the new row is checked as the grid
                   ' holds it, before the database is read.
                   Dim ds As DataSet = CType(Field(f, "dsCalendar"), DataSet)
                   Dim row As DataRow = ds.Tables(0).Select("C_Type = 'SH' And C_Date = '01/13'")(0)
                   Assert.Equal("فروردین", row("Month").ToString)
                   Assert.Equal("13", row("Day").ToString)

                   ' the occasion is chosen in the grid and edited
                   CType(Field(f, "cm"), CurrencyManager).Position = ds.Tables(0).Rows.IndexOf(row)
                   OnNextDialog(Sub(d As Form)
                                    UI.Pump()
                                    ' The edit dialog must open with the main message that was
                                    ' saved a moment ago.
                                    Assert.Equal("روز طبیعت", Ctl(Of TextBox)(d, "txtMainMsg").Text)
                                    SetText(d, "txtMsg", "سیزده بدر")
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnEdit")

                   ' day offsets: two years, replaced wholesale
                   OnNextDialog(Sub(d As Form)
                                    UI.Pump()
                                    SetText(d, "txtDate", "1403/01/01")
                                    Ctl(Of NumericUpDown)(d, "txtDiff").Value = 1
                                    Click(d, "btnAdd")
                                    SetText(d, "txtDate", "1404/01/01")
                                    Ctl(Of NumericUpDown)(d, "txtDiff").Value = 2
                                    Click(d, "btnAdd")
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnDeteDiff")
                   f.Close()
               End Sub)
        Dim c As DataTable = Db.Query("FentedorMain", "Select C_Vacation, C_MainMsg, C_Msg From Calendar Where C_Type = 'SH' And C_Date = '01/13'")
        Assert.True(CBool(c.Rows(0)("C_Vacation")))
        Assert.Equal("روز طبیعت", c.Rows(0)("C_MainMsg"))
        Assert.Equal("سیزده بدر", c.Rows(0)("C_Msg"))
        Dim dd As DataTable = Db.Query("FentedorMain", "Select D_Date, D_Diff From DateDiff Order By D_Date")
        ' DateDiff was emptied at the start, so two rows means the dialog saved just the two
        ' offsets added.
        Assert.Equal(2, dd.Rows.Count)
        Assert.Equal("1404/01/01", dd.Rows(1)("D_Date").ToString.Trim)
        Assert.Equal(2, CInt(dd.Rows(1)("D_Diff")))
    End Sub

End Class
