''' <summary>
''' Dialog whose OK button returns an OK result, closing it when shown modally.
''' </summary>
Public Class dlgStrGetFMonth
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
