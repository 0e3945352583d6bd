''' <summary>J1208: sysPrintCheck keeps a cheque layout per bank and prints a cheque and a cheque receipt.</summary>
Public Class PrintCheckTests
    Inherits Part012Test

    <Fact>
    Public Sub LayoutIsSavedPerBankAndTheChequeAndReceiptArePrinted()
        ' Removes any saved layout for bank 1, so the first save below adds a new row and the
        ' second save changes that row. Each save shows its own message.
        Db.Execute("FentedorMain", "Delete From PrintCheck Where C_Id = 1")
        ' Cheque 9001 is created again on every run. The receipt step then finds one row with a
        ' known bank code, account number and description.
        Exec("Delete From [Check] Where C_Check = 9001; Insert Into [Check] (C_Check, C_DateC, C_Bank, C_NoJary, C_Mab, C_Kind, C_Sharh) Values (9001, '1403/06/01', '1', N'0101-55', 2500000, 1, N'بابت اجاره')")
        UI.Run(Sub()
                   CloseReports()
                   Dim f As Form = Open(Menu("sysPrintCheck"))
                   SetText(f, "txtCode", "1")
                   ' Calling the Leave handler does the bank lookup for code 1. That lookup fills
                   ' lblTitle, which the next line checks.
                   Invoke(f, "txtCode_Leave", Nothing, EventArgs.Empty)
                   Assert.Equal("بانک ملی", Ctl(Of Control)(f, "lblTitle").Text)
                   SetText(f, "txtWidth", "80")
                   SetText(f, "txtHeight", "175")
                   Check(f, "chToman", True)
                   SetText(f, "RDate", "12")
                   ' This is the first save since the delete above, so the expected message is the
                   ' one for a new record.
                   Click(f, "btnSave")
                   Assert.Equal(".اطلاعات ذخيره شد", Dialogs.Last)
                   ' saved again: the layout is updated
                   SetText(f, "txtWidth", "82")
                   ' Only the width changes before this save. The final read of C_Id = 1 should
                   ' show 82 beside the height, Toman and RDate values from the first save.
                   Click(f, "btnSave")
                   Assert.Equal(".تغييرات ثبت شد", Dialogs.Last)

                   ' The print takes its date, description and amount from these boxes, not from
                   ' cheque 9001. The report values asserted below match what is typed here.
                   SetText(f, "txtDate", "1403/05/12")
                   SetText(f, "txtbabt", "بابت آزمون")
                   SetText(f, "txtMab", "1500000")
                   Click(f, "btnPrint")
                   ' The pump lets any work the click queued on the UI thread finish before
                   ' LastReport is read.
                   UI.Pump()
                   Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = LastReport()
                   Assert.IsType(Of سیستمی.rptSysPrintCheck)(rpt)
                   Assert.Equal("1403/05/12", ReportParam(rpt, "pvDateNum"))
                   Assert.Equal("بابت آزمون", ReportParam(rpt, "pvbabat"))
                   ' With chToman checked, the amount in words holds both currency names.
                   Assert.Contains("ريال", CStr(ReportParam(rpt, "pvStrMab")))
                   Assert.Contains("تومان", CStr(ReportParam(rpt, "pvStrMab")))
                   ' The cheque report is closed before the receipt is printed. The form stays
                   ' open for the receipt step.
                   CloseReports()

                   ' the receipt of a cheque of the year
                   Click(f, "btnResid")
                   ' The receipt is looked up by cheque number. Its bank name, description and
                   ' account number come from the row inserted at the start (C_Bank '1', C_Sharh,
                   ' C_NoJary), not from the print boxes.
                   SetText(f, "txtCheck", "9001")
                   Click(f, "btnPintResid")
                   UI.Pump()
                   Dim resid As CrystalDecisions.CrystalReports.Engine.ReportDocument = LastReport()
                   Assert.IsType(Of سیستمی.rptSysResidCheck)(resid)
                   Assert.Equal("بانک ملی", ReportParam(resid, "pvbank"))
                   Assert.Equal("بابت اجاره", ReportParam(resid, "pvbabat"))
                   Assert.Equal("0101-55", ReportParam(resid, "NoHsb"))
                   Assert.Equal("9001", ReportParam(resid, "NoCheck"))
                   CloseReports()
                   f.Close()
               End Sub)
        ' The database is read after UI.Run returns, once the form has been closed.
        Dim pc As DataTable = Db.Query("FentedorMain", "Select Width, Height, Toman, RDate From PrintCheck Where C_Id = 1")
        ' The width of 82 comes from the second save. The other three values come from the first
        ' save.
        Assert.Equal(82.0, CDbl(pc.Rows(0)("Width")))
        Assert.Equal(175.0, CDbl(pc.Rows(0)("Height")))
        Assert.True(CBool(pc.Rows(0)("Toman")))
        Assert.Equal(12.0, CDbl(pc.Rows(0)("RDate")))
    End Sub

    <Fact>
    Public Sub LayoutWithNoBankIsNotReportedSaved()
        ' Counts every row in PrintCheck, not just one bank's rows, so any insert caused by the
        ' save below would change the total.
        Dim before As Integer = CInt(Db.Scalar("FentedorMain", "Select Count(*) From PrintCheck"))
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysPrintCheck"))
                   ' no bank code is chosen
                   SetText(f, "txtWidth", "80")
                   SetText(f, "txtHeight", "175")
                   ' No txtCode has been entered, so no bank has been looked up when the save is
                   ' tried.
                   Click(f, "btnSave")
                   ' Neither success message may appear. This test does not fix which message is
                   ' shown instead.
                   Assert.NotEqual(".تغييرات ثبت شد", Dialogs.Last)
                   Assert.NotEqual(".اطلاعات ذخيره شد", Dialogs.Last)
                   f.Close()
               End Sub)
        ' An equal count shows that the refused save added no row.
        Assert.Equal(before, CInt(Db.Scalar("FentedorMain", "Select Count(*) From PrintCheck")))
    End Sub

    <Fact>
    Public Sub TramWithoutNegativeShadesTheAmountSilver()
        UI.Run(Sub()
                   CloseReports()
                   ' No bank code is entered here. The test looks only at how chTram and chNeg
                   ' shade the amount fields.
                   Dim f As Form = Open(Menu("sysPrintCheck"))
                   SetText(f, "txtWidth", "80")
                   SetText(f, "txtHeight", "175")
                   Check(f, "chTram", True)
                   Check(f, "chNeg", False)
                   SetText(f, "txtMab", "1500000")
                   Click(f, "btnPrint")
                   UI.Pump()
                   ' CType is used instead of TryCast, so a report of any other type fails the
                   ' test with a cast error.
                   Dim rpt As سیستمی.rptSysPrintCheck = CType(LastReport(), سیستمی.rptSysPrintCheck)
                   ' Both amount objects in Section1, the figure and the words, must get a silver
                   ' background.
                   Assert.Equal(Color.Silver, rpt.Section1.ReportObjects("txtMab").Border.BackgroundColor)
                   Assert.Equal(Color.Silver, rpt.Section1.ReportObjects("txtstrMab").Border.BackgroundColor)
                   CloseReports()
                   f.Close()
               End Sub)
    End Sub

End Class
