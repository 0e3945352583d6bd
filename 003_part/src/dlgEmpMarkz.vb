' Adds or edits one row of the Markz table on behalf of the parent empParamtr form. The parent's
' code decides the mode: empty means add, anything else means edit the record with that code. On
' load the fields are filled either from the parent's current grid row or with the next free code.
' Three account code boxes form a chain (K, then M, then T); their titles come from Onvan on the
' DBYear connection, either when a box loses focus or when a code is picked from a dlgAccMenuAcc
' popup. OK validates the fields, writes through DBEMP and refills the parent's table before
' closing.
Imports System.Data.SqlClient

Public Class dlgEmpMarkz

    ''' <summary>
    ''' Parent form that supplies the mode (code), the grid and binding for edit mode, and the
    ''' dt/sda pair that is refilled after a save.
    ''' </summary>
    Private WithEvents frmParamtr As empParamtr

    Public Sub New(ByVal Form As empParamtr)
        frmParamtr = Form

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Each DropDown handler replaces one of these with a new popup, and WithEvents lets the
    ''' matching Closed handler read its returnCode and returnTitle.
    ''' </summary>
    Private WithEvents PopupMenuK As الماس.dlgAccMenuAcc
    Private WithEvents PopupMenuM As الماس.dlgAccMenuAcc
    Private WithEvents PopupMenuT As الماس.dlgAccMenuAcc

    Private Sub dlgEmpMarkz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim drv As DataRow
        If frmParamtr.code <> "" Then

            ' In edit mode the three account codes come from the bound table row at the currency
            ' manager position, while the other fields come from columns 0 to 6 of the grid's
            ' current item.
            drv = frmParamtr.dv.Table.DefaultView.Item(frmParamtr.cm.Position).Row

            txtCode.Text = frmParamtr.grd.CurrentItem(0).ToString
            txtName.Text = frmParamtr.grd.CurrentItem(1).ToString
            txtNo.Text = frmParamtr.grd.CurrentItem(2).ToString
            txtShobe.Text = frmParamtr.grd.CurrentItem(3).ToString
            txtNameKar.Text = frmParamtr.grd.CurrentItem(4).ToString
            txtAddress.Text = frmParamtr.grd.CurrentItem(5).ToString
            txtNameM.Text = frmParamtr.grd.CurrentItem(6).ToString
            txtCodeK.Text = drv("Mar_Kol").ToString
            ' Order matters: each Leave call can clear the lower levels when its code differs from
            ' the last one it resolved, so M and T are filled only after K has been resolved, and
            ' T only after M.
            txtCodeK_Leave(Nothing, Nothing)
            txtCodeM.Text = drv("Mar_Moein").ToString
            txtCodeM_Leave(Nothing, Nothing)
            txtCodeT.Text = drv("Mar_Tfzili").ToString
            txtCodeT_Leave(Nothing, Nothing)

            ' The code is the key used by EditRecord's Where clause, so it is locked while
            ' editing.
            txtCode.Enabled = False
        Else

            Dim cmd As New SqlClient.SqlCommand("Select Max(Mar_Code) From Markz", الماس.clsGeneralModule.DBEMP)
            Dim dtr As SqlClient.SqlDataReader = cmd.ExecuteReader()
            Try
                If dtr.Read() Then
                    ' Late-bound addition, so a maximum of 41 gives 42. On an empty table Max
                    ' returns NULL, adding 1 to DBNull throws, and the Catch falls back to 1.
                    txtCode.Text = dtr(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception

                txtCode.Text = 1
            Finally
                dtr.Close()
            End Try

        End If

    End Sub



    ''' <summary>
    ''' Returns False at the first failed rule after warning and focusing that box. An account code
    ''' counts as valid only if its Leave lookup or popup filled the matching title box.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد " + frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Warning)
            txtCode.Focus()
            Return False
        End If
        If txtName.Text = "" Then

            Class_Library.MessageBox.ShowMessage(الماس.clsMessages.EnterX("عنوان " + frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Warning)
            txtName.Focus()
            Return False
        End If

        If ((txtCodeK.Text) <> "" AndAlso (txtTitleK.Text = "")) Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtCodeK.Focus()
            Return False
        End If
        If (((txtCodeM.Text) <> "" AndAlso (txtTitleM.Text = ""))) Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtCodeM.Focus()
            Return False
        End If
        If (((txtCodeT.Text) <> "" AndAlso (txtTitleT.Text = ""))) Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
            txtCodeT.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then
            Exit Sub
        End If
        ' The same mode test as in Load decides between inserting and updating; the dialog stays
        ' open when either one fails.
        If frmParamtr.code = "" Then
            If Not AddRecord() Then
                Exit Sub
            End If
        Else
            If Not EditRecord() Then
                Exit Sub
            End If
        End If

        Me.Close()



    End Sub

    Private Function AddRecord() As Boolean
        Try

            ' Positional insert, so the parameter order must match the Markz column order.
            Dim cmd As New SqlCommand("Insert Into Markz " & _
            "values ( @Code, @Name, @No, @Shobe, @NameKar, @Address, @NameM, " + _
            "@Kol, " + _
            "@Moein, " + _
            "@Tfzili, " + _
            "@Acc )", الماس.clsGeneralModule.DBEMP)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.Parameters.AddWithValue("@No", txtNo.Text)
            cmd.Parameters.AddWithValue("@Shobe", txtShobe.Text)
            cmd.Parameters.AddWithValue("@NameKar", txtNameKar.Text)
            cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
            cmd.Parameters.AddWithValue("@NameM", txtNameM.Text)
            cmd.Parameters.AddWithValue("@Kol", NullIfEmpty(txtCodeK.Text))
            cmd.Parameters.AddWithValue("@Moein", NullIfEmpty(txtCodeM.Text))
            cmd.Parameters.AddWithValue("@Tfzili", NullIfEmpty(txtCodeT.Text))
            ' The combined account is the three parts joined, e.g. "01" + "05" + "0003" gives
            ' "01050003"; if all three are empty it is stored as NULL.
            cmd.Parameters.AddWithValue("@Acc", NullIfEmpty(txtCodeK.Text + txtCodeM.Text + txtCodeT.Text))
            cmd.ExecuteNonQuery()
            ' Refills the parent's table so its grid shows the new row.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)

            Return True
        Catch ex As SqlException
            Select Case ex.Number
                ' 2627 is SQL Server's unique key violation, reported here as a duplicate code or
                ' name.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtCode.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select

            Return False
        End Try
    End Function
    Private Function EditRecord() As Boolean
        Try

            ' Matching on @OldCode, the code the parent held when the dialog opened, lets the row
            ' be found even though Mar_Code is also rewritten.
            Dim cmd As New SqlCommand("Update Markz " & _
            "Set Mar_Code = @Code" + _
            ", Mar_Name = @Name" + _
            ", Mar_No = @No" + _
            ", Mar_Shobe = @Shobe" + _
            ", Mar_NameKar = @NameKar" + _
            ", Mar_Address = @Address" + _
            ", Mar_NameM = @NameM" + _
            ", Mar_Kol = @Kol" + _
            ", Mar_Moein = @Moein" + _
            ", Mar_Tfzili = @Tfzili" + _
            ", Mar_Acc = @Acc" + _
            " Where Mar_Code = @OldCode", الماس.clsGeneralModule.DBEMP)
            cmd.Parameters.AddWithValue("@Code", txtCode.Text)
            cmd.Parameters.AddWithValue("@Name", txtName.Text)
            cmd.Parameters.AddWithValue("@No", txtNo.Text)
            cmd.Parameters.AddWithValue("@Shobe", txtShobe.Text)
            cmd.Parameters.AddWithValue("@NameKar", txtNameKar.Text)
            cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
            cmd.Parameters.AddWithValue("@NameM", txtNameM.Text)
            cmd.Parameters.AddWithValue("@Kol", NullIfEmpty(txtCodeK.Text))
            cmd.Parameters.AddWithValue("@Moein", NullIfEmpty(txtCodeM.Text))
            cmd.Parameters.AddWithValue("@Tfzili", NullIfEmpty(txtCodeT.Text))
            cmd.Parameters.AddWithValue("@Acc", NullIfEmpty(txtCodeK.Text + txtCodeM.Text + txtCodeT.Text))
            cmd.Parameters.AddWithValue("@OldCode", frmParamtr.code)
            cmd.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)

            Return True
        Catch ex As SqlException
            Select Case ex.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(ex.Number & ":" & ex.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Turns an empty box into DBNull.Value so the column is stored as NULL and not as an empty
    ''' string.
    ''' </summary>
    Private Shared Function NullIfEmpty(ByVal value As String) As Object
        If value = "" Then Return DBNull.Value
        Return value
    End Function

    ''' <summary>
    ''' Last K code that resolved to a title. It starts as Nothing, which VB compares equal to "",
    ''' so an empty K box does not clear the lower levels.
    ''' </summary>
    Dim lastCodeK As String


    Private Sub txtCodeK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.Leave
        ' A new K code makes any M and T codes chosen under the old one meaningless, so they are
        ' cleared before the lookup.
        If Not (lastCodeK = Me.txtCodeK.Text) Then
            Me.txtCodeM.Text = ""
            Me.txtTitleM.Text = ""
            Me.txtCodeT.Text = ""
            Me.txtTitleT.Text = ""
        End If

        Dim cmd As SqlClient.SqlCommand
        Dim drd As SqlClient.SqlDataReader
        If txtCodeK.Text = "" Then
            txtTitleK.Text = ""
        Else

            ' The box is rewritten through SetCode with width 2 before the lookup, so the stored
            ' code is the normalized one.
            txtCodeK.Text = Class_Library.Functions.SetCode(txtCodeK.Text, 2)

            cmd = New SqlClient.SqlCommand("SELECT O_Name, O_Goroh, O_Kind FROM Onvan WHERE O_Acc = @Acc", الماس.clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Acc", txtCodeK.Text)
            drd = cmd.ExecuteReader
            txtTitleK.Text = ""
            Try
                ' If there is no row, or O_Name is null, the Read or the assignment throws. The
                ' empty Catch then leaves the title blank and lastCodeK unchanged, and
                ' CheckInformation later rejects the code.
                drd.Read()
                txtTitleK.Text = drd.Item(0)
                lastCodeK = txtCodeK.Text
            Catch

            End Try
            drd.Close()

        End If
    End Sub

    Dim LastCodeM As String

    Private Sub txtCodeM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.Leave
        ' A changed M code clears only T, since K is above it.
        If Not (Me.LastCodeM = Me.txtCodeM.Text) Then

            Me.txtCodeT.Text = ""
            Me.txtTitleT.Text = ""

        End If
        Dim cmd As SqlClient.SqlCommand
        Dim drd As SqlClient.SqlDataReader
        If Me.txtCodeM.Text = "" Then
            Me.txtTitleM.Text = ""
        Else
            Me.txtCodeM.Text = Class_Library.Functions.SetCode(Me.txtCodeM.Text, 2)
            cmd = New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Moein is not null and   O_Acc = @Acc", الماس.clsGeneralModule.DBYear)
            ' The Onvan key at this level is K joined with M, and only rows with a non-null
            ' O_Moein count as matches.
            cmd.Parameters.AddWithValue("@Acc", Me.txtCodeK.Text + Me.txtCodeM.Text)
            drd = cmd.ExecuteReader
            Try
                Me.txtTitleM.Text = ""
                drd.Read()
                Me.txtTitleM.Text = drd.Item(0)
                LastCodeM = txtCodeM.Text
            Catch

            End Try
            drd.Close()
        End If
    End Sub

    Private Sub txtCodeT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.Leave
        Dim cmd As SqlClient.SqlCommand
        Dim drd As SqlClient.SqlDataReader
        Dim strCodeT As String
        If Me.txtCodeT.Text = "" Then
            Me.txtTitleT.Text = ""
        Else
            ' T uses width 4, and its key is the full K+M+T code, which must have both O_Moein and
            ' O_Tfzili set. No last value is kept because nothing lies below T.
            Me.txtCodeT.Text = Class_Library.Functions.SetCode(Me.txtCodeT.Text, 4)
            strCodeT = "SELECT O_Name FROM Onvan WHERE O_Moein is not null and O_Tfzili is not null and O_Acc = @Acc"


            cmd = New SqlClient.SqlCommand(strCodeT, الماس.clsGeneralModule.DBYear)
            cmd.Parameters.AddWithValue("@Acc", Me.txtCodeK.Text + Me.txtCodeM.Text + Me.txtCodeT.Text)
            drd = cmd.ExecuteReader
            Try
                Me.txtTitleT.Text = ""
                drd.Read()
                Me.txtTitleT.Text = drd.Item(0)
            Catch

            End Try
            drd.Close()
        End If
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.DropDown
        ' The second argument is the prefix already chosen (none for K, K for M, K+M for T), and
        ' the number grows 2, 4, 8 as the prefix grows.
        PopupMenuK = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.حقوق, "", 2, txtCodeK)
    End Sub

    Private Sub txtCodeM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.DropDown
        PopupMenuM = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.آرشيو, txtCodeK.Text, 4, txtCodeM)
    End Sub

    Private Sub txtCodeT_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.DropDown
        PopupMenuT = New الماس.dlgAccMenuAcc(الماس.dlgAccMenuAcc.BankName.آرشيو, txtCodeK.Text + txtCodeM.Text, 8, txtCodeT)
    End Sub

    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuK.Closed

        ' Only a new, non-empty pick is applied. The title is taken from the popup without a
        ' lookup, and lastCodeK is not updated, so leaving the box later clears M and T and looks
        ' K up again.
        If PopupMenuK.returnCode <> "" And txtCodeK.Text <> PopupMenuK.returnCode Then

            txtCodeK.Text = PopupMenuK.returnCode
            txtTitleK.Text = PopupMenuK.returnTitle
            txtCodeM.Text = ""
            txtTitleM.Text = ""
        End If
        PopupMenuK.Dispose()

    End Sub

    Private Sub PopupMenuM_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuM.Closed
        ' The popup returns the combined K+M code, so characters 2 to 3 are the M part: "0105"
        ' gives "05". The code & binds tighter than <>, so the whole combined code is compared.
        If PopupMenuM.returnCode <> "" And txtCodeK.Text & txtCodeM.Text <> PopupMenuM.returnCode Then
            txtCodeM.Text = PopupMenuM.returnCode.Substring(2, 2)
            txtTitleM.Text = PopupMenuM.returnTitle
            txtCodeT.Text = ""
            txtTitleT.Text = ""

        End If
        PopupMenuM.Dispose()

    End Sub

    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then

            ' The returned code is the full K+M+T value, so it must be at least 8 characters;
            ' "01050003" gives "0003".
            txtCodeT.Text = PopupMenuT.returnCode.Substring(4, 4)
            txtTitleT.Text = PopupMenuT.returnTitle

        End If
        ' Each popup is disposed once it closes, since the next DropDown creates a fresh one.
        PopupMenuT.Dispose()

    End Sub

End Class
