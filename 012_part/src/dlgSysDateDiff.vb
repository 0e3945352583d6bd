' Lets the user edit date and difference pairs in memory, then replaces the whole DateDiff table
' in one step. Load fills the shared table and binds it to the grid, and add and delete change
' only that table. OK deletes all stored rows and inserts the table's rows inside one transaction,
' and the dialog returns OK only after the commit succeeds.
Imports Class_Library
Imports الماس

Public Class dlgSysDateDiff
    Public tbl As New DataTable("KAFactor")

    Private Sub dlgSysDateDiff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim da As New SqlClient.SqlDataAdapter("Select * From DateDiff", DBBase)
        da.Fill(tbl)
        grd.DataSource = tbl
        ' The grid's first table style must map to the table name "KAFactor", or its column styles
        ' are not applied.
        grd.TableStyles(0).MappingName = tbl.TableName
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' An underscore means the masked date is incomplete, and "/00" rejects a zero month or
        ' day.
        If (InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "/00") > 0) Then
            txtDate.Focus()
            Exit Sub
        End If
        ' The duplicate check is an exact text match against both loaded and newly added rows.
        If tbl.Select("D_Date = '" & txtDate.Text & "'").Length > 0 Then
            MessageBox.ShowMessage(".تاریخ وارد شده تکراری می باشد", MessageBox.MessageDlgType.Warning)
            txtDate.Focus()
            Exit Sub
        End If

        Dim NewRow As DataRow = tbl.NewRow
        NewRow("D_Date") = txtDate.Text
        NewRow("D_Diff") = txtDiff.Value
        tbl.Rows.Add(NewRow)

        txtDate.Text = "____/__/__"
        txtDiff.Value = "0"
        txtDate.Focus()
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If grd.CurrentRowIndex < 0 Or grd.CurrentRowIndex >= tbl.Rows.Count Then Exit Sub
        CType(Me.BindingContext(grd.DataSource, grd.DataMember).Current, DataRowView).Row.Delete()
        ' Accepting changes removes the deleted row at once, so the loop in OK never meets a
        ' deleted row.
        tbl.AcceptChanges()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Cmd As New SqlClient.SqlCommand("Delete From DateDiff", DBBase)
        Dim Tr As SqlClient.SqlTransaction = Nothing

        Try
            Tr = DBBase.BeginTransaction()
            Cmd.Transaction = Tr
            Dim r As DataRow
            Dim i As Integer = 0
            For Each r In tbl.Rows
                ' Each row gets numbered parameters, so two rows add @Date0/@Diff0 and
                ' @Date1/@Diff1. An empty table sends only the delete, which clears the table.
                Cmd.CommandText += " ; Insert Into DateDiff(D_Date, D_Diff) Values (@Date" & i & ", @Diff" & i & ")"
                Cmd.Parameters.AddWithValue("@Date" & i, r.Item("D_Date"))
                Cmd.Parameters.AddWithValue("@Diff" & i, r.Item("D_Diff"))
                i += 1
            Next
            Cmd.ExecuteNonQuery()
            Tr.Commit()

        Catch Ex As Exception
            ' On failure the transaction is not committed, and the dialog stays open.
            If Tr IsNot Nothing Then Tr.Dispose()
            MessageBox.ShowMessage(Ex.Message, MessageBox.MessageDlgType.Warning)
            Exit Sub
        End Try

        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
