''' <summary>J1207: sysPhoneBook keeps groups and contacts; deleting a group moves its contacts up.</summary>
Public Class PhoneBookTests
    Inherits Part012Test

    ''' <summary>«گروه جدید» under the root, named title in its dialog; the group's node.</summary>
    Private Shared Function AddGroup(ByVal f As Form, ByVal tree As TreeView, ByVal title As String) As TreeNode
        ' The root is selected so that btnNewGrp makes the group directly under it, where the
        ' search below looks.
        tree.SelectedNode = tree.Nodes(0)
        ' The handler is set before the click, since the dialog opens inside the click handler and
        ' OnNextDialog must already be waiting for it.
        OnNextDialog(Sub(d As Form)
                         d.Controls.Find("txtName", True)(0).Text = title
                         Click(d, "btnOK")
                     End Sub)
        Click(f, "btnNewGrp")
        ' The node is found by its text among the root's children; First throws if no such group
        ' was added.
        Return tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = title)
    End Function

    <Fact>
    Public Sub GroupAndContactAreSavedAndDeletingTheGroupMovesTheContactUp()
        ' Leftovers of an earlier run are removed from FentedorMain, which holds the phone book
        ' rather than the year database.
        Db.Execute("FentedorMain", "Delete From Phone Where Name = N'علی آزمون'; Delete From PhoneGrp Where Title = N'همکاران آزمون'")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysPhoneBook"))
                   Dim tree As TreeView = Ctl(Of TreeView)(f, "TreeView")
                   Dim grp As TreeNode = AddGroup(f, tree, "همکاران آزمون")
                   ' The contact made by btnNew is filed under the selected group, which the GrpID
                   ' check below confirms.
                   tree.SelectedNode = grp
                   OnNextDialog(Sub(d As Form)
                                    d.Controls.Find("txtName", True)(0).Text = "علی آزمون"
                                    d.Controls.Find("txtTel1", True)(0).Text = "05131234567"
                                    d.Controls.Find("txtMobil", True)(0).Text = "09151234567"
                                    ' the e-mail box is entered by Tab and by mouse (its Enter and Leave switch the keyboard layout)
                                    Dim email As TextBox = Ctl(Of TextBox)(d, "txtEmail")
                                    Ctl(Of Control)(d, "txtPost").Focus()
                                    ' Tab from txtPost must land on txtEmail, so the tab order has
                                    ' to put the e-mail box right after txtPost.
                                    d.SelectNextControl(d.ActiveControl, True, True, True, True)
                                    Assert.True(email.Focused)
                                    Ctl(Of Control)(d, "txtAdress").Focus()
                                    ' Then the box is entered by mouse-like focus from another
                                    ' box, so its Enter handler runs a second time.
                                    email.Focus()
                                    Part001.TypeIn(d, "txtEmail", "ali@example.com")
                                    ' Focus leaves the box before OK, so its Leave handler runs
                                    ' too.
                                    Ctl(Of Control)(d, "txtAdress").Focus()
                                    Click(d, "btnOK")
                                End Sub)
                   Click(f, "btnNew")
                   Assert.Equal("ali@example.com", Db.Scalar("FentedorMain", "Select Email From Phone Where Name = N'علی آزمون'"))
                   ' The group node's Tag carries the group's id, and the saved contact must carry
                   ' the same value in GrpID.
                   Dim grpId As Integer = CInt(grp.Tag)
                   Assert.Equal(grpId, CInt(Db.Scalar("FentedorMain", "Select GrpID From Phone Where Name = N'علی آزمون'")))
                   Assert.Equal("09151234567", Db.Scalar("FentedorMain", "Select Mobile From Phone Where Name = N'علی آزمون'"))
                   ' the group goes, its contact moves to the root
                   tree.SelectedNode = grp
                   Click(f, "btnDeleteGrp")
                   Assert.Equal(0, CInt(Db.Scalar("FentedorMain", "Select Count(*) From PhoneGrp Where Title = N'همکاران آزمون'")))
                   ' After the group is deleted, the contact's GrpID is 0, the same value the
                   ' second test gives a contact that sits at the root.
                   Assert.Equal(0, CInt(Db.Scalar("FentedorMain", "Select GrpID From Phone Where Name = N'علی آزمون'")))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EditInAnEmptyGroupDoesNothing()
        ' The seeded contact sits at GrpID 0, so Phone is not empty while the new group has no
        ' contact.
        Db.Execute("FentedorMain", "Delete From Phone Where Name = N'رضا آزمون'; Delete From PhoneGrp Where Title = N'گروه خالی آزمون'; " & _
                   "Insert Into Phone (GrpID, Name, Tel1) Values (0, N'رضا آزمون', '05130000000')")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysPhoneBook"))
                   Dim tree As TreeView = Ctl(Of TreeView)(f, "TreeView")
                   ' the group has no contact, so the grid shows none while the table holds some
                   tree.SelectedNode = AddGroup(f, tree, "گروه خالی آزمون")
                   Dim opened As Boolean = False
                   ' opened turns true only if a modal dialog is shown.
                   OnNextDialog(Sub(d As Form) opened = True)
                   Click(f, "btnEdit")
                   Assert.False(opened)
                   ' No dialog came, so the handler was never used and is cleared here; otherwise
                   ' it would catch a dialog from a later step.
                   Dialogs.OnModal = Nothing
                   tree.SelectedNode = tree.Nodes(0)
                   f.Close()
               End Sub)
        ' Both rows are in FentedorMain and would stay there for the next run, so they are removed
        ' once the form is closed.
        Db.Execute("FentedorMain", "Delete From Phone Where Name = N'رضا آزمون'; Delete From PhoneGrp Where Title = N'گروه خالی آزمون'")
    End Sub

End Class
