Imports انبار

''' <summary>J101: goods through strKala: a new item refused with its maximum below its minimum or its price outside them, then saved under its group and edited straight away, edited, an empty name refused, deleted; units from their pickers and the two-unit list's columns; a weighted barcode checked against the item's code; an item on a document kept; the list filtered on a name with an apostrophe.</summary>
Public Class KalaTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        ' The item is the only one, so it is the list's first row (Mono's DataGrid keeps its current row at the first).
        Exec("Delete From Bar1; Delete From KAFactorL; Delete From Factor2; Delete From Factor1; Delete From KalaM; Delete From KalaT; Delete From Tashaboh; Delete From Sefaresh2; Delete From Kala; Delete From GorohK Where GK_Code = 61")
        ' Group 61 is recreated after the cleanup, so every test starts with an empty group and
        ' its first new item gets code 61001.
        Exec("Insert Into GorohK Values (61, N'گروه کالای آزمون', 1, 1, 0)")
    End Sub

    ''' <summary>Starts a new item named name in the test group 61, as the user does: New, the group, then the name.</summary>
    Private Shared Sub NewItem(ByVal f As strKala, ByVal name As String)
        Click(f, "btnNew")
        SetText(f, "cmbGrp", "61")
        ' Leaving cmbGrp fills txtCode with the next free code in the group, which the first test
        ' expects to be 001.
        Raise(f, "cmbGrp_Leave")
        SetText(f, "txtName", name)
    End Sub

    <Fact>
    Public Sub NewItemIsSavedEditedAndDeleted()
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   ' the boxes that switch the keyboard layout are entered, typed in and left
                   FocusOn(f, "txtSearch")
                   FocusOn(f)
                   Click(f, "btnNew")
                   SetText(f, "cmbGrp", "61")
                   Raise(f, "cmbGrp_Leave")
                   ' The shown code is 001, and the stored K_Code joins the group to it: 61001.
                   Assert.Equal("001", Ctl(Of Control)(f, "txtCode").Text)
                   SetText(f, "txtName", "پیچ آزمون")
                   SetText(f, "cmbVahed", "عدد")
                   ' cmbVahed is entered and left after its text is set, so its own focus handling
                   ' runs as it does for a user.
                   FocusOn(f, "cmbVahed")
                   FocusOn(f)
                   ' TypeIn sends key events rather than setting Text, so the barcode control
                   ' handles the digits as typing.
                   TypeIn(f, "txtBarcode", "6260001000011")
                   For Each box As String In {"txtFani", "txtFani2"}
                       FocusOn(f, box)
                       TypeIn(f, box, "M8")
                   Next
                   FocusOn(f, "txtName")
                   ' BarCodeCtrl1 must still hold the barcode after focus has passed through the
                   ' technical boxes.
                   Assert.Equal("6260001000011", f.BarCodeCtrl1.BarCode)
                   ' Amounts are typed with thousands separators, as the user would type them, so
                   ' 1,500 is read as 1500.
                   SetText(f, "txtForoshM", "1,500")
                   SetText(f, "cmbArz", "1")
                   Raise(f, "cmbArz_Leave")
                   SetText(f, "txtArzMab", "2")
                   ' a maximum below the minimum, then a price outside min..max: refused, not saved
                   SetText(f, "txtMin", "9,000")
                   SetText(f, "txtMax", "7,000")
                   ' The first save has max 7000 below min 9000, so it gives the max-below-min
                   ' message.
                   Click(f, "btnOK")
                   SetText(f, "txtMin", "7,000")
                   SetText(f, "txtMax", "9,000")
                   ' With 7000..9000 the range is valid, but the price 1500 lies outside it, so
                   ' this save gives the price-range message.
                   Click(f, "btnOK")
                   Assert.Equal(0, CInt(Value("Select Count(*) From Kala Where K_Goroh = 61")))
                   ' The price 8000 lies inside 7000..9000, so this third btnOK is the one that
                   ' saves.
                   SetText(f, "txtForoshM", "8,000")
                   Click(f, "btnOK")
                   ' «ویرایش» straight after the save edits the item just saved
                   Click(f, "btnEdit")
                   SetText(f, "txtName", "پیچ آزمون ۱")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' A single row in group 61 shows that btnEdit updated the saved item instead of inserting
        ' a second one.
        Dim dt As DataTable = Db.Query(YearDb, "Select K_Code, K_Name, K_Vahed, K_ForoshM, K_Barcode From Kala Where K_Goroh = 61")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(61001, CInt(dt.Rows(0)("K_Code")))
        Assert.Equal("پیچ آزمون ۱", dt.Rows(0)("K_Name"))
        Assert.Equal("6260001000011", dt.Rows(0)("K_Barcode"))
        Assert.Equal("عدد", dt.Rows(0)("K_Vahed"))
        Assert.Equal(8000.0, CDbl(dt.Rows(0)("K_ForoshM")))
        Assert.Contains(".حداكثر مقدار باید از حداقل مقدار بیشتر باشد", Dialogs.Messages)
        Assert.Contains(".بازه حداقل و حداکثر می بایست در رنج قیمتها قرار داشته باشد", Dialogs.Messages)

        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   ' SelectRow makes 61001 the current row of grdKala through dvKala, so btnEdit
                   ' acts on it.
                   SelectRow(f, "grdKala", "dvKala", "K_Code", 61001)
                   Click(f, "btnEdit")
                   SetText(f, "txtName", "پیچ آزمون ۲")
                   Click(f, "btnOK")
                   Click(f, "btnEdit")
                   SetText(f, "txtName", "")
                   Click(f, "btnOK")
                   ' The empty name is refused, and btnCancel drops the pending edit, so the
                   ' stored name stays the one from the previous save.
                   Click(f, "btnCancel")
                   f.Close()
               End Sub)
        Assert.True("پیچ آزمون ۲" = CStr(Value("Select K_Name From Kala Where K_Code = 61001")), String.Join(" | ", Dialogs.Messages))
        Assert.Contains(".عنوان كالا را وارد نمایید", Dialogs.Messages)

        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   SelectRow(f, "grdKala", "dvKala", "K_Code", 61001)
                   ' The item appears on no document, so the delete goes through, unlike in
                   ' ItemOnADocumentIsNotDeleted.
                   Click(f, "btnDelete")
                   f.Close()
               End Sub)
        Assert.Equal(0, CInt(Value("Select Count(*) From Kala Where K_Code = 61001")))
    End Sub

    <Fact>
    Public Sub NewItemAfterAShownOneHasNoForecastsNorBarcode()
        ' The shown item has forecasts in months 1 and 12 and a barcode. The new items created
        ' after it must not take these values over.
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed, K_FMonth1, K_FMonth12, K_Barcode) Values (61001, 61, N'مهره آزمون', N'عدد', 5, 7, '6260001000011')")
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   SelectRow(f, "grdKala", "dvKala", "K_Code", 61001)
                   ' The double-click loads the selected item into the form before btnNew is used.
                   Raise(f, "grdKala_DoubleClick")
                   ' Pass 0 sets no forecast and must store zeros. Pass 1 sets month 3 to 9. They
                   ' are saved as 61002 and 61003.
                   For i As Integer = 0 To 1
                       NewItem(f, "پیچ آزمون " & i)
                       SetText(f, "cmbVahed", "عدد")
                       ' the second new item gets its forecast through the form's dialog
                       If i = 1 Then
                           OnNextDialog(Sub(d)
                                            SetText(d, "txtFMonth3", "9")
                                            Click(d, "btnOK")
                                        End Sub)
                           Click(f, "btnFMonth")
                       End If
                       Click(f, "btnOK")
                   Next
                   f.Close()
               End Sub)
        ' Enumerable.Range builds "IsNull(K_FMonth1, 0) + … + IsNull(K_FMonth12, 0)" as column 0,
        ' so a null month counts as 0 in the total.
        Dim dt As DataTable = Db.Query(YearDb, "Select " & String.Join(" + ", Enumerable.Range(1, 12).Select(Function(m) "IsNull(K_FMonth" & m & ", 0)")) & ", K_Barcode From Kala Where K_Code In (61002, 61003) Order By K_Code")
        Assert.True(dt.Rows.Count = 2, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(0.0, CDbl(dt.Rows(0)(0)))
        ' ToString turns DBNull into "", so either a null or an empty barcode passes.
        Assert.Equal("", dt.Rows(0)("K_Barcode").ToString)
        Assert.Equal(9.0, CDbl(dt.Rows(1)(0)))
    End Sub

    <Fact>
    Public Sub ForecastBoxWithOnlyADotIsTakenAsZero()
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   NewItem(f, "پیچ آزمون")
                   SetText(f, "cmbVahed", "عدد")
                   OnNextDialog(Sub(d)
                                    ' A lone "." in month 3 must be stored as 0, while month 4
                                    ' keeps its 9.
                                    TypeIn(d, "txtFMonth3", ".")
                                    TypeIn(d, "txtFMonth4", "9")
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnFMonth")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select K_FMonth3, K_FMonth4 From Kala Where K_Goroh = 61")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(0.0, CDbl(dt.Rows(0)("K_FMonth3")))
        Assert.Equal(9.0, CDbl(dt.Rows(0)("K_FMonth4")))
    End Sub

    <Fact>
    Public Sub UnitsArePickedFromTheirDropDowns()
        ' A unit named so the picker's filter text finds it is seeded under V_Code 61.
        Exec("Delete From Vahed Where V_Code = 61; Insert Into Vahed (V_Code, V_Name) Values (61, N'کارتن آزمون')")
        الماس.clsGeneralModule.KindVahed.K_Vahed = 2
        Try
            UI.Run(Sub()
                       Dim f As strKala = Open(New strKala)
                       NewItem(f, "پیچ آزمون")
                       ' Down in the unit box opens its list; the unit is found by its name and taken with Enter
                       For Each n As String In {"", "2"}
                           ' Down goes to the inner MaskTextBox1 of the unit box, which is the
                           ' control that receives the keys.
                           PartUI.PressKey(Ctl(Of Control)(Ctl(Of Control)(f, "cmbVahed" & n), "MaskTextBox1"), Keys.Down)
                           Dim picker As Form = CType(Member(f, "PopupMenuV" & n), Form)
                           TypeIn(picker, "txtFilter", "کارتن")
                           PartUI.PressKey(picker, Keys.Enter)
                           ' Pump runs the queued window messages, so the picked unit reaches the
                           ' box before the next box is handled.
                           UI.Pump()
                       Next
                       Click(f, "btnOK")
                       ' the list shows the two-unit style's columns under their headers
                       Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdKala")
                       Assert.Equal("واحد كلي", g.TableStyles(CType(g.DataSource, DataView).Table.TableName).GridColumnStyles(4).HeaderText)
                       ' g(0, 4) is the first row's column 4, the one headed by the second unit.
                       Assert.Equal("کارتن آزمون", g(0, 4))
                       f.Close()
                   End Sub)
        Finally
            الماس.clsGeneralModule.KindVahed.K_Vahed = 1
        End Try
        ' Both K_Vahed and K_VahedKoli must hold the picked unit.
        Dim dt As DataTable = Db.Query(YearDb, "Select K_Vahed, K_VahedKoli From Kala Where K_Code = 61001")
        Assert.True(dt.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal("کارتن آزمون", dt.Rows(0)("K_Vahed"))
        Assert.Equal("کارتن آزمون", dt.Rows(0)("K_VahedKoli"))
    End Sub

    <Fact>
    Public Sub StockDialogsItemListOpensBeforeAWarehouseIsChosen()
        ' Two items are seeded, and the picker's filter text matches only the second, so the
        ' picked name shows that the list was searched.
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (61001, 61, N'مهره آزمون', N'عدد'); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (61002, 61, N'پیچ آزمون', N'عدد')")
        ' The name is set inside the dialog handler and read after UI.Run has returned.
        Dim picked As String = ""
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   SelectRow(f, "grdKala", "dvKala", "K_Code", 61001)
                   Click(f, "btnEdit")
                   OnNextDialog(Sub(d)
                                    ' Down in the item box opens its list; the item is found by its name and taken with Enter
                                    PartUI.PressKey(Ctl(Of Control)(Ctl(Of Control)(d, "txtCode"), "MaskTextBox1"), Keys.Down)
                                    Dim picker As Form = CType(Member(d, "PopupMenuKala"), Form)
                                    TypeIn(picker, "txtFilter", "پیچ")
                                    PartUI.PressKey(picker, Keys.Enter)
                                    UI.Pump()
                                    ' The dialog's txtName shows the name of the item taken from
                                    ' the list.
                                    picked = Ctl(Of Control)(d, "txtName").Text
                                End Sub)
                   ' btnMojodi opens the stock dialog during the edit. The queued handler uses the
                   ' item list there before any warehouse is chosen.
                   Click(f, "btnMojodi")
                   ' btnCancel drops the pending edit, so 61001 is left unchanged.
                   Click(f, "btnCancel")
                   f.Close()
               End Sub)
        Assert.Equal("پیچ آزمون", picked)
    End Sub

    <Fact>
    Public Sub WeightedBarcodeMustHoldTheItemsCode()
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   ' an empty barcode box, then a barcode with another code at CodeStart, then one with the item's own
                   For Each barcode As String In {"", "2099999900000000000"}
                       NewItem(f, "ترازو آزمون " & barcode)
                       SetText(f, "cmbVahed", "کیلو")
                       Click(f, "chkBarcode")
                       TypeIn(f, "txtBarcode", barcode)
                       Click(f, "btnOK")
                   Next
                   ' The form still holds the refused second item, code 61002. The corrected
                   ' barcode has 61002 after its leading 200 and is saved.
                   SetText(f, "txtBarcode", "")
                   TypeIn(f, "txtBarcode", "2006100200000000000")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        Dim dt As DataTable = Db.Query(YearDb, "Select K_Barcode From Kala Where K_Goroh = 61 And K_IsBarcode = 0 Order By K_Code")
        Assert.True(dt.Rows.Count = 2, String.Join(" | ", Dialogs.Messages))
        Assert.Equal("", dt.Rows(0)("K_Barcode"))
        Assert.Equal("2006100200000000000", dt.Rows(1)("K_Barcode"))
        ' The refusal of the mismatched code is captured in Dialogs.
        Assert.Contains(".کدکالای بارکد معتبر نمی باشد", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ItemOnADocumentIsNotDeleted()
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (61001, 61, N'مهره آزمون', N'عدد')")
        ' Doc puts 61001 on a document line, so the delete must be refused.
        Doc(61, 1, 10, "1403/01/15", Nothing, Nothing, New Object() {61001, 1, 500})
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   ' No SelectRow is needed: the only item is the grid's first row, which is
                   ' current.
                   Click(f, "btnDelete")
                   f.Close()
               End Sub)
        Assert.Equal(1, CInt(Value("Select Count(*) From Kala Where K_Code = 61001")))
        Assert.Contains("!کالا دارای گردش می باشد، نمی توان آن را حذف نمود", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub FilterOnANameWithAnApostropheShowsThatItem()
        ' In the SQL literal, the doubled apostrophe stores the name d'Arc.
        Exec("Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (61001, 61, N'd''Arc', N'عدد'); " & _
             "Insert Into Kala (K_Code, K_Goroh, K_Name, K_Vahed) Values (61002, 61, N'مهره آزمون', N'عدد')")
        Dim shown As New List(Of Integer)
        UI.Run(Sub()
                   Dim f As strKala = Open(New strKala)
                   Dim cmb As ComboBox = Ctl(Of ComboBox)(f, "cmbSearch")
                   ' cmbSearch's choice is kept in the registry, so the old index is saved and put
                   ' back at the end.
                   Dim old As Integer = cmb.SelectedIndex
                   cmb.SelectedIndex = 1
                   ' "filter" ticked: typing filters the list (this threw from TextChanged and closed the program)
                   Click(f, "chlFilter")
                   FocusOn(f, "txtSearch")
                   ' The typed text holds an apostrophe, which the list filter must accept without
                   ' throwing and still match only 61001.
                   TypeIn(f, "txtSearch", "d'Arc")
                   Dim dv As DataView = CType(Member(f, "dvKala"), DataView)
                   ' The shown codes are copied while still on the UI thread and asserted after it
                   ' returns.
                   For Each r As DataRowView In dv
                       shown.Add(CInt(r("K_Code")))
                   Next
                   ' the ticks are kept in the registry: put them back
                   Click(f, "chlFilter")
                   cmb.SelectedIndex = old
                   f.Close()
               End Sub)
        ' The rows are removed before the assert, so a failing assert does not leave them behind.
        Exec("Delete From Kala Where K_Code In (61001, 61002)")
        Assert.Equal(New Integer() {61001}, shown.ToArray())
    End Sub

End Class
