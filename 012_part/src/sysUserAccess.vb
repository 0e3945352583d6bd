Imports System.Data.SqlClient
Imports Class_Library.Functions
Imports Class_Library.MessageBox
Imports الماس

''' <summary>
''' Maintains the [User] table through a tabbed form. A grid lists the users. The second tab edits
''' one user's name, password, kind, permission boxes, time window, date limit and linked companies.
''' A third tab is reachable only by Admin or Senior logins, and the checked tags of the menu tree
''' are stored in U_HGD. The field status holds one of three modes: Show fills the detail tabs
''' read-only from the grid's current row, while New and Edit unlock them and swap New/Edit/Delete
''' for OK/Cancel. btnOK_Click validates through CheckInformation, writes the user row, rebuilds its
''' UserCompany rows, and sets ednw so the grid reloads on the next return to the first tab.
''' CurrentUserRow is the shared notion of the selected user for display, edit, delete and the
''' duplicate-name check.
''' </summary>
Public Class sysUserAccess
    Inherits clsForm
    ''' <summary>
    ''' dsUser holds the whole [User] query bound to grdUser. dsUserCompany holds every user's
    ''' company links and is filtered in memory per user by SetUserInformation. SetData clears and
    ''' refills both.
    ''' </summary>
    Private dsUser, dsUserCompany As New DataSet

    ''' <summary>
    ''' Form modes. Show is read-only browsing. New and Edit enable the editors and decide whether
    ''' btnOK_Click inserts or updates.
    ''' </summary>
    Public Enum Type
        [New]
        Edit
        Show
    End Enum

    ''' <summary>
    ''' Read by the tab handler, Cancel, the shortcut keys and EnabledForm's button layout, so it
    ''' must be set before those run.
    ''' </summary>
    Private status As Type = Type.Show

#Region "Help"
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/امکانات/تعيين%20رمز%20و%20حق%20دسترسي.htm")
    End Sub
#End Region

#Region " Event "
    ''' <summary>
    ''' SetData fills the grid before anything calls CurrentUserRow. Resetting status to Show makes
    ''' the first visit to a detail tab display the selected user.
    ''' </summary>
    Private Sub sysUserAccess_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        SetData()
        CreateMenu()
        Me.lblStatus.Text = ""
        status = Type.Show
        Me.grdUser.Tip = Tip
        Me.WindowState = FormWindowState.Maximized
        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region " Set Data To GridControl "
    ''' <summary>
    ''' Reloads the grid, the company links and the company list. It runs at load, after a delete,
    ''' and after a save once ednw is set.
    ''' </summary>
    Private Sub SetData()

        ' The CASE expressions add the display columns U_ActiveName and U_KindName. A U_Kind
        ' outside 0–3 or a U_Active outside 0/1 yields NULL there. The codes 0–3 are the same
        ' numbers used as cmbType indices elsewhere.
        Dim da As New SqlDataAdapter( _
                    "Select *, " & _
                    "Case U_Active " & _
                    "When 0 Then 'غير فعال' " & _
                    "When 1 Then 'فعال' " & _
                    "End As U_ActiveName, " & _
                    "Case U_Kind " & _
                    "When 1 Then 'کاربر ارشد' " & _
                    "When 2 Then 'مدير ارشد' " & _
                    "When 0 Then 'کاربر' " & _
                    "When 3 Then 'ميهمان' " & _
                    "End As U_KindName From [User]" _
                    , DBBase)

        ' Without Clear, Fill would append the fresh rows after the old ones. Clearing keeps the
        ' same table and name, so the grid binding and table style stay attached.
        dsUser.Clear()
        da.Fill(dsUser)
        Me.grdUser.DataSource = dsUser
        Me.grdUser.DataMember = dsUser.Tables(0).TableName
        ' The first table style applies only when its MappingName equals the table name Fill
        ' produced.
        Me.grdUser.TableStyles(0).MappingName = dsUser.Tables(0).TableName

        ' The same adapter and connection are reused by swapping the command text. All users'
        ' links are loaded at once.
        da.SelectCommand.CommandText = "Select * From UserCompany "
        dsUserCompany.Clear()
        da.Fill(dsUserCompany)

        da.SelectCommand.CommandText = "Select * From SysCompany"
        Dim ds As New DataSet
        da.Fill(ds)
        Me.chkListBox.ClearItems()
        Dim dr As DataRow
        ' Each company becomes an item with C_Name as its text and C_ID as its tag. These tags are
        ' what SetUserInformation checks and btnOK_Click writes back to UserCompany.
        For Each dr In ds.Tables(0).Rows
            Me.chkListBox.AddItem(CType(dr.Item("C_Name"), String), CType(dr.Item("C_ID"), String))
        Next
    End Sub
