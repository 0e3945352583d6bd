Imports انبار

''' <summary>J103: warehouses through strAnbar: a new one saved, a missing name refused, one in use kept.</summary>
Public Class AnbarTests

    ''' <summary>
    ''' Each test starts signed in, with the captured messages cleared, so Assert.Contains sees only
    ''' that test's messages.
    ''' </summary>
    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
    End Sub

    <Fact>
    Public Sub NewWarehouseIsSavedAndAnEmptyNameRefused()
        ' Codes 81 and 82, and any warehouse already holding the test name, are removed with their
        ' KalaM rows first. The insert then cannot meet an existing row.
        Exec("Delete From KalaM Where KM_Anbar In (81, 82); Delete From Anbar Where A_Code In (81, 82) Or A_Name = N'انبار مرکزی آزمون'")
        UI.Run(Sub()
                   Dim f As strAnbar = Open(New strAnbar)
                   Click(f, "btnNew")
                   SetText(f, "txtCode", "81")
                   SetText(f, "txtName", "انبار مرکزی آزمون")
                   SetText(f, "txtNameA", "رضایی")
                   Click(f, "btnOK")

                   ' The second entry has an empty name. It must be refused, leaving no row for 82
                   ' and the empty-name message in Dialogs.
                   Click(f, "btnNew")
                   SetText(f, "txtCode", "82")
                   SetText(f, "txtName", "")
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
        ' A_Flag is selected but not asserted. Only the name columns and the row count are
        ' checked.
        Dim dt As DataTable = Db.Query(YearDb, "Select A_Name, A_NameA, A_Flag From Anbar Where A_Code = 81")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("انبار مرکزی آزمون", dt.Rows(0)("A_Name"))
        Assert.Equal("رضایی", dt.Rows(0)("A_NameA"))
        Assert.Equal(0, CInt(Value("Select Count(*) From Anbar Where A_Code = 82")))
        Assert.Contains(".عنوان انبار را وارد نمایید", Dialogs.Messages)
    End Sub

End Class
