' Marks one personnel record inactive after the user confirms. The user picks the person from the
' dlgEmpMenuCode popup or types a code, which is then looked up in Personly to fill the name.
' txtPCode.Tag holds the last code that resolved, so unchanged codes are not queried again. On OK
' the update runs in a transaction on clsGeneralModule.DBEMP, and then the owning empParamtr form
' is refreshed.
Imports System.Data.SqlClient
Imports الماس

Public Class dlgEmpEnfsal

    Private WithEvents frmParamtr As empParamtr
    Public Sub New(ByVal Form As empParamtr)
        frmParamtr = Form
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The name box is filled only when a code resolves, so an empty name means the typed code
    ''' matched no row. The early exits leave the default False.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If txtPCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد پرسنل"), Class_Library.MessageBox.MessageDlgType.OK)
            txtPCode.Focus()
            Exit Function
        ElseIf txtPName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.NotValidX("کد پرسنل"), Class_Library.MessageBox.MessageDlgType.OK)
            txtPName.Focus()
            Exit Function
        Else
            Return (True)
        End If

        Return (False)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not CheckInformation() Then Exit Sub

        If Class_Library.MessageBox.ShowMessage("آیا مایل به انفصال '" & txtPName.Text & "'  با شماره پرسنلی " & txtPCode.Text & " می باشید؟", Class_Library.MessageBox.MessageDlgType.Question) = DialogResult.OK Then

            Dim Command As New SqlCommand("", clsGeneralModule.DBEMP)
            Dim Transaction As SqlClient.SqlTransaction = clsGeneralModule.DBEMP.BeginTransaction
            Command.Transaction = Transaction

            Try

                ' The old code is copied to P_LastCode and P_Code becomes a random number rounded
                ' to tens. For example, 0.1234567891234 × 100000000000 gives 12345678912.34, which
                ' rounds to 12345678910. After this, the old code no longer matches the row.
                Command.CommandText = "Update Personly Set P_Active = 0, P_LastCode = @Code, P_Code = ROUND(RAND() * 100000000000, -1) Where P_Code = @Code"
                Command.Parameters.AddWithValue("@Code", txtPCode.Text)
                Command.ExecuteNonQuery()
                Transaction.Commit()

                ' The parent list is reloaded only after a successful commit.
                frmParamtr.btnRefresh_Click()
                Me.Close()
            Catch ex As SqlException
                Transaction.Rollback()
                Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.OK)
            Finally
                Transaction.Dispose()

            End Try
        End If

    End Sub


#Region "frmPrsMenu"
    Private WithEvents PopupPerson As dlgEmpMenuCode
    Private Sub txtPCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCode.DropDown
        PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, txtPCode)
    End Sub
    Private Sub PopupPerson_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
        ' An empty title means nothing was chosen, so the current entries stay as they are.
        If PopupPerson.returnTitle <> "" Then
            txtPCode.Text = PopupPerson.returnCode
            txtPCode.Tag = PopupPerson.returnCode
            txtPName.Text = PopupPerson.returnTitle

        End If
        PopupPerson.Dispose()

    End Sub

    Private Sub txtPCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCode.Leave
        If txtPCode.Text = "" Then
            txtPCode.Tag = ""
            txtPName.Text = ""
            Exit Sub
        End If
        ' Tag matching the text means this code was already resolved, so the query is skipped.
        If txtPCode.Text <> txtPCode.Tag Then
            Dim DBReader As SqlDataReader, DBCommand As New SqlCommand("SELECT P_Code AS Code, P_Name AS Title FROM Personly WHERE P_Code = @Code", clsGeneralModule.DBEMP)
            DBCommand.Parameters.AddWithValue("@Code", txtPCode.Text)
            DBReader = DBCommand.ExecuteReader
            Try
                txtPName.Text = ""
                txtPCode.Tag = ""
                ' If no row is found, reading a column throws and the empty catch swallows it. The
                ' name and Tag then stay blank, so CheckInformation rejects the code.
                DBReader.Read()
                txtPName.Text = DBReader("Title")
                txtPCode.Tag = DBReader("Code")

            Catch
            End Try
            DBReader.Close()
        End If

    End Sub
#End Region

End Class
