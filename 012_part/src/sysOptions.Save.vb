Imports System.Data.SqlClient
Imports الماس.clsGeneralModule

Partial Public Class sysOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields of Prn_Msg kept per user kind: PM_Kind 0 (accounting) and PM_Kind 1 (stock), in the
    ''' order cmbType_SelectedIndexChanged shows them.
    ''' </summary>
    Private accFields() As String = {"PM_F1", "PM_F3", "PM_F4", "PM_F5", "PM_F6"}
    ''' <summary>
    ''' strFields must list the same columns that SaveRows writes for PM_Kind 1, because
    ''' btnOK_VorodEtelaat builds its update from this list. A column that SaveRows sets but this
    ''' list leaves out stays in dtPrnMsg and never reaches Prn_Msg.
    ''' </summary>
    Private strFields() As String = {"PM_F4", "PM_F5", "PM_F6", "PM_F7", "PM_F8", "PM_F9", "PM_F10", "PM_F11", "PM_F12", "PM_F13", _
                                     "PM_F15", "PM_F16", "PM_F17", "PM_F18", "PM_F19", "PM_F20", "PM_F21", "PM_F22", "PM_F23", "PM_F24", "PM_F25", _
                                     "PM_F28", "PM_F30", "PM_F35", "PM_F36", "PM_F37", "PM_F38", "PM_F39", "PM_F40", "PM_F41"}

    ''' <summary>
    ''' SharhExport.tbl of each item of cmdName (stock documents) and cmdNameCBN (cash/bank
    ''' sheets), in the order of their Items. 'D' is the receipt sheet SetForm reads.
    ''' </summary>
    Private tblAnbar() As String = {"FF", "MF", "AF", "FK", "MK", "EK", "HA", "RA", "TK", "TE", "HM", "GB", "RT", "PF"}
    ''' <summary>
    ''' Entry i of this array and of tblAnbar belongs to item i of its combo. The handlers read
    ''' tblCBN(SelectedIndex), so a combo with more items than these seven entries goes out of
    ''' range.
    ''' </summary>
    Private tblCBN() As String = {"D", "P", "K", "EA", "EH", "VC", "PC"}
    ''' <summary>
    ''' A value of -1 means no kind has been shown yet, so the first selection change saves nothing
    ''' before loading.
    ''' </summary>
    Private lastName As Integer = -1
    Private lastNameCBN As Integer = -1

