Imports انبار

''' <summary>
''' J111: a bill of materials through strAnalizTolid; J112: a purchase-order request through
''' strSefaresh; J113: its fulfilment recorded through strSabtSefaresh.
''' </summary>
Public Class TolidSefareshTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
    End Sub

    <Fact>
    Public Sub BillOfMaterialsIsSaved()
        UI.Run(Sub()
                   Dim f As strAnalizTolid = Open(New strAnalizTolid)
                   Click(f, "btnNew")
                   SetText(f, "txtKala", "72001")
                   ' The Leave handler runs on the good's code before the production figures and
                   ' the first material line are filled in.
                   Raise(f, "txtKala_Leave")
                   SetText(f, "txtTTolid", "10")
                   SetText(f, "txtHTolid", "500")
                   Dim dt As DataTable = Member(f, "dtITM")
                   dt.Rows(0)("FK_Kala") = "71001"
                   dt.Rows(0)("FK_Name") = "کالای آزمون یک"
                   dt.Rows(0)("FK_Num") = "2"
                   ' The amount is given as text with a thousands separator; it is saved as 1200.
                   dt.Rows(0)("FK_Mab") = "1,200"
                   Click(f, "btnSave")
                   f.Close()
               End Sub)
        Dim t As DataTable = Db.Query(YearDb, "Select T_KalaITM, T_Num, T_Mab From KalaT Where T_Kala = 72001")
        Assert.True(t.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(71001, CInt(t.Rows(0)("T_KalaITM")))
        Assert.Equal(2.0, CDbl(t.Rows(0)("T_Num")))
        Assert.Equal(1200.0, CDbl(t.Rows(0)("T_Mab")))
        Dim k As DataTable = Db.Query(YearDb, "Select K_Tolid, K_HTolid, K_HTmam From Kala Where K_Code = 72001")
        Assert.Equal(10.0, CDbl(k.Rows(0)("K_Tolid")))
        Assert.Equal(500.0, CDbl(k.Rows(0)("K_HTolid")))
        ' K_HTmam 2900 is the 500 entered plus the material line, 2 × 1200 = 2400.
        Assert.Equal(2900.0, CDbl(k.Rows(0)("K_HTmam")))
    End Sub

    <Fact>
    Public Sub OrderRequestIsSavedAndItsFulfilmentRecorded()
        Dim no As Integer
        UI.Run(Sub()
                   Dim f As strSefaresh = Open(New strSefaresh)
                   Click(f, "btnNew")
                   ' The number btnNew proposes is kept so the saved order can be read back by it.
                   no = CInt(Ctl(Of Control)(f, "txtNo").Text)
                   SetText(f, "txtDate", "1403/02/01")
                   SetText(f, "txtForoshande", "شرکت پخش")
                   Dim dt As DataTable = Member(f, "dtITM")
                   dt.Rows(0)("S2_Kala") = "71002"
                   dt.Rows(0)("K_Name") = "کالای آزمون دو"
                   dt.Rows(0)("S2_Num") = "30"
                   Click(f, "btnSave")
                   f.Close()
               End Sub)
        Dim s As DataTable = Db.Query(YearDb, "Select S1_Date, S1_Foroshande, S2_Kala, S2_Num, S2_Kind From Sefaresh1 Join Sefaresh2 On S2_No = S1_No Where S1_No = @p0", no)
        Assert.True(s.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal("1403/02/01", s.Rows(0)("S1_Date"))
        Assert.Equal(71002, CInt(s.Rows(0)("S2_Kala")))
        Assert.Equal(30.0, CDbl(s.Rows(0)("S2_Num")))
        ' A newly saved line has kind 0; recording its fulfilment below changes it to 2.
        Assert.Equal(0, CInt(s.Rows(0)("S2_Kind")))

        UI.Run(Sub()
                   Dim f As strSabtSefaresh = Open(New strSabtSefaresh)
                   OnNextDialog(Sub(d)
                                    ' Index 2 of the kind list is saved as S2_Kind 2; 25 received
                                    ' against the 30 ordered makes the dialog ask before saving,
                                    ' and the assertion at the end checks that it asked.
                                    Ctl(Of ComboBox)(d, "cmbKind").SelectedIndex = 2
                                    SetText(d, "txtDate", "1403/02/20")
                                    SetText(d, "txtNum2", "25")
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnSabt")
                   f.Close()
               End Sub)
        Dim r As DataTable = Db.Query(YearDb, "Select S2_Kind, S2_DateR, S2_Num2 From Sefaresh2 Where S2_No = @p0", no)
        Assert.True(CInt(r.Rows(0)("S2_Kind")) = 2, String.Join(" | ", Dialogs.Messages))
        Assert.Equal("1403/02/20", r.Rows(0)("S2_DateR"))
        Assert.Equal(25.0, CDbl(r.Rows(0)("S2_Num2")))
        ' fewer received than ordered: the dialog asked before saving
        Assert.Contains("تعداد وارد شده از مقدار سفارش کمتر است. آیا مایل به ادامه کار هستید؟", Dialogs.Messages)
    End Sub

    ''' <summary>Types into the line's cell as the keyboard does (PartUI.TypeInCell) and leaves it.</summary>
    Private Shared Sub TypeInCell(ByVal g As DataGrid, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        ' The current cell is set first so the typing goes into that line and column.
        g.CurrentCell = New DataGridCell(row, column)
        Dim box As TextBox = PartUI.TypeInCell(g, column, text)
        ' OnLeave is protected, so it is called through reflection on the edit box; Pump then
        ' handles the messages that leaving queued, so the grid's row holds the typed value.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
        UI.Pump()
    End Sub

    ''' <summary>A line of the order typed in: its item code, then its quantity.</summary>
    Private Shared Sub TypeLine(ByVal g As DataGrid, ByVal row As Integer, ByVal code As String, ByVal num As String)
        ' Column 1 takes the item code and column 4 the quantity; column 2 is filled by the code
        ' lookup.
        TypeInCell(g, row, 1, code)
        TypeInCell(g, row, 4, num)
    End Sub

    <Fact>
    Public Sub ItemCodeCorrectedWithBackspaceIsTheOneLookedUp()
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(112)
                   Click(f, "btnNew")
                   Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdITM")
                   ' The backspace removes the last 1, so the code typed is 7100 then 2, and the
                   ' lookup must find 71002 and its name.
                   TypeInCell(g, 0, 1, "71001" & vbBack & "2")
                   Assert.Equal("71002", CStr(g(0, 1)))
                   Assert.Equal("کالای آزمون دو", CStr(g(0, 2)))
                   ' No answers the question the form asks on closing, so nothing is saved.
                   Dialogs.Answer = DialogResult.No
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub OrderIsSavedAfterALineIsDeletedWithTheBlankLineLeftAtTheEnd()
        Dim no As Integer
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(112)
                   Click(f, "btnNew")
                   no = CInt(Ctl(Of Control)(f, "txtNo").Text)
                   SetText(f, "txtDate", "1403/02/01")
                   Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdITM")
                   TypeLine(g, 0, "71001", "5")
                   Click(f, "btnRowNew")
                   ' The second line is 71002 × 3, and btnRowNew then leaves a blank third line
                   ' behind it.
                   TypeLine(g, 1, "71002", "3")
                   Click(f, "btnRowNew")
                   ' the second line is deleted; the blank third line stays at the end
                   g.CurrentCell = New DataGridCell(1, 1)
                   UI.Pump()
                   Click(f, "btnRowDel")
                   Click(f, "btnSave")
                   f.Close()
               End Sub)
        Dim s As DataTable = Db.Query(YearDb, "Select S2_Kala, S2_Num From Sefaresh2 Where S2_No = @p0", no)
        ' Only the first line, 71001 × 5, may be saved; the blank line is not saved either.
        Assert.True(s.Rows.Count = 1, String.Join(" | ", Dialogs.Messages))
        Assert.Equal(71001, CInt(s.Rows(0)("S2_Kala")))
        Assert.Equal(5.0, CDbl(s.Rows(0)("S2_Num")))
    End Sub

    ''' <summary>Order 900 with two lines whose fulfilment is recorded.</summary>
    Private Shared Sub SeedOrder()
        ' Both lines already carry kind 2 and a receipt date, so the test below can check that
        ' they stay as they were.
        Exec("Insert Into Sefaresh1 (S1_No, S1_Mrkaz, S1_Date, S1_Vahed, S1_Foroshande, S1_Kind, S1_User) Values (900, 1, '1403/02/01', N'', N'', 1, 1); " & _
             "Insert Into Sefaresh2 (S2_No, S2_Radif, S2_Kala, S2_Num, S2_Shrh, S2_DateR, S2_Kind, S2_DateE) Values (900, 1, 71001, 5, N'', '1403/02/20', 2, '____/__/__'); " & _
             "Insert Into Sefaresh2 (S2_No, S2_Radif, S2_Kala, S2_Num, S2_Shrh, S2_DateR, S2_Kind, S2_DateE) Values (900, 2, 71002, 3, N'', '1403/02/20', 2, '____/__/__')")
    End Sub

    <Fact>
    Public Sub LineWithARepeatedItemDeletedLeavesTheOtherLinesAsTheyWere()
        SeedOrder()
        ' The row is shared by all tests, so PM_F22 is set to True only for this test and put back
        ' in the Finally block.
        Dim row As DataRow = الماس.clsGeneralModule.Prn_Msg.rowStr
        Dim old As Object = row("PM_F22")
        row("PM_F22") = True
        Try
            UI.Run(Sub()
                       Dim f As Form = PartUI.OpenLeaf(112)
                       Click(f, "btnPreview")
                       Click(f, "btnEdit")
                       Dim g As DataGrid = Ctl(Of DataGrid)(f, "grdITM")
                       Click(f, "btnRowNew")
                       TypeInCell(g, 2, 1, "71001")
                       g.CurrentCell = New DataGridCell(2, 1)
                       UI.Pump()
                       Click(f, "btnRowDel")
                       Click(f, "btnSave")
                       f.Close()
                   End Sub)
        Finally
            row("PM_F22") = old
        End Try
        Assert.Contains(".کالا تکراری است", Dialogs.Messages)
        Dim s As DataTable = Db.Query(YearDb, "Select S2_Kind, S2_DateR From Sefaresh2 Where S2_No = 900 Order By S2_Radif")
        Assert.True(s.Rows.Count = 2, String.Join(" | ", Dialogs.Messages))
        ' Both saved lines must still read kind 2 and receipt date 1403/02/20.
        Assert.Equal("2 1403/02/20|2 1403/02/20", String.Join("|", s.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & " " & r(1).ToString)))
    End Sub

    <Fact>
    Public Sub ClosingWithASaveRefusedForItsNumberKeepsTheOrderOpen()
        SeedOrder()
        Dim no As String = ""
        Dim stayed As Boolean
        UI.Run(Sub()
                   Dim f As Form = PartUI.OpenLeaf(112)
                   Click(f, "btnNew")
                   no = Ctl(Of Control)(f, "txtNo").Text
                   SetText(f, "txtDate", "1403/02/01")
                   TypeLine(Ctl(Of DataGrid)(f, "grdITM"), 0, "71001", "5")
                   Click(f, "btnRowNew")
                   ' the number of an order already saved
                   SetText(f, "txtNo", "900")
                   ' Yes agrees to save on closing; the refused save has to keep the form open and
                   ' visible.
                   Dialogs.Answer = DialogResult.Yes
                   f.Close()
                   UI.Pump()
                   stayed = Not f.IsDisposed AndAlso f.Visible
                   ' Only if the form stayed open is the proposed number put back and the form
                   ' closed again, and this time the order is saved.
                   If stayed Then
                       SetText(f, "txtNo", no)
                       f.Close()
                   End If
               End Sub)
        Assert.Contains(".شماره سند تکراری است", Dialogs.Messages)
        Assert.True(stayed)
        ' The 5 of 71001 is found under the number btnNew proposed, not under 900.
        Assert.Equal(5.0, CDbl(Value("Select S2_Num From Sefaresh2 Where S2_No = @p0", CInt(no))))
    End Sub

End Class
