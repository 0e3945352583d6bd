Imports الماس

''' <summary>
''' ریز چکهای یک روز از گزارش مدیریت چکها: چکهای در جریان وصول و در جریان پرداخت که سررسید آنها
''' DateCheck است. misManageCheck پیش از Show مقدار DayCheck (روز و تاریخ) و DateCheck را می دهد.
''' </summary>
Public Class dlgManageCheck

    Private dtCheck As New DataTable("dtCheck")

    Public Property DayCheck() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property

    Public Property DateCheck() As Object

    Private Sub dlgManageCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kinds 1 and 6 are the ones acc_ManageCheck counts for the day.
        Dim da As New SqlClient.SqlDataAdapter("Select C_Check As 'شماره چک', Case C_Kind When 1 Then 'در جریان وصول' When 6 Then 'درجریان پرداخت' End As 'وضعیت چک', " & _
                                               "C_Mab As 'مبلغ', C_Name As 'نام', C_Bank + ' ' + C_Shobeh As 'بانک و شعبه', C_Hesab As 'کد حساب' " & _
                                               "From [Check] Where C_Kind In (1, 6) and C_DateC = @Date Order By C_Kind, C_Check", clsGeneralModule.DBYear)
        da.SelectCommand.Parameters.AddWithValue("@Date", Trim(CStr(IIf(DateCheck Is Nothing, "", DateCheck))))
        Try
            dtCheck.Clear()
            da.Fill(dtCheck)
        Catch ex As Exception
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
        End Try
        grdCheck.DataSource = dtCheck
        lblCount.Text = "تعداد: " & dtCheck.Rows.Count
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
