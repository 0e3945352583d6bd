' Loads the row selected in grdMoshtari into the form's controls, and turns the option buttons
' back into the numeric code stored in M_Hmkar. SetInf runs a parameterized query on the shared
' adapter and dataset and reads the first returned row. It copies each column into a text box,
' check box, combo box or radio button, and calls the account-code and group Leave handlers
' directly so whatever they derive is refreshed. GetTypeMab reverses the M_Hmkar mapping that
' SetInf applies.
Imports System.Data.SqlClient
Partial Public Class strMoshtaris
    Inherits clsForm

#Region "load Info"
    Private Sub SetInf()
        ' An empty view has no row to read, so the form is cleared and no query runs.
        If dvMoshtari.Count = 0 Then ClearForm() : Exit Sub

        ' The left outer join keeps the row when there is no matching MoshtariTkmili row; those
        ' columns then come back as DBNull, which ToString turns into empty text.
        adMoshtariInf.SelectCommand.CommandText = "SELECT GorohM.GM_Name, M_Code as M_Code, Moshtari.*, MoshtariTkmili.* " & _
            "FROM Moshtari JOIN GorohM ON Moshtari.M_Goroh = GorohM.GM_Code Left Outer Join MoshtariTkmili On M_Code = M_CodeM " & _
            "Where M_Code = @M_Code"
        ' The adapter is reused on every call, so the old @M_Code parameter is removed before a
        ' new one is added.
        adMoshtariInf.SelectCommand.Parameters.Clear()
        ' The key comes from the dvMoshtari row at the grid's current row number, so the grid and
        ' the view must list rows in the same order.
        adMoshtariInf.SelectCommand.Parameters.AddWithValue("@M_Code", dvMoshtari(grdMoshtari.CurrentCell.RowNumber)("M_Code"))

        ' Clearing first ensures that Rows(0) below holds this query's result and not a row left
        ' from an earlier selection.
        dsMoshtariInf.Clear()
        adMoshtariInf.Fill(dsMoshtariInf)
        Dim dr As DataRow
        ' If the key no longer matches any row, Rows(0) throws.
        dr = dsMoshtariInf.Tables(0).Rows(0)

        cmbtp2GrpMoshtari.Text = dr("M_Goroh").ToString

        ' Only the last four characters are shown, while the full code is kept in Tag; for
        ' example, "1020034" shows as "0034". A code shorter than four characters makes Substring
        ' throw.
        txtCode.Text = dr("M_Code").ToString.Substring(dr("M_Code").ToString.Length - 4, 4)
        txtCode.Tag = dr("M_Code").ToString
        txtName.Text = dr("M_Name").ToString
        txtName.Tag = txtName.Text
        txtTel1.Text = dr("M_Tel1").ToString
        txtTel2.Text = dr("M_Tel2").ToString
        txtMobil.Text = dr("M_Mobil").ToString
        txtTel3.Text = dr("M_Tel3").ToString
        txtTel4.Text = dr("M_Tel4").ToString
        txtMobil2.Text = dr("M_Mobile2").ToString
        txtAtbar.Text = dr("M_Atbar").ToString

        txtMeli.Text = Trim(dr("M_Meli").ToString)
        txtEconomy.Text = dr("M_Economy").ToString
        txtSabt.Text = dr("M_Sabt").ToString

        txtAdress.Text = dr("M_Address").ToString
        PopupComboBox1.Text = dr("M_CodeMantagh").ToString
        txtCodeK.Text = dr("M_Kol").ToString
        ' The Leave handler is called with Nothing arguments, as if the user had left the box, so
        ' its derived display follows the loaded code.
        txtCodeK_Leave(Nothing, Nothing)
        txtCodeM.Text = dr("M_Moein").ToString
        txtCodeM_Leave(Nothing, Nothing)
        txtCodeT.Text = dr("M_TFzili")
        txtCodeT_Leave(Nothing, Nothing)
        ' The Tags are set after all three Leave handlers have run, so they record the text as it
        ' stands after those handlers.
        txtCodeK.Tag = txtCodeK.Text
        txtCodeM.Tag = txtCodeM.Text
        txtCodeT.Tag = txtCodeT.Text
        txtCity.Text = dr("M_City").ToString
        txtOstan.Text = dr("M_Ostan").ToString
        txtPost.Text = dr("M_Post").ToString
        txtEmail.Text = dr("M_Email").ToString

        ' When a column is null, the matching check box keeps the state it had from the previously
        ' shown row.
        If Not dr("M_Modir") Is DBNull.Value Then Checkmodir.Checked = dr("M_Modir")
        ' The stored flag is inverted, so True leaves chHsb unchecked.
        If Not dr("M_LogHsab") Is DBNull.Value Then chHsb.Checked = Not dr("M_LogHsab")
        If Not dr("M_TelSMS") Is DBNull.Value Then chSMS.Checked = dr("M_TelSMS")
        If Not dr("M_Hmkar") Is DBNull.Value Then
            ' Values 0 to 5 each check one option. Any other value changes none of them.
            Select Case dr("M_Hmkar")
                Case 0
                    chMosht.Checked = True
                Case 1
                    chHamkar.Checked = True
                Case 2
                    chOmde.Checked = True
                Case 3
                    chNghd.Checked = True
                Case 4
                    chMdt.Checked = True
                Case 5
                    chMsrf.Checked = True
            End Select
        End If
        If Not dr("M_Log") Is DBNull.Value Then chAct.Checked = Not dr("M_Log")
        txtSharh.Text = dr("M_Txt").ToString
        If Not dr("M_Pic") Is DBNull.Value Then
            txtPic.Image = SetPic(dr("M_Pic"))
            txtPic.SizeMode = PictureBoxSizeMode.StretchImage
            txtPic.BorderStyle = BorderStyle.Fixed3D
        Else : txtPic.Image = Nothing
        End If

        ' An empty or null value selects index 0; otherwise the stored value is used as the index,
        ' so "2" selects the third item.
        txtLan.SelectedIndex = IIf(dr("M_Lan").ToString = "", 0, dr("M_Lan"))
        If Not dr("M_NameL") Is DBNull.Value Then txtNameL.Text = dr("M_NameL")

        cmbOnvan.SelectedIndex = IIf(dr("M_Onvan").ToString = "", 0, dr("M_Onvan"))

        txtShnasnameh.Text = dr("M_Shnasnameh").ToString
        txtSadere.Text = dr("M_Sadere").ToString
        txtFather.Text = dr("M_Father").ToString
        txtTavalod.Text = dr("M_Tavalod").ToString
        txtDateFirst.Text = dr("M_DateFirst").ToString
        txtDateEnd.Text = dr("M_DateEnd").ToString

        txtAddressMnzl.Text = dr("M_AddressMnzl").ToString
        txtAddressKar.Text = dr("M_AddressKar").ToString

        ' Codes "1" to "5" pick one radio button. The same mapping repeats for the three guarantor
        ' blocks, which use the rb1, rb2 and rb3 groups, and any other code changes no button.
        Dim cd As String = dr("M_Vsighe").ToString
        Select Case cd
            Case "1"
                rbCheck.Checked = True
            Case "2"
                rbSfte.Checked = True
            Case "3"
                rbMlk.Checked = True
            Case "4"
                rbHesab.Checked = True
            Case "5"
                rbZemanat.Checked = True
        End Select
        txtZmn1.Text = dr("M_Zmn1").ToString
        txtZmn1CodeMli.Text = dr("M_Zmn1CodeMli").ToString
        txtZmn1Tel.Text = dr("M_Zmn1Tel").ToString
        txtZmn1Address.Text = dr("M_Zmn1Address").ToString

        Dim cd1 As String = dr("M_Zmn1Vsighe").ToString
        Select Case cd1
            Case "1"
                rb1Check.Checked = True
            Case "2"
                rb1Sfte.Checked = True
            Case "3"
                rb1Mlk.Checked = True
            Case "4"
                rb1Hesab.Checked = True
            Case "5"
                rb1Zemanat.Checked = True
        End Select

        txtZmn2.Text = dr("M_Zmn2").ToString
        txtZmn2CodeMli.Text = dr("M_Zmn2CodeMli").ToString
        txtZmn2Tel.Text = dr("M_Zmn2Tel").ToString
        txtZmn2Address.Text = dr("M_Zmn2Address").ToString
        Dim cd2 As String = dr("M_Zmn2Vsighe").ToString
        Select Case cd2
            Case "1"
                rb2Check.Checked = True
            Case "2"
                rb2Sfte.Checked = True
            Case "3"
                rb2Mlk.Checked = True
            Case "4"
                rb2Hesab.Checked = True
            Case "5"
                rb2Zemanat.Checked = True
        End Select

        txtZmn3.Text = dr("M_Zmn3").ToString
        txtZmn3CodeMli.Text = dr("M_Zmn3CodeMli").ToString
        txtZmn3Tel.Text = dr("M_Zmn3Tel").ToString
        txtZmn3Address.Text = dr("M_Zmn3Address").ToString
        Dim cd3 As String = dr("M_Zmn3Vsighe").ToString
        Select Case cd3
            Case "1"
                rb3Check.Checked = True
            Case "2"
                rb3Sfte.Checked = True
            Case "3"
                rb3Mlk.Checked = True
            Case "4"
                rb3Hesab.Checked = True
            Case "5"
                rb3Zemanat.Checked = True
        End Select
        dr = Nothing

        cmbtp2GrpMoshtari_Leave(Nothing, Nothing)

        ' In edit mode the three account codes are locked after loading.
        If status = Type.Edit Then
            txtCodeK.Enabled = False
            txtCodeM.Enabled = False
            txtCodeT.Enabled = False
        End If
        Call Set_mantagh()
    End Sub
#End Region

    ''' <summary>
    ''' Options are tested in order for codes 0 to 4. If none of those is checked, 5 is returned
    ''' whether or not chMsrf is checked, so a row loaded with M_Hmkar 3 reads back as 3.
    ''' </summary>
    Private Function GetTypeMab() As Short
        If chMosht.Checked Then Return 0
        If chHamkar.Checked Then Return 1
        If chOmde.Checked Then Return 2
        If chNghd.Checked Then Return 3
        If chMdt.Checked Then Return 4
        Return 5

    End Function
End Class
