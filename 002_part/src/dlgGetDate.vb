''' <summary>
''' Returns OK and closes only when the date text has no underscore; otherwise the dialog stays
''' open.
''' </summary>
Public Class dlgGetDate
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If InStr(txtDate.Text, "_") = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
