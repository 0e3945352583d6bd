' A modal dialog adds a row to the GorohT table or renames an existing one, using the DBYear
' connection. The owning strTshKala form is passed to the constructor. On Load, if that form's
' code is not empty, the dialog copies the current grid row into its fields and CodeGrpKala, which
' switches it to edit mode. OK validates both fields, then inserts if CodeGrpKala is still -1 and
' updates otherwise, and closes with DialogResult.OK only if the statement succeeds.
Imports System.Data.SqlClient
Imports Class_Library
Imports Component_Library
Imports الماس

Public Class dlgStrGrpTashaboh

    ''' <summary>
    ''' -1 means add mode. Load replaces it with the selected row's code, which sends btnOk to
    ''' UPDATE_GRPKALA.
    ''' </summary>
    Public CodeGrpKala As Integer = -1
    Private frmTshKala As strTshKala

    Public Sub New(ByVal Form As strTshKala)

        frmTshKala = Form

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' A failed check or SQL error exits before DialogResult is set, so the dialog stays open
        ' with the entered text.
        If CheckInformation() = False Then Exit Sub

        If CodeGrpKala = -1 Then
            If INSERT_GRPKALA() = False Then Exit Sub
        Else
            If UPDATE_GRPKALA() = False Then Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Function INSERT_GRPKALA()
        Try
            Dim cmd As New SqlCommand
            cmd.Connection = DBYear

            ' Without a column list, the values must match GorohT's columns in order: code first,
            ' then name.
            cmd.CommandText = "INSERT INTO GorohT VALUES (@Code, @Name)"
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.ExecuteNonQuery()
            Return True
        Catch sqlErr As SqlClient.SqlException
            ' SQL Server error 2627 is a primary key or unique constraint violation, so the code
            ' already exists. Any other SQL error shows its message and returns False, and the dialog
            ' stays open.
            If sqlErr.Number = 2627 Then
                MessageBox.ShowMessage("!کد وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)
                txtCode.Focus()
            Else
                MessageBox.ShowMessage(sqlErr.Message, MessageBox.MessageDlgType.Information)
            End If
            Return False
        End Try
    End Function

    Private Function UPDATE_GRPKALA()
        Try
            Dim cmd As New SqlCommand
            cmd.Connection = DBYear
            ' Only the name changes. The row is found by CodeGrpKala, not by txtCode.
            cmd.CommandText = "UPDATE GorohT SET T_Name = @Name" _
                               & " WHERE T_Code = @Code"
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.Parameters.AddWithValue("@Code", CStr(CodeGrpKala))
            cmd.ExecuteNonQuery()
            Return True
        Catch sqlErr As SqlClient.SqlException
            If sqlErr.Number = 2627 Then
                MessageBox.ShowMessage("!کد وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)

            Else
                MessageBox.ShowMessage(sqlErr.Message, MessageBox.MessageDlgType.Information)
            End If
            Return False
        End Try
    End Function

    Private Function CheckInformation() As Boolean
        ' Checks run in order, so an empty code is reported and focused before an empty name.
        ' Whitespace-only text passes.
        If txtCode.Text = "" Then
            MessageBox.ShowMessage(".كد تشابه كالا را وارد نمایید", MessageBox.MessageDlgType.Information)
            txtCode.Focus()
            Return False
        ElseIf txtName.Text = "" Then
            MessageBox.ShowMessage(".عنوان تشابه كالا را وارد نمایید", MessageBox.MessageDlgType.Information)
            txtName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape closes the dialog without setting DialogResult, the same as Cancel.
    ''' </summary>
    Private Sub frmAddGrphsb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub dlgKalaGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cell 0 of the current row is the code and cell 1 the name. Disabling txtCode keeps the
        ' key that UPDATE_GRPKALA matches on.
        If frmTshKala.code <> "" Then
            CodeGrpKala = frmTshKala.grdTsh.CurrentItem(0)
            txtCode.Text = frmTshKala.grdTsh.CurrentItem(0)
            txtName.Text = frmTshKala.grdTsh.CurrentItem(1)
            txtCode.Enabled = False
            txtName.Focus()
        End If
    End Sub
End Class
