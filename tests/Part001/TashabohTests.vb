Imports انبار

''' <summary>J108: a group of substitute goods through strTshKala, and an item added to it.</summary>
Public Class TashabohTests

    Public Sub New()
        Program.SignIn()
        Dialogs.Reset()
        SeedStock()
        ' Both tables are emptied so group code 5 is free and the Tashaboh lookup below finds
        ' exactly one row.
        Exec("Delete From Tashaboh; Delete From GorohT")
    End Sub

    <Fact>
    Public Sub GroupAndItsItemAreAdded()
        UI.Run(Sub()
                   Dim f As strTshKala = Open(New strTshKala)
                   ' Each OnNextDialog is registered before the click that opens the dialog, since
                   ' the callback runs when that dialog shows.
                   OnNextDialog(Sub(d)
                                    SetText(d, "txtCode", "5")
                                    SetText(d, "txtName", "پیچ ها")
                                    Click(d, "btnOk")
                                End Sub)
                   Click(f, "btnInsTsh")
                   OnNextDialog(Sub(d)
                                    SetText(d, "cmbKala", "71001")
                                    ' The combo's Leave handler is run as leaving the field would
                                    ' run it, before OK is clicked.
                                    Raise(d, "cmbKala_Leave")
                                    Click(d, "btnOk")
                                End Sub)
                   Click(f, "btnInsTshK")
                   f.Close()
               End Sub)
        Assert.Equal("پیچ ها", Value("Select T_Name From GorohT Where T_Code = 5"))
        Assert.Equal(71001, CInt(Value("Select K_Code From Tashaboh Where T_Code = 5")))
    End Sub

End Class
