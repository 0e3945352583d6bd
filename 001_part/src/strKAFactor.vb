' Maintains the KAFactor list of invoice additions and deductions, each tied to a three-level
' account code (two-digit kol, two-digit moin, four-digit tafsili). SetData loads the grid from
' the DBYear connection, and SetInf copies the selected row into the detail fields. The status
' field moves the form between Show, New and Edit, and EnabledForm turns that state into which
' fields are editable and which buttons are visible. The three code boxes' Leave handlers look up
' titles in Onvan, clear lower levels and unlock the next level. btnOK then writes KAFactor and
' Onvan inside one transaction, choosing between a direct update and a stored command.
Imports System.Data.SqlClient
Imports الماس

Public Class strKAFactor
    ''' <summary>
    ''' The adapter starts with empty command text on DBYear; SetData supplies the SELECT before
    ''' every fill.
    ''' </summary>
    Dim dsAddSub As New DataSet
    Dim adAddSub As New SqlDataAdapter("", DBYear)
    ''' <summary>
    ''' Drives EnabledForm's button visibility, so it must be set before EnabledForm is called.
    ''' </summary>
    Dim status As Type = Type.Show
    Dim ednw As Boolean = False

    Enum Type
        [New]
        Edit
        Show
    End Enum
    ''' <summary>
    ''' The integer -1 is converted implicitly, so this holds the string "-1". The Leave handlers
    ''' cascade clears and unlock the next code box only while it still has that value.
    ''' </summary>
    Public code As String = -1
    Dim O_Goroh As Integer
    Dim O_Kind As Integer
    ''' <summary>
    ''' Last kol and moin codes whose title lookup succeeded. A Leave handler compares against them
    ''' to tell whether the user changed the level.
    ''' </summary>
    Private lastCodeK As String
    Private LastCodeM As String

    Private Sub strAddSubFactor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' A nonzero K_Float switches the fixed-amount box to a money mask that allows that many
        ' decimal places.
        If KindVahed.K_Float <> 0 Then
            txtSabet.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            txtSabet.MaxFloatLength = KindVahed.K_Float
        End If
        SetData()
        grdKAFactor.Tip = Tip
        status = Type.Show
    End Sub

    Private Sub SetData()
        ' Only rows with a percentage are listed; rows whose KA_Darsad is null never show in this
        ' grid.
        adAddSub.SelectCommand.CommandText = "SELECT * FROM KAFactor WHERE not(KA_Darsad Is Null)"
        ' Cleared first so that a reload replaces the previous rows instead of adding to them.
        dsAddSub.Clear()
        adAddSub.Fill(dsAddSub)
        dvAddSub.Table = dsAddSub.Tables(0)
        DGrdTbSt.MappingName = dvAddSub.Table.TableName
    End Sub

    Private Sub grdKAFactor_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdKAFactor.DoubleClick
        ' Ignored during New or Edit so that SetInf cannot overwrite values the user is still
        ' entering.
        If status = Type.[New] Or status = Type.Edit Then Exit Sub
        tabpage.SelectedIndex = 1
        SetInf()
        EnabledForm(False)
    End Sub
    Private Sub grdKAFactor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            grdKAFactor_DoubleClick(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If Not sysAccess.U_ADD Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ClearForm()
        status = Type.[New]
        tabpage.SelectedIndex = 1
        EnabledForm(True)
        ' Only the kol box starts enabled. The moin and tafsili boxes are unlocked by the Leave
        ' lookups once the level above them resolves to a title.
        txtCodeK.Enabled = True
        txtCodeM.Enabled = False
        txtCodeT.Enabled = False
        txtCode.Focus()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not sysAccess.U_Edit Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        status = Type.Edit
        ' When nothing is loaded yet, or the list tab is showing, the selected row is loaded first
        ' so that the edit starts from its stored values.
        If txtCode.Text = "" Then SetInf()
        If tabpage.SelectedIndex = 0 Then
            tabpage.SelectedIndex = 1
            SetInf()
        End If
        EnabledForm(True)
        txtCode.ReadOnly = True
        txtCodeK.Enabled = True
        txtCodeM.Enabled = False
        txtCodeT.Enabled = False

        ' Names are compared after swapping Arabic yeh for Persian yeh, so either spelling
        ' matches. These four built-in names keep their title read-only, while their other fields
        ' stay editable.
        If (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "تخفیف فروش") Or _
        (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "تخفیف خرید") Or _
        (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "عوارض برارزش افزوده") Or _
        (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "مالیات برارزش افزوده") Then
            txtName.ReadOnly = True
        Else
            txtName.Focus()
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim t1 As Integer
        Dim cmdDel As SqlClient.SqlCommand
        If Not sysAccess.U_Del Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' Same four built-in names as in btnEdit_Click; each one gets its own refusal message and
        ' is never deleted.
        If (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "تخفیف فروش") Then
            Class_Library.MessageBox.ShowMessage(".از تخفیف فروش در فاکتور استفاده می شود. نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        ElseIf (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "تخفیف خرید") Then
            Class_Library.MessageBox.ShowMessage(".از تخفیف خرید در فاکتور استفاده می شود. نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        ElseIf (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "عوارض برارزش افزوده") Then
            Class_Library.MessageBox.ShowMessage(".از عوارض در فاکتور استفاده می شود. نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        ElseIf (grdKAFactor.CurrentItem(1).ToString().Trim.Replace("ي", "ی") = "مالیات برارزش افزوده") Then
            Class_Library.MessageBox.ShowMessage(".از مالیات در فاکتور استفاده می شود. نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If
        ' The grid's row number is used as an index into dvAddSub, so the grid has to show the
        ' view's rows in the view's order.
        t1 = dvAddSub(grdKAFactor.CurrentCell.RowNumber)("KA_Factor")
        If Class_Library.MessageBox.ShowMessage(clsMessages.Question_DelKAFactor(t1), Class_Library.MessageBox.MessageDlgType.Question) <> DialogResult.OK Then Exit Sub
        Try
            cmdDel = New SqlCommand("Delete From KAFactor Where KA_Factor = " & t1, DBYear)
            cmdDel.ExecuteNonQuery()
            ' KA_Acc is read from dvAddSub before SetData reloads it, so the deleted row's account
            ' is still available and its Onvan entry can be marked unused.
            cmdDel.CommandText = "Update Onvan set O_InUsed = 0 WHERE O_Acc = @Acc"
            cmdDel.Parameters.AddWithValue("@Acc", dvAddSub(grdKAFactor.CurrentCell.RowNumber)("KA_Acc"))
            cmdDel.ExecuteNonQuery()
            ' After a reload, ClearForm followed by SetInf shows whatever row the grid now points
            ' at, or leaves the fields empty when no rows remain.
            SetData()
            ClearForm()
            SetInf()
        Catch sqlerror As SqlClient.SqlException
            ' SQL Server error 547 is a foreign-key conflict: other records still reference this
            ' account.
            If sqlerror.Number = 547 Then ' Cannot delete parent
                Class_Library.MessageBox.ShowMessage("!حساب در سند حسابداری،فاکتور،چک و یا اشخاص دارای گردش می باشد، نمی توان آن را حذف نمود", Class_Library.MessageBox.MessageDlgType.Information)
            Else
                Class_Library.MessageBox.ShowMessage(sqlerror.Number & ": " & sqlerror.Message, Class_Library.MessageBox.MessageDlgType.Information)
            End If
        End Try
    End Sub
    Private Sub ClearForm()
        txtCode.Text = ""
        txtName.Text = ""
        txtSabet.Text = ""
        txtDarsad.Text = ""
        txtkind.Checked = True
        txtAcc.Text = ""
        txtCodeK.Text = ""
        txtCodeM.Text = ""
        txtCodeT.Text = ""
        txtTitleK.Text = ""
        txtTitleM.Text = ""
        txtTitleT.Text = ""
        txtCode.Focus()
        ' The info group simply follows the enabled state of the account-kind group.
        grpInf.Enabled = grpKindHsb.Enabled
    End Sub

    ''' <summary>
    ''' Checks, in order, that the code, name, kol and moin are filled and focuses the first empty
    ''' one. The later checks use Exit Function, which returns the default False, so every failure
    ''' stops btnOK before any transaction starts. Tafsili may be empty, because btnOK derives it
    ''' for new rows.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".كد را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            txtCode.Focus()
            Return False
        End If
        If txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            txtName.Focus()
            Exit Function
        End If
        If txtCodeK.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب کل را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            txtCodeK.Focus()
            Exit Function
        End If
        If txtCodeM.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".کد حساب معین را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Information)
            txtCodeM.Focus()
            Exit Function
        End If
        Return True
    End Function

    Private Sub tabpage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabpage.SelectedIndexChanged
        If tabpage.SelectedIndex = 1 Or tabpage.SelectedIndex = 2 Then
            ' Moving to a detail tab while browsing rows locks the fields, so viewing never turns
            ' into editing by accident.
            If status = Type.Show And dsAddSub.Tables(0).Rows.Count > 0 And dvAddSub.Count > 0 Then
                EnabledForm(False)
            ElseIf status = Type.[New] Then
            End If
        ElseIf tabpage.SelectedIndex = 0 Then

        End If
    End Sub
    ''' <summary>
    ''' Sets only editability and button visibility from the current status. It does not load or
    ''' clear any values.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)
        txtCode.ReadOnly = Not b
        txtName.ReadOnly = Not b
        txtSabet.ReadOnly = Not b
        grpKA.Enabled = b
        txtDarsad.ReadOnly = Not b
        txtAcc.Enabled = b
        txtCodeK.Enabled = b
        txtCodeM.Enabled = b
        txtCodeT.Enabled = b
        If status = Type.Show Then
            btnOK.Visible = False
            btnCancel.Visible = False
            btnNew.Visible = True
            btnEdit.Visible = True
            btnDelete.Visible = True
        ElseIf status = Type.[New] Or status = Type.Edit Then
            btnOK.Visible = True
            btnCancel.Visible = True
            btnNew.Visible = False
            btnEdit.Visible = False
            btnDelete.Visible = False
        End If
    End Sub

    Private Sub SetInf()
        ' With no rows there is no current record to index, so the form is cleared instead.
        If dvAddSub.Count = 0 Then ClearForm() : Exit Sub
        ' The stored account must be at least eight characters. For "12345678", kol is "12", moin
        ' "34" and tafsili "5678"; a shorter string makes Substring throw.
        With dvAddSub(grdKAFactor.CurrentCell.RowNumber)
            If .Item("KA_Factor") IsNot DBNull.Value Then txtCode.Text = .Item("KA_Factor")
            If .Item("KA_Name") IsNot DBNull.Value Then txtName.Text = .Item("KA_Name")
            If .Item("KA_Kind") IsNot DBNull.Value Then
                txtKindS.Checked = IIf(.Item("KA_Kind") = 0, True, False)
                txtkind.Checked = IIf(.Item("KA_Kind") = 0, False, True)
            End If
            If .Item("KA_Darsad") IsNot DBNull.Value Then txtDarsad.Text = .Item("KA_Darsad")
            If .Item("KA_Sabet") IsNot DBNull.Value Then txtSabet.Text = .Item("KA_Sabet")
            If .Item("KA_Acc") IsNot DBNull.Value Then txtAcc.Text = .Item("KA_Acc")
            txtCodeK.Text = txtAcc.Text.Substring(0, 2)
            ' Each level runs its Leave handler right after being set, in kol, moin, tafsili
            ' order. A kol or moin Leave can blank the lower levels, so setting them in any other
            ' order would lose them.
            txtCodeK_Leave(Nothing, Nothing)
            txtCodeM.Text = txtAcc.Text.Substring(2, 2)
            txtCodeM_Leave(Nothing, Nothing)
            txtCodeT.Text = txtAcc.Text.Substring(4, 4)
            txtCodeT_Leave(Nothing, Nothing)
            ' The Tags record the codes as loaded. btnOK compares them with the current text to
            ' see whether the account was changed.
            txtCodeK.Tag = txtCodeK.Text
            txtCodeM.Tag = txtCodeM.Text
            txtCodeT.Tag = txtCodeT.Text
        End With
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        ' Every write below, and both stored commands, share this transaction, so one failure
        ' rolls back both the KAFactor and the Onvan changes.
        Dim t As SqlClient.SqlTransaction = DBYear.BeginTransaction
        Try
            Dim cmdOnvan As New SqlCommand("", DBYear)
            cmdOnvan.Transaction = t
            cmdKAFactor.Transaction = t
            cmdEditKAFactor.Transaction = t
            If status = Type.[New] Then
                cmdKAFactor.Connection = DBYear
                With cmdKAFactor
                    ' A new row without a tafsili code gets one built from its own code, padded by
                    ' SetCode to length 4.
                    If txtCodeT.Text = "" Then txtCodeT.Text = Class_Library.Functions.SetCode(txtCode.Text, 4)
                    .Parameters("@Acc").Value = txtCodeK.Text & txtCodeM.Text & txtCodeT.Text
                    .Parameters("@Code").Value = Int(txtCode.Text)
                    .Parameters("@Name").Value = txtName.Text
                    .Parameters("@Kol").Value = Class_Library.Functions.SetCode(txtCodeK.Text, 2)
                    .Parameters("@Mon").Value = Class_Library.Functions.SetCode(txtCodeM.Text, 2)
                    .Parameters("@Taf").Value = Class_Library.Functions.SetCode(txtCodeT.Text, 4)
                    .Parameters("@Title").Value = txtTitleT.Text
                    .Parameters("@GrpHsb").Value = O_Goroh
                    .Parameters("@Kind").Value = O_Kind
                    .Parameters("@Darsad").Value = txtDarsad.ValueOfMoney
                    .Parameters("@Sabet").Value = txtSabet.ValueOfMoney
                    .Parameters("@KindFact").Value = IIf(txtkind.Checked, 1, 0)
                    .ExecuteNonQuery()
                    ' @CodeTaf and @TitleTaf are read back after execution, so the boxes show the
                    ' tafsili code and title the command actually used.
                    txtCodeT.Text = Class_Library.Functions.SetCode(.Parameters("@CodeTaf").Value, 4)
                    txtTitleT.Text = .Parameters("@TitleTaf").Value
                End With
            Else
                ' The account codes are unchanged, so a plain update is enough. In the Onvan
                ' update below, @Acc and @OldAcc are then built from equal strings, so only the
                ' Onvan name changes.
                If (txtCodeK.Tag = txtCodeK.Text And txtCodeM.Tag = txtCodeM.Text And txtCodeT.Tag = txtCodeT.Text) Then
                    cmdOnvan.CommandText = "UPDATE KAFactor SET " & _
                                            " KA_Name = @Name, " & _
                                            "KA_Kind = @Kind, " & _
                                            "KA_Darsad = @Darsad ," & _
                                            "KA_Sabet = @Sabet , " & _
                                            "KA_Acc = @Acc" & _
                                            " WHERE KA_Factor = @Code"
                    cmdOnvan.Parameters.AddWithValue("@Name", txtName.Text)
                    cmdOnvan.Parameters.AddWithValue("@Kind", IIf(txtkind.Checked, 1, 0))
                    cmdOnvan.Parameters.AddWithValue("@Darsad", txtDarsad.Text)
                    cmdOnvan.Parameters.AddWithValue("@Sabet", txtSabet.ValueOfMoney)
                    cmdOnvan.Parameters.AddWithValue("@Acc", txtAcc.Text)
                    cmdOnvan.Parameters.AddWithValue("@Code", txtCode.Text)
                    cmdOnvan.ExecuteNonQuery()
                    txtTitleT.Text = txtName.Text
                    cmdOnvan.Parameters.Clear()
                    cmdOnvan.CommandText = "UPDATE Onvan SET O_Name = @Name , O_Acc = @Acc WHERE O_Acc = @OldAcc"
                    cmdOnvan.Parameters.AddWithValue("@Name", txtName.Text)
                    cmdOnvan.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
                    cmdOnvan.Parameters.AddWithValue("@OldAcc", txtCodeK.Tag & txtCodeM.Tag & txtCodeT.Tag)
                    cmdOnvan.ExecuteNonQuery()
                Else
                    ' A changed account goes through cmdEditKAFactor with the same parameter set
                    ' as creation, so it can move the row to the new kol, moin and tafsili.
                    cmdEditKAFactor.Connection = DBYear
                    With cmdEditKAFactor
                        .Parameters("@Acc").Value = txtCodeK.Text & txtCodeM.Text & txtCodeT.Text
                        .Parameters("@Code").Value = txtCode.Text
                        .Parameters("@Name").Value = txtName.Text
                        .Parameters("@Kol").Value = Class_Library.Functions.SetCode(txtCodeK.Text, 2)
                        .Parameters("@Mon").Value = Class_Library.Functions.SetCode(txtCodeM.Text, 2)
                        .Parameters("@Taf").Value = Class_Library.Functions.SetCode(txtCodeT.Text, 4)
                        .Parameters("@Title").Value = txtTitleT.Text
                        .Parameters("@GrpHsb").Value = O_Goroh
                        .Parameters("@Kind").Value = O_Kind
                        .Parameters("@Darsad").Value = txtDarsad.ValueOfMoney
                        .Parameters("@Sabet").Value = txtSabet.ValueOfMoney
                        .Parameters("@KindFact").Value = IIf(txtkind.Checked, 1, 0)
                        .ExecuteNonQuery()
                        txtCodeT.Text = Class_Library.Functions.SetCode(.Parameters("@CodeTaf").Value, 4)
                        txtTitleT.Text = .Parameters("@TitleTaf").Value
                    End With
                End If
            End If
            t.Commit()
            ' Status returns to Show before EnabledForm, so the OK and Cancel buttons hide and
            ' New, Edit and Delete reappear.
            status = Type.Show
            ednw = True
            SetData()
            EnabledForm(False)
            txtAcc.Text = txtCodeK.Text & txtCodeM.Text & txtCodeT.Text
        Catch ex As SqlClient.SqlException
            ' SQL Server error 2627 is a unique-key violation, here a duplicate code or name.
            If ex.Number = 2627 Then
                Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Information)
                txtCode.Focus()
            Else
                Class_Library.MessageBox.ShowMessage(ex.Number & " : " & ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
            End If
            t.Rollback()
        Catch ex As Exception
            ' Any other error, such as a code that is not a number, is shown and rolled back too,
            ' so the transaction does not stay open on DBYear.
            Class_Library.MessageBox.ShowMessage(ex.Message, Class_Library.MessageBox.MessageDlgType.Information)
            t.Rollback()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' New and Edit are cancelled the same way: back to Show mode and the list tab. The detail
        ' fields keep their text until the next SetInf or ClearForm.
        If status = Type.Edit Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        ElseIf status = Type.[New] Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        End If
    End Sub

    Private Sub strAddSubFactor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, tabpage.KeyDown
        ' Insert creates, Ctrl+Delete deletes, Ctrl+Enter edits and Escape cancels, each only
        ' while its button is visible, so the keys follow the current mode. F1 opens the help
        ' page.
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, HelpURL, "URL/پارامتر/معرفي%20كسورات%20واضافات%20فاكتور.htm")
        End If
    End Sub

    Private Sub txtCodeT_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeT.Enter
        Try
            ' Suggests a tafsili code from the main code padded to four digits. A non-numeric code
            ' throws, the error is ignored and the box keeps its text.
            txtCodeT.Text = Class_Library.Functions.SetCode(CType(txtCode.Text, Integer), 4)
        Catch
        End Try
    End Sub

    Private Sub txtCodeK_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeK.Leave
        ' A changed kol code invalidates the moin and tafsili chosen under it, so those are
        ' blanked while code is "-1".
        If lastCodeK <> txtCodeK.Text And code = "-1" Then
            txtCodeM.Text = ""
            txtTitleM.Text = ""
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        If txtCodeK.Text = "" Then
            txtTitleK.Text = ""
        Else
            txtCodeK.Text = Class_Library.Functions.SetCode(txtCodeK.Text, 2)
            Dim cmdKol As New SqlCommand("SELECT O_Name, O_Goroh, O_Kind FROM Onvan WHERE O_Acc = @Acc", DBYear)
            cmdKol.Parameters.AddWithValue("@Acc", txtCodeK.Text)
            ' The first Onvan row supplies the title, group and kind. With no match, dr(0) throws
            ' inside the Try, so the title stays empty and O_Goroh, O_Kind and lastCodeK keep
            ' their old values.
            Dim dr As SqlClient.SqlDataReader = cmdKol.ExecuteReader
            txtTitleK.Text = ""
            Try
                dr.Read()
                txtTitleK.Text = dr(0)
                txtTitleK.Tag = dr(0)
                O_Goroh = dr(1)
                O_Kind = dr(2)
                lastCodeK = txtCodeK.Text
                If code = "-1" Then txtCodeM.Enabled = True
            Catch
            End Try
            ' The reader is closed even after a failed lookup, so the shared DBYear connection is
            ' free for the next command.
            dr.Close()
        End If
    End Sub

    Private Sub txtCodeM_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeM.Leave
        ' Only the tafsili level sits under moin, so only it is blanked when the moin changes.
        If LastCodeM <> txtCodeM.Text And code = "-1" Then
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        If txtCodeM.Text = "" Then
            txtTitleM.Text = ""
        Else
            txtCodeM.Text = Class_Library.Functions.SetCode(txtCodeM.Text, 2)
            Dim cmdMoin As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc", DBYear)
            ' Moin accounts are looked up under their full four-character key, kol followed by
            ' moin.
            cmdMoin.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text)
            Dim dr As SqlClient.SqlDataReader = cmdMoin.ExecuteReader
            Try
                txtTitleM.Text = ""
                dr.Read()
                txtTitleM.Text = dr(0)
                txtTitleM.Tag = dr(0)
                LastCodeM = txtCodeM.Text
                If code = "-1" Then txtCodeT.Enabled = True
            Catch
            End Try
            dr.Close()
        End If
    End Sub

    Private Sub txtCodeT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeT.Leave
        If txtCodeT.Text = "" Then
            txtTitleT.Text = ""
        Else
            ' The tafsili title is looked up under the full eight-character account. A miss leaves
            ' the title empty and, unlike the kol and moin handlers, unlocks no further box.
            txtCodeT.Text = Class_Library.Functions.SetCode(txtCodeT.Text, 4)
            Dim cmdTafsili As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc", DBYear)
            cmdTafsili.Parameters.AddWithValue("@Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
            Dim dr As SqlClient.SqlDataReader = cmdTafsili.ExecuteReader
            Try
                txtTitleT.Text = ""
                dr.Read()
                txtTitleT.Text = dr(0)
                txtTitleT.Tag = dr(0)
            Catch
            End Try
            dr.Close()
        End If
        ' txtAcc is always rebuilt from the three boxes, even when the tafsili lookup fails.
        txtAcc.Text = txtCodeK.Text & txtCodeM.Text & txtCodeT.Text
    End Sub

#Region " PopupMenu Handles "
    Private WithEvents PopupMenuK As dlgAccMenuAcc
    Private WithEvents PopupMenuM As dlgAccMenuAcc
    Private WithEvents PopupMenuT As dlgAccMenuAcc

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.DropDown
        ' The pickers get a parent prefix and a result length: 2 for kol, 4 for kol plus moin, and
        ' 8 for the full account.
        PopupMenuK = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Other, "", 2, txtCodeK)
    End Sub
    Private Sub txtCodeM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.DropDown
        PopupMenuM = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Other, txtCodeK.Text, 4, txtCodeM)
    End Sub
    Private Sub txtCodeT_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.DropDown
        PopupMenuT = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Other, txtCodeK.Text & txtCodeM.Text, 8, txtCodeT)
    End Sub

    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuK.Closed
        ' An empty returnCode means the picker closed without a choice, so the fields stay as they
        ' were.
        If PopupMenuK.returnCode <> "" And txtCodeM.Text <> PopupMenuK.returnCode Then
            txtCodeK.Text = PopupMenuK.returnCode
            txtTitleK.Text = PopupMenuK.returnTitle
            txtCodeM.Text = ""
            txtTitleM.Text = ""
            txtCodeK_Leave(Nothing, Nothing)
        End If
        PopupMenuK.Dispose()
    End Sub
    Private Sub PopupMenuM_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuM.Closed
        If PopupMenuM.returnCode <> "" And txtCodeT.Text <> PopupMenuM.returnCode Then
            ' The moin picker returns a four-character code; only the last two characters go into
            ' the box, so "1234" becomes "34".
            txtCodeM.Text = PopupMenuM.returnCode.Substring(2, 2)
            txtTitleM.Text = PopupMenuM.returnTitle
            txtCodeT.Text = ""
            txtTitleT.Text = ""
            txtCodeM_Leave(Nothing, Nothing)
        End If
        PopupMenuM.Dispose()
    End Sub
    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then
            ' The tafsili picker returns the full eight-character account; for "12345678" the box
            ' gets "5678". No Leave lookup runs here, so txtAcc is updated when the box is next
            ' left.
            txtCodeT.Text = PopupMenuT.returnCode.Substring(4, 4)
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub
#End Region


    ''' <summary>
    ''' This handler covers the grid and the buttons (the form and its tabs have strAddSubFactor_KeyDown), so the shortcuts work wherever focus is.
    ''' Each shortcut acts only while its button is visible.
    ''' </summary>
    Private Sub strKAFactor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdKAFactor.KeyDown, btnNew.KeyDown, btnEdit.KeyDown, btnDelete.KeyDown, btnCancel.KeyDown, btnOK.KeyDown
        ' These mappings repeat the form-level handler but leave out F1, so help opens only from
        ' the form or its tabs.
        If e.KeyCode = Keys.Insert And btnNew.Visible Then
            btnNew_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Delete And btnDelete.Visible Then
            btnDelete_Click(Nothing, Nothing)
        ElseIf e.Control And e.KeyCode = Keys.Enter And btnEdit.Visible Then
            btnEdit_Click(Nothing, Nothing)
        ElseIf e.KeyCode = Keys.Escape And btnCancel.Visible Then
            btnCancel_Click(Nothing, Nothing)
        End If
    End Sub

End Class
