''' <summary>
''' J201 (cbnCheckStatus, تعیین وضعیت چک و جستجو) and J204 (rptfrmSerialCheck, گزارش سریال چک):
''' cheques 24501001.. of the year database, opened from their menu leaves.
''' </summary>
Public Class CheckTests
    Implements IDisposable

    ''' <summary>
    ''' Runs before each test. It signs in, clears the captured dialog messages, and wipes then
    ''' re-seeds the cheque range 24501001–24501099, so every test starts from the same three
    ''' cheques whatever an earlier run left behind.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        ' Payment2 rows pointing at these cheque numbers are deleted before the cheques
        ' themselves, in one batch, and the same statement is repeated in Dispose.
        PartUI.Exec("Delete From Payment2 Where P2_Check Between 24501001 And 24501099; Delete From [Check] Where C_Check Between 24501001 And 24501099")
        ' Cheque 24501001 has kind 1 and 1,500,000 and is the only one given a description; the
        ' other two have kinds 6 and 8.
        PartUI.Exec("Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name, C_Sharh) Values (24501001, '1403/05/10', '1', N'مرکزی', 1500000, 1, N'چک آزمون یک', N'بابت فروش')")
        PartUI.Exec("Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name) Values (24501002, '1403/05/20', '9', N'شعبه آزمون', 2500000, 6, N'چک آزمون دو')")
        ' No cheque 24501003 or 24501005 is inserted, so the range 24501001–24501005 holds three
        ' used and two unused numbers for the serial report.
        PartUI.Exec("Insert Into [Check] (C_Check, C_DateC, C_Bank, C_Shobeh, C_Mab, C_Kind, C_Name) Values (24501004, '1403/06/01', '2', N'بازار', 700000, 8, N'چک آزمون سه')")
    End Sub

    ''' <summary>
    ''' Runs after each test: report windows are closed on the UI thread, then the same cheque range
    ''' is removed from the year database.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Run(Sub() PartUI.CloseReports())
        PartUI.Exec("Delete From Payment2 Where P2_Check Between 24501001 And 24501099; Delete From [Check] Where C_Check Between 24501001 And 24501099")
    End Sub

    <Fact>
    Public Sub ChequeFoundByNumberGetsItsNewStatusAndCollectionDate()
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(201)
                   ' Typing the number filters the list to that one cheque. The count, the
                   ' per-kind label and the sum (formatted with thousands separators) all describe
                   ' that single row.
                   PartUI.SetText(f, "txtCheck", "24501001")
                   UI.Pump()
                   Assert.Equal("1", PartUI.Ctl(Of Label)(f, "lblCount").Text)
                   Assert.Equal("1", PartUI.Ctl(Of Label)(f, "lbl11").Text)
                   Assert.Equal("1,500,000", PartUI.Ctl(Of Label)(f, "lblSum").Text)

                   ' the status dialog without a collection date refuses status 0 (وصول شد)
                   PartUI.OnNextDialog(Sub(d)
                                        CType(PartUI.Ctl(Of ComboBox)(d, "cmbKindC"), ComboBox).SelectedIndex = 0
                                        ' The mask's empty pattern means no collection date.
                                        ' Choosing the first status without a date is refused with
                                        ' the message checked below.
                                        PartUI.SetText(d, "txtDateV", "____/__/__")
                                        PartUI.Click(d, "btnOK")
                                    End Sub)
                   PartUI.Click(f, "btnChangeStatus")
                   Assert.Contains(".تاریخ وصول چک را وارد نمایید", Dialogs.Messages)
                   ' After the refusal the stored kind is still 1.
                   Assert.Equal(1, CInt(PartUI.Value("Select C_Kind From [Check] Where C_Check = 24501001")))

                   ' The same choice with a date is accepted. The cheque moves from the lbl11
                   ' count to the lbl01 count, and the date is stored as C_DateV.
                   PartUI.OnNextDialog(Sub(d)
                                        CType(PartUI.Ctl(Of ComboBox)(d, "cmbKindC"), ComboBox).SelectedIndex = 0
                                        PartUI.SetText(d, "txtDateV", "1403/05/12")
                                        PartUI.Click(d, "btnOK")
                                    End Sub)
                   PartUI.Click(f, "btnChangeStatus")
                   Assert.Equal("1", PartUI.Ctl(Of Label)(f, "lbl01").Text)
                   Assert.Equal("0", PartUI.Ctl(Of Label)(f, "lbl11").Text)
                   f.Close()
               End Sub)
        ' The read-back runs outside UI.Run, after the form has closed, against the year database
        ' directly.
        Dim dt As DataTable = Db.Query(PartUI.YearDb, "Select C_Kind, C_DateV From [Check] Where C_Check = 24501001")
        Assert.Equal(0, CInt(dt.Rows(0)("C_Kind")))
        ' Trim drops any padding around the stored date so only its characters are compared.
        Assert.Equal("1403/05/12", dt.Rows(0)("C_DateV").ToString.Trim)
    End Sub

    <Fact>
    Public Sub AmountFilterCountsTheChequesItShows()
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(201)
                   ' The range 1403/05/02–1403/06/31 covers all three cheque dates (05/10, 05/20,
                   ' 06/01), so only the amount filter removes any cheque.
                   PartUI.SetText(f, "txtDateFrom", "1403/05/02")
                   PartUI.SetText(f, "txtDateTo", "1403/06/31")
                   ' With index 2 and 1,000,000, the list keeps 24501001 and 24501002 and drops
                   ' 24501004 (700,000), as the count and sum below show.
                   CType(PartUI.Ctl(Of ComboBox)(f, "cmbMab"), ComboBox).SelectedIndex = 2
                   PartUI.SetText(f, "txtMab", "1000000")
                   UI.Pump()
                   ' 1,500,000 and 2,500,000 are above 1,000,000; 700,000 is not
                   Assert.Equal("2", PartUI.Ctl(Of Label)(f, "lblCount").Text)
                   ' 1,500,000 + 2,500,000 = 4,000,000.
                   Assert.Equal("4,000,000", PartUI.Ctl(Of Label)(f, "lblSum").Text)
                   ' The kind-6 cheque is still counted; the kind-8 cheque was filtered out, so
                   ' its label reads 0.
                   Assert.Equal("1", PartUI.Ctl(Of Label)(f, "lbl61").Text)
                   Assert.Equal("0", PartUI.Ctl(Of Label)(f, "lbl81").Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SerialReportListsUsedAndUnusedNumbers()
        ' Declared outside UI.Run so the report captured on the UI thread can be inspected
        ' afterwards.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        UI.Run(Sub()
                   ' Earlier report windows are closed first, so LastReport returns the one this
                   ' leaf opens.
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                        PartUI.SetText(d, "txtCheckFrom", "24501001")
                                        PartUI.SetText(d, "txtCheckTo", "24501005")
                                        PartUI.Click(d, "btnOK")
                                    End Sub)
                   PartUI.OpenLeaf(204)
                   rpt = PartUI.LastReport()
               End Sub)
        ' The first row holds the column names; the rest are keyed by their C_Check value.
        Dim rows As List(Of String()) = PartUI.ReportRows(rpt)
        Dim head As List(Of String) = rows(0).ToList
        Dim byNo As New Dictionary(Of String, String())
        For Each r As String() In rows.Skip(1)
            byNo(r(head.IndexOf("C_Check"))) = r
        Next
        ' One row per number in the range, including the two with no cheque behind them.
        Assert.Equal(5, byNo.Count)
        Assert.Equal("در جریان وصول", byNo("24501001")(head.IndexOf("C_KindName")))
        Assert.Equal("درجریان پرداخت", byNo("24501002")(head.IndexOf("C_KindName")))
        Assert.Equal("باطل شده", byNo("24501004")(head.IndexOf("C_KindName")))
        ' Numbers with no cheque are reported as unused.
        Assert.Equal("استفاده نشده", byNo("24501003")(head.IndexOf("C_KindName")))
        Assert.Equal("استفاده نشده", byNo("24501005")(head.IndexOf("C_KindName")))
        ' Bank code '1' comes out as a bank name alone, while code '9' comes out as the code
        ' followed by the branch.
        Assert.Equal("بانک ملی", byNo("24501001")(head.IndexOf("C_BnkShobe")))
        Assert.Equal("9 شعبه آزمون", byNo("24501002")(head.IndexOf("C_BnkShobe")))
        ' The report parameter carries the start of the chosen range.
        Assert.Equal("24501001", PartUI.ReportParam(rpt, "CheckFrom"))
        UI.Run(Sub() PartUI.CloseReports())
    End Sub

    <Fact>
    Public Sub SerialReportOfANumberWithADecimalPointIsRefusedNotShownStale()
        ' Filled inside the dialog handler while the dialog is still open, so it counts report
        ' windows after the second OK.
        Dim reports As Integer = 0
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                        PartUI.SetText(d, "txtCheckFrom", "24501001")
                                        PartUI.SetText(d, "txtCheckTo", "24501005")
                                        ' The first OK opens a report for a valid range, and the
                                        ' handler keeps using the same dialog afterwards.
                                        PartUI.Click(d, "btnOK")
                                        ' the numeric box takes a decimal point; such a number is no cheque number
                                        PartUI.SetText(d, "txtCheckFrom", "")
                                        PartUI.SetText(d, "txtCheckTo", "")
                                        ' TypeIn sends keystrokes, so the box's own key handling
                                        ' lets the decimal point through, which SetText would not
                                        ' exercise.
                                        Part001.TypeIn(d, "txtCheckFrom", "24501.1")
                                        Part001.TypeIn(d, "txtCheckTo", "24501.5")
                                        PartUI.Click(d, "btnOK")
                                        reports = Application.OpenForms.OfType(Of الماس.sysViewReport).Count
                                    End Sub)
                   PartUI.OpenLeaf(204)
               End Sub)
        ' Only the report from the valid range exists; the decimal range neither opened a new one
        ' nor reshowed the old one.
        Assert.Equal(1, reports)
        ' The one message is the refusal of the decimal range.
        Assert.Equal(1, Dialogs.Messages.Count)
        UI.Run(Sub() PartUI.CloseReports())
    End Sub

    <Fact>
    Public Sub SerialReportRefusesARangeOfUnequalLength()
        UI.Run(Sub()
                   PartUI.CloseReports()
                   PartUI.OnNextDialog(Sub(d)
                                        ' OK with both boxes empty gives the missing-number
                                        ' message.
                                        PartUI.Click(d, "btnOK")
                                        ' 999 and 1000 differ in digit count, so the range is
                                        ' refused even though 999 is less than 1000.
                                        PartUI.SetText(d, "txtCheckFrom", "999")
                                        PartUI.SetText(d, "txtCheckTo", "1000")
                                        PartUI.Click(d, "btnOK")
                                    End Sub)
                   PartUI.OpenLeaf(204)
               End Sub)
        Assert.Contains(".شماره چک را وارد نمایید", Dialogs.Messages)
        Assert.Contains(".بازه شماره چک ها معتبر نمی باشد", Dialogs.Messages)
    End Sub

End Class
