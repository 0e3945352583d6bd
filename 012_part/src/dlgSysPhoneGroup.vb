' Dialog that closes with an OK result only when the name box has text; pressing Escape closes it
' without setting that result.
Imports Class_Library.MessageBox

Public Class dlgSysPhoneGroup

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty name shows a message, refocuses the box and keeps the dialog open.
        If txtName.Text = "" Then
            ShowMessage(".نام را وارد نماييد", MessageDlgType.Information)
            txtName.Focus()
        Else
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub dlgPhoneGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

End Class
