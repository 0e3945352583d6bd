Imports الماس

Public Class dlgStrAvarezMaliat

    Private Sub dlgStrAvarezMaliat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmby As New SqlClient.SqlCommand("SELECT Y_Maliat, Y_Avarez FROM SysYear WHERE Y_Daftar = @Daftar and Y_Year = @Year", DBBase)
        cmby.Parameters.AddWithValue("@Daftar", sysLogin.DaftarCode)
        cmby.Parameters.AddWithValue("@Year", sysLogin.YearMali)
        Dim dr As SqlClient.SqlDataReader = cmby.ExecuteReader

        Try
            ' Cleared first so that a missing row or a null rate, either of which throws below,
            ' leaves the fields empty instead of showing the designer's defaults.
            txtAvarez.Text = ""
            txtMaliat.Text = ""
            dr.Read()
            txtAvarez.Text = dr("Y_Avarez")
            txtMaliat.Text = dr("Y_Maliat")
            dr.Close()
        Catch
            dr.Close()
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Empty fields fall back to 3 and 6 percent; this handler stores nothing.
        If txtAvarez.Text = "" Then txtAvarez.Text = 3
        If txtMaliat.Text = "" Then txtMaliat.Text = 6
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
