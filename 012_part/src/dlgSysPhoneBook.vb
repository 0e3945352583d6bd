' Dialog for adding a phone-book entry or editing an existing one, saved to the Phone table
' through the shared connection `الماس.clsGeneralModule.DBBase`. It is built around the parent
' `sysPhoneBook` form and reads that form's tree, dataset and grid. The caller sets `inEdit` and
' `cmbTag`, and fills the text boxes when editing, before the dialog loads. Load fills the group
' combo from the parent tree and preselects a group. OK validates the fields, runs an UPDATE or an
' INSERT, and closes with `DialogResult.OK` only when the command succeeds.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Friend Class dlgSysPhoneBook

    Private frmPhoneBook As sysPhoneBook
    Public cmbTag As Integer
    Public inEdit As Boolean
    Public Sub New(ByVal Form As sysPhoneBook)
        MyBase.New()

        ' The parent form is kept because Load and OK read its `TreeView`, `dsPhone` and
        ' `grdPhone`.
        frmPhoneBook = Form
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Private Sub dlgPhoneBook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub dlgPhoneBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The children of the first root node are added, but that root itself is not.
        Me.AddInComboBox(Me.frmPhoneBook.TreeView.Nodes(0))

        ' A prefilled name means an existing entry. Its group is found by filtering the parent's
        ' first table on that name, and the first column of the first matching row is used as the
        ' tag to select. Quotes are doubled so that a name such as O'Neil keeps the filter
        ' expression valid. The name is expected to match a row.
        If Me.txtName.Text <> "" Then
            Me.cmbGrpName.SelectedIndex = cmbGrpName.FindTag(frmPhoneBook.dsPhone.Tables(0).Select("Name = '" & Me.txtName.Text.Replace("'", "''") & "'")(0).Item(0))
        Else
            ' For a new entry, the group comes from the tag the caller stored in `cmbTag`.
            Me.cmbGrpName.SelectedIndex = Me.cmbGrpName.FindTag(Me.cmbTag)
        End If
    End Sub
    Private Function AddInComboBox(ByVal tree As System.Windows.Forms.TreeNode) As Boolean
        Dim SNode As TreeNode
        ' The walk is depth-first and pre-order, so each group is listed directly before its
        ' subgroups.
        For Each SNode In tree.Nodes
            Me.cmbGrpName.AddItem(SNode.Text, SNode.Tag)
            AddInComboBox(SNode)
        Next
    End Function

    Private Function CheckInformation() As Boolean
        If Me.txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".نام را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtName.Focus()
        ElseIf Me.txtEmail.Text <> "" AndAlso Not Regex.IsMatch(Me.txtEmail.Text, "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") Then
            Class_Library.MessageBox.ShowMessage(".آدرس ایمیل صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
            Me.txtEmail.Focus()
        Else
            Return True
        End If
        ' This is reached only after a message has been shown and focus moved to the offending
        ' field.
        Return False
    End Function
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        Try

            Dim _cmd As SqlCommand
            If Me.inEdit Then


                Dim Pgrp As Integer = 0
                ' With no group selected, `GrpID` is stored as 0.
                If Me.cmbGrpName.SelectedIndex > -1 Then
                    Pgrp = cmbGrpName.IteamTag
                End If

                ' The name shown in the grid's current row before editing is the key of the row to
                ' update, so renaming works. Appending "" turns a Nothing cell into an empty
                ' string. Every row with that old name is updated.
                Dim oldName As String = Me.frmPhoneBook.grdPhone.CurrentItem(0) & ""

                _cmd = New SqlCommand("Update Phone Set GrpID = @GrpID, Name = @Name, " & _
                                      "Tel1 = @Tel1, " & _
                                      "Tel2 = @Tel2, " & _
                                      "Mobile = @Mobile, " & _
                                      "Tel3 = @Tel3, " & _
                                      "Tel4 = @Tel4, " & _
                                      "Mobile2 = @Mobile2, " & _
                                      "Address = @Address, " & _
                                      "Post = @Post, " & _
                                      "Email = @Email, " & _
                                      "Tel_SMS = @Tel_SMS" & _
                                      " Where Name = @OldName", الماس.clsGeneralModule.DBBase)
                _cmd.Parameters.AddWithValue("@GrpID", Pgrp)
                _cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
                _cmd.Parameters.AddWithValue("@Tel1", Trim(Me.txtTel1.Text))
                _cmd.Parameters.AddWithValue("@Tel2", Trim(Me.txtTel2.Text))
                _cmd.Parameters.AddWithValue("@Mobile", Trim(Me.txtMobil.Text))
                _cmd.Parameters.AddWithValue("@Tel3", Trim(Me.txtTel3.Text))
                _cmd.Parameters.AddWithValue("@Tel4", Trim(Me.txtTel4.Text))
                _cmd.Parameters.AddWithValue("@Mobile2", Trim(Me.txtMobil2.Text))
                _cmd.Parameters.AddWithValue("@Address", Trim(Me.txtAdress.Text))
                _cmd.Parameters.AddWithValue("@Post", Me.txtPost.Text)
                _cmd.Parameters.AddWithValue("@Email", Me.txtEmail.Text)
                ' The checkbox state goes through `Class_Library.Functions.Bit` and is stored as
                ' an integer.
                _cmd.Parameters.AddWithValue("@Tel_SMS", CInt(Class_Library.Functions.Bit(Me.chkSMS.Checked)))
                _cmd.Parameters.AddWithValue("@OldName", oldName)


                _cmd.ExecuteNonQuery()

            Else '-----------------------------------------------Insert-----------------------------------

                Dim Pgrp As Integer = 0
                If Me.cmbGrpName.SelectedIndex > -1 Then
                    Pgrp = cmbGrpName.IteamTag
                End If

                _cmd = New SqlCommand("Insert Into Phone (GrpID, Name, Tel1, Tel2, tel3, Tel4, Mobile, Mobile2, Address, Post, Email, Tel_SMS) " & _
                                     "Values (@GrpID, @Name, @Tel1, @Tel2, " & _
                                                  "@Tel3, @Tel4, " & _
                                                  "@Mobile, @Mobile2, @Address, " & _
                                                  "@Post, @Email, @Tel_SMS)", الماس.clsGeneralModule.DBBase)
                _cmd.Parameters.AddWithValue("@GrpID", Pgrp)
                _cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
                _cmd.Parameters.AddWithValue("@Tel1", Trim(Me.txtTel1.Text))
                _cmd.Parameters.AddWithValue("@Tel2", Trim(Me.txtTel2.Text))
                _cmd.Parameters.AddWithValue("@Tel3", Trim(Me.txtTel3.Text))
                _cmd.Parameters.AddWithValue("@Tel4", Trim(Me.txtTel4.Text))
                _cmd.Parameters.AddWithValue("@Mobile", Trim(Me.txtMobil.Text))
                _cmd.Parameters.AddWithValue("@Mobile2", Trim(Me.txtMobil2.Text))
                _cmd.Parameters.AddWithValue("@Address", Trim(Me.txtAdress.Text))
                _cmd.Parameters.AddWithValue("@Post", Me.txtPost.Text)
                _cmd.Parameters.AddWithValue("@Email", Me.txtEmail.Text)
                _cmd.Parameters.AddWithValue("@Tel_SMS", CInt(Class_Library.Functions.Bit(Me.chkSMS.Checked)))


                _cmd.ExecuteNonQuery()
            End If

            ' The dialog closes as OK only after the command has succeeded. On any `SqlException`
            ' it stays open.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch exp As SqlException
            ' 2627 is SQL Server's error for violating a primary key or unique constraint. Here it
            ' is reported as a duplicate name.
            If exp.Number = 2627 Then
                Class_Library.MessageBox.ShowMessage(".نام وارد شده تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Information)
                txtName.Focus()
            Else
                Class_Library.MessageBox.ShowMessage(CStr(exp.Number) & exp.Message, Class_Library.MessageBox.MessageDlgType.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Only `Tel1` and `Tel2` are filtered. `Tel3`, `Tel4` and the mobile fields accept any key.
    ''' </summary>
    Private Sub txtTel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtTel1.KeyPress, txtTel2.KeyPress
        Dim K As Integer
        K = Asc(e.KeyChar)
        Select Case K
            ' The allowed keys are ASCII digits 0–9, backspace (8), Enter (13) and hyphen (45).
            ' The empty case leaves K unchanged, and every other key is zeroed so that it is
            ' swallowed.
            Case 48 To 57, 8, 13, 45
            Case Else
                K = 0
        End Select
        If K = 0 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub txtEmail_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Enter
        ' On entering the email box, one keyboard layout is loaded and activated; flag 1 is
        ' KLF_ACTIVATE. On leaving, `txtEmail_Leave` switches to the other layout.
        LoadKeyboardLayout("00000409", 1)
    End Sub

    Private Declare Function LoadKeyboardLayoutA Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Where user32 is missing (under Mono) the layout is left as it is and nothing is thrown.
    ''' </summary>
    Private Function LoadKeyboardLayout(ByVal pwszKLID As String, ByVal flags As Integer) As Integer
        Try
            ' This returns the layout handle from user32, or 0 when the API is unavailable.
            Return LoadKeyboardLayoutA(pwszKLID, flags)
        Catch ex As TypeLoadException ' EntryPointNotFoundException, DllNotFoundException
            Return 0
        End Try
    End Function

    Private Sub txtEmail_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Leave
        LoadKeyboardLayout("00000429", 1)
    End Sub
End Class