#End Region

#Region " Menu Tree Access "
    ''' <summary>
    ''' Rows with Ref = 0 become root nodes, and each root's subtree is built by PopulateMenu. Roots
    ''' are not filtered by SystemName or Object_Type. trvMenu is not cleared here, so this runs
    ''' only at load.
    ''' </summary>
    Private Sub CreateMenu()
        Dim dsMenu As New DataSet
        Dim Cmd As New SqlDataAdapter("SELECT ObjectID, Ref, txt, Object_Name FROM SystemObjects WHERE Ref = 0 Order By ObjectID", DBBase)
        Cmd.Fill(dsMenu, "SystemObjects")
        Dim row As DataRow
        Dim Node As TreeNode
        For Each row In dsMenu.Tables(0).Rows
            Node = New TreeNode
            Node.Tag = row.Item("ObjectID")
            Node.Text = row.Item("txt")
            Me.trvMenu.Nodes.Add(Node)
            PopulateMenu(row.Item("ObjectID"), Node)
        Next
    End Sub
    ''' <summary>
    ''' Issues one query per node and builds the tree depth-first, with children in ObjectID order.
    ''' </summary>
    Private Sub PopulateMenu(ByVal inParentId As Integer, ByVal inTreeNode As TreeNode)

        Dim dsSubMenu As New DataSet
        Dim CmdSubMenu As New SqlDataAdapter("SELECT ObjectID, Ref, txt, Object_Name, Object_Type, SystemName FROM SystemObjects WHERE Ref = " & inParentId & " Order By ObjectID", DBBase)
        CmdSubMenu.Fill(dsSubMenu, "SystemObjects")
        Dim row As DataRow
        Dim Node As TreeNode

        For Each row In dsSubMenu.Tables(0).Rows
            ' Unless the login is an administrator, a row whose SystemName is "PRG" is skipped
            ' together with its whole subtree, because the recursion is inside the Else branch.
            If (Not sysLogin.IsAdministrator) And row.Item("SystemName") = "PRG" Then
            Else
                Node = New TreeNode(row.Item("txt").ToString)
                Node.Tag = row.Item("ObjectID").ToString
                ' Object_Type selects icon 2, 3 or 4. Any other value keeps the tree's default
                ' image.
                Select Case Trim(row.Item("Object_Type").ToString)
                    Case "Report"
                        Node.ImageIndex = 2
                        Node.SelectedImageIndex = 2
                    Case "Input"
                        Node.ImageIndex = 3
                        Node.SelectedImageIndex = 3
                    Case "Operation"
                        Node.ImageIndex = 4
                        Node.SelectedImageIndex = 4
                End Select
                ' A node of type "-" is not attached to the tree. The recursion below still hangs
                ' its children on that detached node, so they do not show either.
                If Trim((row.Item("Object_Type").ToString)) = "-" Then
                Else
                    inTreeNode.Nodes.Add(Node)
                End If
                PopulateMenu(row.Item("ObjectID").ToString, Node)
            End If

        Next
    End Sub
#End Region

