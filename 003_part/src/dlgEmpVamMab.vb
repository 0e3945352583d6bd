''' <summary>
''' Dialog that only closes with OK once txtMab is non-empty; btnOK_Click calls CheckInformation,
''' which shows an information message and moves focus to the empty box instead.
''' </summary>
Public Class dlgEmpVamMab
    Private Function CheckInformation() As Boolean
        If txtMab.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("مبلغ وام"), Class_Library.MessageBox.MessageDlgType.Information)
            txtMab.Focus()
        Else
            Return True
        End If
        ' This is reached only from the message branch, so an empty box keeps the dialog open.
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
