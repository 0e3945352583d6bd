' Loads VamPerson1 rows, joined to Vam and Personly, into dtVam1 and VamPerson2 rows into dtVam2,
' then shows both in one hierarchical grid linked by a DataRelation on Vam1 = Vam2. Setup runs
' once, on the first SizeChanged: it builds the columns, binds the grid, sets both select texts
' and fills them through btnRefresh_Click. The header-level buttons add, edit or delete VamPerson1
' rows, and the detail-level buttons change or append VamPerson2 rows. grd_DataSourceChanged swaps
' which set of buttons is visible as the grid moves between the two levels. Two code boxes, filled
' by typing or by a popup, narrow the header view through RefreshFilter.
Imports System.Data.SqlClient
Imports الماس
Public Class empVamPerson

    ''' <summary>
    ''' The TableName doubles as the MappingName of the first grid table style, so renaming the
    ''' table changes which style the grid uses.
    ''' </summary>
    Public dtVam1 As DataTable = New DataTable("اطلاعات وام")
    Public dtVam2 As DataTable = New DataTable("نمایش جزئیات وام")
    ''' <summary>
    ''' Both tables must sit in the same DataSet before SetDataTable can add the relation between
    ''' them.
    ''' </summary>
    Private ds As DataSet = New DataSet("myDataSet")
    Private dv As DataView
    ''' <summary>
    ''' Created with empty command text; SetDataTable sets the SQL before the first Fill, so Fill
    ''' must not run earlier.
    ''' </summary>
    Private cmdVam1 As SqlDataAdapter = New SqlClient.SqlDataAdapter("", DBEMP)
    Private cmdVam2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("", DBEMP)
    ''' <summary>
    ''' Follows the current header row of dv; edit, delete and both detail buttons read its Position
    ''' to find the Vam1 key.
    ''' </summary>
    Private cm As CurrencyManager
    ''' <summary>
    ''' Guard flag so the one-time setup in the SizeChanged handler runs only once, although
    ''' SizeChanged can fire many times.
    ''' </summary>
    Private frmLoad As Boolean = False

    Private Sub empVamPerson_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If frmLoad Then Exit Sub
        frmLoad = True

        Me.Cursor = Cursors.WaitCursor
        SetDataTable()
        btnRefreshEnabled = True
        btnPrintEnabled = False
    End Sub
    Private Sub empVamPerson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.Cursor = Cursors.Default
        Me.grd.Tip = الماس.clsGeneralModule.Tip
    End Sub
    Private Sub empVamPerson_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F4 : Me.Close()
            Case Keys.Insert : btnAdd_Click(Nothing, Nothing)
            Case e.Control And Keys.Enter : btnEdit_Click(Nothing, Nothing)
            Case e.Control And Keys.Delete : btnDelete_Click(Nothing, Nothing)
        End Select
    End Sub

    Public Overrides Sub btnRefresh_Click()
        ' Children are cleared before parents and parents filled before children, because the
        ' relation adds a foreign-key constraint that rejects child rows without a parent.
        dtVam2.Clear()
        dtVam1.Clear()
        cmdVam1.Fill(dtVam1)
        cmdVam2.Fill(dtVam2)
        ' The grid's CurrencyManager is told the list was refilled, so the grid shows the loans
        ' and points at the first one even when the list was empty before.
        cm.Refresh()
    End Sub
    ''' <summary>
    ''' Columns.Add with only a name creates String columns, so Vam1 and Vam2 are held as text, and
    ''' the edit and delete code converts them with CInt.
    ''' </summary>
    Private Sub SetDataTable()
        dtVam1.Columns.Add("Vam1")
        dtVam1.Columns.Add("V_Code")
        dtVam1.Columns.Add("V_Name")
        dtVam1.Columns.Add("P_Code")
        dtVam1.Columns.Add("PName")
        dtVam1.Columns.Add("Vam1_Date")
        dtVam1.Columns.Add("Vam1_Year")
        dtVam1.Columns.Add("Vam1_Mon")
        dtVam1.Columns.Add("Vam1_MabKol")
        dtVam1.Columns.Add("Vam1_Etmam")
        dtVam1.Columns.Add("Vam1_No")
        dtVam1.Columns.Add("Vam1_DateS")

        dtVam2.Columns.Add("Vam2")
        dtVam2.Columns.Add("Vam2_Radif")
        dtVam2.Columns.Add("Vam2_Date")
        dtVam2.Columns.Add("Vam2_DateP")
        dtVam2.Columns.Add("Vam2_Mab")

        ds.Tables.Add(dtVam1)
        ds.Tables.Add(dtVam2)
        Dim DataRelation1 As System.Data.DataRelation
        ' The relation name is the same text as dtVam2's TableName; grd_DataSourceChanged compares
        ' the grid's DataMember against this text.
        DataRelation1 = New System.Data.DataRelation("نمایش جزئیات وام", dtVam1.Columns("Vam1"), dtVam2.Columns("Vam2"))
        ds.Relations.Add(DataRelation1)
        dv = dtVam1.DefaultView
        grd.DataSource = dv
        ' The grid must already have at least two table styles, index 0 for the header table and 1
        ' for the detail table.
        grd.TableStyles(0).MappingName = dv.Table.TableName
        grd.TableStyles(1).MappingName = dtVam2.TableName
        ' Taken from the same BindingContext and list the grid binds to, so cm.Position matches
        ' the row selected in the grid.
        cm = DirectCast(Me.BindingContext(dv), CurrencyManager)
        ' Vam1_Etmam is 1 when no VamPerson2 row for this Vam1 has a null Vam2_DateP; for example,
        ' three rows all dated gives count 0 and so 1, one undated row gives 0, and no rows at all
        ' also gives 1.
        cmdVam1.SelectCommand.CommandText = "Select Vam1, V_Code, V_Name, P_Code, P_Family + ' ' + P_Name AS PName, Vam1_Date, " & _
                                           "Vam1_Year, Vam1_Mon, Vam1_MabKol, Case ( Select Count(*) From VamPerson2 Where Vam2 = Vam1 and Vam2_DateP is null ) When 0 Then 1 Else 0 End AS Vam1_Etmam, Vam1_No, Vam1_DateS " & _
                                           "From VamPerson1 Join Vam On Vam1_Kind = V_Code Join Personly ON P_Code = Vam1_Code "

        ' Ordered by Vam2_Radif so detail rows show in sequence under each header.
        cmdVam2.SelectCommand.CommandText = "Select * From VamPerson2 Order By Vam2_Radif"
        btnRefresh_Click()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The Insert key calls this handler directly, so it checks the button state; the button is
        ' hidden while the grid shows the detail level.
        If btnAdd.Visible = False Or btnAdd.Enabled = False Then Exit Sub
        If sysAccess.U_ADD = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' An empty second argument opens the dialog for a new record, whereas btnEdit_Click passes
        ' the selected Vam1 value.
        Dim x As New dlgEmpVamPerson(Me, "")
        x.Text = grd.CaptionText & " جدید"
        x.ShowDialog()
        x.Dispose()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If ds.Tables(0).Rows.Count = 0 Or btnEdit.Visible = False Or btnEdit.Enabled = False Then Exit Sub
        If sysAccess.U_Edit = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Position is -1 when the view is empty, for example when the filter hides every row
        ' although the table still has rows.
        If Me.cm.Position < 0 Then Exit Sub
        ' dv is dtVam1.DefaultView, so this index follows the filtered, sorted order the grid
        ' shows.
        Dim vam As Integer = CInt(dv.Table.DefaultView.Item(Me.cm.Position).Item("Vam1"))
        ' Any paid VamPerson2 row blocks editing of the whole header.
        If PayedVam(vam) Then
            Class_Library.MessageBox.ShowMessage(".اقساط وام پرداخت شده و قابل ویرایش نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        Dim x As New dlgEmpVamPerson(Me, CStr(vam))
        x.Text = "ویرایش " & grd.CaptionText
        x.ShowDialog()
        x.Dispose()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If ds.Tables(0).Rows.Count = 0 Or btnDelete.Visible = False Then Exit Sub
        If sysAccess.U_Del = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        If Me.cm.Position < 0 Then Exit Sub
        Dim vam As Integer = CInt(dv.Table.DefaultView.Item(Me.cm.Position).Item("Vam1"))
        If PayedVam(vam) Then
            Class_Library.MessageBox.ShowMessage(".اقساط وام پرداخت شده و قابل ویرایش نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        Dim x As DialogResult = Class_Library.MessageBox.ShowMessage(clsMessages.Question_Del("وام " & dv.Table.DefaultView.Item(Me.cm.Position).Item("PName")), Class_Library.MessageBox.MessageDlgType.Question)
        If x = Windows.Forms.DialogResult.OK Then
            ' Detail rows are deleted in the same batch before the header, so no VamPerson2 row is
            ' left pointing to a removed Vam1.
            Dim cmd As SqlCommand = New SqlCommand("Delete From VamPerson2 Where Vam2 = " & vam & ";" & _
                                                              "Delete From VamPerson1 Where Vam1 = " & vam, DBEMP)
            cmd.ExecuteNonQuery()
            Me.btnRefresh_Click()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when at least one VamPerson2 row of this Vam1 has Vam2_DateP set; any exception
    ''' returns False, which lets edit or delete go ahead.
    ''' </summary>
    Private Function PayedVam(ByVal vam As Integer) As Boolean
        Try
            Dim cmd As New SqlCommand("Select Count(Vam2) From VamPerson2 Where Vam2 = " & vam & " and Vam2_DateP is not null", DBEMP)
            If cmd.ExecuteScalar() > 0 Then Return True
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    Private Sub grd_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DataSourceChanged
        ' When the grid drills into a header's child rows, its DataMember becomes the relation
        ' name, and only the detail buttons apply there.
        If grd.DataMember.ToString = "نمایش جزئیات وام" Then
            Me.btnAdd.Visible = False
            Me.btnEdit.Visible = False
            Me.btnDelete.Visible = False
            Me.btnEditMab.Visible = True
            Me.btnAddMab.Visible = True
        Else
            Me.btnAdd.Visible = True
            Me.btnEdit.Visible = True
            Me.btnDelete.Visible = True
            Me.btnEditMab.Visible = False
            Me.btnAddMab.Visible = False
        End If
    End Sub
    Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
        btnEdit_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' A criterion is added only when the name box is filled, that is, when its code has been
    ''' resolved. For V_Code 5 and P_Code A12, Fltr becomes "V_Code = 5 and P_Code = 'A12' and ",
    ''' and removing the last four characters drops the trailing "and ".
    ''' </summary>
    Private Sub RefreshFilter()
        If dv Is Nothing Then Exit Sub
        Dim Fltr As String = ""

        If Me.txtVName.Text <> "" Then
            Fltr += "V_Code = " & Me.txtVCode.Text & " and "
        End If

        If Me.txtPName.Text <> "" Then
            Fltr += "P_Code = '" & Me.txtPCode.Text & "' and "
        End If

        If Fltr = "" Then
            dv.RowFilter = ""
        Else
            dv.RowFilter = Fltr.Substring(0, (Fltr.Length - 4))
        End If
    End Sub
    ''' <summary>
    ''' WithEvents lets the Closed handlers attach; each DropDown creates a new popup, and its
    ''' Closed handler disposes it.
    ''' </summary>
    Private WithEvents PopupVam As dlgEmpMenuCode
    Private WithEvents PopupPerson As dlgEmpMenuCode
    Private Sub txtVCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCode.DropDown
        PopupVam = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Vam, Me.txtVCode)
    End Sub
    Private Sub txtPCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.DropDown
        PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, Me.txtPCode)
    End Sub
    Private Sub PopupVam_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupVam.Closed
        ' An empty returnTitle means nothing was picked, so the boxes and the filter keep their
        ' earlier values.
        If PopupVam.returnTitle <> "" Then
            Me.txtVCode.Text = PopupVam.returnCode
            ' Tag keeps the last resolved code; the Leave handler compares Text with Tag to skip
            ' the lookup when the code has not changed.
            Me.txtVCode.Tag = PopupVam.returnCode
            Me.txtVName.Text = PopupVam.returnTitle
            RefreshFilter()
        End If
        PopupVam.Dispose()
    End Sub
    Private Sub PopupPerson_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
        If PopupPerson.returnTitle <> "" Then
            Me.txtPCode.Text = PopupPerson.returnCode
            Me.txtPCode.Tag = PopupPerson.returnCode
            Me.txtPName.Text = PopupPerson.returnTitle
            RefreshFilter()
        End If
        PopupPerson.Dispose()
    End Sub
    Private Sub txtVCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVCode.Leave
        If Me.txtVCode.Text = "" Then
            Me.txtVCode.Tag = ""
            Me.txtVName.Text = ""
        ElseIf Me.txtVCode.Text <> Me.txtVCode.Tag Then
            Dim cmd As New SqlCommand("SELECT V_Code AS Code, V_Name AS Title FROM Vam WHERE V_Code = @Code", DBEMP)
            cmd.Parameters.AddWithValue("@Code", Me.txtVCode.Text)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            Try
                ' Name and Tag are cleared first, so for an unknown code Read returns False,
                ' rd.Item throws, the empty Catch swallows it, and the filter then drops this
                ' criterion.
                Me.txtVName.Text = ""
                Me.txtVCode.Tag = ""
                rd.Read()
                Me.txtVName.Text = rd.Item("Title")
                Me.txtVCode.Tag = rd.Item("Code")
                RefreshFilter()
            Catch
            End Try
            rd.Close()
        End If
        RefreshFilter()
    End Sub
    Private Sub txtPCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.Leave
        If Me.txtPCode.Text = "" Then
            Me.txtPCode.Tag = ""
            Me.txtPName.Text = ""
        ElseIf Me.txtPCode.Text <> Me.txtPCode.Tag Then
            Dim cmd As New SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly WHERE P_Code = @Code", DBEMP)
            cmd.Parameters.AddWithValue("@Code", Me.txtPCode.Text)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            Try
                ' Same clearing as the Vam lookup: an unknown person code leaves the name empty,
                ' so RefreshFilter ignores it.
                Me.txtPName.Text = ""
                Me.txtPCode.Tag = ""
                rd.Read()
                Me.txtPName.Text = rd.Item("Title")
                Me.txtPCode.Tag = rd.Item("Code")
            Catch
            End Try
            rd.Close()
        End If
        RefreshFilter()
    End Sub

    Private Sub btnEditMab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditMab.Click
        ' Only a detail row whose CurrentItem(2) is empty may change; CurrentItem(3) seeds the
        ' dialog amount, and the update is keyed by the header's Vam1 from cm together with
        ' CurrentItem(0) as Vam2_Radif.
        If grd.CurrentItem(2).ToString = "" Then
            Dim x As New dlgEmpVamMab
            x.txtMab.Text = grd.CurrentItem(3)
            If x.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    ' Money2Int turns the dialog's text into the number written into the SQL text;
                    ' an SqlException is shown and the grid is not refreshed.
                    Dim cmd As New SqlCommand("Update VamPerson2 Set Vam2_Mab = " & Class_Library.Functions.Money2Int(x.txtMab.Text) & " Where Vam2 = " & dv.Table.DefaultView.Item(Me.cm.Position).Item("Vam1") & " and Vam2_Radif = " & grd.CurrentItem(0), DBEMP)
                    cmd.ExecuteNonQuery()
                    Me.btnRefresh_Click()
                Catch ex As SqlException
                    Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
                End Try
            End If
            x.Dispose()
        Else
            Class_Library.MessageBox.ShowMessage("!وام پرداخت شده، نمی توان مبلغ آن را ویرایش نمود", Class_Library.MessageBox.MessageDlgType.Information)
        End If
    End Sub
    Private Sub btnAddMab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMab.Click
        Dim mx As New dlgEmpVamMabInsert
        If mx.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The new Vam2_Radif is the current row count plus one; for example, four existing
            ' rows give 5. Count(*) always returns a row, so the Else branch is only a fallback.
            Dim cmd As SqlCommand = New SqlClient.SqlCommand("SELECT Count(*) FROM VamPerson2 WHERE Vam2 = " & dv.Table.DefaultView.Item(Me.cm.Position).Item("Vam1"), DBEMP)
            Dim rdr As SqlClient.SqlDataReader = cmd.ExecuteReader()
            Dim ii As Integer
            If rdr.Read = True Then
                ii = rdr.Item(0) + 1
            Else
                ii = 1
            End If
            rdr.Close()

            ' The reader must be closed before the transaction begins, and the command must be
            ' enlisted in it, because SqlClient refuses commands on a connection with a pending
            ' local transaction unless they carry that transaction.
            Dim Trn As SqlClient.SqlTransaction = DBEMP.BeginTransaction()
            cmd.Transaction = Trn
            Try
                With cmd
                    ' The INSERT is appended to the existing Count text, so the batch runs the
                    ' count again and then inserts; ExecuteNonQuery ignores the count result.
                    .CommandText &= "Insert Into VamPerson2 (Vam2, Vam2_Radif, Vam2_Date, Vam2_Mab)" & _
                                    " values (" & dv.Table.DefaultView.Item(Me.cm.Position).Item("Vam1").ToString & _
                                           ", " & ii.ToString & _
                                           ", @Date" & _
                                           ", " & mx.txtMab.ValueOfMoney & " );"
                    ' The date goes in as a parameter holding the dialog's text; the Vam1 key and
                    ' amount are written into the SQL text.
                    .Parameters.AddWithValue("@Date", mx.txtDate.Text)
                    .ExecuteNonQuery()
                End With
                Trn.Commit()
                Me.btnRefresh_Click()
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
            Finally
                ' Disposing a transaction that was never committed rolls it back, so a failed
                ' insert leaves VamPerson2 unchanged.
                Trn.Dispose()
            End Try
        End If
        mx.Dispose()
    End Sub
End Class
