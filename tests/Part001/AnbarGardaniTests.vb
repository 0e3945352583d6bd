Imports انبار

''' <summary>
''' J114: a stock count through strListAnbarGardani(None); J115: stock on hand through
''' strListAnbarGardani(Mojodi); J116: closing stock and its voucher through dlgStrCalcMojEnd and
''' strCalcMojEnd; J117: the closing stock carried into the next year through strMoveMojodi.
''' </summary>
Public Class AnbarGardaniTests

    ''' <summary>
    ''' The following year's database. The carry-over test creates it if it is missing, registers it
    ''' in SysYear and reseeds its coding before strMoveMojodi copies the closing stock into it.
    ''' </summary>
    Private Const NextYear As String = "FentedorACC14041"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts signed in, with the captured
    ''' dialog messages cleared and SeedStock run again.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
    End Sub

    ''' <summary>The stock count (J114) of warehouse 71 from its computed stock, listed.</summary>
    Private Function OpenCount71() As strListAnbarGardani
        ' With frmName.None the form works as the count screen. StockOnHandWithItsValue opens the
        ' same form with frmName.Mojodi instead.
        Dim f As strListAnbarGardani = Open(New strListAnbarGardani(strListAnbarGardani.frmName.None))
        SetText(f, "txtAnbar", "71")
        ' Setting Text does not move focus, so the Leave handler is raised by hand for the typed
        ' warehouse to take effect.
        Raise(f, "txtAnbar_Leave")
        ' rbMoj is the option under which the list starts from the computed stock, which the 15
        ' expected for 71001 relies on.
        Ctl(Of RadioButton)(f, "rbMoj").Checked = True
        Click(f, "btnBrws")
        Return f
    End Function

    <Fact>
    Public Sub CountIsSavedFromTheComputedStock()
        UI.Run(Sub()
                   Dim f As strListAnbarGardani = OpenCount71()
                   Dim dt As DataTable = Member(f, "dtCbtAnbar")
                   ' Before any edit, the count column EndNum holds 71001's computed stock, 15.
                   Assert.Equal(15.0, CDbl(dt.Select("CodeKala = 71001")(0)("EndNum")))
                   ' The count is changed in the form's own DataTable, not through the grid, so
                   ' btnOK must save from dtCbtAnbar. 71001 is then expected at 14, while 71002
                   ' keeps its untouched 13.
                   dt.Select("CodeKala = 71001")(0)("EndNum") = 14
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Assert.Equal(14.0, CDbl(Value("Select KM_Shomaresh From KalaM Where KM_Code = 71001 And KM_Anbar = 71")))
        ' 5 opening + 10 bought - 3 sold + 1 returned
        Assert.Equal(13.0, CDbl(Value("Select KM_Shomaresh From KalaM Where KM_Code = 71002 And KM_Anbar = 71")))
        ' The confirmation is captured by Dialogs rather than shown, which is how the test can
        ' assert on it.
        Assert.Contains(".اطلاعات تاييد شد", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub CountIsSavedToTheWarehouseShown()
        ' This empty KalaM row of 71001 in warehouse 72 gives a save to the wrong warehouse a row
        ' to land in. A count written there would make the Coalesce below non-zero.
        Exec("Insert Into KalaM (KM_Code, KM_Anbar, KM_Moj, KM_Arzesh, KM_MinMoj, KM_Sefaresh) Values (71001, 72, 0, 0, 0, 0)")
        UI.Run(Sub()
                   Dim f As strListAnbarGardani = OpenCount71()
                   ' another warehouse is typed in, but the list shown is still warehouse 71's
                   SetText(f, "txtAnbar", "72")
                   Raise(f, "txtAnbar_Leave")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Assert.Equal(15.0, CDbl(Value("Select KM_Shomaresh From KalaM Where KM_Code = 71001 And KM_Anbar = 71")))
        ' Coalesce turns a null KM_Shomaresh into 0, so the check passes whether the row was left
        ' null or zero. It fails only if a count was written.
        Assert.Equal(0.0, CDbl(Value("Select Coalesce(KM_Shomaresh, 0) From KalaM Where KM_Code = 71001 And KM_Anbar = 72")))
    End Sub

    <Fact>
    Public Sub StockOnHandWithItsValue()
        UI.Run(Sub()
                   ' In Mojodi mode the same form adds a group range and value columns to the
                   ' list.
                   Dim f As strListAnbarGardani = Open(New strListAnbarGardani(strListAnbarGardani.frmName.Mojodi))
                   ' The group range 71..71 limits the list to the two seeded items, hence the two
                   ' rows.
                   SetText(f, "txtFromGrp", "71")
                   SetText(f, "txtToGrp", "71")
                   SetText(f, "txtAnbar", "71")
                   Raise(f, "txtAnbar_Leave")
                   Ctl(Of RadioButton)(f, "rbMoj").Checked = True
                   Click(f, "btnBrws")
                   Dim dt As DataTable = Member(f, "dtCbtAnbar")
                   Assert.Equal(2, dt.Rows.Count)
                   Assert.Equal(15.0, CDbl(dt.Select("K_Code = 71001")(0)("KM_EndMoj")))
                   Assert.Equal(1200.0, CDbl(dt.Select("K_Code = 71001")(0)("KM_EndArzesh")))
                   Assert.Equal(2100.0, CDbl(dt.Select("K_Code = 71002")(0)("KM_EndArzesh")))
                   ' 15 + 13 on hand, 15 * 1200 + 13 * 2100 in value
                   Assert.Equal("28", Ctl(Of Control)(f, "txtNAvg").Text)
                   ' txtMAvg shows a formatted money string, so Money2Float parses it back before
                   ' it is compared with 45300.
                   Assert.Equal(45300.0, Class_Library.Functions.Money2Float(Ctl(Of Control)(f, "txtMAvg").Text))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingStockIsPostedAndCarriedToTheNextYear()
        ' Earlier type 'A' vouchers are removed, lines first because they are chosen through their
        ' headers. The Group By below then sums only this run's posting.
        Exec("Delete From SanadITM Where S_Sanad In (Select S_Sanad From Sanad Where S_Type = 'A'); Delete From Sanad Where S_Type = 'A'")
        UI.Run(Sub()
                   ' The dialog computes the closing stock of warehouse 71 over the typed range
                   ' and posts it against the account typed in txtAcc.
                   Dim f As dlgStrCalcMojEnd = Open(New dlgStrCalcMojEnd)
                   SetText(f, "txtAnbar", "71")
                   Raise(f, "txtAnbar_Leave")
                   SetText(f, "txtMojS", "1401")
                   Raise(f, "txtMojS_Leave")
                   SetText(f, "txtMojE", "1401")
                   Raise(f, "txtMojE_Leave")
                   SetText(f, "txtAcc", "7004")
                   Raise(f, "txtAcc_Leave")
                   ' rdbKharid is the option under which 71001's KM_LastArzesh is expected to come
                   ' out at 1200.
                   Ctl(Of RadioButton)(f, "rdbKharid").Checked = True
                   ' btnOK raises a further dialog. OnNextDialog queues a handler that presses
                   ' that dialog's btnOK, so the click does not wait on a modal box.
                   OnNextDialog(Sub(d) Click(d, "btnOK"))
                   Click(f, "btnOK")
                   ' The dialog may already have closed itself after posting. Close is called only
                   ' on a live form, because closing a disposed one would throw
                   ' ObjectDisposedException.
                   If Not f.IsDisposed Then f.Close()
               End Sub)
        Dim km As DataTable = Db.Query(YearDb, "Select KM_EndMoj, KM_LastArzesh From KalaM Where KM_Code = 71001 And KM_Anbar = 71")
        ' If the computation wrote nothing, the captured messages become the failure text and show
        ' why.
        Assert.True(km.Rows.Count = 1 AndAlso Not IsDBNull(km.Rows(0)("KM_EndMoj")), String.Join(" | ", Dialogs.Messages))
        Assert.Equal(15.0, CDbl(km.Rows(0)("KM_EndMoj")))
        Assert.Equal(1200.0, CDbl(km.Rows(0)("KM_LastArzesh")))
        ' closing value 15 * 1200 + 13 * 2100 debited to the closing account and credited to profit and loss
        Dim sanad As DataTable = Db.Query(YearDb, "Select Acc, Sum(Bed) As Bed, Sum(Bes) As Bes From SanadITM Where S_Sanad In (Select S_Sanad From Sanad Where S_Type = 'A') Group By Acc")
        Assert.Equal(45300.0, CDbl(sanad.Select("Acc = '7004'")(0)("Bes")))
        ' Debits and credits are summed over all accounts, so the whole voucher must balance, not
        ' only its 7004 line.
        Assert.Equal(SumOf(sanad, "Bed"), SumOf(sanad, "Bes"))

        ' The database list in master is checked first, so the next-year database is created only
        ' once and reused on later runs.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = @p0", NextYear)) = 0 Then
            Db.Execute("FentedorMain", "Exec sys_CreateDB @p0", NextYear)
        End If
        ' The SysYear row ties the year and book 1 to the database by name. The year combo of
        ' strMoveMojodi is expected to list it.
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From SysYear Where Y_Year = 1404 And Y_Daftar = 1")) = 0 Then
            Db.Execute("FentedorMain", "Insert Into SysYear (Y_Year, Y_Daftar, Y_Company, Y_DateF, Y_DateE, Y_DBName) Values (1404, 1, 1, '1404/01/01', '1404/12/29', @p0)", NextYear)
        End If
        ' the coding (groups, goods, warehouses) is carried before the stock
        Db.Execute(NextYear, "Delete From KalaM; Delete From Kala Where K_Goroh In (71, 72); Delete From Anbar Where A_Code In (71, 72); Delete From GorohK Where GK_Code In (71, 72)")
        ' The groups, warehouse and both items are reinserted under the same codes they have in
        ' this year. The moved KalaM rows refer to these codes.
        Db.Execute(NextYear, "Insert Into GorohK Values (71, N'گروه آزمون الف', 1, 1, 0); Insert Into GorohK Values (72, N'گروه آزمون ب', 1, 1, 0); " & _
                   "Insert Into Anbar (A_Code, A_Name, A_Flag) Values (71, N'انبار آزمون یک', 1); " & _
                   "Insert Into Kala (K_Code, K_Goroh, K_Name) Values (71001, 71, N'کالای آزمون یک'); Insert Into Kala (K_Code, K_Goroh, K_Name) Values (71002, 71, N'کالای آزمون دو')")
        UI.Run(Sub()
                   Dim f As strMoveMojodi = Open(New strMoveMojodi)
                   Dim years As ComboBox = Ctl(Of ComboBox)(f, "txtYear")
                   ' IndexOf is given an Integer, so it finds the year only if the combo holds
                   ' integers. A result of -1 would leave no year selected.
                   years.SelectedIndex = years.Items.IndexOf(1404)
                   Ctl(Of RadioButton)(f, "rbMoj").Checked = True
                   SetText(f, "txtAnbar", "71")
                   Raise(f, "txtAnbar_Leave")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' Ordered by KM_Code, row 0 is 71001 and row 1 is 71002.
        Dim moved As DataTable = Db.Query(NextYear, "Select KM_Code, KM_Moj, KM_Arzesh From KalaM Where KM_Anbar = 71 Order By KM_Code")
        Assert.True(moved.Rows.Count = 2, String.Join(" | ", Dialogs.Messages))
        ' The next year's opening KM_Moj takes this year's closing KM_EndMoj (15), and KM_Arzesh
        ' takes KM_LastArzesh (1200).
        Assert.Equal(15.0, CDbl(moved.Rows(0)("KM_Moj")))
        Assert.Equal(1200.0, CDbl(moved.Rows(0)("KM_Arzesh")))
        Assert.Equal(13.0, CDbl(moved.Rows(1)("KM_Moj")))
    End Sub

End Class
