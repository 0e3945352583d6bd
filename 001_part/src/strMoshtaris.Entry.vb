' Runs the new, edit and delete buttons of a party maintenance form, along with helpers that blank
' the fields, check the input and switch the fields between editable and read-only. Each button
' first checks a sysAccess permission flag and stops with a message if it is not granted. New and
' Edit set status before calling EnabledForm, because EnabledForm reads status to decide whether
' New/Edit/Delete or OK/Cancel are shown. Delete refuses when SanadITM lines use the account.
' Otherwise it removes the MOSHTARI and Onvan rows in one transaction, then rebuilds the view
' through SetData, CreateTree, ClearForm and SetInf.
Imports Component_Library
Imports Class_Library
Imports System.Data.SqlClient
Imports الماس
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Text.RegularExpressions
Partial Public Class strMoshtaris
    Inherits clsForm

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If sysAccess.U_ADD = False Then
            MessageBox.ShowMessage("!این کاربر اجازه افزودن ندارید")
            Exit Sub
        End If
        ' Fields are cleared before status becomes New, and status is set before EnabledForm so
        ' that OK/Cancel appear. Of the three account code boxes, only the first part can be
        ' edited at this point.
        ClearForm()
        status = Type.New
        tabpage.SelectedIndex = 1
        EnabledForm(True)
        With Me
            .txtCodeK.Enabled = True
            .txtCodeM.Enabled = False
            .txtCodeT.Enabled = False
        End With

        ' When a group is already named on the list tab, it is copied into the detail combo and
        ' that combo's Leave handler is run directly with Nothing arguments, so focus can go
        ' straight to the code box.
        If txtNameGrp.Text <> "" Then
            cmbtp2GrpMoshtari.Text = cmbtp1GrpMoshtari.Text
            Call cmbtp2GrpMoshtari_Leave(Nothing, Nothing)
            txtCode.Focus()
        Else
            cmbtp2GrpMoshtari.Focus()

        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If sysAccess.U_Edit = False Then
            MessageBox.ShowMessage("!این کاربر اجازه اصلاح ندارید")
            Exit Sub
        End If

        status = Type.Edit

        ' Both loads can run: one when no record is shown yet, and again when the user starts from
        ' the list tab and is moved to the details tab.
        If txtCode.Text = "" Then
            Call SetInf()
        End If

        If tabpage.SelectedIndex = 0 Then
            tabpage.SelectedIndex = 1
            Call SetInf()
        End If

        EnabledForm(True)
        ' The code box stays read-only and the group combo is disabled, so the record's key cannot
        ' change while editing.
        txtCode.ReadOnly = True
        With Me
            .txtCodeK.Enabled = True
            .txtCodeM.Enabled = False
            .txtCodeT.Enabled = False
            .cmbtp2GrpMoshtari.Enabled = False
            Me.txtEconomy.Focus()
            'Add For LogControl
            Me.txtName.Tag = Me.txtName.Text
        End With

        ' The code box handlers are called directly so that their effects apply to the values just
        ' loaded; they must accept Nothing for sender and e.
        txtCodeK_TextChanged(Nothing, Nothing)
        txtCodeM_TextChanged(Nothing, Nothing)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If sysAccess.U_Del = False Then
            MessageBox.ShowMessage("!این کاربر اجازه حذف ندارید")
            Exit Sub
        End If

        Dim Acc As String
        Dim M_Code As Integer
        ' On the list tab, the key and account come from the grid's current row in dvMoshtari; on
        ' a detail tab they are built from the text boxes.
        If tabpage.SelectedIndex = 0 Then
            M_Code = dvMoshtari.Item(grdMoshtari.CurrentCell.RowNumber)("M_Code")
            Acc = dvMoshtari.Item(grdMoshtari.CurrentCell.RowNumber)("M_Acc")
        Else
            ' A code longer than four characters is taken as the full key; otherwise the group is
            ' prefixed, e.g. group "101" and code "12" give "10112", which is then converted to
            ' Integer.
            M_Code = IIf(txtCode.Text.Length > 4, txtCode.Text, cmbtp2GrpMoshtari.Text & txtCode.Text)
            ' The account is the three code parts joined, e.g. "1", "02", "0005" give "1020005".
            Acc = txtCodeK.Text & txtCodeM.Text & txtCodeT.Text
        End If

        ' Any answer other than OK cancels the deletion.
        If MessageBox.ShowMessage(Question_DelMoshtari(M_Code), MessageBox.MessageDlgType.Question) <> System.Windows.Forms.DialogResult.OK Then

            Exit Sub
        End If

        'Only if the party has no transactions

        Dim Trans As SqlTransaction = Nothing
        ' Any SanadITM row with this account blocks deletion; only the row count is used.
        Try
            Dim myds As New DataSet
            Dim my_da As New SqlDataAdapter("SELECT * FROM SanadITM  WHERE Acc = @Acc", DBYear)
            my_da.SelectCommand.Parameters.AddWithValue("@Acc", Acc)
            my_da.Fill(myds)
            If myds.Tables(0).Rows.Count > 0 Then
                MessageBox.ShowMessage("!شخص دارای گردش می باشد، نمی توان آن را حذف نمود")
                Exit Sub
            End If

            Trans = DBYear.BeginTransaction()
            Dim CMD As New SqlCommand("", DBYear, Trans)
            ' Both deletes share one transaction, so the party row and its Onvan row are removed
            ' together or not at all.
            CMD.CommandText = " Delete From MOSHTARI" _
                            & " Where M_Code = " & M_Code
            CMD.ExecuteNonQuery()

            CMD.CommandText = " DeLete From Onvan" _
                            & " Where O_Acc = @Acc"
            ' The parameter is added after the first statement has run; that first statement
            ' carries the key inline and needs no parameter.
            CMD.Parameters.AddWithValue("@Acc", Acc)
            CMD.ExecuteNonQuery()
            Trans.Commit()
            ' Clearing the reference after Commit stops the Catch block from trying to roll back
            ' if one of the refresh calls below throws.
            Trans = Nothing

            ' The refresh calls the data reload first, then the tree rebuild, and only then blanks
            ' and repopulates the detail fields.
            Call SetData()
            Call CreateTree()
            Call ClearForm()
            Call SetInf()

            With Me
                .txtCodeK.Enabled = False
                .txtCodeM.Enabled = False
                .txtCodeT.Enabled = False
            End With
        Catch ex As Exception
            ' The rollback runs only if a transaction was started and is still live; after a
            ' commit or rollback, SqlTransaction.Connection is Nothing.
            If Trans IsNot Nothing AndAlso Trans.Connection IsNot Nothing Then Trans.Rollback()
            MessageBox.ShowMessage(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets every field to its blank default: the date boxes get their mask text "____/__/__",
    ''' SMS and the chMosht flag are checked, and each radio group goes back to its Check option.
    ''' </summary>
    Private Sub ClearForm()
        Me.PopupComboBox1.Text = ""
        Me.Label48.Text = ""
        Me.cmbtp2GrpMoshtari.Text = ""
        Me.txtGrp.Text = ""
        Me.txtCode.Text = ""
        Me.txtName.Text = ""
        Me.txtAdress.Text = ""
        Me.txtSharh.Text = ""
        Me.txtMeli.Text = ""
        Me.txtAtbar.Text = ""
        Me.txtEconomy.Text = ""
        Me.txtSabt.Text = ""
        Me.txtCodeK.Text = ""

        Me.txtCodeM.Text = ""
        Me.txtCodeT.Text = ""

        Me.txtPic.Image = Nothing

        Me.txtTel1.Text = ""
        Me.txtTel2.Text = ""
        Me.txtMobil.Text = ""

        Me.txtTel3.Text = ""
        Me.txtTel4.Text = ""
        Me.txtMobil2.Text = ""
        Me.chSMS.Checked = True


        Me.txtTitleK.Text = ""
        Me.txtTitleM.Text = ""
        Me.txtTitleT.Text = ""

        Me.txtLan.SelectedIndex = 0

        Me.cmbOnvan.SelectedIndex = 0

        Me.txtNameL.Text = ""
        Me.txtCity.Text = ""
        Me.txtOstan.Text = ""
        Me.txtPost.Text = ""
        Me.txtEmail.Text = ""

        Me.chAct.Checked = False
        Me.chMosht.Checked = True
        Me.chHsb.Checked = False
        Me.Checkmodir.Checked = False

        Me.txtCode.Focus()
        ' grpPic is enabled when grpInf and grpKindHsb have the same Enabled state, either both on
        ' or both off.
        Me.grpPic.Enabled = (Me.grpInf.Enabled = Me.grpKindHsb.Enabled)

        Me.txtShnasnameh.Text = ""
        Me.txtSadere.Text = ""
        Me.txtFather.Text = ""
        Me.txtTavalod.Text = "____/__/__"
        Me.txtDateFirst.Text = "____/__/__"
        Me.txtDateEnd.Text = "____/__/__"

        Me.txtAddressMnzl.Text = ""
        Me.txtAddressKar.Text = ""

        Me.rbCheck.Checked = True
        Me.txtZmn1.Text = ""
        Me.txtZmn1CodeMli.Text = ""
        Me.txtZmn1Tel.Text = ""
        Me.txtZmn1Address.Text = ""
        Me.rb1Check.Checked = True

        Me.txtZmn2.Text = ""
        Me.txtZmn2CodeMli.Text = ""
        Me.txtZmn2Tel.Text = ""
        Me.txtZmn2Address.Text = ""
        Me.rb2Check.Checked = True

        Me.txtZmn3.Text = ""
        Me.txtZmn3CodeMli.Text = ""
        Me.txtZmn3Tel.Text = ""
        Me.txtZmn3Address.Text = ""
        Me.rb3Check.Checked = True


    End Sub

    ''' <summary>
    ''' True is returned only after every check passes. Each Exit Function returns the default False
    ''' after showing a message and focusing the failing control, so the checks report in this
    ''' order.
    ''' </summary>
    Private Function CheckInformation() As Boolean

        If txtGrp.Text = "" Then
            MessageBox.ShowMessage(".كد گروه شخص را وارد نمایید")
            cmbtp2GrpMoshtari.Focus()
            Exit Function
        End If

        If Me.txtCode.Text = "" Then
            MessageBox.ShowMessage(".كد شخص را وارد نمایید")
            Me.txtCode.Focus()
            Exit Function
        End If

        If Me.txtName.Text = "" Then
            MessageBox.ShowMessage(".عنوان شخص را وارد نمایید")
            Me.txtName.Focus()
            Exit Function
        End If

        ' Both the first two account parts need a code and a non-blank title; the third part is
        ' optional.
        If Me.txtCodeK.Text = "" Or Trim(Me.txtTitleK.Text) = "" Then
            MessageBox.ShowMessage(".کد حساب کل را وارد نمایید")
            Me.txtCodeK.Focus()
            Exit Function
        End If

        If Me.txtCodeM.Text = "" Or Trim(Me.txtTitleM.Text) = "" Then
            MessageBox.ShowMessage(".کد حساب معین را وارد نمایید")
            Me.txtCodeM.Focus()
            Exit Function
        End If

        If Not (Me.txtEmail.Text = "" OrElse Regex.IsMatch(Me.txtEmail.Text, "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")) Then
            MessageBox.ShowMessage(".آدرس ایمیل صحیح نمی باشد")
            Me.txtEmail.Focus()
            Exit Function
        End If

        Return True

    End Function

    Private Sub tabpage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabpage.SelectedIndexChanged

        ' On detail tabs 1 and 2, fields are locked only in Show mode when data is loaded; the
        ' other branches do nothing.
        If tabpage.SelectedIndex = 1 Or tabpage.SelectedIndex = 2 Then
            ' And evaluates every operand, so dsMoshtari must have a first table even when status
            ' is not Show.
            If status = Type.Show And dsMoshtari.Tables(0).Rows.Count > 0 And dvMoshtari.Count > 0 Then
                Call EnabledForm(False)
            ElseIf status = Type.New Then
            End If
        ElseIf tabpage.SelectedIndex = 0 Then
        End If
    End Sub

    ''' <summary>
    ''' Passing True makes the fields editable and False locks them. The button set follows status
    ''' rather than b, and any other status leaves the buttons as they were.
    ''' </summary>
    Private Sub EnabledForm(ByVal b As Boolean)

        Me.cmbtp2GrpMoshtari.Enabled = b

        txtCode.ReadOnly = Not b
        Me.txtName.ReadOnly = Not b
        Me.txtAtbar.ReadOnly = Not b
        Me.txtTel1.ReadOnly = Not b
        Me.txtTel2.ReadOnly = Not b
        Me.txtMobil.ReadOnly = Not b
        Me.txtTel3.ReadOnly = Not b
        Me.txtTel4.ReadOnly = Not b
        Me.txtMobil2.ReadOnly = Not b

        Me.txtPic.Enabled = b
        Me.btnOpenPic.Enabled = b
        Me.btnDelPic.Enabled = b

        Me.txtEconomy.ReadOnly = Not b
        Me.txtSabt.ReadOnly = Not b
        Me.txtMeli.ReadOnly = Not b
        Me.txtAdress.ReadOnly = Not b
        Me.txtSharh.ReadOnly = Not b
        Me.chAct.Enabled = b

        Me.GBPrsn.Enabled = b

        Me.chHsb.Enabled = b
        Me.chSMS.Enabled = b
        Me.Checkmodir.Enabled = b

        With Me
            .txtCodeK.Enabled = b
            .txtCodeM.Enabled = b
            .txtCodeT.Enabled = b
            Me.txtLan.Enabled = b

            Me.txtNameL.ReadOnly = Not b
            .cmbOnvan.Enabled = b
            Me.txtCity.ReadOnly = Not b
            Me.txtOstan.ReadOnly = Not b
            Me.txtPost.ReadOnly = Not b
        End With

        If status = Type.Show Then
            Me.btnOK.Visible = False
            Me.btnCancel.Visible = False
            Me.btnNew.Visible = True

            Me.btnEdit.Visible = True
            Me.btnDelete.Visible = True
        ElseIf status = Type.New Or status = Type.Edit Then
            Me.btnOK.Visible = True
            Me.btnCancel.Visible = True
            Me.btnNew.Visible = False
            Me.btnEdit.Visible = False
            Me.btnDelete.Visible = False

        End If

        ' The identity, address and three guarantor sections follow the same rule: text boxes
        ' become read-only and radio buttons are disabled when b is False.
        Me.txtShnasnameh.ReadOnly = Not b
        Me.txtSadere.ReadOnly = Not b
        Me.txtFather.ReadOnly = Not b
        Me.txtTavalod.ReadOnly = Not b
        Me.txtDateFirst.ReadOnly = Not b
        Me.txtDateEnd.ReadOnly = Not b
        Me.txtAddressMnzl.ReadOnly = Not b
        Me.txtAddressKar.ReadOnly = Not b

        Me.rbCheck.Enabled = b
        Me.rbSfte.Enabled = b
        Me.rbMlk.Enabled = b
        Me.rbHesab.Enabled = b
        Me.rbZemanat.Enabled = b

        Me.txtZmn1.ReadOnly = Not b
        Me.txtZmn1CodeMli.ReadOnly = Not b
        Me.txtZmn1Tel.ReadOnly = Not b
        Me.txtZmn1Address.ReadOnly = Not b
        Me.rb1Check.Enabled = b
        Me.rb1Sfte.Enabled = b
        Me.rb1Mlk.Enabled = b
        Me.rb1Hesab.Enabled = b
        Me.rb1Zemanat.Enabled = b

        Me.txtZmn2.ReadOnly = Not b
        Me.txtZmn2CodeMli.ReadOnly = Not b
        Me.txtZmn2Tel.ReadOnly = Not b
        Me.txtZmn2Address.ReadOnly = Not b
        Me.rb2Check.Enabled = b
        Me.rb2Sfte.Enabled = b
        Me.rb2Mlk.Enabled = b
        Me.rb2Hesab.Enabled = b
        Me.rb2Zemanat.Enabled = b

        Me.txtZmn3.ReadOnly = Not b
        Me.txtZmn3CodeMli.ReadOnly = Not b
        Me.txtZmn3Tel.ReadOnly = Not b
        Me.txtZmn3Address.ReadOnly = Not b
        Me.rb3Check.Enabled = b
        Me.rb3Sfte.Enabled = b
        Me.rb3Mlk.Enabled = b
        Me.rb3Hesab.Enabled = b
        Me.rb3Zemanat.Enabled = b
    End Sub


End Class
