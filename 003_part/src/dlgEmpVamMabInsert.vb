''' <summary>
''' Dialog whose OK button closes it only after a date and an amount pass CheckInformation, with
''' failures reported one at a time.
''' </summary>
Public Class dlgEmpVamMabInsert
    Private Function CheckInformation() As Boolean
        ' An underscore means the masked date still has unfilled positions, and "/00" catches a
        ' zero month or day, so 1400/00/15 is rejected.
        If InStr(txtDate.Text, "_") > 0 Or InStr(txtDate.Text, "/00") > 0 Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("تاریخ وام"), Class_Library.MessageBox.MessageDlgType.Information)
            txtDate.Focus()
        ElseIf txtMab.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("مبلغ قسط وام"), Class_Library.MessageBox.MessageDlgType.Information)
            txtMab.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
