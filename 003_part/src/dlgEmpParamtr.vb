' Adds or edits one row of a code/name lookup table chosen by the owning empParamtr form, which
' supplies the table and column names, the current grid row and the data table with its adapter.
' On load the dialog either copies the current grid row for editing, when the form's code is
' non-empty, or proposes the next code. For the Mamoriat and Bank tables it also shows a third
' field. OK validates the two boxes, inserts or updates through DBEMP, and refills the form's data
' table before closing.
Imports System.Data.SqlClient
Imports الماس

Public Class dlgEmpParamtr
    Private WithEvents frmParamtr As empParamtr

    ''' <summary>
    ''' The owning form is kept so Load and the save methods can read its tblName, fldCode, fldName,
    ''' code and grid.
    ''' </summary>
    Sub New(ByVal Form As empParamtr)
        frmParamtr = Form
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub dlgEmpParamtr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cmdd As SqlCommand
        Dim DRed As SqlDataReader

        ' A non-empty code means edit mode. Columns 0 and 1 of the current row are the code and
        ' the name. The code box is locked because EditRecord matches the row by the form's
        ' original code.
        If frmParamtr.code <> "" Then
            txtCode.Text = frmParamtr.grd.CurrentItem(0)
            txtName.Text = frmParamtr.grd.CurrentItem(1)
            txtCode.Enabled = False
        Else
            ' Add mode proposes the maximum code plus one, so existing codes 1 to 7 give 8. Any
            ' failure while reading or adding falls back to 1. The reader is closed in Finally in
            ' every case, so DBEMP is free for later commands.
            Cmdd = New SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, DBEMP)
            DRed = Cmdd.ExecuteReader
            Try
                If DRed.Read Then
                    txtCode.Text = DRed.Item(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                txtCode.Text = 1
            Finally
                DRed.Close()
            End Try
        End If
        ' Only these two tables use txtMab. AddRecord and EditRecord check whether it is visible
        ' before sending @Mab.
        Select Case frmParamtr.tblName
            Case "Mamoriat", "Bank"
                txtMab.Visible = True
                lblMab.Visible = True
                If frmParamtr.tblName = "Bank" Then
                    ' For Bank the field is free text of up to 15 characters. For Mamoriat it
                    ' becomes numeric, with KindVahed.K_Float decimals, when that setting is not
                    ' its default.
                    txtMab.MaskType = Component_Library.MaskTextBox.Type.None
                    txtMab.MaxLength = 15
                    lblMab.Text = "کد شعبه"
                Else
                    If KindVahed.K_Float <> Nothing Then
                        txtMab.MaskType = Component_Library.MaskTextBox.Type.Numeric
                        txtMab.MaxFloatLength = KindVahed.K_Float
                    End If
                End If
                If frmParamtr.code <> "" Then
                    ' In edit mode, column 2 of the current row fills the third field.
                    txtMab.Text = frmParamtr.grd.CurrentItem(2).ToString
                End If
        End Select
    End Sub

#Region "Check OK Button And Insert Row"
    ''' <summary>
    ''' Checks the code before the name. On the first empty box it shows a message, focuses that box
    ''' and returns the default False.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Information)
            txtCode.Focus()
            Exit Function
        ElseIf txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Information)
            txtName.Focus()
            Exit Function
        End If

        Return True

    End Function
    ''' <summary>
    ''' The dialog closes only when validation and the save both succeed. Otherwise it stays open
    ''' with the entered values.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CheckInformation() Then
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
        End If
    End Sub


    Private Function AddRecord() As Boolean
        Dim Cmd As SqlCommand

        Try

            ' No column list is given, so values follow table column order. At most one @Mab is
            ' appended, because the two table names differ.
            Cmd = New SqlCommand("Insert Into " & frmParamtr.tblName & " values" & _
                                 " ( @Code, @Name" & _
                                 IIf(txtMab.Visible = True And frmParamtr.tblName = "Mamoriat", ", @Mab", "") & _
                                 IIf(txtMab.Visible = True And frmParamtr.tblName = "Bank", ", @Mab", "") & " )", _
                                 DBEMP)
            Cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            Cmd.Parameters.AddWithValue("@Name", txtName.Text)
            If txtMab.Visible = True And frmParamtr.tblName = "Mamoriat" Then
                ' Mamoriat stores the numeric ValueOfMoney, while Bank stores the raw text.
                Cmd.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            ElseIf txtMab.Visible = True And frmParamtr.tblName = "Bank" Then
                Cmd.Parameters.AddWithValue("@Mab", txtMab.Text)
            End If
            Cmd.ExecuteNonQuery()


            ' Clearing and refilling the owner's data table refreshes its grid with the saved row.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)

            Return True

        Catch ex As SqlException

            Select Case ex.Number
                ' 2627 is SQL Server's unique-key violation. Other errors show their number and
                ' message.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Information)
                    txtCode.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
            End Select
            Return False

        End Try
    End Function

    Private Function EditRecord() As Boolean
        Dim Cmd As SqlCommand

        Try
            ' The row is matched on the form's original code. The third field is written to
            ' Mam_Mab or Ban_Hsab depending on the table.
            Cmd = New SqlCommand("Update " & frmParamtr.tblName & " Set " & frmParamtr.fldName & " = @Name" & _
                                  IIf(txtMab.Visible = True And frmParamtr.tblName = "Mamoriat", ", Mam_Mab = @Mab", "") & _
                                  IIf(txtMab.Visible = True And frmParamtr.tblName = "Bank", ", Ban_Hsab = @Mab", "") & _
                                  " Where " & frmParamtr.fldCode & " = @Code", DBEMP)
            Cmd.Parameters.AddWithValue("@Name", txtName.Text)
            If txtMab.Visible = True And frmParamtr.tblName = "Mamoriat" Then
                Cmd.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            ElseIf txtMab.Visible = True And frmParamtr.tblName = "Bank" Then
                Cmd.Parameters.AddWithValue("@Mab", txtMab.Text)
            End If
            Cmd.Parameters.AddWithValue("@Code", frmParamtr.code)
            Cmd.ExecuteNonQuery()

            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)

            Return True

        Catch ex As SqlException

            Select Case ex.Number
                ' The key is not changed here, so a duplicate is reported against the name.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Information)
                    txtName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
            End Select
            Return False

        End Try
    End Function

#End Region

End Class
