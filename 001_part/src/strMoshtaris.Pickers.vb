' Maintains a customer record form against the year database and the base database. Before a save,
' Show_PM checks that the code and name are not duplicates, with a threshold that depends on the
' shared status mode (New, Edit or Show). serch_MoshtatiTakmili adds a MoshtariTkmili row when
' none exists, and AddToPhone copies the contact fields into Phone. Picker dialogs and Leave
' handlers fill in group titles and a three-level account code (K, then M, then T). Each account
' level is looked up in Onvan with a key made from the levels before it, so K has to be settled
' before M, and M before T. The last members let the user choose or clear a picture.
Imports System.Data.SqlClient
Imports الماس
Partial Public Class strMoshtaris
    Inherits clsForm


#Region " Methodes "
    ''' <summary>
    ''' return if code or name entered is repeated
    ''' </summary>
    Public Function Show_PM(ByVal cod As String, ByVal nam As String) As Boolean
        ' Counts the Moshtari rows with exactly this code; the aggregate returns one row, so the
        ' loop body runs once.
        Dim CMND As New SqlCommand("SELECT count(M_Code) From Moshtari WHERE M_code = @cod", الماس.clsGeneralModule.DBYear)
        CMND.Parameters.AddWithValue("@cod", cod)
        Dim RED As SqlDataReader = CMND.ExecuteReader
        While RED.Read
            ' The threshold depends on the mode. For a new record, any existing row is a duplicate
            ' (count > 0). When editing, the record itself is already stored, so only a count of 2
            ' or more fails: an edit with count 1 passes.
            If RED.Item(0) > IIf(status = Type.New, 0, 1) Then
                Class_Library.MessageBox.ShowMessage("کد شخص تکراری است", Class_Library.MessageBox.MessageDlgType.Warning)
                ' The reader is closed before returning because an open reader on the shared
                ' connection blocks further commands on it unless multiple active result sets are
                ' enabled.
                RED.Close()
                Return True
            End If
        End While
        RED.Close()

        ' LIKE is given the raw name, so any % or _ typed in it acts as a wildcard and widens the
        ' match; without them the test works like equality under the database collation.
        Dim CMND1 As New SqlCommand("SELECT count(M_name) From Moshtari WHERE M_name like @nam", الماس.clsGeneralModule.DBYear)
        CMND1.Parameters.AddWithValue("@nam", nam)
        Dim RED1 As SqlDataReader = CMND1.ExecuteReader
        While RED1.Read

            If RED1.Item(0) > IIf(status = Type.New, 0, 1) Then
                Class_Library.MessageBox.ShowMessage("نام شخص تکراری است", Class_Library.MessageBox.MessageDlgType.Warning)
                RED1.Close()
                Return True
            End If
        End While
        RED1.Close()
        ' Returns False only when both counts are within the threshold; True means a warning has
        ' already been shown.
        Return False
    End Function
    ''' <summary>
    ''' Looks up MoshtariTkmili by the given key and inserts a new row only when none is found; an
    ''' existing row is left untouched. The lookup uses where, while the insert builds its key from
    ''' the form, so the two match only when where equals that same concatenation.
    ''' </summary>
    Public Function serch_MoshtatiTakmili(ByVal where As String) As Boolean

        Dim CmdMoshtari As New SqlCommand("select * from MoshtariTkmili where M_CodeM=@where", الماس.clsGeneralModule.DBYear)
        CmdMoshtari.Parameters.AddWithValue("@where", where)
        Dim RedMoshtari As SqlDataReader = CmdMoshtari.ExecuteReader
        ' The reader must be closed before the insert command runs on the same connection.
        If Not RedMoshtari.Read Then
            RedMoshtari.Close()
            Dim Cmd As New SqlCommand()
            Cmd.Connection = الماس.clsGeneralModule.DBYear
            Cmd.CommandText = " Insert Into MoshtariTkmili " & _
                        " (M_CodeM, M_Father, M_Tavalod, M_Sadere, M_Shnasnameh, M_AddressMnzl, " & _
                        " M_AddressKar, M_Vsighe, M_DateFirst, M_DateEnd, M_Zmn1, M_Zmn1CodeMli, " & _
                        " M_Zmn1Tel, M_Zmn1Address, M_Zmn1Vsighe, M_Zmn2, M_Zmn2CodeMli, M_Zmn2Tel,  " & _
                        " M_Zmn2Address, M_Zmn2Vsighe, M_Zmn3, M_Zmn3CodeMli, M_Zmn3Tel, " & _
                        " M_Zmn3Address, M_Zmn3Vsighe) Values (" & _
                        "@M_CodeM, @M_Father, @M_Tavalod, @M_Sadere, @M_Shnasnameh, @M_AddressMnzl, " & _
                        "@M_AddressKar, @M_Vsighe, @M_DateFirst, @M_DateEnd, @M_Zmn1, @M_Zmn1CodeMli, " & _
                        "@M_Zmn1Tel, @M_Zmn1Address, @M_Zmn1Vsighe, @M_Zmn2, @M_Zmn2CodeMli, @M_Zmn2Tel, " & _
                        "@M_Zmn2Address, @M_Zmn2Vsighe, @M_Zmn3, @M_Zmn3CodeMli, @M_Zmn3Tel, " & _
                        "@M_Zmn3Address, @M_Zmn3Vsighe)"
            ' The key is the group code text followed by the person code, so group "12" and code
            ' "0045" give "120045".
            Cmd.Parameters.AddWithValue("@M_CodeM", cmbtp2GrpMoshtari.Text & txtCode.Text)
            Cmd.Parameters.AddWithValue("@M_Father", txtFather.Text)
            Cmd.Parameters.AddWithValue("@M_Tavalod", txtTavalod.Text)
            Cmd.Parameters.AddWithValue("@M_Sadere", txtSadere.Text)
            Cmd.Parameters.AddWithValue("@M_Shnasnameh", txtShnasnameh.Text)
            Cmd.Parameters.AddWithValue("@M_AddressMnzl", txtAddressMnzl.Text)
            Cmd.Parameters.AddWithValue("@M_AddressKar", txtAddressKar.Text)
            ' Encodes the checked radio button: rbCheck, rbSfte, rbMlk and rbHesab give "1" to
            ' "4", tested in that order. If none is checked the value is 5, which CStr turns into
            ' "5". The three Zmn groups below use the same encoding.
            Cmd.Parameters.AddWithValue("@M_Vsighe", CStr(IIf(rbCheck.Checked, "1", IIf(rbSfte.Checked, "2", IIf(rbMlk.Checked, "3", IIf(rbHesab.Checked, "4", 5))))))
            Cmd.Parameters.AddWithValue("@M_DateFirst", txtDateFirst.Text)
            Cmd.Parameters.AddWithValue("@M_DateEnd", txtDateEnd.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn1", txtZmn1.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn1CodeMli", txtZmn1CodeMli.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn1Tel", txtZmn1Tel.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn1Address", txtZmn1Address.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn1Vsighe", CStr(IIf(rb1Check.Checked, "1", IIf(rb1Sfte.Checked, "2", IIf(rb1Mlk.Checked, "3", IIf(rb1Hesab.Checked, "4", 5))))))
            Cmd.Parameters.AddWithValue("@M_Zmn2", txtZmn2.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn2CodeMli", txtZmn2CodeMli.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn2Tel", txtZmn2Tel.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn2Address", txtZmn2Address.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn2Vsighe", CStr(IIf(rb2Check.Checked, "1", IIf(rb2Sfte.Checked, "2", IIf(rb2Mlk.Checked, "3", IIf(rb2Hesab.Checked, "4", 5))))))
            Cmd.Parameters.AddWithValue("@M_Zmn3", txtZmn3.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn3CodeMli", txtZmn3CodeMli.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn3Tel", txtZmn3Tel.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn3Address", txtZmn3Address.Text)
            Cmd.Parameters.AddWithValue("@M_Zmn3Vsighe", CStr(IIf(rb3Check.Checked, "1", IIf(rb3Sfte.Checked, "2", IIf(rb3Mlk.Checked, "3", IIf(rb3Hesab.Checked, "4", 5))))))
            Cmd.ExecuteNonQuery()
            Cmd.Clone()
        End If
        ' In the found-row branch this is the only close; in the insert branch the reader is
        ' already closed, and a second Close has no effect.
        RedMoshtari.Close()

    End Function

    ''' <summary>
    ''' Does nothing when all nine contact fields are empty. Otherwise it tries an insert with GrpID
    ''' 0, and any exception from it runs the Catch block. That block updates the Phone row whose
    ''' Name matches the name kept in txtName.Tag, so an entry that cannot be inserted is rewritten
    ''' instead.
    ''' </summary>
    Private Sub AddToPhone()
        Try
            If txtTel1.Text <> "" Or txtTel2.Text <> "" Or txtTel3.Text <> "" Or txtTel4.Text <> "" Or txtMobil.Text <> "" Or txtMobil2.Text <> "" Or txtAdress.Text <> "" Or txtPost.Text <> "" Or txtEmail.Text <> "" Then
                Dim cmd11 As New SqlCommand(" Insert Into Phone (GrpID, Name, Tel1, Tel2, Mobile, Tel3, Tel4, Mobile2, Address, Post, Email, Tel_SMS) Values ( 0, @Name, @Tel1, @Tel2, @Mobile, @Tel3, @Tel4, @Mobile2, @Address, @Post, @Email, @Tel_SMS)", الماس.clsGeneralModule.DBBase)
                cmd11.Parameters.AddWithValue("@Name", txtName.Text)
                cmd11.Parameters.AddWithValue("@Tel1", txtTel1.Text)
                cmd11.Parameters.AddWithValue("@Tel2", txtTel2.Text)
                cmd11.Parameters.AddWithValue("@Mobile", txtMobil.Text)
                cmd11.Parameters.AddWithValue("@Tel3", txtTel3.Text)
                cmd11.Parameters.AddWithValue("@Tel4", txtTel4.Text)
                cmd11.Parameters.AddWithValue("@Mobile2", txtMobil2.Text)
                cmd11.Parameters.AddWithValue("@Address", txtAdress.Text)
                cmd11.Parameters.AddWithValue("@Post", txtPost.Text)
                cmd11.Parameters.AddWithValue("@Email", txtEmail.Text)
                ' The SMS checkbox is stored as 1 or 0.
                cmd11.Parameters.AddWithValue("@Tel_SMS", IIf(chSMS.Checked, 1, 0))
                cmd11.ExecuteNonQuery()
            End If
        Catch
            If txtTel1.Text <> "" Or txtTel2.Text <> "" Or txtTel3.Text <> "" Or txtTel4.Text <> "" Or txtMobil.Text <> "" Or txtMobil2.Text <> "" Or txtAdress.Text <> "" Or txtPost.Text <> "" Or txtEmail.Text <> "" Then
                Dim cmd11 As New SqlCommand(" Update Phone Set Name = @Name , Tel1= @Tel1 , Tel2 = @Tel2 , Mobile = @Mobile , Tel3= @Tel3 , Tel4 = @Tel4 , Mobile2 = @Mobile2 , Address = @Address, Post = @Post, Email = @Email, Tel_SMS = @Tel_SMS Where Name = @OldName", الماس.clsGeneralModule.DBBase)
                cmd11.Parameters.AddWithValue("@Name", txtName.Text)
                cmd11.Parameters.AddWithValue("@Tel1", txtTel1.Text)
                cmd11.Parameters.AddWithValue("@Tel2", txtTel2.Text)
                cmd11.Parameters.AddWithValue("@Mobile", txtMobil.Text)
                cmd11.Parameters.AddWithValue("@Tel3", txtTel3.Text)
                cmd11.Parameters.AddWithValue("@Tel4", txtTel4.Text)
                cmd11.Parameters.AddWithValue("@Mobile2", txtMobil2.Text)
                cmd11.Parameters.AddWithValue("@Address", txtAdress.Text)
                cmd11.Parameters.AddWithValue("@Post", txtPost.Text)
                cmd11.Parameters.AddWithValue("@Email", txtEmail.Text)
                cmd11.Parameters.AddWithValue("@Tel_SMS", IIf(chSMS.Checked, 1, 0))
                ' Using the Tag value lets a renamed person still find their old row.
                ' Convert.ToString turns a Nothing tag into an empty string, which matches only
                ' rows with an empty name.
                cmd11.Parameters.AddWithValue("@OldName", Convert.ToString(txtName.Tag))
                cmd11.ExecuteNonQuery()
            End If
        End Try
    End Sub

#End Region

#Region " Form Controler "

    ''' <summary>
    ''' Cancel returns both Edit and New mode to Show, disables the inputs and goes back to the
    ''' first tab; in Show mode it does nothing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If status = Type.Edit Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        ElseIf status = Type.New Then
            status = Type.Show
            EnabledForm(False)
            tabpage.SelectedIndex = 0
        End If
    End Sub

#End Region

#Region " Grouhpe Moshtaries "

    Private Sub cmpGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp2GrpMoshtari.DropDown
        ' mantagh_click tells PopupMenuGrp_Closed which controls receive the result; clearing it
        ' sends this dropdown's choice to the group fields.
        mantagh_click = False
        ' Assigning the WithEvents field wires the new picker's Closed event to
        ' PopupMenuGrp_Closed, which disposes it; every dropdown creates a fresh picker.
        PopupMenuGrp = New dlgAccMenuCode(9, "", 2, cmbtp2GrpMoshtari)
    End Sub
    Private Sub PopupMenuGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuGrp.Closed
        ' In this branch the code and title are copied even when empty. The group branch below
        ' ignores an empty return code, so closing the picker without a choice keeps the current
        ' group.
        If mantagh_click Then
            PopupComboBox1.Text = PopupMenuGrp.returnCode
            Label48.Text = PopupMenuGrp.returnTitle
        Else
            If PopupMenuGrp.returnCode <> "" Then
                cmbtp2GrpMoshtari.Text = PopupMenuGrp.returnCode
                txtGrp.Text = PopupMenuGrp.returnTitle
            End If
        End If
        PopupMenuGrp.Dispose()
    End Sub
    ''' <summary>
    ''' An empty code clears the title without a query. A code that is not found leaves the title
    ''' empty. MaxCode runs only after a successful lookup in New mode.
    ''' </summary>
    Private Sub cmbtp2GrpMoshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp2GrpMoshtari.Leave
        If cmbtp2GrpMoshtari.Text = "" Then
            txtGrp.Text = ""
            Exit Sub
        End If
        Dim cmndDoreh As New SqlCommand("SELECT GM_Code, GM_Name FROM GorohM WHERE GM_Code = @GM_Code", الماس.clsGeneralModule.DBYear)
        cmndDoreh.Parameters.AddWithValue("@GM_Code", cmbtp2GrpMoshtari.Text)
        Dim redDoreh As SqlDataReader = cmndDoreh.ExecuteReader
        Try
            txtGrp.Text = ""
            redDoreh.Read()
            ' If no row exists, Read returns False and Item throws, which jumps to Catch with the
            ' title empty and MaxCode skipped.
            txtGrp.Text = redDoreh.Item(1)
            redDoreh.Close()
            If status = Type.New Then
                MaxCode()
            End If
        Catch
            redDoreh.Close()
        End Try
    End Sub

#End Region

#Region "Combo Moshtari Teghfif"
    Private Sub cmpGrpM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpMoshtari.DropDown
        PopupMenu = New dlgAccMenuCode(9, "", 2, cmbtp1GrpMoshtari)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            cmbtp1GrpMoshtari.Text = PopupMenu.returnCode
            txtNameGrp.Text = PopupMenu.returnTitle
            ' The code goes into the filter expression unquoted, so the DataView parses it as a
            ' number: "12" gives " M_Goroh = 12". The form fields are cleared every time the
            ' filter changes.
            dvMoshtari.RowFilter = " M_Goroh = " & cmbtp1GrpMoshtari.Text
            ClearForm()
        End If
        PopupMenu.Dispose()
    End Sub

    ''' <summary>
    ''' An empty code removes the filter and shows every row. A code that is not found leaves the
    ''' name empty and keeps the previous filter, because the exception skips the RowFilter
    ''' assignment.
    ''' </summary>
    Private Sub cmbtp1Moshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtp1GrpMoshtari.Leave
        If cmbtp1GrpMoshtari.Text = "" Then
            txtNameGrp.Text = ""
            dvMoshtari.RowFilter = ""
            ClearForm()
        Else
            Dim cmndDoreh As New SqlCommand("SELECT GM_Code, GM_Name FROM GorohM WHERE GM_Code = @GM_Code", الماس.clsGeneralModule.DBYear)
            cmndDoreh.Parameters.AddWithValue("@GM_Code", cmbtp1GrpMoshtari.Text)
            Dim redDoreh As SqlDataReader = cmndDoreh.ExecuteReader
            Try
                txtNameGrp.Text = ""
                redDoreh.Read()
                txtNameGrp.Text = redDoreh.Item(1)
                dvMoshtari.RowFilter = " M_Goroh = " & cmbtp1GrpMoshtari.Text
            Catch

            End Try
            redDoreh.Close()
        End If
    End Sub
#End Region

#Region "Create accont txtBox"
    ''' <summary>
    ''' When code is "-1" and K differs from the last accepted K, the lower levels M and T are
    ''' cleared. A non-empty K is normalized by SetCode with width 2 and must match an Onvan row
    ''' with O_Kind 10. Only a successful lookup sets O_Goroh, O_Kind and lastCodeK.
    ''' </summary>
    Private Sub txtCodeK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.Leave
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
            Dim cmnd As New SqlCommand("SELECT O_Name, O_Goroh, O_Kind FROM Onvan WHERE O_Acc = @O_Acc and O_Kind = 10", الماس.clsGeneralModule.DBYear)
            cmnd.Parameters.AddWithValue("@O_Acc", txtCodeK.Text)
            Dim red As SqlDataReader = cmnd.ExecuteReader
            txtTitleK.Text = ""
            Try
                red.Read()
                txtTitleK.Text = red.Item(0)
                O_Goroh = red.Item(1)
                O_Kind = red.Item(2)
                lastCodeK = txtCodeK.Text
            Catch

            End Try
            red.Close()
            If txtTitleM.Text = "" Then
                If cmbtp2GrpMoshtari.Text.Length > 0 Then
                    ' When M has no title yet, it is prefilled from the group code and its lookup
                    ' runs at once by calling the Leave handler directly, with no focus change;
                    ' the handler ignores its arguments.
                    txtCodeM.Text = Class_Library.Functions.SetCode(cmbtp2GrpMoshtari.Text, 2)
                    txtCodeM_Leave(Nothing, Nothing)
                End If
            End If

            If txtTitleT.Text = "" Then
                If txtCode.Text.Length > 0 Then
                    ' T is copied here unpadded; width 4 is applied by txtCodeM_Leave on a
                    ' successful M lookup or by txtCodeT_Leave.
                    txtCodeT.Text = txtCode.Text
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' The M lookup key is K followed by M, so K "01" and M "03" give "0103". On success, T is
    ''' overwritten with the person code padded to 4 and its title with the person name, and
    ''' LastCodeM is updated. A failed lookup leaves the title empty and LastCodeM unchanged.
    ''' </summary>
    Private Sub txtCodeM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.Leave
        If LastCodeM <> txtCodeM.Text And code = "-1" Then
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        If txtCodeM.Text = "" Then
            txtTitleM.Text = ""
        Else
            txtCodeM.Text = Class_Library.Functions.SetCode(txtCodeM.Text, 2)
            Dim cmnd As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @O_Acc", الماس.clsGeneralModule.DBYear)
            cmnd.Parameters.AddWithValue("@O_Acc", txtCodeK.Text & txtCodeM.Text)
            Dim red As SqlDataReader = cmnd.ExecuteReader
            Try
                txtTitleM.Text = ""
                red.Read()
                txtTitleM.Text = red.Item(0)
                ' The inner Try keeps a failure while prefilling T from skipping the LastCodeM
                ' update.
                Try
                    txtCodeT.Text = Class_Library.Functions.SetCode(txtCode.Text, 4)
                    txtTitleT.Text = txtName.Text
                Catch

                End Try
                LastCodeM = txtCodeM.Text
            Catch

            End Try
            red.Close()
        End If
    End Sub

    ''' <summary>
    ''' The T lookup key joins all three levels; with widths 2, 2 and 4, K "01", M "03" and T "0045"
    ''' give "01030045". If there is no match, the title stays empty.
    ''' </summary>
    Private Sub txtCodeT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.Leave
        If txtCodeT.Text = "" Then
            txtTitleT.Text = ""
        Else
            txtCodeT.Text = Class_Library.Functions.SetCode(txtCodeT.Text, 4)

            Dim cmnd As New SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @O_Acc", الماس.clsGeneralModule.DBYear)
            cmnd.Parameters.AddWithValue("@O_Acc", txtCodeK.Text & txtCodeM.Text & txtCodeT.Text)
            Dim red As SqlDataReader = cmnd.ExecuteReader
            Try
                txtTitleT.Text = ""
                red.Read()
                txtTitleT.Text = red.Item(0)

            Catch

            End Try
            red.Close()
        End If
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeK.DropDown
        PopupMenuK = New dlgAccMenuAcc(4, "10", 2, txtCodeK)
    End Sub

    Private Sub txtCodeM_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeM.DropDown
        ' The M and T pickers receive the concatenated higher-level codes as their prefix, so
        ' their lists depend on K, and on M, being filled first.
        PopupMenuM = New dlgAccMenuAcc(0, txtCodeK.Text, 4, txtCodeM)
    End Sub

    Private Sub txtCodeT_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodeT.DropDown
        PopupMenuT = New dlgAccMenuAcc(0, txtCodeK.Text & txtCodeM.Text, 8, txtCodeT)
    End Sub

    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuK.Closed
        ' The choice is applied only when the picker returned a code that differs from txtCodeM's
        ' text. Applying it clears M, which belonged to the previous K.
        If PopupMenuK.returnCode <> "" And txtCodeM.Text <> PopupMenuK.returnCode Then
            txtCodeK.Text = PopupMenuK.returnCode
            txtTitleK.Text = PopupMenuK.returnTitle
            txtCodeM.Text = ""
            txtTitleM.Text = ""
        End If
        PopupMenuK.Dispose()
    End Sub

    Private Sub PopupMenuM_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuM.Closed
        If PopupMenuM.returnCode <> "" And txtCodeT.Text <> PopupMenuM.returnCode Then
            ' The returned code is the full account path, and characters 3 to 4 are the M part:
            ' "0103" gives "03". A result shorter than four characters makes Substring throw.
            txtCodeM.Text = PopupMenuM.returnCode.Substring(2, 2)
            txtTitleM.Text = PopupMenuM.returnTitle
            txtCodeT.Text = ""
            txtTitleT.Text = ""
        End If
        PopupMenuM.Dispose()
    End Sub

    Private Sub PopupMenuT_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuT.Closed
        If PopupMenuT.returnCode <> "" Then
            ' Characters 5 to 8 of the full path are the T part: "01030045" gives "0045".
            txtCodeT.Text = PopupMenuT.returnCode.Substring(4, 4)
            txtTitleT.Text = PopupMenuT.returnTitle
        End If
        PopupMenuT.Dispose()
    End Sub

#End Region

#Region "OpenFileDialog"
    Private Sub btnOpenPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPic.Click
        With OpenFileDialog1
            .InitialDirectory = "C:\"
            .Filter = "All Files|*.*|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg"
            ' FilterIndex counts from 1, so 2 preselects the Bitmaps entry.
            .FilterIndex = 2
        End With
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            With txtPic
                ' Image.FromFile keeps the file locked while the image is in use, and a file that
                ' is not a valid image throws OutOfMemoryException.
                .Image = Image.FromFile(OpenFileDialog1.FileName)
                .SizeMode = PictureBoxSizeMode.StretchImage
                .BorderStyle = BorderStyle.Fixed3D
            End With

        End If

    End Sub

    Private Sub btnDelPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelPic.Click
        ' Only the picture is removed; the size mode and border set when a file was chosen stay as
        ' they are.
        txtPic.Image = Nothing
    End Sub
#End Region

End Class
