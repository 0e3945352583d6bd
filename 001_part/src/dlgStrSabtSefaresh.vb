' Records the kind, date and received count for one order line in Sefaresh2 through the DBYear
' connection. The caller sets no and radif to select the row, and num to the ordered quantity,
' before showing the dialog. A successful update closes it with OK, while a database error shows
' its message and keeps it open.
Imports System.Data.SqlClient
Imports الماس
Public Class dlgStrSabtSefaresh
    Public no, radif, num As Int32
    Private Sub dlgStrSabtSefaresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Me.Text & no.ToString
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' For kind index 2, a date containing an underscore or "0000" counts as incomplete.
        If cmbKind.SelectedIndex = 2 AndAlso (InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "0000") > 0) Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تاریخ رسید"), Class_Library.MessageBox.MessageDlgType.Error)
            txtDate.Focus()
        ElseIf cmbKind.SelectedIndex = 2 AndAlso txtNum2.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("تعداد دریافت شده"), Class_Library.MessageBox.MessageDlgType.Error)
            txtNum2.Focus()
        ElseIf Not txtNum2.Text = "" AndAlso CDbl(txtNum2.Text) < num AndAlso Class_Library.MessageBox.ShowMessage("تعداد وارد شده از مقدار سفارش کمتر است. آیا مایل به ادامه کار هستید؟", Class_Library.MessageBox.MessageDlgType.Question) = Windows.Forms.DialogResult.Cancel Then
            txtNum2.Focus()
        Else
            Try
                ' S2_Num2 is set only when a count was entered, so an empty box leaves the stored
                ' count unchanged.
                Dim cmd As New SqlCommand("Update Sefaresh2 Set S2_DateR = @DateR, S2_Kind = " & cmbKind.SelectedIndex & IIf(txtNum2.Text = "", "", ", S2_Num2 = @Num2") & " Where S2_No = " & no & " and S2_Radif = " & radif, DBYear)
                cmd.Parameters.AddWithValue("@DateR", txtDate.Text)
                If txtNum2.Text <> "" Then cmd.Parameters.AddWithValue("@Num2", CDbl(txtNum2.Text))
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
                Exit Sub
            End Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub txtDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub
End Class
