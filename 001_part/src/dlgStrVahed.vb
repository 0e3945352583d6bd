' Provides the add/edit dialog for a two-field code table whose table name, column names, grid,
' DataTable and adapter all belong to the owning strParamtrVorodi form. An empty parent code means
' add mode: the next code is proposed from the table's maximum. A non-empty code means edit mode:
' the fields come from the grid's current row. OK validates the fields, then inserts or updates.
' On success it reloads the parent's DataTable and closes; on failure it keeps the dialog open.
Imports Class_Library
Imports System.Data.SqlClient
Imports الماس

Public Class dlgStrVahed

    Private WithEvents frmParamtr As strParamtrVorodi

    Public Sub New(ByVal Form As strParamtrVorodi)
        MyBase.New()

        frmParamtr = Form
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub dlgStrVahed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty code on the parent means a new record; otherwise the grid's current row is the
        ' one being edited.
        If frmParamtr.code <> "" Then
            txtCode.Text = frmParamtr.grd.CurrentItem(0)
            txtName.Text = frmParamtr.grd.CurrentItem(1)
            Try
                ' The grid may have no third column, so a failed read just leaves the field blank.
                txtMali.Text = frmParamtr.grd.CurrentItem(2)
            Catch ex As Exception
                txtMali.Text = ""
            End Try

            ' In edit mode the code identifies the row and cannot change.
            txtCode.Enabled = False

        Else
            Dim cmd As New SqlClient.SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, DBYear)
            Dim drd As SqlDataReader = cmd.ExecuteReader
            Try
                If drd.Read AndAlso Not IsDBNull(drd.Item(0)) Then
                    ' The next code is the current maximum plus one, e.g. a maximum of 7 proposes
                    ' 8.
                    txtCode.Text = drd.Item(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                ' Leaving the code blank makes CheckInformation ask the user for it.
                txtCode.Text = ""
            Finally
                drd.Close()
            End Try
        End If

        txtCode.MaxLength = 2
        txtName.MaxLength = 8
    End Sub

    ''' <summary>
    ''' Returns True only when code and title are both filled; otherwise it focuses the first empty
    ''' box.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            txtCode.Focus()
        ElseIf txtName.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText), MessageBox.MessageDlgType.Information)
            txtName.Focus()

        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CheckInformation() = False Then Exit Sub

        If frmParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If

        Me.Close()
    End Sub

    Private Function AddRecord() As Boolean
        Try
            Dim strCom As String
            ' The positional VALUES list assumes the table has exactly three columns, ordered
            ' code, name, mali.
            strCom = "Insert Into " & frmParamtr.tblName & " values ( @Code, @Name, @Mali )"
            Dim cmd As New SqlCommand(strCom, DBYear)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.Parameters.AddWithValue("@Mali", txtMali.Text)
            cmd.ExecuteNonQuery()

            ' Clearing before Fill stops the reload from adding duplicate rows to the parent's
            ' DataTable.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            ' SQL Server error 2627 is a unique or primary key violation.
            If ex.Number = 2627 Then
                MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", MessageBox.MessageDlgType.Information)
                txtCode.Focus()
            Else
                MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Information)
            End If
            Return False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try
            Dim strCom As String
            ' Only the name column comes from the parent; V_Mali is fixed.
            strCom = "Update " & frmParamtr.tblName & " Set " & _
                    frmParamtr.fldName & " = @Name,V_Mali = @Mali" & _
                    " Where " & frmParamtr.fldCode & " = @Code"
            Dim cmd As New SqlCommand(strCom, DBYear)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.Parameters.AddWithValue("@Mali", txtMali.Text)
            ' The key is the parent's original code, not the disabled text box.
            cmd.Parameters.AddWithValue("@Code", frmParamtr.code)
            cmd.ExecuteNonQuery()

            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            If ex.Number = 2627 Then
                MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", MessageBox.MessageDlgType.Information)
                txtName.Focus()
            Else
                MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Information)
            End If
            Return False
        End Try
    End Function
End Class
