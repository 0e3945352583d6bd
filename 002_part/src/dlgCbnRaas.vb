''' <summary>
''' Closes the form when OK is clicked; the handler sets no result.
''' </summary>
Public Class dlgCbnRaas

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
