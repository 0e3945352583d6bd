' Validates and saves one person's record for the selected year and month. It checks four
' amount/date pairs, then replaces that person's Karkrd2 row inside one transaction: the old row
' is deleted and a new row is built from the grid rows in dt plus the form's amount, date and day
' fields. btnRunKarkard writes the summary fields to Karkrd1 with one statement that updates the
' row if it exists and inserts it otherwise. Edit mode needs a loaded person, edit rights and the
' active period; Cancel and a successful save put the form back in FormStatus.Show.
Imports الماس
Imports Class_Library

Partial Public Class empKarkrd2
    Inherits clsForm

    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding a Boolean, which btnOK_Click
    ''' compares with False. A masked date counts as complete when it contains no "_", and an amount
    ''' counts as empty when it is "" or "0". Each pair must be both filled or both empty: for
    ''' example, txtMab2 = "500" with txtDate2 = "____/__/__" fails the first check for pair 2 and
    ''' focuses txtDate2. The checks stop at the first failure.
    ''' </summary>
    Private Function CheckInformation()

        If Not (txtMab1.Text = "" Or txtMab1.Text = "0") AndAlso InStr(txtDate1.Text, "_") > 0 Then
            MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده1"), MessageBox.MessageDlgType.Error)
            txtDate1.Focus()
            Return False
        End If
        ' The reverse rule: a complete date with an empty or zero amount is rejected.
        If InStr(txtDate1.Text, "_") = 0 AndAlso (txtMab1.Text = "" Or txtMab1.Text = "0") Then
            MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده1"), MessageBox.MessageDlgType.Error)
            txtMab1.Focus()
            Return False
        End If

        If Not (txtMab2.Text = "" Or txtMab2.Text = "0") AndAlso InStr(txtDate2.Text, "_") > 0 Then
            MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده2"), MessageBox.MessageDlgType.Error)
            txtDate2.Focus()
            Return False
        End If
        If InStr(txtDate2.Text, "_") = 0 AndAlso (txtMab2.Text = "" Or txtMab2.Text = "0") Then
            MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده2"), MessageBox.MessageDlgType.Error)
            txtMab2.Focus()
            Return False
        End If

        If Not (txtMab3.Text = "" Or txtMab3.Text = "0") AndAlso InStr(txtDate3.Text, "_") > 0 Then
            MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده3"), MessageBox.MessageDlgType.Error)
            txtDate3.Focus()
            Return False
        End If
        If InStr(txtDate3.Text, "_") = 0 AndAlso (txtMab3.Text = "" Or txtMab3.Text = "0") Then
            MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده3"), MessageBox.MessageDlgType.Error)
            txtMab3.Focus()
            Return False
        End If

        If Not (txtMab4.Text = "" Or txtMab4.Text = "0") AndAlso InStr(txtDate4.Text, "_") > 0 Then
            MessageBox.ShowMessage(clsMessages.EnterX("تاریخ مساعده4"), MessageBox.MessageDlgType.Error)
            txtDate4.Focus()
            Return False
        End If
        If InStr(txtDate4.Text, "_") = 0 AndAlso (txtMab4.Text = "" Or txtMab4.Text = "0") Then
            MessageBox.ShowMessage(clsMessages.EnterX("مبلغ مساعده4"), MessageBox.MessageDlgType.Error)
            txtMab4.Focus()
            Return False
        End If


        ' Every pair is either fully filled or fully empty.
        Return True

    End Function

    ''' <summary>
    ''' Changes only the form state; nothing is written to the database.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        EnableForm(FormStatus.Show)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CheckInformation() = False Then Exit Sub

        ' The delete and the insert share this command and transaction, so either both take effect
        ' or neither does.
        Dim cmd As New SqlClient.SqlCommand("", DBEMP)
        Dim Tr As SqlClient.SqlTransaction = DBEMP.BeginTransaction
        cmd.Transaction = Tr
        ' These parameters are added once and reused by both statements, because only CommandText
        ' changes between them.
        cmd.Parameters.AddWithValue("@Code", cmbPrson.Text)
        cmd.Parameters.AddWithValue("@Date1", txtDate1.Text)
        cmd.Parameters.AddWithValue("@Date2", txtDate2.Text)
        cmd.Parameters.AddWithValue("@Date3", txtDate3.Text)
        cmd.Parameters.AddWithValue("@Date4", txtDate4.Text)

        Try
            ' Deleting first turns the save into a replace. The month is stored as the combo box's
            ' SelectedIndex, so its numbering follows the list position.
            cmd.CommandText = "Delete From Karkrd2 Where K2_Year = " & GetYear() & " and K2_Mon = " & cmbMonth.SelectedIndex & _
                            " and K2_Code = @Code"
            cmd.ExecuteNonQuery()

            ' There is no column list, so values must follow the table's column order: year,
            ' month, code, then six cells per grid row, then the amounts, dates, total and day
            ' counts.
            cmd.CommandText = "Insert Into Karkrd2 Values (" & GetYear() & ", " & cmbMonth.SelectedIndex & ", " & _
                          "@Code"

            Dim r As DataRow
            ' n numbers the cell parameters across all rows, so they stay unique: row 0 uses @T0
            ' to @T5, and row 1 starts at @T6.
            Dim n As Integer = 0
            For Each r In dt.Rows()
                ' A duration is blanked to the "__:__" mask unless both its start and its end are
                ' filled. The same applies to Modat2 below.
                If r("Start1").ToString = "__:__" Or r("Start1").ToString = "" Or _
                    r("End1").ToString = "__:__" Or r("End1").ToString = "" Then r("Modat1") = "__:__"
                If r("Start2").ToString = "__:__" Or r("Start2").ToString = "" Or _
                    r("End2").ToString = "__:__" Or r("End2").ToString = "" Then r("Modat2") = "__:__"
                ' This fixed order of six columns per row must match the table's layout.
                For Each col As String In New String() {"Start1", "End1", "Modat1", "Start2", "End2", "Modat2"}
                    Dim p As String = "@T" & n
                    cmd.CommandText &= ", " & p
                    cmd.Parameters.AddWithValue(p, CellValue(r(col).ToString))
                    n += 1
                Next

            Next
            ' Only a 30-row grid is padded, with one extra row's worth of six nulls. Other row
            ' counts add nothing here.
            If dt.Rows.Count = 30 Then
                cmd.CommandText &= ", null, null, null, null, null, null"
            End If
            ' The amounts are inserted as the text that Money2Float returns. The dates are passed
            ' as parameters, and blank day fields go through IsNullTextInt.
            cmd.CommandText &= ", " & Money2Float(txtMab1.Text) & ", " & Money2Float(txtMab2.Text) & ", " & Money2Float(txtMab3.Text) & ", " & Money2Float(txtMab4.Text) & ", @Date1, @Date2, @Date3, @Date4" & _
                ", " & IsNullTextInt(Money2Float(txtKolMsd.Text)) & _
                "," & IsNullTextInt(txtDay.Text) & ", " & IsNullTextInt(txtEzafKar.Text) & ", " & IsNullTextInt(txtShabDay.Text) & _
                               ", " & IsNullTextInt(txtNobatDay1.Text) & ", " & IsNullTextInt(txtNobatDay2.Text) & ", " & IsNullTextInt(txtNobatDay3.Text) & ")"
            cmd.ExecuteNonQuery()

            ' The commit happens only after both statements succeed.
            Tr.Commit()

            EnableForm(FormStatus.Show)
            MessageBox.ShowMessage("!اطلاعات کارکرد '" & txtTitlePrson.Tag & "'" & " ذخیره شد", MessageBox.MessageDlgType.Information)

        Catch ex As Exception

            ' Rolling back also undoes the delete, so the previously stored row remains.
            Tr.Rollback()
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)

        Finally

            ' Runs on both success and failure.
            Tr.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Returns DBNull when IsNullText reports "null", compared without regard to case. Otherwise
    ''' the raw text is passed on as a string parameter value.
    ''' </summary>
    Private Function CellValue(ByVal text As String) As Object
        If String.Equals(IsNullText(text), "null", StringComparison.OrdinalIgnoreCase) Then Return DBNull.Value
        Return text
    End Function

    ''' <summary>
    ''' Three checks run in order: a person is loaded and the grid has rows, the user has U_Edit,
    ''' and the shown period is the active one.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        If dt.Rows.Count = 0 Or txtTitlePrson.Text = "" Then
            MessageBox.ShowMessage(".کد پرسنلی را وارد نمایید", MessageBox.MessageDlgType.Error)
            cmbPrson.Focus()
            Exit Sub
        End If

        If Not sysAccess.U_Edit Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        ' Only the period equal to YearEmpActive and MonthEmpActive (compared by month index) can
        ' be edited.
        If (GetYear() <> YearEmpActive) Or (cmbMonth.SelectedIndex <> MonthEmpActive) Then
            MessageBox.ShowMessage(".امکان ویرایش اطلاعات این ماه وجود ندارد", MessageBox.MessageDlgType.Error)
            Exit Sub
        End If

        EnableForm(FormStatus.Edit)

    End Sub

    ''' <summary>
    ''' Writes only the summary fields to Karkrd1, with no grid data and no transaction.
    ''' </summary>
    Private Sub btnRunKarkard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunKarkard.Click

        If txtTitlePrson.Text = "" Or dt.Rows.Count = 0 Then Exit Sub

        ' The update always sets K_Code to itself, so the SET list is never empty even when every
        ' optional field is blank. Each other field is set only when its box is non-empty, or when
        ' its date is not the fully blank mask. The insert branch always writes every field.
        Dim cmd As New SqlClient.SqlCommand("if exists(Select * From Karkrd1 Where K_Code = @Code and K_Year = " & GetYear() & " and K_Mon = " & cmbMonth.SelectedIndex & ") " & _
                            " Update Karkrd1 Set K_Code = @Code" & _
                            IIf(txtDay.Text <> "", ", K_Karkrd = " & IsNullTextInt(txtDay.Text), "") & _
                            IIf(txtEzafKar.Text <> "", ", K_EzafKar = " & IsNullTextInt(txtEzafKar.Text), "") & _
                            IIf(txtShabDay.Text <> "", ", K_ShabKar = " & IsNullTextInt(txtShabDay.Text), "") & _
                            IIf(txtNobatDay1.Text <> "", ", K_NobatKar1 = " & IsNullTextInt(txtNobatDay1.Text), "") & _
                            IIf(txtNobatDay2.Text <> "", ", K_NobatKar2 = " & IsNullTextInt(txtNobatDay2.Text), "") & _
                            IIf(txtNobatDay3.Text <> "", ", K_NobatKar3 = " & IsNullTextInt(txtNobatDay3.Text), "") & _
                            IIf(txtMab1.Text <> "", ", K_Msd1 = " & Money2Float(txtMab1.Text), "") & _
                            IIf(txtMab2.Text <> "", ", K_Msd2 = " & Money2Float(txtMab2.Text), "") & _
                            IIf(txtMab3.Text <> "", ", K_Msd3 = " & Money2Float(txtMab3.Text), "") & _
                            IIf(txtMab4.Text <> "", ", K_Msd4 = " & Money2Float(txtMab4.Text), "") & _
                            IIf(txtDate1.Text <> "____/__/__", ", K_Date1 = @Date1", "") & _
                            IIf(txtDate2.Text <> "____/__/__", ", K_Date2 = @Date2", "") & _
                            IIf(txtDate3.Text <> "____/__/__", ", K_Date3 = @Date3", "") & _
                            IIf(txtDate4.Text <> "____/__/__", ", K_Date4 = @Date4", "") & _
                            IIf(txtKolMsd.Text <> "", ", K_KolMsd = " & IsNullTextInt(Money2Float(txtKolMsd.Text)), "") & _
                           " Where K_Code = @Code and K_Year = " & GetYear() & " and K_Mon = " & cmbMonth.SelectedIndex & " else " & _
                            " Insert Into Karkrd1 (K_Year, K_Mon, K_Code, K_Karkrd, K_EzafKar, K_ShabKar, K_NobatKar1, K_NobatKar2, K_NobatKar3, K_Msd1, K_Msd2, K_Msd3, K_Msd4, K_Date1, K_Date2, K_Date3, K_Date4, K_KolMsd) " & _
                           " Values (" & GetYear() & "," & cmbMonth.SelectedIndex & ", @Code, " & _
                            IsNullTextInt(txtDay.Text) & ", " & IsNullTextInt(txtEzafKar.Text) & ", " & _
                            IsNullTextInt(txtShabDay.Text) & ", " & IsNullTextInt(txtNobatDay1.Text) & ", " & IsNullTextInt(txtNobatDay2.Text) & ", " & IsNullTextInt(txtNobatDay3.Text) & ", " & _
                            Money2Float(txtMab1.Text) & ", " & Money2Float(txtMab2.Text) & ", " & Money2Float(txtMab3.Text) & ", " & Money2Float(txtMab4.Text) & ", @Date1, @Date2, @Date3, @Date4, " & IsNullTextInt(Money2Float(txtKolMsd.Text)) & ") ", DBEMP)
        ' Both branches of the statement refer to these parameters.
        cmd.Parameters.AddWithValue("@Code", cmbPrson.Text)
        cmd.Parameters.AddWithValue("@Date1", txtDate1.Text)
        cmd.Parameters.AddWithValue("@Date2", txtDate2.Text)
        cmd.Parameters.AddWithValue("@Date3", txtDate3.Text)
        cmd.Parameters.AddWithValue("@Date4", txtDate4.Text)

        Try
            ' Only SqlException is caught here; other exceptions propagate to the caller.
            cmd.ExecuteNonQuery()
        Catch ex As SqlClient.SqlException
            MessageBox.ShowMessage(ex.Message, MessageBox.MessageDlgType.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the total whenever any of the four amounts changes. For example, amounts
    ''' converting to 1000, 2500, 0 and 0 sum to 3500, which Float2Money then formats.
    ''' </summary>
    Private Sub txtMab2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMab4.TextChanged, txtMab3.TextChanged, txtMab2.TextChanged, txtMab1.TextChanged
        txtKolMsd.Text = Float2Money(CDbl(Money2Float(txtMab1.Text)) + CDbl(Money2Float(txtMab2.Text)) + CDbl(Money2Float(txtMab3.Text)) + CDbl(Money2Float(txtMab4.Text)))

    End Sub

    ''' <summary>
    ''' Fills an empty Start1 or End1 with the "__:__" mask before copying both values into the
    ''' column editors. This way the editors always receive a mask rather than an empty value.
    ''' </summary>
    Private Sub colStart1_txtEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colStart1.txtEnter
        If dt.Rows(grd1.CurrentRowIndex).Item("Start1").ToString = "" Then dt.Rows(grd1.CurrentRowIndex).Item("Start1") = "__:__"
        If dt.Rows(grd1.CurrentRowIndex).Item("End1").ToString = "" Then dt.Rows(grd1.CurrentRowIndex).Item("End1") = "__:__"
        colStart1.txt = dt.Rows(grd1.CurrentRowIndex).Item("Start1")
        colEnd1.txt = dt.Rows(grd1.CurrentRowIndex).Item("End1")
        ' Writes back only for a selected row in an editable grid.
        If grd1.CurrentRowIndex = -1 Or grd1.ReadOnly = True Then Exit Sub
        ' A partly typed time still contains "_" and is not stored.
        If InStr(txtStart1.Text, "_") > 0 Then Exit Sub
        dt.Rows(grd1.CurrentRowIndex).Item("Start1") = txtStart1.Text
    End Sub

End Class
