' Shows the Phone table in a grid through one shared DataView, with a tree of PhoneGrp groups
' beside it that narrows the view to a group and all its descendants. SetData loads and binds the
' data, and WriteTree builds the tree recursively. Selecting a node sets dv.RowFilter and reruns
' the typed search. cmbSearch picks the sort column, which the search handlers also match against,
' so dv.Find can turn a matched row into a grid position through cm. Contact and group dialogs
' write to the database, after which dsPhone is refilled; printing and the spreadsheet export read
' the loaded table.
Imports System.ComponentModel, System.Threading
Imports System.Data.SqlClient, Component_Library, Class_Library
Imports الماس

Public Class sysPhoneBook

    ''' <summary>
    ''' The single adapter used for every reload; each refresh clears dsPhone before filling so rows
    ''' are not appended a second time.
    ''' </summary>
    Dim adapterPhone As New SqlDataAdapter("SELECT * FROM Phone", DBBase)
    Public dsPhone As New DataSet
    Public dv As New DataView
    ''' <summary>
    ''' Currency manager for dv, assigned at the end of SetData; the search handlers move its
    ''' Position, so they depend on SetData having run first.
    ''' </summary>
    Dim cm As CurrencyManager

    Private Sub SetData()
        adapterPhone.SelectCommand.Connection = DBBase

        dsPhone.Clear()
        adapterPhone.Fill(dsPhone)
        ' Only the first filled table is used, and the grid's first table style is remapped to its
        ' name so the styled columns apply to it.
        dv.Table = dsPhone.Tables.Item(0)
        grdPhone.DataSource = dv
        grdPhone.TableStyles.Item(0).MappingName = dv.Table.TableName

        ' Selecting index 0 raises cmbSearch_SelectedIndexChanged, which sets dv.Sort to Name;
        ' dv.Find in the search handlers needs that sort.
        cmbSearch.SelectedIndex = 0
        btnRefreshEnabled = True

        ' Tree width comes from the saved setting, defaulting to 190, and is written back when the
        ' form closes.
        TreeView.Width = GetSetting(ProgramRegEdit, "PhB", "0", 190)
        ' Taken after dv has its table and is bound, so positions refer to the rows the grid
        ' shows.
        cm = Me.BindingContext(dv)
    End Sub

    Private Sub sysPhoneBook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F3 steps to the next match, the same as pressing the search button.
        If e.KeyCode = Keys.F3 Then btnSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub PhoneBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        ' SetData runs before WriteTree because tree selection filters dv, which must already hold
        ' the table.
        SetData()
        WriteTree()
        grdPhone.Tip = Tip

        Me.Cursor = Cursors.Default
        WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The refill lands in the table dv already points to, so the grid shows the new rows without
    ''' rebinding.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        dsPhone.Clear()
        adapterPhone.Fill(dsPhone)
    End Sub

#Region "Tree"
    ''' <summary>
    ''' The root node, tagged 0, stands for all contacts; top-level groups are the rows with Ref =
    ''' 0, and each is filled out by PopulateTreeView.
    ''' </summary>
    Private Sub WriteTree()
        Dim node1 As TreeNode = New TreeNode("همه موارد")
        TreeView.Nodes.Add(node1)
        node1.Tag = 0
        node1.ImageIndex = 0
        node1.SelectedImageIndex = 1

        Dim ds As New DataSet
        Dim da As New SqlDataAdapter("SELECT ID, Ref, Title FROM PhoneGrp WHERE Ref = 0 Order By Title", DBBase)
        da.Fill(ds)

        Dim dr As DataRow
        For Each dr In ds.Tables(0).Rows
            Dim node As TreeNode = New TreeNode
            node.Tag = dr!ID
            node.Text = dr!Title
            node1.Nodes.Add(node)
            PopulateTreeView(node.Tag, node)
        Next dr
        node1.Expand()
    End Sub
    ''' <summary>
    ''' Ref holds the parent group ID, so this queries the children of inParentGrp, adds them and
    ''' recurses, stopping at groups that have no children.
    ''' </summary>
    Private Sub PopulateTreeView(ByVal inParentGrp As Integer, ByVal inTreeNode As TreeNode)
        Dim dsi As DataSet = New DataSet
        Dim dai As SqlDataAdapter = New SqlDataAdapter("SELECT ID, Ref, Title FROM PhoneGrp WHERE Ref = " & inParentGrp & " Order By Title", DBBase)
        dai.Fill(dsi)

        Dim dri As DataRow
        For Each dri In dsi.Tables(0).Rows
            Dim itemNode As TreeNode = New TreeNode(dri("Title"))
            itemNode.Tag = dri!ID
            inTreeNode.Nodes.Add(itemNode)
            PopulateTreeView(itemNode.Tag, itemNode)
        Next dri
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        ' Nodes without a tag are ignored; tag 0 clears the filter to show every contact.
        If TreeView.SelectedNode.Tag Is Nothing Then Exit Sub
        If TreeView.SelectedNode.Tag = 0 Then
            dv.RowFilter = ""
        Else
            ' The filter covers the chosen group and all of its subgroups; node 3 with children 5
            ' and 7, where 7 has child 9, gives GrpID in ( 3, 5, 7, 9 ).
            dv.RowFilter = "GrpID in ( " & GrpIDs(e.Node) & " )"
        End If
        ' The search is rerun so the selection jumps to the first match inside the new filter.
        txtSearch_TextChanged(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Builds a depth-first, comma-separated list of the node's tag and the tags of all its
    ''' descendants; returns an empty string for Nothing.
    ''' </summary>
    Private Function GrpIDs(ByVal node As TreeNode) As String
        If node Is Nothing Then Return ""

        GrpIDs = CStr(node.Tag)
        For Each itemNode As System.Windows.Forms.TreeNode In node.Nodes
            GrpIDs = GrpIDs & ", " & GrpIDs(itemNode)
        Next
    End Function
#End Region

#Region "ButtonsEvent"
    Private Sub grdPhone_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPhone.DoubleClick
        ' dv is the view the grid shows, so this checks the rows left by the tree filter.
        If dv.Count = 0 Then Exit Sub
        btnEdit_Click(Nothing, Nothing)
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        With New dlgSysPhoneBook(Me)
            .Text = "تماس جدید"
            ' The new contact's dialog receives the tag of the selected group.
            .cmbTag = TreeView.SelectedNode.Tag
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                dsPhone.Clear()
                adapterPhone.Fill(dsPhone)
            End If
            .Dispose()
        End With
    End Sub
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dv.Count = 0 Then Exit Sub
        With New dlgSysPhoneBook(Me)
            .Text = "ویرایش تماس"
            ' These fields are copied by column position from the current grid row, so they rely
            ' on the grid's column order.
            .txtName.Text = grdPhone.CurrentItem(0)
            .txtTel1.Text = grdPhone.CurrentItem(1).ToString
            .txtTel2.Text = grdPhone.CurrentItem(2).ToString
            .txtMobil.Text = grdPhone.CurrentItem(3).ToString
            .txtAdress.Text = grdPhone.CurrentItem(4).ToString
            .txtPost.Text = grdPhone.CurrentItem(5).ToString
            .txtEmail.Text = grdPhone.CurrentItem(6).ToString
            .inEdit = True

            ' Fields not shown in the grid come from the table row with the same name. Apostrophes
            ' are doubled for the filter, so O'Neil becomes 'O''Neil'. Only the first returned row
            ' is used when names repeat.
            Dim dr() As DataRow = _
                dv.Table.Select("name = '" & CStr(grdPhone.CurrentItem(0)).Replace("'", "''") & "'")
            .txtTel3.Text = dr(0)("Tel3").ToString
            .txtTel4.Text = dr(0)("Tel4").ToString
            .txtMobil2.Text = dr(0)("Mobile2").ToString
            ' An empty Tel_SMS value ticks the box by default; otherwise the stored value is used.
            .chkSMS.Checked = IIf(dr(0)("Tel_SMS").ToString = "", True, dr(0)("Tel_SMS"))

            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                dsPhone.Clear()
                adapterPhone.Fill(dsPhone)
            End If
            .Dispose()
        End With
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dv.Count = 0 Then Exit Sub
        If MessageBox.ShowMessage("آیا مطمئن به حذف اطلاعات '" & grdPhone.CurrentItem(0) & " ' می باشید؟", MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            Try
                ' Rows are deleted by name, so every contact sharing that name is removed.
                Dim cmd As New SqlClient.SqlCommand("Delete From Phone Where Name = @Name", DBBase)
                ' Appending "" turns a null cell into an empty string for the parameter.
                cmd.Parameters.AddWithValue("@Name", grdPhone.CurrentItem(0) & "")
                cmd.ExecuteNonQuery()
                dsPhone.Clear()
                adapterPhone.Fill(dsPhone)
            Catch ex As Exception
                MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.OK)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the next group ID as the current maximum plus one. Any failure returns 1; on an
    ''' empty table MAX gives DBNull, the addition fails, and the catch returns 1.
    ''' </summary>
    Function MaxGrp() As Integer
        Dim cmdMax As New SqlClient.SqlCommand("Select MAX(ID) From PhoneGrp", DBBase)
        Dim drMax As SqlClient.SqlDataReader
        Try
            drMax = cmdMax.ExecuteReader
            drMax.Read()
            Return drMax(0) + 1
        Catch ex As Exception
            Return 1
        Finally
            drMax.Close()
        End Try
    End Function
    Private Sub btnNewGrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewGrp.Click
        With New dlgSysPhoneGroup
            .Text = "گروه جدید"
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                Try
                    Dim iMaxGrp As Integer = MaxGrp()
                    ' The selected node's tag becomes Ref, so creating under the root (tag 0)
                    ' makes a top-level group that WriteTree's Ref = 0 query picks up.
                    Dim cmdMaxGrp As New SqlClient.SqlCommand("Insert Into PhoneGrp (ID, Ref, Title) Values (" & iMaxGrp & ", " & TreeView.SelectedNode.Tag & ", @Title)", DBBase)
                    cmdMaxGrp.Parameters.AddWithValue("@Title", .txtName.Text)
                    cmdMaxGrp.ExecuteNonQuery()

                    ' The node is added to the tree directly instead of reloading the whole tree.
                    Dim node As TreeNode = New TreeNode(.txtName.Text)
                    node.Tag = iMaxGrp
                    TreeView.SelectedNode.Nodes.Add(node)
                    TreeView.SelectedNode.Expand()
                Catch ex As Exception
                    MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.OK)
                End Try
            End If
            .Dispose()
        End With
    End Sub
    Private Sub btnEditGrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditGrp.Click
        ' The root node, tag 0, is not a stored group and cannot be renamed.
        If TreeView.SelectedNode.Tag = 0 Then Exit Sub
        With New dlgSysPhoneGroup
            .Text = "ویرایش گروه"
            .txtName.Text = TreeView.SelectedNode.Text
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                Try
                    Dim cmdMaxGrp As New SqlClient.SqlCommand("Update PhoneGrp Set Title = @Title Where ID = " & TreeView.SelectedNode.Tag, DBBase)
                    cmdMaxGrp.Parameters.AddWithValue("@Title", .txtName.Text)
                    cmdMaxGrp.ExecuteNonQuery()
                    TreeView.SelectedNode.Text = .txtName.Text
                Catch ex As Exception
                    MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.OK)
                End Try
            End If
            .Dispose()
        End With
    End Sub
    Private Sub btnDeleteGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGrp.Click
        If TreeView.SelectedNode.Tag = 0 Then Exit Sub
        If MessageBox.ShowMessage("با حذف گروه '" & TreeView.SelectedNode.Text & "' تماس های آن به سطح بالاتر منتقل می شود. آیا مایل به حذف می باشید؟", MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            Try
                ' One batch moves the contacts of the group and all its subgroups to the parent's
                ' group, which is 0 for a top-level group, and then deletes those groups. The
                ' contacts are then reloaded and the node is removed.
                Dim cmdDeleteGrp As New SqlClient.SqlCommand("Update Phone Set GrpID = " & TreeView.SelectedNode.Parent.Tag & " Where GrpID in ( " & GrpIDs(TreeView.SelectedNode) & ")" & _
                                                             " ;Delete From PhoneGrp Where ID in ( " & GrpIDs(TreeView.SelectedNode) & " )", DBBase)
                cmdDeleteGrp.ExecuteNonQuery()
                dsPhone.Clear()
                adapterPhone.Fill(dsPhone)
                TreeView.SelectedNode.Remove()
            Catch ex As Exception
                MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.OK)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Also runs when chkInText changes. Index 0 sorts by Name with free text; indexes 1 to 3 sort
    ''' by Tel1, Tel2 or Mobile with a numeric mask.
    ''' </summary>
    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged, chkInText.CheckedChanged
        Select Case cmbSearch.SelectedIndex
            Case 0
                txtValue.MaskType = MaskTextBox.Type.None
                dv.Sort = "Name"
            Case 1, 2, 3
                txtValue.MaskType = MaskTextBox.Type.Numeric
                dv.Sort = IIf(cmbSearch.SelectedIndex = 1, "Tel1", IIf(cmbSearch.SelectedIndex = 2, "Tel2", "Mobile"))
        End Select
    End Sub
    ''' <summary>
    ''' Typed search: finds the first row in the sort column that matches and respects the tree
    ''' filter, then moves the grid to it. Errors are silently ignored.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If txtValue.Text = "" Then Exit Sub

        Dim Search_Field As String = dv.Sort
        Try
            With dv.Table
                Dim dr() As DataRow
                ' The in-text option matches anywhere using * on both sides; otherwise it matches
                ' a prefix, for example Name Like 'Ali%' and GrpID in ( 3, 5 ).
                If chkInText.Checked Then
                    dr = _
                        .Select(Search_Field & " like '*" & txtValue.Text.Replace("'", "''") & "*'" & _
                            IIf(dv.RowFilter <> "", " and " & dv.RowFilter, ""))
                Else
                    dr = _
                        .Select(Search_Field & " Like '" & txtValue.Text.Replace("ی", "ي").Replace("'", "''") & "%'" & _
                        IIf(dv.RowFilter <> "", " and " & dv.RowFilter, ""))
                End If
                If dr.Length > 0 Then
                    grdPhone.UnSelect(grdPhone.CurrentRowIndex)
                    ' dv.Find searches the sort key, which equals Search_Field, and returns the
                    ' first view row holding the matched value.
                    cm.Position = dv.Find(dr(0).Item(Search_Field))
                    grdPhone.Select(cm.Position)
                    ' Resets the match counter so F3 continues from the first match.
                    p = 0
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Index of the current match within the latest result set; reset to 0 by typing and by the
    ''' typed search.
    ''' </summary>
    Dim p As Integer
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' The second text is the mask's empty date pattern.
        If txtValue.Text = "" Or txtValue.Text = "____/__/__" Then Exit Sub
        Dim Search_Field As String = dv.Sort
        With dv.Table
            Dim dr() As DataRow
            If chkInText.Checked Then
                dr = .Select(Search_Field & " like '*" & txtValue.Text.Replace("'", "''") & "*'" & _
                    IIf(dv.RowFilter <> "", " and " & dv.RowFilter, ""))
            Else
                dr = .Select(Search_Field & " Like '" & txtValue.Text.Replace("ی", "ي").Replace("'", "''") & "%'" & _
                    IIf(dv.RowFilter <> "", " and " & dv.RowFilter, ""))
            End If
            ' With three matches, presses move to indexes 1 and 2; the next press only resets p to
            ' 0 without moving, and the one after that goes to index 1 again.
            If dr.Length > 0 And (p + 1) < dr.Length Then
                p += 1
                grdPhone.UnSelect(grdPhone.CurrentRowIndex)
                cm.Position = dv.Find(dr(p).Item(Search_Field))
                grdPhone.Select(cm.Position)
            Else
                If dr.Length > 0 Then p = 0
            End If
        End With
    End Sub

    Private Sub sysPhoneBook_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        SaveSetting(ProgramRegEdit, "PhB", "0", TreeView.Width)
    End Sub

    ''' <summary>
    ''' Non-Nothing while a report is loading, which blocks a second print until OpenReport clears
    ''' it.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Thread
    Public Overrides Sub btnPrint_Click()
        ' Counts the table's DefaultView rather than dv, so the tree filter does not affect
        ' printing, and the report is fed the same unfiltered view.
        If dv.Table.DefaultView.Count = 0 Then Exit Sub

        If indxRpt IsNot Nothing Then Exit Sub
        If Not sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If
        indxRpt = frmMain.StartLoadReport("دفترچه تلفن")
        OpenReport()
    End Sub
    Sub OpenReport()
        Try
            Dim ParameterValues As New CrystalDecisions.Shared.ParameterValues
            Dim ParameterValue As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim rptCurrency As New rptSysPhoneBook
            rptCurrency.Database.Tables(0).SetDataSource(dv.Table.DefaultView)
            ' The SystemName parameter gets the company name only when the PM_Title print setting
            ' is set.
            ParameterValue.Value = IIf(Prn_Msg.rowAcc.Item("PM_Title"), sysLogin.CompanyName, "")
            ParameterValues.Add(ParameterValue)
            rptCurrency.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(ParameterValues)

            Dim rpt As New sysViewReport("")
            rpt.CrView.ReportSource = rptCurrency

            rpt.Text = "دفترچه تلفن"
            ' The loading indicator is ended and cleared on both success and error, so printing is
            ' possible again.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            rpt.Show()
            rpt = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Keys typed in the grid, tree or combo are forwarded to txtValue, which raises the typed
    ''' search; backspace removes the last character.
    ''' </summary>
    Private Sub grdPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdPhone.KeyPress, TreeView.KeyPress, cmbSearch.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Back)
                If txtValue.Text.Length > 0 Then
                    txtValue.Text = txtValue.Text.Substring(0, txtValue.Text.Length - 1)
                End If
            Case Else
                txtValue.Text &= e.KeyChar
        End Select

        p = 0
    End Sub
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/پرونده/دفترچه%20تلفن.htm")
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Dim objExcel As Microsoft.Office.Interop.Excel.Application
        Dim objWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim objWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' The current culture is saved here and restored in Finally, after being switched to en-US
        ' for the export.
        Dim currentCultureInfo As System.Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            objExcel = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
            objExcel.Visible = True
            objWorkBook = objExcel.Workbooks.Add()
            objWorkSheet = DirectCast(objWorkBook.Worksheets.Add(), Microsoft.Office.Interop.Excel.Worksheet)
            ' Exports the whole loaded table, ignoring the tree filter, with data starting at row
            ' 2 below the headers.
            DataTableToExcelSheet(dsPhone.Tables(0), objWorkSheet, 2, 0)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Error populating workbook")
        Finally
            Thread.CurrentThread.CurrentCulture = currentCultureInfo
        End Try
    End Sub
    ''' <summary>
    ''' The headers always go in row 1, columns 1 to 5, regardless of the start arguments. Data goes
    ''' from nStartRow in columns nStartCol+1 to nStartCol+5, so a call with 2 and 0 puts the first
    ''' contact in row 2, columns 1 to 5.
    ''' </summary>
    Public Sub DataTableToExcelSheet(ByVal dt As DataTable, ByVal objSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal nStartRow As Integer, ByVal nStartCol As Integer)

        objSheet.Cells(1, 1) = "نام"
        objSheet.Cells(1, 2) = "تلفن 1"
        objSheet.Cells(1, 3) = "تلفن 2"
        objSheet.Cells(1, 4) = "تلفن همراه"
        objSheet.Cells(1, 5) = "آدرس"

        Dim nC As Integer = 0
        Dim nI As Integer = 0
        For nI = 0 To dt.Rows.Count - 1
            objSheet.Cells(nStartRow + nC, nStartCol + 1) = dt.Rows(nI).Item("Name")
            objSheet.Cells(nStartRow + nC, nStartCol + 2) = dt.Rows(nI).Item("Tel1")
            objSheet.Cells(nStartRow + nC, nStartCol + 3) = dt.Rows(nI).Item("Tel2")
            objSheet.Cells(nStartRow + nC, nStartCol + 4) = dt.Rows(nI).Item("Mobile")
            objSheet.Cells(nStartRow + nC, nStartCol + 5) = dt.Rows(nI).Item("Address")
            nC += 1
        Next
    End Sub
#End Region

End Class
