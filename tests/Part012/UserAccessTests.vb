''' <summary>J1204: sysUserAccess adds a user with rights, companies and menu items; a non-administrator needs the user's password to edit.</summary>
Public Class UserAccessTests
    Inherits Part012Test

    ''' <summary>
    ''' Both tests use this name. AddTestUser deletes any earlier user with the same name first.
    ''' </summary>
    Private Const TestUser As String = "کاربر آزمون سیستم"

    Private Shared Sub AddTestUser()
        ' UserCompany rows are deleted before the User row, because the subquery needs the user
        ' row to find their U_No.
        Db.Execute("FentedorMain", "Delete From UserCompany Where U_No In (Select U_No From [User] Where U_Name = @p0); Delete From [User] Where U_Name = @p0", TestUser)
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysUserAccess"))
                   Click(f, "btnNew")
                   SetText(f, "txtUserName", TestUser)
                   SetText(f, "txtPassword1", "12")
                   SetText(f, "txtPassword2", "12")
                   ' Combo index 0 is expected to be stored as U_Kind 0.
                   Ctl(Of ComboBox)(f, "cmbType").SelectedIndex = 0
                   Check(f, "chkAccessList", True)
                   Check(f, "chkAccessAdd", True)
                   ' Checks the first item in the company list. The test below expects this to
                   ' become a UserCompany row for C_ID 1.
                   Ctl(Of Component_Library.CheckListBoxControl)(f, "chkListBox").SetItemChecked(0, True)
                   Click(f, "btnOK")
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub NewUserIsSavedWithRightsCompaniesAndMenu()
        AddTestUser()
        Dim u As DataTable = Db.Query("FentedorMain", "Select * From [User] Where U_Name = @p0", TestUser)
        Assert.Equal(1, u.Rows.Count)
        ' The password is compared with Encrypt("12"), not with the plain text.
        Assert.Equal(Class_Library.Functions.Encrypt("12"), u.Rows(0)("U_Ramz").ToString)
        Assert.Equal(0, CInt(u.Rows(0)("U_Kind")))
        Assert.True(CBool(u.Rows(0)("U_List")))
        Assert.True(CBool(u.Rows(0)("U_Add")))
        ' The delete right stays false because only the list and add rights were checked.
        Assert.False(CBool(u.Rows(0)("U_Dele")))
        ' The stored list is padded with a space on each side so 1206 matches only as a whole
        ' item, never inside a longer number.
        Assert.Contains(" 1206 ", " " & u.Rows(0)("U_HGD").ToString & " ")
        ' The user is expected to be linked once to company 1.
        Assert.Equal(1, CInt(Db.Scalar("FentedorMain", "Select Count(*) From UserCompany Where U_No = @p0 And C_ID = 1", u.Rows(0)("U_No"))))
    End Sub

    <Fact>
    Public Sub ASeniorUserMustGiveThePasswordToEdit()
        AddTestUser()
        ' Saves the shared login kind so the Finally block can restore it for later tests.
        Dim kind As Integer = الماس.clsGeneralModule.sysLogin.UserKind
        Try
            ' The login kind is changed inside UI.Run, so it changes on the form's thread.
            UI.Run(Sub() الماس.clsGeneralModule.sysLogin.UserKind = الماس.clsGeneralModule.UserKind.Senior)
            Dim asked As String = Nothing
            UI.Run(Sub()
                       Dim f As Form = Open(Menu("sysUserAccess"))
                       Dim grid As Component_Library.DataGridControl = Ctl(Of Component_Library.DataGridControl)(f, "grdUser")
                       Dim users As DataTable = CType(grid.DataSource, DataSet).Tables(0)
                       For i As Integer = 0 To users.Rows.Count - 1
                           ' Selects the test user by name, because the user's row position
                           ' depends on the other users.
                           If users.Rows(i)("U_Name").ToString = TestUser Then grid.CurrentRowIndex = i
                       Next
                       ' a wrong password is refused, the right one lets the edit begin (typed after the
                       ' dialog's own loop runs, so the refusal message can be answered)
                       Dialogs.OnModal = Sub(d As Form)
                                             ' The handler clears itself right away, so it answers
                                             ' only the password dialog and not the refusal
                                             ' message that follows.
                                             Dialogs.OnModal = Nothing
                                             asked = d.Controls.Find("grpBox", True)(0).Text
                                             ' BeginInvoke delays the typing until the dialog's
                                             ' own loop is running. The wrong password "99" is
                                             ' tried first, then "12", the password given by
                                             ' AddTestUser.
                                             d.BeginInvoke(New MethodInvoker(Sub()
                                                                                 d.Controls.Find("txtPass", True)(0).Text = "99"
                                                                                 CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                                                                 d.Controls.Find("txtPass", True)(0).Text = "12"
                                                                                 CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                                                             End Sub))
                                         End Sub
                       Click(f, "btnEdit")
                       ' The status label shows the edit state only once the correct password has
                       ' been accepted.
                       Assert.Contains("ويرايش", Ctl(Of Label)(f, "lblStatus").Text)
                       f.Close()
                   End Sub)
            ' The dialog's group-box caption is expected to name the user whose password is asked
            ' for.
            Assert.Equal("کلمه عبور کاربر " & TestUser, asked)
            ' The wrong password must have produced the refusal message.
            Assert.Contains(".کلمه عبور صحیح نمی باشد", Dialogs.Messages)
        Finally
            ' Restored inside UI.Run even when an assertion above has failed.
            UI.Run(Sub() الماس.clsGeneralModule.sysLogin.UserKind = kind)
        End Try
    End Sub

End Class
