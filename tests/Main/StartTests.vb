Imports الماس

''' <summary>The start: login against [User], the year choice of 012, and the main window's menu.</summary>
Public Class StartTests

    <Fact>
    Public Sub SignInAndChooseYearOpenTheYearDatabase()
        Program.SignIn()
        UI.Run(Sub()
                   ' SignIn logs in as the administrator and opens the first database of 1403,
                   ' whose start date is 1403/01/01.
                   Assert.Equal(AdminName, sysLogin.UserName)
                   Assert.True(sysLogin.IsAdministrator)
                   Assert.Equal("1403", CStr(sysLogin.YearMali))
                   Assert.Equal("FentedorACC14031", sysLogin.DBName)
                   Assert.Equal("1403/01/01", sysLogin.DateF)
                   Assert.Equal(ConnectionState.Open, DBYear.State)
                   Assert.Equal("FentedorACC14031", DBYear.Database)
                   ' The session reads its print settings and unit settings once the year is open.
                   Assert.NotNull(Prn_Msg.rowStr)
                   Assert.Equal(1, KindVahed.K_Vahed)
                   ' Both the add right and the database-delete right must be set.
                   Assert.True(sysAccess.U_ADD And sysAccess.U_Del_DB)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Program.SignIn()
        Dialogs.Reset()
        ' Login returns False for the wrong password and shows a message containing "نادرست".
        Dim accepted As Boolean = UI.Run(Function() Program.Login(AdminName, "2"))
        Assert.False(accepted)
        Assert.Contains("نادرست", Dialogs.Last)
        ' The refused login leaves the session signed in as the administrator.
        Assert.Equal(AdminName, UI.Run(Function() sysLogin.UserName))
    End Sub

    <Fact>
    Public Sub InactiveUserCannotSignIn()
        Program.SignIn()
        ' The stored password is the encrypted BlankPass of the user's own name, so the login
        ' below uses an empty password; U_Active 0 marks the user inactive.
        Db.Execute("FentedorMain", "Delete From [User] Where U_Name = @p0; " & _
                   "Insert Into [User] (U_Name, U_Ramz, U_Kind, U_Active) Values (@p0, @p1, 0, 0)", _
                   "غیرفعال", Class_Library.Functions.Encrypt(Class_Library.Functions.BlankPass("غیرفعال")))
        Dialogs.Reset()
        Assert.False(UI.Run(Function() Program.Login("غیرفعال", "")))
        Assert.Contains("غیر فعال", Dialogs.Last)
    End Sub

    <Fact>
    Public Sub MenuShowsOnlyTheObjectsOfTheUsersRights()
        Program.SignIn()
        ' The user's rights are the object codes written in U_HGD; U_Kind 0 is the same kind as
        ' the inactive user above.
        Db.Execute("FentedorMain", "Delete From [User] Where U_Name = @p0; " & _
                   "Insert Into [User] (U_Name, U_Ramz, U_Kind, U_List, U_HGD, U_Active) Values (@p0, @p1, 0, 1, @p2, 1)", _
                   "کاربر1", Class_Library.Functions.Encrypt("رمز"), "12 1218")
        Try
            Dim titles As List(Of String) = UI.Run(Function()
                                                       Assert.True(Program.Login("کاربر1", "رمز"))
                                                       ' Windows other tests left open would stand in the window list.
                                                       For Each child As Form In frmMain.MdiChildren
                                                           child.Close()
                                                       Next
                                                       ' CreateMenu rebuilds the menu for the user who is
                                                       ' signed in now.
                                                       frmMain.CreateMenu()
                                                       Dim l As New List(Of String)
                                                       ' Collects each top-level title, followed by its
                                                       ' direct children indented by one space.
                                                       For Each it As ToolStripItem In frmMain.MainMenuStrip.Items
                                                           l.Add(it.Text)
                                                           If TypeOf it Is ToolStripMenuItem Then
                                                               For Each c As ToolStripItem In CType(it, ToolStripMenuItem).DropDownItems
                                                                   l.Add(" " & c.Text)
                                                               Next
                                                           End If
                                                       Next
                                                       Return l
                                                   End Function)
            ' Only the "امکانات" title with its one allowed leaf, then the window list and exit.
            Assert.Equal(New String() {"امکانات", " رأس گیری", "پنجره ها", "خروج"}, titles.ToArray)
        Finally
            ' Signs the administrator back in and rebuilds the menu, so later tests see the full
            ' menu even if this one fails.
            UI.Run(Sub() Program.Login(AdminName, AdminPassword))
            UI.Run(Sub() frmMain.CreateMenu())
        End Try
    End Sub

    <Fact>
    Public Sub MenuLeafOpensItsFormWithTheArgumentWrittenInTheMenu()
        Program.SignIn()
        Dialogs.Reset()
        Dim shown As New List(Of String)
        ' sysMoveCoding is a dialog: the main window shows it modally; the test closes it.
        Dialogs.OnModal = Sub(f)
                              shown.Add(f.GetType.FullName & "|" & f.Text)
                              f.Close()
                          End Sub
        UI.Run(Sub()
                   ' The menu text is read from SystemObjects by object name, so the test follows
                   ' whatever the menu shows.
                   Dim text As String = CStr(Db.Scalar("FentedorMain", "Select txt From SystemObjects Where Object_Name = @p0", "sysMoveCoding(frmName.Kala)"))
                   FindItem(frmMain.MainMenuStrip.Items, text).PerformClick()
                   UI.Pump()
               End Sub)
        ' The hook is cleared so later modal dialogs are not closed automatically.
        Dialogs.OnModal = Nothing
        Assert.Equal(1, shown.Count)
        ' The form's full type name includes the namespace سیستمی, and its title ends with the
        ' argument's word, "کالا".
        Assert.StartsWith("سیستمی.sysMoveCoding|", shown(0))
        Assert.EndsWith("کالا", shown(0))
    End Sub

    ''' <summary>
    ''' Depth-first search: returns the first menu item whose Text matches exactly, skips items that
    ''' are not menu items, and returns Nothing when no item matches.
    ''' </summary>
    Private Shared Function FindItem(ByVal items As ToolStripItemCollection, ByVal text As String) As ToolStripMenuItem
        For Each it As ToolStripItem In items
            Dim mi As ToolStripMenuItem = TryCast(it, ToolStripMenuItem)
            If mi Is Nothing Then Continue For
            If mi.Text = text Then Return mi
            Dim found As ToolStripMenuItem = FindItem(mi.DropDownItems, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Class
