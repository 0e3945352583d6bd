' Soft-deletes a personnel record, cancels an edit, and validates the form before saving. Delete
' asks for confirmation, then runs a single transactional UPDATE on the shared DBEMP connection
' and refreshes the form through SetForm. Cancel puts the form back into show mode and reloads the
' current grid row. CheckInformation tests the fields in a fixed order, stops at the first
' problem, warns the user and focuses the offending box.
Imports System.Data.SqlClient
Imports الماس

Partial Public Class empPersonly
    Inherits clsForm

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The work runs only when the confirmation dialog returns OK; the question shows both
        ' txtFullName and txtPCode.
        If (Class_Library.MessageBox.ShowMessage(clsMessages.Question_Del("اطلاعات '" & txtFullName.Text & "'  با شماره پرسنلی " & txtPCode.Text), Class_Library.MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.OK) Then
            Dim intCommand As SqlCommand = New SqlCommand("", DBEMP)
            Dim SqlTransaction As SqlTransaction = DBEMP.BeginTransaction
            ' ADO.NET rejects a command on a connection with an open transaction unless the
            ' command is enlisted in it, so this assignment must come before ExecuteNonQuery.
            intCommand.Transaction = SqlTransaction
            Try
                ' The row is kept and marked inactive, with its code moved to P_LastCode. P_Code
                ' becomes RAND()*10^11 rounded to tens, so a RAND of 0.1234567891234 gives
                ' 12345678912.34 and then 12345678910, which frees the original code.
                intCommand.CommandText = "Update Personly Set P_Active = 0, P_LastCode = @PCode, P_Code = ROUND(RAND() * 100000000000, -1) Where P_Code = @PCode"
                intCommand.Parameters.AddWithValue("@PCode", txtPCode.Text)
                intCommand.ExecuteNonQuery()
                SqlTransaction.Commit()
                ' The title below uses whatever txtPCode holds after SetForm has run.
                SetForm()
                If (txtPCode.Text <> "") Then
                    Me.Text = "نمایش مشخصات پرسنل با شماره " & txtPCode.Text
                Else
                    Me.Text = "مشخصات پرسنلی"
                End If
            Catch ex As SqlException
                ' Only SqlException is rolled back and reported here.
                SqlTransaction.Rollback()
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            Finally
                ' Runs on both the commit path and the rollback path.
                SqlTransaction.Dispose()
            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The status is set and editing is disabled before grdPersonly_CurrentRowChange reloads
        ' the fields from the selected row.
        frmStatus = FormStatus.Show
        EnableForm(False)
        Me.TabControl1.SelectedTab = tpShow
        grdPersonly_CurrentRowChange(Nothing)

        ' txtPCode is enabled again whatever state the edit left it in.
        txtPCode.Enabled = True
        If (txtPCode.Text <> "") Then
            Me.Text = "نمایش مشخصات پرسنل با شماره " & txtPCode.Text
        Else
            Me.Text = "مشخصات پرسنلی"
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. The ElseIf chain means at most one warning is
    ''' shown per call.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If (txtPCode.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("شماره پرسنلی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtPCode.Focus()
        ElseIf (txtFamily.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نام خانوادگی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtFamily.Focus()
        ElseIf (txtName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نام"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtName.Focus()
        ElseIf (txtShnas.Text = "" And txtMli.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("شماره شناسنامه و یا کد ملی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtShnas.Focus()
        ElseIf (txtKindE.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("نوع استخدام"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtKindE.Focus()
        ElseIf (txtKindEName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع استخدام"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtKindE.Focus()
        ElseIf (txtMhart.Text <> "" And txtMhartName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع مهارت"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMhart.Focus()
        ElseIf (txtMdrak.Text <> "" And txtMdrakName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع مدرک تحصیلی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMdrak.Focus()
        ElseIf (txtTkhsoss.Text <> "" And txtTkhsossName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("نوع تخصص"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtTkhsoss.Focus()
        ElseIf (txtMarkz.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد مرکز"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMarkz.Focus()
        ElseIf (txtMarkzName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد مرکز"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtMarkz.Focus()
        ElseIf (txtVahed.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد واحد"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtVahed.Focus()
        ElseIf (txtVahedName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد واحد"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtVahed.Focus()
        ElseIf (txtPost.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد پست سازمانی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtPost.Focus()
        ElseIf (txtPostName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد پست سازمانی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtPost.Focus()
        ElseIf (txtShobeh.Text <> "" And txtShobehName.Text = "") Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("شماره شعبه بانکی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtShobeh.Focus()
        Else : Return True
        End If
        ' Reached by every branch that showed a warning.
        Return False
    End Function

End Class
