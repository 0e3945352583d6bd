' Maintains similarity groups stored in GorohT and the goods assigned to each group in Tashaboh,
' shown as a master grid and a detail grid. Both result sets are loaded in full into datasets. The
' detail view is narrowed to the current group by a row filter, which is reapplied whenever the
' master row changes. Add and edit go through modal dialogs that are given this form, with the
' public status and code fields set first, while deletes run directly in a transaction. After each
' successful change the affected dataset is reloaded, and reloading the groups always reloads the
' goods too.
Imports الماس

Public Class strTshKala
    Inherits clsForm
    ''' <summary>
    ''' status holds "Insert" or "Edit", and code holds the padded group code only while an edit
    ''' dialog is open; both are public and set before the dialog is constructed with this form.
    ''' </summary>
    Public status, code As String
    ''' <summary>
    ''' Column-size index handed to both grids' SetColumnSize; nothing in this form sets it to
    ''' anything but 0.
    ''' </summary>
    Public styleIndx As Integer
    Dim cm As CurrencyManager
    Dim cm1 As CurrencyManager
    Dim i As Integer
    ''' <summary>
    ''' Both datasets are cleared and refilled rather than replaced, so the DataViews bound to their
    ''' first tables at load keep showing live data after each refresh.
    ''' </summary>
    Dim dsTshKala, dsTsh As New DataSet
    Dim adTsh As SqlClient.SqlDataAdapter
    Dim dlgTsh As dlgStrGrpTashaboh
    Dim dlgTshKala As dlgStrKalaTsh
    ''' <summary>
    ''' Order matters: both datasets are filled before the views are bound, because Tables(0) exists
    ''' only after the first Fill. The final call applies the detail filter for the group that is
    ''' current at startup.
    ''' </summary>
    Private Sub frmInfAnbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        btnRefresh_Click()
        btnRefreshTsh_Click()
        grdKalaTsh.Tip = Tip
        grdTsh.Tip = Tip
        dvTsh.Table = dsTsh.Tables(0)
        dvTshKala.Table = dsTshKala.Tables(0)
        DGrdTsh.MappingName = dvTsh.Table.TableName
        DGrdTshKala.MappingName = dvTshKala.Table.TableName
        Me.Text = "معرفی تشابه كالا"
        grdTsh.CaptionText = "معرفی تشابه"
        grdKalaTsh.CaptionText = "معرفی تشابه كالا"
        styleIndx = 0
        btnRefreshEnabled = True
        btnPrintEnabled = False
        grdTsh.SetColumnSize = styleIndx
        grdKalaTsh.SetColumnSize = styleIndx
        cm = CType(Me.BindingContext(dvTsh), CurrencyManager)
        cm1 = CType(Me.BindingContext(dvTshKala), CurrencyManager)
        grdTsh_CurrentRowChange(Nothing)
    End Sub

    Public Overrides Sub btnRefresh_Click()
        ' str() right-aligns the code in ten characters and right() keeps the last three, so 7
        ' becomes "  7". Codes with more than three digits are kept whole, without padding. Column 0 of
        ' this grid is therefore text, and the edit, delete and filter code all receive this
        ' padded form.
        adTsh = New SqlClient.SqlDataAdapter("SELECT CASE WHEN T_Code < 1000 THEN right('   '+str(T_Code),3) " & _
                                             "ELSE ltrim(str(T_Code)) END as T_Code, T_Name " & _
                                             " FROM GorohT order by T_code", DBYear)
        ' Fill adds rows to the existing table, so it is emptied first to avoid showing each group
        ' twice.
        dsTsh.Clear()
        adTsh.Fill(dsTsh)
        ' Goods are reloaded with every group reload; the filter already set on dvTshKala stays on
        ' the view, so the detail grid still shows only the current group.
        btnRefreshTsh_Click()
    End Sub

    Sub btnRefreshTsh_Click()
        ' Loads the goods of every group at once and keeps T_Code in each row, so the detail view
        ' can filter locally instead of querying per group. The inner join leaves out Tashaboh
        ' rows that have no matching kala.
        adTsh = New SqlClient.SqlDataAdapter("Select T_Code, Kala.K_Code as Code, K_Name as Name, " & _
                                                "K_Fani as Fani , K_Vahed as Vahed from Tashaboh Join kala On Kala.K_Code = Tashaboh.K_Code ", DBYear)
        dsTshKala.Clear()
        adTsh.Fill(dsTshKala)
    End Sub

    ''' <summary>
    ''' Reads column num of the current group row and maps DBNull to an empty string; when the group
    ''' table is empty no branch returns, so the result is Nothing.
    ''' </summary>
    Private Function ReturnValue(ByVal num As Integer)
        If dsTsh.Tables(0).Rows.Count Then
            If grdTsh(grdTsh.CurrentCell.RowNumber, num) Is System.DBNull.Value Then
                Return ""
            Else
                Return grdTsh(grdTsh.CurrentCell.RowNumber, num)
            End If
        Else
        End If
    End Function

    ''' <summary>
    ''' Ctrl+Enter and Ctrl+Delete edit and delete a group, and Alt+Insert and Alt+Delete add and
    ''' remove a good. Every key pressed without Alt also reaches the last block, so Ctrl+Insert
    ''' adds a group as well, and F4 closes the form.
    ''' </summary>
    Private Sub frmTshHesab_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.Enter : btnUpdate_Click(Nothing, Nothing)
                Case Keys.Delete : btnDelete_Click(Nothing, Nothing)
            End Select
        End If
        If e.Alt Then
            Select Case e.KeyCode
                Case Keys.Insert : btnInsTshK_Click(Nothing, Nothing)
                Case Keys.Delete : btnDelTshK_Click(Nothing, Nothing)
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.F4 : Me.Close()
                Case Keys.Insert : btnAdd_Click(Nothing, Nothing)
            End Select
        End If
    End Sub

    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/پارامتر/معرفی%20تشابه%20کالا.htm")
    End Sub

