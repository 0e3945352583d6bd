' Posts an accounting voucher for the current bill (bar) and edits the commission field of the
' same form. The export handler runs every database step on DBYear inside one SqlTransaction. A
' stored command first reserves the voucher number and its starting row. The handler then reads
' the warehouse's account codes and inserts balanced debit/credit rows: one pair for the purchase
' and one pair for each named buyer row in dtOutput. It commits only after all inserts succeed.
' The commission key handler swaps typing for a dialog and then recalculates the form totals.
Imports Class_Library
Imports Component_Library
Imports System.Data.SqlClient
Imports System.Windows
Imports System.Web
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Math
Imports الماس
Imports انبار

Partial Public Class barInputOutput
    Inherits clsForm

#Region "Sanad"
    Enum Type
        [New]
        Edit
        Show
    End Enum

    Private Sub btnSanad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSanad.Click, btnSanadSafi.Click
        ' Blank amount cells in the first input row become 0 so later reads and calculations do
        ' not meet empty values.
        If dtInput.Rows(0)("Mab").ToString = "" Then dtInput.Rows(0)("Mab") = 0
        If dtInput.Rows(0)("Sum").ToString = "" Then dtInput.Rows(0)("Sum") = 0

        ' A closed year or a user without add permission stops the handler before any transaction
        ' is opened.
        If IsClosedYear() Then Exit Sub
        If Not sysAccess.U_ADD Then Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Information) : Exit Sub
        Dim cmdExport As New SqlCommand("", DBYear)
        ' One transaction covers the voucher header, the account lookup, every SanadITM row and
        ' the bar1 update, so a failure leaves none of them written.
        Dim tran As SqlTransaction = DBYear.BeginTransaction()
        cmdExport.Transaction = tran


        Try

            '---------[Export Sanad]------------
            cmdExportSanad.Transaction = tran
            Dim ID As String
            Dim B_Sanad, B_Radif As Integer
            With cmdExportSanad
                .Parameters("@B_Bar").Value = txtNo.Text
                .Parameters("@B_Anbar").Value = txtAnbar.Text
                .Parameters("@B_Date").Value = txtDate.Text
                .Parameters("@B_Markz").Value = sysLogin.MarkzCode
                .Parameters("@B_User").Value = sysLogin.UserID
                .Parameters("@SanadForMarkz").Value = Prn_Msg.rowAcc("PM_F5")
                .ExecuteNonQuery()
                ' After execution the first parameter holds a string. Its last four characters are
                ' the starting row and the rest is the voucher number. For example, "3120005"
                ' gives B_Sanad 312 and B_Radif 5, so the value needs at least four characters.
                ID = .Parameters(0).Value
                B_Sanad = ID.Substring(0, ID.Length - 4)
                B_Radif = ID.Substring(ID.Length - 4, 4)
            End With

            '--------Accounting-------------
            cmdExport.CommandText = ""

            Dim da As New SqlDataAdapter("Select A_Acc1, A_Acc2, A_Acc10 From Anbar Where A_Code = @A_Code", DBYear)
            da.SelectCommand.Parameters.AddWithValue("@A_Code", txtAnbar.Text)

            ' While a local transaction is pending on DBYear, every command on it must carry that
            ' transaction, or ADO.NET rejects the command.
            da.SelectCommand.Transaction = tran
            Dim dtAcc As New DataTable()
            da.Fill(dtAcc)

            ' The commission account is demanded only when a commission amount was entered; with
            ' zero commission a blank A_Acc2 is accepted.
            If txtKomiceon.ValueOfMoney <> 0 Then
                Dim AccKomiceon As String = If(dtAcc.Rows.Count = 0, "", dtAcc.Rows(0)("A_Acc2").ToString)
                If AccKomiceon = "" Then
                    Class_Library.MessageBox.ShowMessage(".لطفا کد حسابداری کمیسیون خرید را در فرم مشخصات انبار، مشخص نمایید", Class_Library.MessageBox.MessageDlgType.Information)
                    tran.Rollback()
                    tran.Dispose()
                    Exit Sub
                End If

            End If

            ' If no warehouse row matches txtAnbar, both codes are empty, so the sales-account
            ' check below cancels the export.
            Dim AccAnbar As String = If(dtAcc.Rows.Count = 0, "", dtAcc.Rows(0)("A_Acc1").ToString)
            Dim AccFrosh As String = If(dtAcc.Rows.Count = 0, "", dtAcc.Rows(0)("A_Acc10").ToString)

            If AccFrosh = "" Then
                Class_Library.MessageBox.ShowMessage(".لطفا کد حسابداری فروش را در فرم مشخصات انبار، مشخص نمایید", Class_Library.MessageBox.MessageDlgType.Information)
                tran.Rollback()
                tran.Dispose()
                Exit Sub
            End If

            Dim SandoghMojodType As String

            Dim INSERT As String
            INSERT &= "Insert Into SanadITM(S_Sanad, Radif, Acc, Sharh, Bed, Bes, B_Bar) Values "

            SandoghMojodType = "خرید " & dtInput.Rows(0)("Num2") & " " & dtInput.Rows(0)("vahed").ToString & " " & dtInput.Rows(0)("KalaName").ToString & " به مبلغ " & lblMab.Text & " از " & txtPrsnName.Text & "-بارنامه " & txtBarnameh.Text
            ' A description longer than 250 characters is cut to 247 characters plus "...",
            ' exactly 250.
            If SandoghMojodType.Length > 250 Then SandoghMojodType = SandoghMojodType.Substring(0, 247) & "..."
            cmdExport.CommandText &= INSERT & "(@B_Sanad, @Radif1, @Acc1, @Sharh1, @Bed1, 0, @B_Bar); "
            cmdExport.Parameters.AddWithValue("@B_Sanad", B_Sanad)
            cmdExport.Parameters.AddWithValue("@Radif1", B_Radif)
            cmdExport.Parameters.AddWithValue("@Acc1", AccAnbar)
            cmdExport.Parameters.AddWithValue("@Sharh1", SandoghMojodType)
            ' The first pair debits the warehouse account and credits the supplier account in
            ' txtPrsn.Tag with the same net input amount, so the pair balances.
            cmdExport.Parameters.AddWithValue("@Bed1", Money2Int(lblInputSafi.Text))
            cmdExport.Parameters.AddWithValue("@B_Bar", txtNo.Text)
            B_Radif += 1

            SandoghMojodType = txtPrsnName.Text & " - بابت بارنامه " & txtBarnameh.Text
            With cmdExport
                ' The same batch stamps the new voucher number onto this bill in bar1.
                .CommandText &= INSERT & "(@B_Sanad, @Radif2, @Acc2, @Sharh2, 0, @Bes2, @B_Bar); " & _
                               "Update bar1 Set B_Sanad = @B_Sanad Where B_No = @B_Bar"
                .Parameters.AddWithValue("@Radif2", B_Radif)
                .Parameters.AddWithValue("@Acc2", Convert.ToString(txtPrsn.Tag))
                .Parameters.AddWithValue("@Sharh2", SandoghMojodType)
                .Parameters.AddWithValue("@Bes2", Money2Int(lblInputSafi.Text))

                .ExecuteNonQuery()
                Dim obj As Object

                For Each obj In dtOutput.Rows
                    ' Output rows without a buyer name are skipped and use no row numbers.
                    If obj("MName").ToString = "" Then Continue For
                    ' Row numbers run on without gaps. With a start of 5, the purchase pair uses 5
                    ' and 6, the first buyer uses 7 and 8, and the next buyer uses 9 and 10.
                    B_Radif += 1
                    SandoghMojodType = "فروش " & obj("Num2").ToString & " " & dtInput.Rows(0)("vahed") & " " & dtInput.Rows(0)("KalaName").ToString & " به مبلغ " & obj("Mab").ToString & " به " & obj("MName") & " - بارنامه " & txtBarnameh.Text
                    If SandoghMojodType.Length > 250 Then SandoghMojodType = SandoghMojodType.Substring(0, 247) & "..."
                    .CommandText = "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes, B_Bar) values(@B_Sanad, @Radif, @Acc, @Sharh, @Sum, 0, @B_Bar);" & _
                    "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes, B_Bar) values(@B_Sanad, @RadifFrosh, @AccFrosh, @Sharh, 0, @Sum, @B_Bar)"
                    ' Clearing is needed because @B_Sanad and @B_Bar were already added for the
                    ' first batch, and adding the same names again would duplicate them.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@B_Sanad", B_Sanad)
                    .Parameters.AddWithValue("@B_Bar", txtNo.Text)
                    .Parameters.AddWithValue("@Radif", B_Radif)
                    .Parameters.AddWithValue("@RadifFrosh", B_Radif + 1)
                    .Parameters.AddWithValue("@Acc", Convert.ToString(obj("MAcc")))
                    .Parameters.AddWithValue("@AccFrosh", AccFrosh)
                    .Parameters.AddWithValue("@Sharh", SandoghMojodType)
                    .Parameters.AddWithValue("@Sum", Money2Int(obj("Sum")))
                    B_Radif += 1
                    .ExecuteNonQuery()
                Next

            End With

            ' Commit happens only after every buyer pair has been inserted.
            tran.Commit()

            ' An empty txtSanad means this is the first export, so a message box is shown as well
            ' as the balloon; otherwise only the change balloon appears.
            If txtSanad.Text = "" Then
                MsgBox(".سند حسابداری با شماره " & B_Sanad & " ثبت شد", MsgBoxStyle.Information, "اطلاع")
                frmMain.NotifyIcon1.ShowBalloonTip(50, "اطلاع", ".سند حسابداری با شماره " & B_Sanad & " ثبت شد", ToolTipIcon.Info)
            Else
                frmMain.NotifyIcon1.ShowBalloonTip(50, "اطلاع", ".تغییرات سند حسابداری " & B_Sanad & " ثبت شد", ToolTipIcon.Info)
            End If

            txtSanad.Text = B_Sanad
            EnabledForm()

        Catch ex As SqlException
            ' Only SqlException is reported here; the uncommitted transaction is rolled back when
            ' it is disposed in Finally.
            MsgBox(ex.Number & ":" & ex.Message)
        Finally
            tran.Dispose()
        End Try

    End Sub

    Private Sub txtKomiceon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKomiceon.KeyPress
        ' Enter and read-only state let the key through unchanged. Any other key is swallowed and
        ' opens the value dialog instead.
        If txtKomiceon.ReadOnly Or Asc(e.KeyChar) = Keys.Enter Then Exit Sub
        e.Handled = True
        Dim f As New dlgStrInputValue(dlgStrInputValue.Type.Porsant)
        ' Tag 0 marks a fixed amount; any other Tag value holds the percentage used to compute the
        ' text.
        f.rdbFix.Checked = IIf(txtKomiceon.Tag = 0, True, False)
        If txtKomiceon.Tag = 0 Then
            f.txtFix.Text = Int2Money(txtKomiceon.Text)
        Else
            f.txtDarsad.Text = Round(CDbl(txtKomiceon.Tag), 1)
        End If

        f.ShowDialog()

        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            txtKomiceon.Tag = IIf(f.rdbFix.Checked, 0, f.txtDarsad.Text)
            If txtKomiceon.Tag = 0 Then
                txtKomiceon.Text = f.txtFix.Text
            Else
                ' A percentage is applied to lblSumMab and truncated, so 2.5 percent of 1000000
                ' gives 25000.
                txtKomiceon.Text = Int2Money(Int(f.txtDarsad.Text * lblSumMab.Text / 100))
            End If
        End If
        ' Totals are recalculated even when the dialog is cancelled.
        CalcSum(Nothing, Nothing)
    End Sub

#End Region


End Class