#Region " Data entry parameters "
    ''' <summary>
    ''' Keeps the check boxes of the user kind being left (lastUser) in its dtPrnMsg rows.
    ''' </summary>
    Private Sub SaveRows()
        Dim Drows As DataRow
        ' Only rows of the user kind being left are touched. Rows of other user kinds keep what
        ' they already hold.
        For Each Drows In dtPrnMsg.Select("PM_UserKind = " & lastUser)
            ' A row whose PM_Kind is neither 0 nor 1 is left as it is.
            Select Case Drows("PM_Kind")
                Case 0
                    Drows("PM_F1") = acc_PM_F1.Checked
                    Drows("PM_F3") = acc_PM_F3.Checked
                    Drows("PM_F4") = acc_PM_F4.Checked
                    Drows("PM_F5") = acc_PM_F5.Checked
                    Drows("PM_F6") = acc_PM_F6.Checked
                Case 1
                    Drows("PM_F4") = str_PM_F4.Checked
                    Drows("PM_F5") = str_PM_F5.Checked
                    Drows("PM_F6") = str_PM_F6.Checked
                    Drows("PM_F7") = str_PM_F7.Checked
                    Drows("PM_F8") = str_PM_F8.Checked
                    Drows("PM_F9") = str_PM_F9.Checked
                    Drows("PM_F10") = str_PM_F10.Checked
                    Drows("PM_F11") = str_PM_F11.Checked
                    Drows("PM_F12") = str_PM_F12.Checked
                    Drows("PM_F13") = str_PM_F13.Checked
                    Drows("PM_F15") = str_PM_F15.Checked
                    Drows("PM_F16") = str_PM_F16.Checked
                    Drows("PM_F17") = str_PM_F17.Checked
                    Drows("PM_F18") = str_PM_F18.Checked
                    Drows("PM_F19") = str_PM_F19.Checked
                    Drows("PM_F20") = str_PM_F20.Checked
                    Drows("PM_F21") = str_PM_F21.Checked
                    Drows("PM_F22") = str_PM_F22.Checked
                    Drows("PM_F23") = str_PM_F23.Checked
                    Drows("PM_F24") = str_PM_F24.Checked
                    Drows("PM_F25") = str_PM_F25.Checked
                    Drows("PM_F28") = str_PM_F28.Checked
                    '30
                    Drows("PM_F30") = str_PM_F30_0.Checked

                    Drows("PM_F35") = str_PM_F35.Checked

                    Drows("PM_F36") = str_PM_F36.Checked
                    Drows("PM_F37") = str_PM_F37.Checked
                    Drows("PM_F38") = str_PM_F38.Checked
                    Drows("PM_F39") = str_PM_F39.Checked
                    Drows("PM_F40") = str_PM_F40.Checked
                    Drows("PM_F41") = str_PM_F41.Checked
            End Select
        Next
        ' The kind now selected becomes lastUser, so the next call writes the boxes back to the
        ' rows of the kind that is now on screen.
        lastUser = cmbType.SelectedIndex
    End Sub

    Private Sub btnOK_VorodEtelaat()
        ' Moves the boxes on screen into dtPrnMsg first, so the loop below also writes the changes
        ' of the user kind currently shown.
        SaveRows()

        ' One command serves every row. Its text and parameters are rebuilt on each pass.
        Dim cmd As New SqlCommand("", DBBase)
        Dim Drows As DataRow
        Dim Fields() As String
        Dim sField, sSet As String
        For Each Drows In dtPrnMsg.Rows
            Select Case Drows("PM_Kind")
                Case 0 : Fields = accFields
                Case 1 : Fields = strFields
                ' Rows of any other kind are not written.
                Case Else : Continue For
            End Select
            sSet = ""
            cmd.Parameters.Clear()
            For Each sField In Fields
                ' For a PM_Kind 0 row, sSet grows to "PM_F1 = @PM_F1, PM_F3 = @PM_F3, ..., PM_F6 =
                ' @PM_F6". The column names come only from the fixed arrays, and each value is
                ' bound as a parameter.
                sSet &= IIf(sSet = "", "", ", ") & sField & " = @" & sField
                cmd.Parameters.AddWithValue("@" & sField, Drows(sField))
            Next
            ' Each dtPrnMsg row updates the Prn_Msg row that matches both its kind and its user
            ' kind.
            cmd.CommandText = "Update Prn_Msg Set " & sSet & " Where PM_Kind = @PM_Kind and PM_UserKind = @PM_UserKind"
            cmd.Parameters.AddWithValue("@PM_Kind", Drows("PM_Kind"))
            cmd.Parameters.AddWithValue("@PM_UserKind", Drows("PM_UserKind"))
            cmd.ExecuteNonQuery()
        Next

        ' The invoice defaults are one pair for every row; SetData reads them from the first row.
        ' A code whose name was not found is not kept.
        cmd.Parameters.Clear()
        ' With no Where clause, every Prn_Msg row takes the same pair.
        cmd.CommandText = "Update Prn_Msg Set PM_FAnbar = @PM_FAnbar, PM_FMshtri = @PM_FMshtri"
        cmd.Parameters.AddWithValue("@PM_FAnbar", IIf(txtAnbarName.Text = "", DBNull.Value, txtAnbar.Text))
        cmd.Parameters.AddWithValue("@PM_FMshtri", IIf(txtMoshtariName.Text = "", DBNull.Value, txtMoshtari.Text))
        cmd.ExecuteNonQuery()

        ' The open session reads the new values at once.
        Prn_Msg.Load()
    End Sub

    ''' <summary>
    ''' Only menu items the user may open can be put on a quick-access key: the administrator
    ''' sees all of them, other users the ObjectIDs kept in U_HGD.
    ''' </summary>
    Private Function InHGD(ByVal ObjectID As String) As Boolean
        ' The administrator check runs first, so U_HGD is not read for the administrator.
        If sysLogin.IsAdministrator Then Return True
        ' Spaces padded on both sides force a whole-ID match. With U_HGD "12 130", ID "13" is
        ' searched as " 13 " in " 12 130 " and is not found, while "130" is found.
        Return (" " & sysAccess.U_HGD & " ").Contains(" " & Trim(ObjectID) & " ")
    End Function
#End Region

#Region " Stock unit "
    Private Sub btnOK_DefineKindVahed()
        ' The three decimal buttons map to 1, 2 and 3. Any other state saves 0.
        If rbOneAshar.Checked Then
            RGHM = 1
        ElseIf rbTwoAshar.Checked Then
            RGHM = 2
        ElseIf rbTreeAshar.Checked Then
            RGHM = 3
        Else
            RGHM = 0
        End If

        ' No unit button checked keeps the stored count.
        If rbOneVahed.Checked Then
            KVahed = 1
        ElseIf rbTwoVahed.Checked Then
            KVahed = 2
        ElseIf rbTreeVahed.Checked Then
            KVahed = 3
        Else
            KVahed = KindVahed.K_Vahed
        End If

        ' Same 1 to 3 mapping for the second button group, with 0 when none of its three buttons
        ' is checked.
        If rbOneAsharMab.Checked Then
            KFloat = 1
        ElseIf rbTwoAsharMab.Checked Then
            KFloat = 2
        ElseIf rbTreeAsharMab.Checked Then
            KFloat = 3
        Else
            KFloat = 0
        End If

        ' KAuto is 1 only when rbAct is checked. rbDeAct, or neither button, gives 0.
        KAuto = IIf(rbAct.Checked, 1, 0)

        ' KAuto is passed as a Boolean, True only when it equals 1.
        KindVahed.Save(KVahed, RGHM, KFloat, KAuto = 1)
    End Sub
#End Region

#Region " Font "
    Private Sub btnFont_Froms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont_Froms.Click
        ' The dialog opens on the font currently held in the fields, not on the saved one.
        FontDialog1.Font = New Font(fontName, fontSize, fontStyle)
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            fontName = FontDialog1.Font.Name
            fontSize = FontDialog1.Font.Size
            fontStyle = FontDialog1.Font.Style
            ' Changing the text enables Apply (txtFont_Froms_TextChanged).
            txtFont_Froms.Text = fontName + ";" + Str(fontSize) + "; " + fontStyle.ToString
        End If
    End Sub

    ''' <summary>
    ''' The font is kept in section "2" (name, size, style), which clsGeneralModule reads when the
    ''' program starts, and given to the open program through SetFont.
    ''' </summary>
    Private Sub btnOK_FontForm()
        ' The size is stored as text and the style as its integer value, in keys "0" to "2" of
        ' section "2".
        SaveSetting(ProgramRegEdit, "2", "0", fontName)
        SaveSetting(ProgramRegEdit, "2", "1", CStr(fontSize))
        SaveSetting(ProgramRegEdit, "2", "2", CStr(CInt(fontStyle)))
        ' SetFont is replaced only after the three values are written.
        SetFont = New Font(fontName, fontSize, fontStyle)
    End Sub
#End Region

#Region " Backup "
    Private Sub btnPath_BackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPath_BackUp.Click
        ' The dialog starts at the path already shown in the box.
        FolderBrowserDialog1.SelectedPath = txtPath_BackUp.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txtPath_BackUp.Text = FolderBrowserDialog1.SelectedPath
            btnApply.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty path means no backup when the program is left.
    ''' </summary>
    Private Sub btnOK_BackupPath()
        ' When the box is unchecked, an empty path is stored whatever text the box holds.
        sysInfo.backupPath = IIf(chkBackUp.Checked, txtPath_BackUp.Text, "")
        SaveSetting(ProgramRegEdit, "3", "0", sysInfo.backupPath)
    End Sub
