''' <summary>J1210: sysMakeMessage queues a message for every customer of a group who takes SMS, and lists and deletes the queue.</summary>
Public Class MakeMessageTests
    Inherits Part012Test

    <Fact>
    Public Sub MessagesAreQueuedForTheGroupAndDeleted()
        ' M_Codes 910001 to 910004 and group 91 are cleared first, so a rerun starts from the same
        ' rows.
        Exec("Delete From SMS; Delete From Moshtari Where M_Code Between 910001 And 910004; Delete From GorohM Where GM_Code = 91")
        ' Three customers of group 91 have M_TelSMS 1, NULL and 0, and 910004 has no group; the
        ' asserts below expect two messages, so NULL is taken like 1 and only 0 is left out.
        Exec("Insert Into GorohM (GM_Code, GM_Name) Values (91, N'مشتریان پیامک'); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Mobil, M_TelSMS) Values (910001, 91, N'مشتری یک', '09121110001', 1); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Mobil, M_TelSMS) Values (910002, 91, N'مشتری دو', '09121110002', NULL); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Mobil, M_TelSMS) Values (910003, 91, N'بی پیامک', '09121110003', 0); " & _
             "Insert Into Moshtari (M_Code, M_Name) Values (910004, N'بی گروه')")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysMakeMessage"))
                   SetText(f, "txtFromGrp", "91")
                   ' Setting Text does not raise Leave, so the handler that reads the group range
                   ' is invoked by hand.
                   Invoke(f, "txtFromGrp_Leave", Nothing, EventArgs.Empty)
                   SetText(f, "txtToGrp", "91")
                   Invoke(f, "txtToGrp_Leave", Nothing, EventArgs.Empty)
                   ' dtMake holds 910001 and 910002, the members of group 91 whose M_TelSMS is not
                   ' 0.
                   Assert.Equal(2, CType(Field(f, "dtMake"), DataTable).Rows.Count)
                   ' Down in the person box opens its picker with only the persons of the groups
                   Dim box As Control = Ctl(Of Control)(Ctl(Of Control)(f, "txtMoshtari"), "MaskTextBox1")
                   ' The key goes to MaskTextBox1 inside txtMoshtari, and the picker it opens is
                   ' then read from the form's field.
                   PartUI.PressKey(box, Keys.Down)
                   Dim picker As Form = CType(Field(f, "_PopupMenuPrsn"), Form)
                   ' Three rows: every person of group 91, including 910003, which gets no
                   ' message, but not 910004, which has no group.
                   Assert.Equal(3, Ctl(Of DataGridView)(picker, "grdMenu").Rows.Count)
                   picker.Close()
                   SetText(f, "txtMessage", "تخفیف ویژه")
                   SetText(f, "txtDate", "1499/01/01")
                   SetText(f, "txtTime", "10:30")
                   Click(f, "btnCreate")
                   Assert.Equal(".پیام ها با موفقیت ایجاد شدند", Dialogs.Last)

                   ' the queue tab lists them unsent; all unsent are deleted
                   Ctl(Of TabControl)(f, "TabControl1").SelectedIndex = 1
                   ' On tab 1 dsSMS holds both queued rows.
                   Assert.Equal(2, CType(Field(f, "dsSMS"), DataSet).Tables(0).Rows.Count)
                   ' Counts the rows that differ in Type, Status, SendDate or txt; 0 means every
                   ' queued row has Type 2, Status 0 and the entered date and text.
                   Assert.Equal(0, CInt(Value("Select Count(*) From SMS Where Type <> 2 Or Status <> 0 Or SendDate <> '1499/01/01' Or txt <> N'تخفیف ویژه'")))
                   Assert.Equal(New String() {"09121110001", "09121110002"}, Db.Query(YearDb, "Select Tel From SMS Order By Tel").Rows.Cast(Of DataRow).Select(Function(r) r("Tel").ToString.Trim).ToArray)
                   Click(f, "btnDelNotSendAll")
                   f.Close()
               End Sub)
        ' Checked after UI.Run returns, against the SMS table itself, so the delete must have
        ' reached the database and not just the grid.
        Assert.Equal(0, CInt(Value("Select Count(*) From SMS")))
    End Sub

    <Fact>
    Public Sub AnEmptyMessageIsNotQueued()
        Exec("Delete From SMS; Delete From Moshtari Where M_Code = 910001; Delete From GorohM Where GM_Code = 91")
        Exec("Insert Into GorohM (GM_Code, GM_Name) Values (91, N'مشتریان پیامک'); " & _
             "Insert Into Moshtari (M_Code, M_Goroh, M_Name, M_Mobil, M_TelSMS) Values (910001, 91, N'مشتری یک', '09121110001', 1)")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysMakeMessage"))
                   SetText(f, "txtFromGrp", "91")
                   Invoke(f, "txtFromGrp_Leave", Nothing, EventArgs.Empty)
                   ' no text, for the list and for the one number
                   Click(f, "btnCreate")
                   Check(f, "chkMobile", True)
                   SetText(f, "txtMobile", "09121110009")
                   Click(f, "btnCreate")
                   ' Dialogs.Last holds only the second click's message; the first click's message
                   ' is not checked.
                   Assert.Equal(".متن پیام را وارد نمایید", Dialogs.Last)
                   f.Close()
               End Sub)
        Assert.Equal(0, CInt(Value("Select Count(*) From SMS")))
    End Sub

End Class
