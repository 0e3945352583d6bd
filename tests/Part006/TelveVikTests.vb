Imports System.Reflection

''' <summary>
''' J601-J603: a produce-market load entered through barInputOutput as its menu leaf opens it (intake
''' from a seller, a sale to a buyer, its voucher posted), re-posted after an edit, deleted, refused
''' for an empty field; and the incoming and outgoing loads reports through barRptIO.
''' </summary>
Public Class TelveVikTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so sign-in, the dialog reset and the seeding run
    ''' again before every test. Because Dialogs.Messages starts empty, an Assert.Contains on it can
    ''' only match messages from the current test.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        Seed()
    End Sub

    ''' <summary>
    ''' Posting shows a balloon of the main window's tray icon; it is taken down while the window
    ''' system is up, not left to the icon's finalizer after the display is gone.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Run(Sub() الماس.clsGeneralModule.frmMain.NotifyIcon1.Visible = False)
    End Sub

    ''' <summary>A goods group and goods, a warehouse with its stock, commission and sales accounts, sellers and buyers.</summary>
    Private Shared Sub Seed()
        ' The order of these deletes matters. Voucher lines tied to a load (B_Bar set) go first.
        ' Then the Sanad headers are removed that Bar1 still points at and that no longer have
        ' lines, which the subquery can find only while Bar1 exists. Bar2 is emptied before Bar1,
        ' and goods before their group.
        Exec("Delete From SanadITM Where B_Bar Is Not Null; " & _
             "Delete From Sanad Where S_Sanad In (Select B_Sanad From Bar1) And S_Sanad Not In (Select S_Sanad From SanadITM); " & _
             "Delete From Bar2; Delete From Bar1; Delete From Kala Where K_Code = 6101; Delete From GorohK Where GK_Code = 61; " & _
             "Delete From Anbar Where A_Code = 61; Delete From Moshtari Where M_Code Between 610001 And 610004")
        ' Only A_Acc1 (1401) and A_Acc10 (6001) are given for warehouse 61, and these are the
        ' stock and sales accounts the voucher test expects. Sellers carry 3001 and buyers 1301.
        ' ACommissionWithoutItsAccountIsNotPosted relies on the warehouse columns this insert
        ' leaves out.
        Exec("Insert Into GorohK (GK_Code, GK_Name, GK_inKharid, GK_inForosh) Values (61, N'میوه آزمون', 1, 1); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_Log) Values (6101, 61, N'سیب آزمون', N'کیلو', 1); " & _
             "Insert Into Anbar (A_Code, A_Name, A_Flag, A_Acc1, A_Acc10) Values (61, N'میدان بار آزمون', 1, '1401', '6001'); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (610001, N'فروشنده آزمون', '3001', 1); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (610002, N'خریدار آزمون یک', '1301', 1); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (610003, N'خریدار آزمون دو', '1301', 1); " & _
             "Insert Into Moshtari (M_Code, M_Name, M_Acc, M_Log) Values (610004, N'فروشنده آزمون دو', '3001', 1)")
    End Sub

    ''' <summary>Two loads: no. 1 from seller 610001 sold to both buyers, no. 2 from seller 610004.</summary>
    Private Shared Sub SeedLoads()
        ' Load 1 leaves B_InputBar out of the insert, and the incoming report test expects 0 for
        ' it. Its second Bar2 row (buyer 610003, 270 net, discount 100) is the only row the
        ' outgoing report test asks for.
        Exec("Insert Into Bar1 (B_No, B_Date, B_Anbar, B_Prsn, B_Barnameh, B_Mashin, B_Kala, B_NumKoli, B_Num, B_Num2, B_Mab, B_Mab2) " & _
             "Values (1, '1403/02/01', 61, 610001, N'100', N'12ب345', 6101, 100, 1000, 900, 10, 10); " & _
             "Insert Into Bar1 (B_No, B_Date, B_Anbar, B_Prsn, B_Barnameh, B_Kala, B_NumKoli, B_Num, B_Num2, B_Mab, B_Mab2, B_InputBar) " & _
             "Values (2, '1403/02/05', 61, 610004, N'200', 6101, 50, 500, 450, 11, 11, 300); " & _
             "Insert Into Bar2 (B2_No, B2_Radif, B2_Moshtari, B2_NumKoli, B2_Num, B2_Num2, B2_Mab, B2_DateF) Values (1, 1, 610002, 50, 500, 450, 12, '1403/02/01'); " & _
             "Insert Into Bar2 (B2_No, B2_Radif, B2_Moshtari, B2_NumKoli, B2_Num, B2_Num2, B2_Mab, B2_Discount, B2_DateF) Values (1, 2, 610003, 30, 300, 270, 13, 100, '1403/02/02')")
    End Sub

    Private Shared Sub SetField(ByVal f As Object, ByVal name As String, ByVal value As Object)
        ' GetField returns Nothing for a name the form does not have, and SetValue then throws. A
        ' renamed private field therefore fails the test at this call rather than being skipped
        ' silently.
        f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, value)
    End Sub

    ''' <summary>Types a code into a grid's code column and leaves the cell, as the user does.</summary>
    Private Shared Sub TypeCode(ByVal f As Form, ByVal grid As String, ByVal column As String, ByVal buffer As String, ByVal code As String, ByVal leave As String)
        ' The column style is looked up by its mapping name ("Kala" or "Moshtari"). It is held as
        ' Object, so txt on the next line is reached by late binding.
        Dim col As Object = Ctl(Of DataGrid)(f, grid).TableStyles(0).GridColumnStyles(column)
        col.txt = code
        ' The editor text and the form's own buffer field (codeK or codeM) both hold the code
        ' before the leave handler is raised, so the handler finds it in either place.
        SetField(f, buffer, code)
        Raise(f, leave)
    End Sub

    ''' <summary>The load form as the menu leaf J601 opens it.</summary>
    Private Shared Function OpenLoad() As Form
        Dim f As Form = الماس.clsGeneralModule.frmMain.OpenObject(601)
        UI.Pump()
        Return f
    End Function

    ''' <summary>
    ''' Fills a new load of 1403/02/10: warehouse 61, seller 610001, 10 packages of goods 6101 (1000
    ''' gross, 900 net, price 10), one buyer row 610002 (450 net at 12).
    ''' </summary>
    Private Shared Sub FillLoad(ByVal f As Form)
        ' Setting Text raises no Leave event, so each code's Leave handler is raised by hand, as
        ' if the user had tabbed out of the box.
        SetText(f, "txtDate", "1403/02/10")
        SetText(f, "txtAnbar", "61")
        Raise(f, "txtAnbar_Leave")
        SetText(f, "txtPrsn", "610001")
        Raise(f, "txtprsn_Leave")
        SetText(f, "txtBarnameh", "300")
        TypeCode(f, "grdInput", "Kala", "codeK", "6101", "colKala_txtLeave")
        Dim grdInput As DataGrid = Ctl(Of DataGrid)(f, "grdInput")
        ' These are input row 0 columns: 2 is packages, 4 gross, 5 net, 6 price. The voucher test
        ' derives 900 net × 10 = 9000 from them, and ANetWeightAboveTheGrossIsRefused overwrites
        ' column 5.
        grdInput(0, 2) = "10"
        grdInput(0, 4) = "1000"
        grdInput(0, 5) = "900"
        grdInput(0, 6) = "10"
        TypeCode(f, "grdOutput", "Moshtari", "codeM", "610002", "colMoshtari_txtLeave")
        Dim grdOutput As DataGrid = Ctl(Of DataGrid)(f, "grdOutput")
        ' These are output row 0 columns: 4 is packages, 6 gross, 7 net, 8 price. The buyer debit
        ' is 450 × 12 = 5400, and the edit test changes column 8 to 13.
        grdOutput(0, 4) = "5"
        grdOutput(0, 6) = "500"
        grdOutput(0, 7) = "450"
        grdOutput(0, 8) = "12"
        grdOutput(0, 9) = "0"
    End Sub

    ''' <summary>Opens the form from the menu, enters the load, saves it and posts its voucher; returns the form still open.</summary>
    Private Shared Function EnterAndPost(ByRef no As Integer) As Form
        Dim f As Form = OpenLoad()
        ' The number is read before anything is entered, so it is the number the form proposes for
        ' the new load. The save message and the Bar1 lookups use it.
        no = CInt(Ctl(Of Control)(f, "txtNo").Text)
        FillLoad(f)
        ' The load must be saved before btnSanad posts its voucher.
        Click(f, "btnSave")
        ' Every modal window that opens while posting is closed as soon as it shows, so btnSanad
        ' does not wait on a dialog. The handler is not cleared here.
        Dialogs.OnModal = Sub(d) d.Close()
        Click(f, "btnSanad")
        Return f
    End Function

    Private Shared Function VoucherRows(ByVal no As Integer) As DataTable
        ' Ordering by Radif puts the lines in posting order, which the account and amount arrays
        ' in ALoadIsSavedAndItsVoucherPosted depend on.
        Return Db.Query(YearDb, "Select S_Sanad, Radif, Acc, Bed, Bes From SanadITM Where B_Bar = @p0 Order By Radif", no)
    End Function

    <Fact>
    Public Sub ALoadIsSavedAndItsVoucherPosted()
        Dim no As Integer
        UI.Run(Sub() EnterAndPost(no).Close())
        ' The message contains the number read from txtNo, so this also checks that the saved load
        ' kept the proposed number.
        Assert.Contains(".بارنامه با شماره " & no & " ثبت شد", Dialogs.Messages)
        Dim bar As DataTable = Db.Query(YearDb, "Select B_Date, B_Anbar, B_Prsn, B_Kala, B_Num2, B_Mab, B_Sanad From Bar1 Where B_No = @p0", no)
        Assert.Equal(1, bar.Rows.Count)
        Assert.Equal(610001, CInt(bar.Rows(0)("B_Prsn")))
        Assert.Equal(6101, CInt(bar.Rows(0)("B_Kala")))
        Assert.Equal(900.0, CDbl(bar.Rows(0)("B_Num2")))
        Assert.Equal(10.0, CDbl(bar.Rows(0)("B_Mab")))
        Assert.Equal(610002, CInt(Value("Select B2_Moshtari From Bar2 Where B2_No = @p0 And B2_Radif = 1", no)))
        Assert.Equal(12.0, CDbl(Value("Select B2_Mab From Bar2 Where B2_No = @p0", no)))

        ' stock debit / seller credit at 900 x 10, buyer debit / sales credit at 450 x 12
        Dim sanad As Integer = CInt(bar.Rows(0)("B_Sanad"))
        Dim rows As DataTable = VoucherRows(no)
        Assert.Equal(New String() {"1401", "3001", "1301", "6001"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Acc"))).ToArray)
        ' All four lines must belong to the one voucher that Bar1's B_Sanad points at.
        Assert.True(rows.Rows.Cast(Of DataRow).All(Function(r) CInt(r("S_Sanad")) = sanad))
        Assert.Equal(New Double() {9000, 0, 5400, 0}, rows.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Bed"))).ToArray)
        Assert.Equal(New Double() {0, 9000, 0, 5400}, rows.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Bes"))).ToArray)
        ' Trim keeps padding in the stored date from failing the comparison.
        Assert.Equal("1403/02/10", CStr(Value("Select S_Date From Sanad Where S_Sanad = @p0", sanad)).Trim)
    End Sub

    <Fact>
    Public Sub ALoadWithoutWarehouseIsRefused()
        Dim no As Integer = UI.Run(Function()
                                       Dim f As Form = OpenLoad()
                                       FillLoad(f)
                                       ' The warehouse is cleared after FillLoad and no Leave is
                                       ' raised, so only the check made at save time can refuse
                                       ' it.
                                       SetText(f, "txtAnbar", "")
                                       Click(f, "btnSave")
                                       Dim n As Integer = CInt(Ctl(Of Control)(f, "txtNo").Text)
                                       f.Close()
                                       Return n
                                   End Function)
        Assert.Contains(".كد انبار را وارد نمایید", Dialogs.Messages)
        ' The save was refused, so no Bar1 row may carry the number the form proposed.
        Assert.Equal(0, CInt(Value("Select Count(*) From Bar1 Where B_No = @p0", no)))
    End Sub

    <Fact>
    Public Sub ANetWeightAboveTheGrossIsRefused()
        Dim no As Integer = UI.Run(Function()
                                       Dim f As Form = OpenLoad()
                                       FillLoad(f)
                                       ' A net of 1000.5 against a gross of 1000 is half a unit
                                       ' over.
                                       Ctl(Of DataGrid)(f, "grdInput")(0, 5) = "1000.5"
                                       Click(f, "btnSave")
                                       Dim n As Integer = CInt(Ctl(Of Control)(f, "txtNo").Text)
                                       f.Close()
                                       Return n
                                   End Function)
        Assert.Contains(".مقدار خالص نمی تواند از مقدار ناخالص بیشتر باشد", Dialogs.Messages)
        Assert.Equal(0, CInt(Value("Select Count(*) From Bar1 Where B_No = @p0", no)))
    End Sub

    <Fact>
    Public Sub AnEditedLoadIsRepostedUnderTheSameVoucher()
        Dim no As Integer
        UI.Run(Sub()
                   Dim f As Form = EnterAndPost(no)
                   Click(f, "btnEdit")
                   ' Raising the price from 12 to 13 gives 450 × 13 = 5850 on the buyer debit and
                   ' the sales credit.
                   Ctl(Of DataGrid)(f, "grdOutput")(0, 8) = "13"
                   Click(f, "btnSave")
                   f.Close()
               End Sub)
        Assert.Contains(".تغییرات بارنامه " & no & " ثبت شد", Dialogs.Messages)
        Dim rows As DataTable = VoucherRows(no)
        ' There are still exactly four lines, so the re-post replaced the old lines instead of
        ' adding to them.
        Assert.Equal(4, rows.Rows.Count)
        ' The lines are still under the voucher number Bar1 holds after the edit.
        Assert.Equal(CInt(Value("Select B_Sanad From Bar1 Where B_No = @p0", no)), CInt(rows.Rows(0)("S_Sanad")))
        Assert.Equal(5850.0, CDbl(rows.Rows(2)("Bed")))
        Assert.Equal(5850.0, CDbl(rows.Rows(3)("Bes")))
        Assert.Equal(13.0, CDbl(Value("Select B2_Mab From Bar2 Where B2_No = @p0", no)))
    End Sub

    <Fact>
    Public Sub ADeletedLoadTakesItsVoucherWithIt()
        Dim no As Integer, sanad As Integer
        UI.Run(Sub()
                   Dim f As Form = EnterAndPost(no)
                   ' The voucher number is read before the delete, because the Bar1 row that holds
                   ' it is gone afterwards.
                   sanad = CInt(Value("Select B_Sanad From Bar1 Where B_No = @p0", no))
                   Click(f, "btnDelete")
                   f.Close()
               End Sub)
        Assert.Equal(0, CInt(Value("Select Count(*) From Bar1 Where B_No = @p0", no)))
        Assert.Equal(0, CInt(Value("Select Count(*) From Bar2 Where B2_No = @p0", no)))
        Assert.Equal(0, VoucherRows(no).Rows.Count)
        Assert.Equal(0, CInt(Value("Select Count(*) From Sanad Where S_Sanad = @p0", sanad)))
    End Sub

    <Fact>
    Public Sub ACommissionWithoutItsAccountIsNotPosted()
        Dim no As Integer
        UI.Run(Sub()
                   Dim f As Form = OpenLoad()
                   no = CInt(Ctl(Of Control)(f, "txtNo").Text)
                   FillLoad(f)
                   ' Unlike EnterAndPost, no modal handler is set here before btnSanad.
                   SetText(f, "txtKomiceon", "500")
                   Click(f, "btnSave")
                   Click(f, "btnSanad")
                   f.Close()
               End Sub)
        ' The commission is saved with the load even though its voucher is refused.
        Assert.Equal(500.0, CDbl(Value("Select B_MabPorsant From Bar1 Where B_No = @p0", no)))
        Assert.Contains(".لطفا کد حسابداری کمیسیون خرید را در فرم مشخصات انبار، مشخص نمایید", Dialogs.Messages)
        ' None of the four ordinary lines are posted either, and B_Sanad stays null, so the
        ' refusal leaves no partial voucher.
        Assert.Equal(0, VoucherRows(no).Rows.Count)
        Assert.True(IsDBNull(Value("Select B_Sanad From Bar1 Where B_No = @p0", no)))
    End Sub

    ''' <summary>Opens a report leaf from the menu (a dialog), fills it, asks for the report and returns the report shown.</summary>
    Private Shared Function MenuReport(ByVal objectID As Integer, ByVal personFrom As String, ByVal personTo As String) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' Reports left open by earlier calls are closed, so LastReport returns the one this call
        ' opens.
        CloseReports()
        ' The handler is registered before OpenObject, which shows the dialog. Giving the same
        ' code for "from" and "to" limits the report to that one person.
        OnNextDialog(Sub(d)
                         SetText(d, "txtCodeMFrom", personFrom)
                         Raise(d, "txtCodeMFrom_Leave")
                         SetText(d, "txtCodeMTo", personTo)
                         Raise(d, "txtCodeMTo_Leave")
                         Click(d, "btnPrint")
                     End Sub)
        الماس.clsGeneralModule.frmMain.OpenObject(objectID)
        UI.Pump()
        Return LastReport()
    End Function

    <Fact>
    Public Sub IncomingLoadsReportListsTheSellersLoads()
        SeedLoads()
        Dim dt As DataTable = ReportData(UI.Run(Function() MenuReport(602, "610001", "610001")))
        ' Seller 610001 has only load 1, because load 2 belongs to 610004.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(1, CInt(dt.Rows(0)("B_No")))
        Assert.Equal("فروشنده آزمون", CStr(dt.Rows(0)("M_Name")))
        Assert.Equal(900.0, CDbl(dt.Rows(0)("B_Num2")))
        Assert.Equal(0.0, CDbl(dt.Rows(0)("B_InputBar")))
    End Sub

    <Fact>
    Public Sub OutgoingLoadsReportListsTheBuyersRows()
        SeedLoads()
        Dim dt As DataTable = ReportData(UI.Run(Function() MenuReport(603, "610003", "610003")))
        ' Buyer 610003 has only the second Bar2 row of load 1.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("خریدار آزمون دو", CStr(dt.Rows(0)("M_Name")))
        Assert.Equal(270.0, CDbl(dt.Rows(0)("B2_Num2")))
        Assert.Equal(100.0, CDbl(dt.Rows(0)("B2_Discount")))
    End Sub

End Class