#End Region

#Region " Voucher description "
    ''' <summary>
    ''' The SharhExport row of one document kind; a kind without a row gets a new one.
    ''' </summary>
    Private Function SharhRow(ByVal tbl As String) As DataRow
        ' tbl comes from tblAnbar or tblCBN, so the filter string is built only from those fixed
        ' codes.
        Dim Darr() As DataRow = dtStrSharh.Select("tbl = '" & tbl & "'")
        If Darr.Length > 0 Then Return Darr(0)
        Dim Drow As DataRow = dtStrSharh.NewRow
        Dim col As DataColumn
        For Each col In dtStrSharh.Columns
            ' New rows get False in every Boolean column instead of DBNull, so reading chk1 to
            ' chk7 into a Checked property later does not fail.
            If col.DataType Is GetType(Boolean) Then Drow(col) = False
        Next
        Drow("tbl") = tbl
        ' The row is added to dtStrSharh right away, so SaveSharhToDB writes it with the others.
        dtStrSharh.Rows.Add(Drow)
        Return Drow
    End Function

    Private Sub SaveSharhAnbar(ByVal Index As Integer)
        ' Index must be a valid position in tblAnbar, and the check boxes map to chk1 to chk7 in
        ' the same order the index handler loads them.
        Dim Drow As DataRow = SharhRow(tblAnbar(Index))
        Drow("chk1") = chkShrh.Checked
        Drow("chk2") = chkNo.Checked
        Drow("chk3") = chkSerial.Checked
        Drow("chk4") = chkName.Checked
        Drow("chk5") = chkTo.Checked
        Drow("chk6") = chkName2.Checked
        Drow("chk7") = chkTo2.Checked
        Drow("txt") = txtShrh.Text
    End Sub

    Private Sub SaveSharhCBN(ByVal Index As Integer)
        ' Only chk1, chk2 and txt belong to the cash/bank sheets. chk3 to chk7 keep whatever the
        ' row already holds.
        Dim Drow As DataRow = SharhRow(tblCBN(Index))
        Drow("chk1") = chkShrhCBN.Checked
        Drow("chk2") = chkNoCBN.Checked
        Drow("txt") = txtShrhCBN.Text
    End Sub

    Private Sub cmdName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdName.SelectedIndexChanged
        ' The kind being left is kept before the new kind is shown. A kind without a row keeps
        ' what the boxes show.
        If lastName > -1 Then SaveSharhAnbar(lastName)
        lastName = cmdName.SelectedIndex
        ' -1 means the selection was cleared, so nothing is loaded.
        If lastName = -1 Then Exit Sub
        Dim Darr() As DataRow = dtStrSharh.Select("tbl = '" & tblAnbar(lastName) & "'")
        If Darr.Length = 0 Then Exit Sub
        ' The columns are read back in the same order SaveSharhAnbar writes them, so a saved kind
        ' shows again as it was left.
        chkShrh.Checked = Darr(0).Item("chk1")
        chkNo.Checked = Darr(0).Item("chk2")
        chkSerial.Checked = Darr(0).Item("chk3")
        chkName.Checked = Darr(0).Item("chk4")
        chkTo.Checked = Darr(0).Item("chk5")
        chkName2.Checked = Darr(0).Item("chk6")
        chkTo2.Checked = Darr(0).Item("chk7")
        txtShrh.Text = Darr(0).Item("txt").ToString
    End Sub

    Private Sub cmdNameCBN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNameCBN.SelectedIndexChanged
        ' Same save-then-load order as the stock documents: the kind being left is written before
        ' the new kind is shown.
        If lastNameCBN > -1 Then SaveSharhCBN(lastNameCBN)
        lastNameCBN = cmdNameCBN.SelectedIndex
        If lastNameCBN = -1 Then Exit Sub
        Dim Darr() As DataRow = dtStrSharh.Select("tbl = '" & tblCBN(lastNameCBN) & "'")
        If Darr.Length = 0 Then Exit Sub
        chkShrhCBN.Checked = Darr(0).Item("chk1")
        chkNoCBN.Checked = Darr(0).Item("chk2")
        txtShrhCBN.Text = Darr(0).Item("txt").ToString
    End Sub

    Private Sub chkShrhCBN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShrhCBN.CheckedChanged, chkNoCBN.CheckedChanged, txtShrhCBN.TextChanged
        ' Any change to the three cash/bank inputs enables Apply.
        btnApply.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the rows of the given kinds back to SharhExport.
    ''' </summary>
    Private Sub SaveSharhToDB(ByVal tbls() As String)
        ' Each row is written as a delete followed by an insert in one batch, so an existing row
        ' for the kind is replaced and a missing one is created.
        Dim cmd As New SqlCommand("Delete From SharhExport Where tbl = @tbl ; " & _
                                  "Insert Into SharhExport (tbl, chk1, chk2, chk3, chk4, chk5, chk6, chk7, txt) " & _
                                  "Values (@tbl, @chk1, @chk2, @chk3, @chk4, @chk5, @chk6, @chk7, @txt)", DBBase)
        Dim Drow As DataRow
        Dim i As Integer
        For Each Drow In dtStrSharh.Rows
            ' Trim lets a tbl value stored with padding match its array entry. Rows of kinds
            ' outside tbls are skipped, so saving stock kinds leaves cash/bank rows alone.
            If Array.IndexOf(tbls, Trim(Drow("tbl"))) > -1 Then
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@tbl", Trim(Drow("tbl")))
                ' All seven check values are bound for every row, including cash/bank rows. Those
                ' columns come from the row as stored, and SharhRow sets them to False for new
                ' rows.
                For i = 1 To 7
                    cmd.Parameters.AddWithValue("@chk" & i, Drow("chk" & i))
                Next
                cmd.Parameters.AddWithValue("@txt", Drow("txt"))
                cmd.ExecuteNonQuery()
            End If
        Next
    End Sub

    Private Sub btnOK_SharhAnbar()
        ' The index handler saves a kind only when it is left, so the kind still selected is moved
        ' into dtStrSharh here before writing.
        If cmdName.SelectedIndex > -1 Then SaveSharhAnbar(cmdName.SelectedIndex)
        SaveSharhToDB(tblAnbar)
    End Sub

    Private Sub btnOK_SharhCBN()
        ' Same step for the cash/bank sheet: the selected kind is stored before SaveSharhToDB
        ' writes the tblCBN rows.
        If cmdNameCBN.SelectedIndex > -1 Then SaveSharhCBN(cmdNameCBN.SelectedIndex)
        SaveSharhToDB(tblCBN)
    End Sub
#End Region

End Class
