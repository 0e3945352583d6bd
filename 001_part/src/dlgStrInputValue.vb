' A dialog that collects a percentage or fixed value, or a single amount in Porsant mode. On load,
' outside Porsant mode, if both boxes are empty it fills them from the KAFactor row matching
' codeAK. The radio buttons enable one box at a time, and OK turns blanks into 0 before closing
' with OK.
Imports Component_Library
Imports System.Data.SqlClient
Public Class dlgStrInputValue
    Public codeAK As String
    Private cStatus As Type
    Sub New(ByVal status As Type)

        cStatus = status
        ' این اجرا برای طرح طراح فرم‌های ویندوز مورد نیاز است.
        InitializeComponent()
        ' در بخش Initialize هر کدی را بعد از اجرای تابع زیر اضافه کنید.

    End Sub
    Public Enum Type
        Ezafat = 0
        Kosorat = 1
        Porsant = 2
    End Enum
    Private Sub dlgStrInputValue_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If cStatus = Type.Ezafat Then
            Me.Text = "انتخاب مقدار اضافه"
            Me.lbl.Text = "اضافه شود:"
        ElseIf cStatus = Type.Porsant Then
            Me.Text = "انتخاب مقدار پورسانت"
            Me.grpKalaInfo.Text = ""
            Me.lbl.Text = "مبلغ پورسانت:"
            Me.lbl.Left = 165
            Exit Sub
        End If
        ' Values the caller filled in beforehand are kept, not overwritten.
        If txtDarsad.Text = "" And txtFix.Text = "" Then
            Dim oCmd As New SqlCommand("Select KA_Darsad, KA_Sabet From KAFactor Where KA_Factor = @Factor", الماس.clsGeneralModule.DBYear)
            oCmd.Parameters.AddWithValue("@Factor", codeAK)
            Dim oReader As SqlDataReader
            Try
                oReader = oCmd.ExecuteReader
                oReader.Read()
                txtDarsad.Text = oReader(0)
                txtFix.Text = oReader(1)
            Catch ex As Exception

            Finally
                If oReader IsNot Nothing Then oReader.Close()
            End Try
            ' A stored zero is shown as an empty box.
            If txtDarsad.Text = "0" Then txtDarsad.Text = ""
            If txtFix.Text = "0" Then txtFix.Text = ""
        End If
    End Sub
    Private Sub rdb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbDarsad.CheckedChanged, rdbFix.CheckedChanged
        txtFix.Enabled = rdbFix.Checked
        txtDarsad.Enabled = rdbDarsad.Checked
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtFix.Text = "" Then
            ' Blank boxes become "0", so the caller always reads numeric text.
            txtFix.Text = 0
        End If
        If txtDarsad.Text = "" Then
            txtDarsad.Text = 0
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