#Region "Tsh"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsTsh.Click
        If Not sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        status = "Insert"
        dlgTsh = New dlgStrGrpTashaboh(Me)
        dlgTsh.Text = Me.grdTsh.CaptionText + " جدید"
        dlgTsh.ShowDialog()
        ' Groups are reloaded only when the dialog reports OK; the dialog is disposed either way.
        If (dlgTsh.DialogResult = DialogResult.OK) Then
            btnRefresh_Click()
        End If
        dlgTsh.Dispose()
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdTsh.Click
        If dsTsh.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not sysAccess.U_Edit Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        ' Takes the padded text form of the code, e.g. "  7" for 7. It is cleared after the dialog
        ' closes so that a later insert does not see a stale code.
        code = grdTsh.CurrentItem(0)
        status = "Edit"
        dlgTsh = New dlgStrGrpTashaboh(Me)
        With dlgTsh
            .Text = grdTsh.CaptionText + " ویرایش"
            .ShowDialog()
            If (.DialogResult = DialogResult.OK) Then
                btnRefresh_Click()
            End If
            .Dispose()
        End With
        code = ""
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelTsh.Click
        If dsTsh.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If Class_Library.MessageBox.ShowMessage("جهت حذف نمودن، مطمئن هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            Dim adcommand As New SqlClient.SqlCommand
            adcommand.Connection = DBYear
            Dim trTsh As SqlClient.SqlTransaction = DBYear.BeginTransaction
            adcommand.Transaction = trTsh
            adcommand.CommandText = "DELETE FROM GorohT WHERE ( T_Code = @T_Code)"
            ' The parameter carries the padded cell text, e.g. "  7". Any failure rolls the
            ' transaction back and shows the single "has turnover" message, and the grid is
            ' reloaded only after a commit.
            adcommand.Parameters.AddWithValue("@T_Code", grdTsh(grdTsh.CurrentCell.RowNumber, 0))
            Try
                adcommand.ExecuteNonQuery()
                trTsh.Commit()
                btnRefresh_Click()
            Catch
                trTsh.Rollback()
                Class_Library.MessageBox.ShowMessage("!تشابه کالا دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Error)
            End Try
        End If
    End Sub
#End Region

#Region "pm KalaTsh"

    Private Sub grdTsh_CurrentRowChange(ByVal e As System.EventArgs) Handles grdTsh.CurrentRowChange
        Try
            ' For group 7 the filter reads " T_Code =   7"; the spaces do not affect the
            ' comparison, so only goods with T_Code 7 remain. Any error is swallowed, which leaves
            ' the previous filter in place.
            dvTshKala.RowFilter = " T_Code = " & grdTsh.CurrentItem(0)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdKala_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdTsh.DoubleClick
        btnUpdate_Click(Nothing, Nothing)
    End Sub

    Private Sub btnInsTshK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsTshK.Click
        ' A good can only be added when there is a group to attach it to.
        If dsTsh.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        status = "Insert"
        dlgTshKala = New dlgStrKalaTsh(Me)
        With dlgTshKala
            .Text = Me.grdKalaTsh.CaptionText + " جدید"
            ' Column 1 of the group row, the name rather than the code, is handed to the dialog.
            .TagTsh = grdTsh.CurrentItem(1)
            .ShowDialog()
            If (.DialogResult = Windows.Forms.DialogResult.OK) Then
                btnRefreshTsh_Click()
            End If
            .Dispose()
        End With
    End Sub
    Private Sub btnDelTshK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelTshK.Click
        If dsTshKala.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If Class_Library.MessageBox.ShowMessage("جهت حذف نمودن، مطمئن هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then
            Dim adcommand As New SqlClient.SqlCommand
            adcommand.Connection = DBYear
            Dim trTsh As SqlClient.SqlTransaction = DBYear.BeginTransaction
            adcommand.Transaction = trTsh
            ' The current group's code and the first item of the current goods row together pick
            ' the Tashaboh row. After a commit only the goods are reloaded, and the view's filter
            ' keeps the detail grid on the same group.
            adcommand.CommandText = "DELETE FROM Tashaboh WHERE ( T_Code = @T_Code and K_Code = @K_Code)"
            adcommand.Parameters.AddWithValue("@T_Code", grdTsh.CurrentItem(0))
            adcommand.Parameters.AddWithValue("@K_Code", grdKalaTsh.CurrentItem(0))
            Try
                adcommand.ExecuteNonQuery()
                trTsh.Commit()
                btnRefreshTsh_Click()
            Catch
                trTsh.Rollback()
                Class_Library.MessageBox.ShowMessage("!تشابه کالا دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Error)
            End Try
        End If
    End Sub
#End Region
End Class
