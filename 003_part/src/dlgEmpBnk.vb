' Dialog that adds or edits one bank row in the table named by the parent empParamtr form,
' together with a three-level account code (two, two and four characters) checked against the
' Onvan table of the year database. On load it either copies the parent's current row into the
' fields or proposes the next numeric code. The Leave handlers and popup menus fill each level's
' title, and CheckInformation rejects any filled level whose title is empty. OK validates, then
' inserts or updates through DBEMP and refills the parent's DataTable so its grid reflects the
' change.
Imports System.Data.SqlClient
Public Class dlgEmpBnk
    ''' <summary>
    ''' Parent form. An empty code means add mode; otherwise code is the key of the row being
    ''' edited. Its dv, cm, dt, sda, table name and field names are used directly.
    ''' </summary>
    Private WithEvents frmParamtr As empParamtr

    Private WithEvents PopupMenuK As الماس.dlgAccMenuAcc
    Private WithEvents PopupMenuM As الماس.dlgAccMenuAcc
    Private WithEvents PopupMenuT As الماس.dlgAccMenuAcc
    ''' <summary>
    ''' Last K and M codes that found a title. Leave compares against them to decide whether the
    ''' lower levels must be cleared, and only a successful lookup updates them.
    ''' </summary>
    Private lastCodeK As String
    Private LastCodeM As String

    Sub New(ByVal Form As empParamtr)
        frmParamtr = Form

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub dlgEmpBnk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If frmParamtr.code <> "" Then
            Dim rdw As DataRow
            ' The row at the parent's currency position is the one being edited.
            rdw = frmParamtr.dv.Table.DefaultView.Item(frmParamtr.cm.Position).Row
            txtCode.Text = rdw("Ban_Code").ToString
            txtName.Text = rdw("Ban_Name").ToString
            txtShbe.Text = rdw("Ban_Hsab").ToString
            txtCodeK.Text = rdw("Ban_Kol").ToString
            ' Each level is set and then its Leave handler runs, in K, M, T order. The K handler
            ' clears M and T when the code differs from lastCodeK, which starts as Nothing, and
            ' the M handler clears T. So a lower level must be assigned only after the handler
            ' above it has run.
            txtCodeK_Leave(Nothing, Nothing)
            txtCodeM.Text = rdw("Ban_Moein").ToString
            txtCodeM_Leave(Nothing, Nothing)
            txtCodeT.Text = rdw("Ban_Tfzili").ToString
            txtCodeT_Leave(Nothing, Nothing)
            ' The key cannot change in edit mode; EditRecord uses frmParamtr.code in its Where
            ' clause instead.
            txtCode.Enabled = False
        Else
            ' Add mode proposes max+1. Max over an empty table returns a null, the addition then
            ' throws, and the catch falls back to 1.
            Dim Cmd As New SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, الماس.clsGeneralModule.DBEMP)
            Dim Rdr As SqlDataReader = Cmd.ExecuteReader
            Try
                If Rdr.Read Then
                    txtCode.Text = Rdr(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                txtCode.Text = 1
            Finally
                Rdr.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Code and name are required, and a filled account level counts as valid only if its Leave
    ''' lookup or popup left a title. The first failing check shows a message, focuses that field
    ''' and stops.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText))
            txtCode.Focus()
            Return False
        End If
        If txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText))
            txtName.Focus()
            Return False
        End If
        If txtCodeK.Text <> "" Then
            If txtTitleK.Text = "" Then
                Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد")
                txtCodeK.Focus()
                Return False
            End If
        End If
        If txtCodeM.Text <> "" Then
            If txtTitleM.Text = "" Then
                Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد")
                txtCodeM.Focus()
                Return False
            End If
        End If
        If txtCodeT.Text <> "" Then
            If txtTitleT.Text = "" Then
                Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد")
                txtCodeT.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The dialog closes only when validation and the database write both succeed; otherwise it
        ' stays open with focus set by the failing step.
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
            ' Positional insert: the table's columns must be in the order code, name, Shbe, Kol,
            ' Moein, Tfzili, Acc.
            Dim Cmd As New SqlCommand("Insert Into " & frmParamtr.tblName & " values ( " & _
            "@Code, @Name, @Shbe, " & _
            "@Kol, " & _
            "@Moein, " & _
            "@Tfzili, " & _
             "@Acc )", الماس.clsGeneralModule.DBEMP)
            Cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            Cmd.Parameters.AddWithValue("@Name", txtName.Text)
            Cmd.Parameters.AddWithValue("@Shbe", txtShbe.Text)
            AddAccountParameters(Cmd)
            Cmd.ExecuteNonQuery()
            ' Refilling the parent's DataTable makes its grid show the new row.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            AddRecord = True
        Catch sqlError As SqlException
            ' 2627 is SQL Server's unique key violation, reported as a duplicate. Any other
            ' SqlException shows its number and message, and other exception types are not caught
            ' here.
            Select Case sqlError.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد")
                    txtCode.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(sqlError.Number & ":" & sqlError.Message)
            End Select
            Return False
        End Try
    End Function
    Private Function EditRecord() As Boolean
        Try
            ' Only the name column comes from fldName; the other columns are fixed Ban_ names.
            Dim Cmd As New SqlCommand("Update " & frmParamtr.tblName & " Set " & _
            frmParamtr.fldName & " = @Name, Ban_Hsab = @Shbe, " & _
            " Ban_Kol = @Kol, " & _
            " Ban_Moein = @Moein, " & _
            " Ban_Tfzili = @Tfzili, " & _
            " Ban_Acc = @Acc" & _
            " Where " & frmParamtr.fldCode & " = @Code", الماس.clsGeneralModule.DBEMP)
            Cmd.Parameters.AddWithValue("@Name", txtName.Text)
            Cmd.Parameters.AddWithValue("@Shbe", txtShbe.Text)
            AddAccountParameters(Cmd)
            Cmd.Parameters.AddWithValue("@Code", frmParamtr.code)
            Cmd.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            EditRecord = True
        Catch sqlError As SqlException
            Select Case sqlError.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد")
                    txtName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(sqlError.Number & ":" & sqlError.Message)
            End Select
            EditRecord = False
        End Try
    End Function
    Private Sub AddAccountParameters(ByVal Cmd As SqlCommand)
        Cmd.Parameters.AddWithValue("@Kol", TextOrNull(txtCodeK.Text))
        Cmd.Parameters.AddWithValue("@Moein", TextOrNull(txtCodeM.Text))
        Cmd.Parameters.AddWithValue("@Tfzili", TextOrNull(txtCodeT.Text))
        Cmd.Parameters.AddWithValue("@Acc", TextOrNull(txtCodeK.Text + txtCodeM.Text + txtCodeT.Text))
    End Sub
    Private Function TextOrNull(ByVal Value As String) As Object
        If Value = "" Then Return DBNull.Value
        Return Value
    End Function
    Private Sub txtCodeK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.Leave
        ' A changed K code invalidates the M and T levels beneath it, so they are cleared before
        ' the lookup.
        If lastCodeK <> txtCodeK.Text Then
            txtCodeM.Text = ""
            txtTitleM.Text = ""
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If

        If txtCodeK.Text = "" Then
            txtTitleK.Text = ""
            Exit Sub
        End If
        ' SetCode gets width 2 here, 2 for M and 4 for T, matching the 2, 4 and 8 lengths the
        ' popups use for the joined code.
        txtCodeK.Text = Class_Library.Functions.SetCode(txtCodeK.Text, 2)
        Dim Cmd As New SqlCommand("SELECT O_Name, O_Goroh, O_Kind FROM Onvan WHERE O_Acc = @Acc", الماس.clsGeneralModule.DBYear)
        Cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text)
        Dim Rdr As SqlDataReader = Cmd.ExecuteReader

        txtTitleK.Text = ""
        ' If no Onvan row matches, Rdr(0) throws, and the empty catch leaves the title blank and
        ' lastCodeK unchanged.
        Try
            Rdr.Read()
            txtTitleK.Text = Rdr(0)
            lastCodeK = txtCodeK.Text
        Catch
        End Try
        Rdr.Close()
    End Sub
    Private Sub txtCodeM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.Leave
        If LastCodeM <> txtCodeM.Text Then
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If

        If txtCodeM.Text = "" Then
            txtTitleM.Text = ""
            Exit Sub
        End If
        txtCodeM.Text = Class_Library.Functions.SetCode(txtCodeM.Text, 2)
        ' M titles are looked up by the joined K+M code, only among rows with O_Moein set.
        Dim Cmd As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Moein is not null and O_Acc = @Acc", الماس.clsGeneralModule.DBYear)
        Cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text)
        Dim Rdr As SqlDataReader = Cmd.ExecuteReader
        Try
            txtTitleM.Text = ""
            Rdr.Read()
            txtTitleM.Text = Rdr(0)
            LastCodeM = txtCodeM.Text
        Catch
        End Try
        Rdr.Close()
    End Sub
    Private Sub txtCodeT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.Leave
        ' T has no lower level, so it needs no last-code tracking.
        If txtCodeT.Text = "" Then
            txtTitleT.Text = ""
            Exit Sub
        End If
        txtCodeT.Text = Class_Library.Functions.SetCode(txtCodeT.Text, 4)
        ' Requires both O_Moein and O_Tfzili to be set and matches the full eight-character K+M+T
        ' code.
        Dim Cmd As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Moein is not null and O_Tfzili is not null and O_Acc = @Acc", الماس.clsGeneralModule.DBYear)
        Cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
        Dim Rdr As SqlDataReader = Cmd.ExecuteReader
        Try
            txtTitleT.Text = ""
            Rdr.Read()
            txtTitleT.Text = Rdr(0)
        Catch
        End Try
        Rdr.Close()
    End Sub
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.DropDown
        ' Each popup is built with the higher levels as prefix and the length of the code it
        ' returns: 2, 4 or 8. It is disposed when it closes and rebuilt on the next DropDown.
        PopupMenuK = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Accounting, "", 2, Me.txtCodeK)
    End Sub
    Private Sub txtCodeM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.DropDown
        PopupMenuM = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Accounting, txtCodeK.Text, 4, Me.txtCodeM)
    End Sub
    Private Sub txtCodeT_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.DropDown
        PopupMenuT = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.Accounting, txtCodeK.Text & txtCodeM.Text, 8, Me.txtCodeT)
    End Sub
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuK.Closed
        ' Only a non-empty, different code is taken. lastCodeK is not updated here, so the next
        ' time txtCodeK is left it clears M and T again and repeats the lookup.
        If PopupMenuK.returnCode <> "" And txtCodeK.Text <> PopupMenuK.returnCode Then
            txtCodeK.Text = PopupMenuK.returnCode
            txtTitleK.Text = PopupMenuK.returnTitle
            txtCodeM.Text = ""
            txtTitleM.Text = ""
        End If
        PopupMenuK.Dispose()
    End Sub
    Private Sub PopupMenuM_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuM.Closed
        If PopupMenuM.returnCode <> "" And txtCodeK.Text & txtCodeM.Text <> PopupMenuM.returnCode Then
            ' The popup returns the four-character K+M code, so characters 2 and 3 are the M part,
            ' e.g. "1102" gives "02".
            txtCodeM.Text = PopupMenuM.returnCode.Substring(2, 2)
            txtTitleM.Text = PopupMenuM.returnTitle
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        PopupMenuM.Dispose()
    End Sub
    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then
            ' From an eight-character code such as "11020005", this keeps "0005".
            txtCodeT.Text = PopupMenuT.returnCode.Substring(4, 4)
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub

End Class
