' A modal dialog that adds or edits one code/name row in a lookup table, taking the table and
' column names from the owning strParamtrVorodi form. An empty code on that form selects add mode,
' where the next code is suggested from the table's current maximum. Otherwise the grid's current
' row fills the fields and the code box is locked. On OK the input is checked, an insert or update
' runs on the DBYear connection, and the owner's dt is cleared and refilled through its sda so its
' grid shows the change.
Imports System.Data.SqlClient
Public Class dlgStrParamtr
    Inherits System.Windows.Forms.Form

    Private WithEvents frmParamtr As strParamtrVorodi
    Public Sub New(ByVal Form As strParamtrVorodi)
        MyBase.New()
        frmParamtr = Form
        InitializeComponent()
    End Sub

    Private Sub dlgStrParamtr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Edit mode reads columns 0 and 1 of the grid's current item, so the grid must already be
        ' on the row being edited.
        If frmParamtr.code <> "" Then
            txtCode.Text = frmParamtr.grd.CurrentItem(0)
            txtName.Text = frmParamtr.grd.CurrentItem(1)
            txtCode.Enabled = False
        Else
            Dim cmd As New SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, الماس.clsGeneralModule.DBYear)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Try
                If dr.Read = True AndAlso Not IsDBNull(dr(0)) Then
                    ' For example, a maximum of 41 suggests 42, and an empty table, whose maximum
                    ' is null, suggests 1. Any error while reading leaves the box blank for the
                    ' user to fill.
                    txtCode.Text = dr(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                txtCode.Text = ""
            Finally
                dr.Close()
            End Try
        End If
        ' Length caps apply only to these four frmName values; any other value keeps the boxes'
        ' existing limits.
        Select Case frmParamtr.fName
            Case strParamtrVorodi.frmName.فروشنده
                txtCode.MaxLength = 3
                txtName.MaxLength = 30
            Case strParamtrVorodi.frmName.انبار
                txtCode.MaxLength = 2
                txtName.MaxLength = 20
            Case strParamtrVorodi.frmName.کالا_مشتری
                txtCode.MaxLength = 2
                txtName.MaxLength = 8
            Case strParamtrVorodi.frmName.تخفیف
                txtCode.MaxLength = 3
                txtName.MaxLength = 40
        End Select

    End Sub

    ''' <summary>
    ''' Only the first empty field is reported and focused; True means both boxes have text.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Error)
            txtCode.Focus()
        ElseIf txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Error)
            txtName.Focus()
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CheckInformation() = False Then Exit Sub
        ' Uses the same empty-code test as Load, so the mode chosen there decides insert or update
        ' here.
        If frmParamtr.code = "" Then
            If AddRecord() = False Then
                Exit Sub
            End If
        Else
            If EditRecord() = False Then
                Exit Sub
            End If
        End If
        Me.Close()
    End Sub


    Private Function AddRecord() As Boolean
        Try
            ' The insert has no column list, so the table's columns must be exactly code then
            ' name, in that order.
            Dim cmd As New SqlCommand("Insert Into " & frmParamtr.tblName & " values ( @Code, @Name )", الماس.clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            Select Case ex.Number
                ' SQL Server error 2627 is a unique-key violation. Returning False keeps the
                ' dialog open for correction.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Error)
                    txtCode.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try
            Dim cmd As New SqlCommand("Update " & frmParamtr.tblName & " Set " & frmParamtr.fldName & " = @Name Where " & frmParamtr.fldCode & " = @Code", الماس.clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            ' The key comes from the owner's stored code rather than txtCode, so only the name can
            ' change.
            cmd.Parameters.AddWithValue("@Code", frmParamtr.code)
            cmd.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            Select Case ex.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Error)
                    txtName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Error)
            End Select
            Return False
        End Try
    End Function
End Class