#Region " Access "

    ''' <summary>
    ''' Only in Show mode does this switch to the detail tab. tabpage_SelectedIndexChanged then
    ''' loads the selected row.
    ''' </summary>
    Private Sub grdUser_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles grdUser.DoubleClick
        If Me.status = Type.Show Then Me.tabpage.SelectedIndex = 1
    End Sub

    Private Sub grdUser_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdUser.KeyDown
        ' Enter on the grid acts like a double-click. This same KeyDown is also handled by
        ' sysUserAccess_KeyDown.
        If e.KeyCode = Keys.Enter Then grdUser_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNew.Click
        If Not sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", MessageDlgType.OK)
            Exit Sub
        End If

        ' ClearForm runs before status becomes New. The tab switch that follows then shows the
        ' new-user label instead of reloading the current row.
        ClearForm()
        status = Type.New
        Me.tabpage.SelectedIndex = 1
        EnabledForm(True)
        Me.grpUserType.Focus()
        Me.txtUserName.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        If Not sysAccess.U_Edit Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageDlgType.OK)
            Exit Sub
        End If

        ' The current row is loaded first so that frmGetPass receives its decrypted password in
        ' txtPassword1. Logins other than Admin must enter that password. A cancelled prompt
        ' leaves the mode at Show.
        Call SetUserInformation()

        If sysLogin.UserKind <> UserKind.Admin Then
            Dim frmPass As New Forms_Library.frmGetPass(txtPassword1.Text)
            frmPass.grpBox.Text = "کلمه عبور کاربر " & txtUserName.Text
            frmPass.ShowDialog()
            If frmPass.DialogResult <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
        End If

        ' status is set before the tab switch, so tabpage_SelectedIndexChanged does not reload the
        ' row and lock the editors again.
        status = Type.Edit
        Me.lblStatus.Text = "  ويرايش اطلاعات کاربر  '" + CurrentUserRow().Item("U_Name") + "'"
        If Me.tabpage.SelectedIndex = 0 Then Me.tabpage.SelectedIndex = 1
        Me.EnabledForm(True)

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If Not sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", MessageDlgType.OK)
            Exit Sub
        End If

        ' The id and name are read before the confirmation dialog. The logged-in user cannot
        ' delete their own row.
        Dim id As Integer = CurrentUserRow().Item("U_NO")
        Dim name As String = CurrentUserRow().Item("U_Name")

        If id = sysLogin.UserID Then
            Class_Library.MessageBox.ShowMessage(clsMessages.Error_UserIsOnLine(sysLogin.UserName), MessageDlgType.OK)
            Exit Sub
        End If

        If Class_Library.MessageBox.ShowMessage(clsMessages.Question_DelUser(name), MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
            Try
                Dim cmd As New SqlCommand("Delete From [User] Where U_No = " & id, DBBase)
                cmd.ExecuteNonQuery()
                ' Reloads the grid immediately so the deleted row disappears and the binding
                ' position moves to a remaining row.
                SetData()
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(ex.Message, MessageDlgType.OK)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the row at the BindingContext position for dsUser's table, the same manager the grid
    ''' is bound through, so it follows the grid selection. Callers need the table to hold at least
    ''' one row, or Current has nothing to return.
    ''' </summary>
    Private Function CurrentUserRow() As DataRow
        Return CType(Me.BindingContext(dsUser, dsUser.Tables(0).TableName).Current, DataRowView).Row
    End Function

#End Region

#Region " Access To Form "
    ''' <summary>
    ''' Sets the defaults for a new user: a 00:00 to 23:59 time window, an empty date mask, kind 0,
    ''' no permissions, and every menu node checked.
    ''' </summary>
    Private Sub ClearForm()
        Me.txtUserName.Text = ""
        Me.txtPassword1.Text = ""
        Me.txtPassword2.Text = ""
        Me.cmbType.SelectedIndex = 0
        Me.chkAccessAdd.Checked = False
        Me.chkAccessEdit.Checked = False
        Me.chkAccessDel.Checked = False
        Me.chkAccessList.Checked = False
        Me.chkAccessAddDB.Checked = False
        Me.chkAccessDelDB.Checked = False
        Me.txtTimeE.Text = "23:59"
        Me.txtTimeF.Text = "00:00"
        Me.txtDateL.Text = "____/__/__"
        Me.chkDeactive.Checked = False
        Me.txtUserName.Focus()
        Me.grpAccess.Enabled = True
        Me.grpTime.Enabled = True
        Me.grpUserType.Enabled = True
        Me.chkListBox.Enabled = True
        Me.trvMenu.Enabled = True
        Me.trvMenu.CheckAll()
    End Sub

    ''' <summary>
    ''' Also fires when SetUserInformation assigns the index. It assigns before the stored flags, so
    ''' the stored flags win. Index 3 clears and locks the permission boxes, 1 and 2 check them all,
    ''' and any other index only unlocks them.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbType.SelectedIndexChanged
        Select Case Me.cmbType.SelectedIndex
            Case 3
                chkAccessAdd.Checked = False
                chkAccessEdit.Checked = False
                chkAccessDel.Checked = False
                chkAccessList.Checked = False
                chkAccessAddDB.Checked = False
                chkAccessDelDB.Checked = False
                grpAccess.Enabled = False
            Case 1, 2
                chkAccessAdd.Checked = True
                chkAccessEdit.Checked = True
                chkAccessDel.Checked = True
                chkAccessList.Checked = True
                chkAccessAddDB.Checked = True
                chkAccessDelDB.Checked = True
                grpAccess.Enabled = True
            Case Else
                grpAccess.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' A login may only assign kinds it is allowed: Mehman only index 3, General index 0 or 3,
    ''' Senior anything but 2, and any other kind everything. For example, a General login choosing
    ''' index 1 gets False.
    ''' </summary>
    Private Function CheckAccess() As Boolean
        Select Case sysLogin.UserKind
            Case UserKind.Mehman
                If Me.cmbType.SelectedIndex <> 3 Then
                    Return False
                End If
            Case UserKind.General
                If Not Me.cmbType.SelectedIndex = 3 And Not Me.cmbType.SelectedIndex = 0 Then
                    Return False
                End If
            Case UserKind.Senior
                If Me.cmbType.SelectedIndex = 2 Then
                    Return False
                End If
        End Select

        Return True
    End Function

    Private Function CheckInformation() As Boolean
        ' Excludes the U_No that CurrentUserRow returns, so saving a user under its existing name
        ' is not reported as a duplicate. The query runs even when the name is empty.
        Dim da As New SqlDataAdapter("Select * From [User] Where U_Name = @U_Name and " & _
                                        "U_No <>" & CurrentUserRow().Item("U_No"), DBBase)
        da.SelectCommand.Parameters.AddWithValue("@U_Name", Me.txtUserName.Text)
        Dim dt As New DataTable
        da.Fill(dt)

        ' Checks run in order, and the first failure shows its message and focuses its field. Only
        ' when all pass is True returned. For the date, a fully blank mask passes, while one with
        ' some but not all underscores fails.
        If Me.txtUserName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام کاربر را وارد نمایید", MessageDlgType.OK)
            Me.txtUserName.Focus()
        ElseIf dt.Rows.Count > 0 Then
            Class_Library.MessageBox.ShowMessage(".کاربری با این نام وجود دارد", MessageDlgType.OK)
            Me.txtUserName.Focus()
        ElseIf Me.txtPassword1.Text <> Me.txtPassword2.Text Then
            Class_Library.MessageBox.ShowMessage(".کلمه عبور و تکرار آن با هم یکسان نمی باشند", MessageDlgType.OK)
            Me.txtPassword1.Focus()
        ElseIf Not CheckAccess() Then
            Class_Library.MessageBox.ShowMessage(".شما اجازه ویرایش و یا ایجاد کاربر بالاتر از خود را ندارید", MessageDlgType.OK)
            Me.cmbType.Focus()
        ElseIf Me.txtTimeF.Text = "__:__" Then
            Class_Library.MessageBox.ShowMessage(".زمان شروع، برای استفاده از سیستم را وارد نمایید", MessageDlgType.OK)
            Me.txtTimeF.Focus()
        ElseIf Me.txtTimeE.Text = "__:__" Then
            Class_Library.MessageBox.ShowMessage(".زمان پایان استفاده از سیستم را وارد نمایید", MessageDlgType.OK)
            Me.txtTimeE.Focus()
        ElseIf InStr(Me.txtDateL.Text, "_") > 0 And Me.txtDateL.Text <> "____/__/__" Then
            Class_Library.MessageBox.ShowMessage(".محدوده تاریخ صحیح نمی باشد", MessageDlgType.OK)
            Me.txtDateL.Focus()
        Else
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' In Show mode with rows present, entering tab 1 or 2 reloads the selected user read-only. In
    ''' Edit mode the entered values are left alone. Returning to tab 0 reloads the grid only when a
    ''' save has set ednw.
    ''' </summary>
    Private Sub tabpage_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tabpage.SelectedIndexChanged
        If Me.tabpage.SelectedIndex = 1 Or Me.tabpage.SelectedIndex = 2 Then
            If Me.status = Type.Show And dsUser.Tables(0).Rows.Count > 0 Then
                SetUserInformation()
                Me.lblStatus.Text = "  نمايش اطلاعات کاربر  '" + CurrentUserRow().Item("U_Name") + "'"
                Me.trvMenu.ExpandAll()
                Me.EnabledForm(False)
            ElseIf Me.status = Type.New Then
                Me.lblStatus.Text = "  کاربر جديد  "
            End If
        ElseIf Me.tabpage.SelectedIndex = 0 Then
            If ednw Then
                SetData()
                ednw = False
            End If
            If Me.status = Type.Show Then Me.lblStatus.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' b locks or unlocks the editors. The button layout depends on status rather than b, so
    ''' callers set status first.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)
        Me.txtUserName.ReadOnly = Not b
        Me.txtPassword1.ReadOnly = Not b
        Me.txtPassword2.ReadOnly = Not b
        Me.cmbType.Enabled = b
        Me.txtTimeE.ReadOnly = Not b
        Me.txtTimeF.ReadOnly = Not b
        Me.txtDateL.Enabled = b
        Me.chkAccessAdd.Enabled = b
        Me.chkAccessDel.Enabled = b
        Me.chkAccessEdit.Enabled = b
        Me.chkAccessList.Enabled = b
        Me.chkAccessAddDB.Enabled = b
        Me.chkAccessDelDB.Enabled = b
        Me.chkDeactive.Enabled = b
        Me.chkListBox.Enabled = b
        Me.trvMenu.ReadOnly = Not b

        If Me.status = Type.Show Then
            Me.btnOK.Visible = False
            Me.btnCancel.Visible = False
            Me.btnNew.Visible = True
            Me.btnEdit.Visible = True
            Me.btnDelete.Visible = True
            Me.btnSelectAll.Enabled = False
            Me.btnDeSelectAll.Enabled = False
        ElseIf Me.status = Type.New Or Me.status = Type.Edit Then
            Me.btnOK.Visible = True
            Me.btnCancel.Visible = True
            Me.btnNew.Visible = False
            Me.btnEdit.Visible = False
            Me.btnDelete.Visible = False
            Me.btnSelectAll.Enabled = True
            Me.btnDeSelectAll.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Copies the current row into the controls. U_Kind is used directly as the cmbType index,
    ''' which fires cmbType_SelectedIndexChanged before the permission flags are applied. A password
    ''' that trims to empty is shown as "".
    ''' </summary>
    Private Sub SetUserInformation()
        Dim dr As DataRow = CurrentUserRow()
        Dim Ramz As String = IIf(Trim(Decrypt(dr.Item("U_Ramz"))) = "", "", Decrypt(dr.Item("U_Ramz")))

        Me.txtUserName.Text = dr.Item("U_Name")
        Me.txtPassword1.Text = Ramz
        Me.txtPassword2.Text = Ramz
        Me.cmbType.SelectedIndex = dr.Item("U_Kind")
        Me.chkDeactive.Checked = Not dr.Item("U_Active")
        Me.chkAccessAdd.Checked = dr.Item("U_Add")
        Me.chkAccessEdit.Checked = dr.Item("U_Esla")
        Me.chkAccessDel.Checked = dr.Item("U_Dele")
        Me.chkAccessList.Checked = dr.Item("U_List")
        Me.chkAccessAddDB.Checked = dr.Item("U_Add_DB")
        Me.chkAccessDelDB.Checked = dr.Item("U_Del_DB")
        Me.txtTimeE.Text = dr.Item("U_TimeE")
        Me.txtTimeF.Text = dr.Item("U_TimeF")
        Me.txtDateL.Text = dr.Item("U_DateL")
        ' All menu nodes are unchecked first, then the tags saved in U_HGD are checked. A NULL
        ' U_HGD leaves every node unchecked.
        Me.trvMenu.UnCheckAll()
        If (Not dr.Item("U_HGD") Is DBNull.Value) Then
            Me.trvMenu.CheckTags(CStr(dr.Item("U_HGD")))
        End If

        Dim drCh() As DataRow
        Me.chkListBox.UnCheckAll()
        ' Filters the in-memory links by this user's U_No. dr is then reused as the loop variable,
        ' so it no longer refers to the user row afterwards.
        drCh = dsUserCompany.Tables(0).Select("U_NO = " & dr.Item("U_No"))
        For Each dr In drCh
            Me.chkListBox.CheckTag(CStr(dr.Item("C_ID")))
        Next
        dr = Nothing

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim id As String
        Dim i As Integer
        If Not CheckInformation() Then
            Exit Sub
        End If

        ' The checked node tags of trvMenu are stored trimmed in U_HGD and read back by CheckTags
        ' in SetUserInformation.
        Dim Str As String = trvMenu.CheckedTags

        Try
            Dim cmd As New SqlCommand("", DBBase)
            ' A blank password stores Encrypt(BlankPass(user name)) instead of an encrypted empty
            ' string. These parameters serve both the insert and the update.
            cmd.Parameters.AddWithValue("@U_Ramz", IIf(Me.txtPassword1.Text = "", Encrypt(BlankPass(Me.txtUserName.Text)), Encrypt(Me.txtPassword1.Text)))
            cmd.Parameters.AddWithValue("@U_Name", Me.txtUserName.Text)
            cmd.Parameters.AddWithValue("@U_TimeF", Me.txtTimeF.Text)
            cmd.Parameters.AddWithValue("@U_TimeE", Me.txtTimeE.Text)
            cmd.Parameters.AddWithValue("@U_DateL", Me.txtDateL.Text)
            cmd.Parameters.AddWithValue("@U_HGD", Trim(Str))
            If status = Type.New Then

                ' VB converts True to -1 with CInt, so the negation writes 1 for a checked box and
                ' 0 for an unchecked one. U_Active is the negation of chkDeactive.
                cmd.CommandText = "Insert Into [User] (U_Ramz, U_Name,  U_Kind, U_Add, U_Dele, U_Esla, U_List, U_Add_DB, U_Del_DB, U_TimeF, U_TimeE, U_DateL, U_HGD, U_Active)" & _
                                              " Values (@U_Ramz, @U_Name," & _
                                              Me.cmbType.SelectedIndex & ", " & _
                                              -CInt(Me.chkAccessAdd.Checked) & "," & _
                                              -CInt(Me.chkAccessDel.Checked) & "," & _
                                              -CInt(Me.chkAccessEdit.Checked) & "," & _
                                              -CInt(Me.chkAccessList.Checked) & ", " & _
                                              -CInt(Me.chkAccessAddDB.Checked) & ", " & _
                                              -CInt(Me.chkAccessDelDB.Checked) & ", " & _
                                              "@U_TimeF, " & _
                                              "@U_TimeE, " & _
                                              "@U_DateL, " & _
                                              "@U_HGD, " & _
                                              -CInt(Not Me.chkDeactive.Checked) & " )"
                cmd.ExecuteNonQuery()
                ' The new U_No is found by looking up the name, which relies on names being
                ' unique. @U_Name is still bound because the parameters collection is reused.
                cmd.CommandText = "Select U_No From [User] Where U_Name = @U_Name"
                Dim dr As SqlDataReader = cmd.ExecuteReader
                dr.Read()
                id = dr.Item(0)
                dr.Close()
            Else
                id = CurrentUserRow().Item("U_No")
                cmd.CommandText = "Update [User] Set " & _
                                  "U_Ramz = @U_Ramz, " & _
                                  "U_Name = @U_Name, " & _
                                  "U_Kind = " & Me.cmbType.SelectedIndex & ", " & _
                                  "U_Add = " & -CInt(Me.chkAccessAdd.Checked) & ", " & _
                                  "U_Dele = " & -CInt(Me.chkAccessDel.Checked) & ", " & _
                                  "U_Esla = " & -CInt(Me.chkAccessEdit.Checked) & ", " & _
                                  "U_List = " & -CInt(Me.chkAccessList.Checked) & ", " & _
                                  "U_TimeF = @U_TimeF, " & _
                                  "U_TimeE = @U_TimeE, " & _
                                  "U_DateL = @U_DateL, " & _
                                  "U_HGD = @U_HGD, " & _
                                  "U_Active = " & -CInt(Not Me.chkDeactive.Checked) & ", " & _
                                  "U_Add_DB = " & -CInt(Me.chkAccessAddDB.Checked) & ", " & _
                                  "U_Del_DB = " & -CInt(Me.chkAccessDelDB.Checked) & _
                                  " Where U_No = " & id

                cmd.ExecuteNonQuery()
                ' On edit, all of the user's company links are deleted, and the loop below
                ' recreates them from the checked items. A new user has none to delete.
                cmd.CommandText = "Delete From UserCompany Where U_No = " & id
                cmd.ExecuteNonQuery()
            End If

            For Each i In chkListBox.CheckedIndices
                ' Each checked index's tag is a C_ID taken from SysCompany in SetData.
                cmd.CommandText = "Insert into UserCompany (U_No, C_ID) values (" & id & ", " & chkListBox.ItemTag(i) & ")"
                cmd.ExecuteNonQuery()
            Next
            ' The grid is not reloaded here. ednw defers that until tab 0 is shown again. status
            ' is set to Show before EnabledForm, so the buttons swap back.
            status = Type.Show
            ednw = True
            EnabledForm(False)

        Catch ex As SqlException
            Select Case ex.Number
                ' 2627 is SQL Server's unique-key violation, reported as a duplicate user name.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کاربری با این نام وجود دارد", MessageDlgType.OK)
                    Me.txtUserName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & " : " & ex.Message, MessageDlgType.OK)
            End Select
        End Try
    End Sub

    Private Sub btnNextPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNextPage.Click
        ' Moving onto tab 2 this way still passes through tabpage_Selecting, which may cancel it.
        Me.tabpage.SelectedIndex += 1
    End Sub

    Private Sub btnPrePage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrePage.Click
        Me.tabpage.SelectedIndex -= 1
    End Sub

    ''' <summary>
    ''' Leaves New or Edit mode and returns to the grid. Unsaved values are dropped because the next
    ''' visit in Show mode reloads them from the row. In Show mode it does nothing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        If status = Type.Edit Then

            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        ElseIf status = Type.New Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The shortcuts are Insert for New, Ctrl+Delete for Delete, Ctrl+Enter for Edit and Escape for
    ''' Cancel. Each works only while its button is visible, which ties it to the current mode.
    ''' </summary>
    Private Sub sysUserAccess_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown, grdUser.KeyDown, tabpage.KeyDown
        If e.KeyCode = Keys.Insert And Me.btnNew.Visible = True Then
            Me.btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And Me.btnDelete.Visible = True Then
            Me.btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And Me.btnEdit.Visible = True Then
            Me.btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And Me.btnCancel.Visible = True Then
            Me.btnCancel_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectAll.Click
        Me.trvMenu.CheckAll()
    End Sub

    Private Sub btnDeSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeSelectAll.Click
        Me.trvMenu.UnCheckAll()
    End Sub

    ''' <summary>
    ''' Only Admin and Senior logins may open tab 2. Setting e.Cancel keeps the current tab
    ''' selected.
    ''' </summary>
    Private Sub tabpage_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles tabpage.Selecting
        If e.TabPageIndex = 2 Then
            If Not (sysLogin.UserKind = UserKind.Admin Or _
                sysLogin.UserKind = UserKind.Senior) Then
                Class_Library.MessageBox.ShowMessage("!این کاربر اجازه دسترسی به این قسمت را ندارید", MessageDlgType.OK)
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Set after a successful save and cleared once tab 0 has reloaded the grid.
    ''' </summary>
    Private ednw As Boolean = False

    Private Sub tpUserInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tpUserInfo.Click
    End Sub
    Private Sub txtDateL_Load(ByVal sender As Object, ByVal e As EventArgs) Handles txtDateL.Load

    End Sub
End Class
