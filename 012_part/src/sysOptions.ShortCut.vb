' Handles the shortcut-button, warehouse and customer parts of the options dialog. btnApply_Click
' runs the save routines in a fixed order and ends with btnOK_ShortCutBtn, which writes three
' registry values per shortcut combo and then calls frmMain.SetToolBar. The warehouse and customer
' boxes open a lookup popup on DropDown. The popup's Closed handler copies the chosen code and
' title back and disposes the popup, while the Leave handlers look the name up in DBYear. Any
' change to the listed controls re-enables Apply, and saving disables it again.
Option Explicit On
Imports الماس

Partial Public Class sysOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each combo slot n writes to the section UserID &amp; "stb" under three keys: n holds the
    ''' selected text, nn holds IteamTag, and nnn holds aryObjectID at the combo's selected index.
    ''' For example, cmbBtn2 at index 4 writes keys "2", "22" and "222" = aryObjectID(4), so
    ''' aryObjectID must line up item by item with the combo's list. A combo with no selection (-1)
    ''' writes nothing, and its earlier stored values stay in place.
    ''' </summary>
    Private Sub btnOK_ShortCutBtn()
        If cmbBtn0.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "0", CStr(cmbBtn0.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "00", cmbBtn0.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "000", CStr(aryObjectID(cmbBtn0.SelectedIndex)))
        End If

        If cmbBtn1.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "1", CStr(cmbBtn1.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "11", cmbBtn1.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "111", CStr(aryObjectID(cmbBtn1.SelectedIndex)))
        End If

        If cmbBtn2.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "2", CStr(cmbBtn2.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "22", cmbBtn2.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "222", CStr(aryObjectID(cmbBtn2.SelectedIndex)))
        End If

        If cmbBtn3.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "3", CStr(cmbBtn3.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "33", cmbBtn3.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "333", CStr(aryObjectID(cmbBtn3.SelectedIndex)))
        End If

        If cmbBtn4.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "4", CStr(cmbBtn4.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "44", CStr(cmbBtn4.IteamTag))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "444", CStr(aryObjectID(cmbBtn4.SelectedIndex)))
        End If


        If cmbBtn5.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "5", CStr(cmbBtn5.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "55", cmbBtn5.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "555", CStr(aryObjectID(cmbBtn5.SelectedIndex)))
        End If

        If cmbBtn6.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "6", CStr(cmbBtn6.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "66", cmbBtn6.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "666", CStr(aryObjectID(cmbBtn6.SelectedIndex)))
        End If

        If cmbBtn7.SelectedIndex > -1 Then
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "7", CStr(cmbBtn7.SelectedItem))
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "77", cmbBtn7.IteamTag)
            SaveSetting(ProgramRegEdit, sysLogin.UserID & "stb", "777", CStr(aryObjectID(cmbBtn7.SelectedIndex)))
        End If

        ' Runs only after all eight slots have been written.
        frmMain.SetToolBar()
    End Sub

    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        ' A new dialog is created on every drop-down. Assigning it to PopupAnabr is what hooks up
        ' PopupAnabr_Closed, and the combo itself is passed as sender.
        PopupAnabr = New dlgAccMenuCode(dlgAccMenuCode.BankName.anbar, "", 0S, sender)
    End Sub

    Private Sub txtMoshtari_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.DropDown
        PopupMoshtari = New dlgAccMenuCode(dlgAccMenuCode.BankName.Moshtari, "", 0S, sender)
    End Sub

    Private Sub PopupAnabr_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnabr.Closed
        ' An empty returnTitle is treated as no choice, so the code and name boxes keep their
        ' previous values. The popup is disposed either way.
        If Not PopupAnabr.returnTitle = "" Then
            txtAnbar.Text = PopupAnabr.returnCode
            txtAnbarName.Text = PopupAnabr.returnTitle
        End If
        PopupAnabr.Dispose()
    End Sub

    Private Sub PopupMoshtari_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMoshtari.Closed
        If Not PopupMoshtari.returnTitle = "" Then
            txtMoshtari.Text = PopupMoshtari.returnCode
            txtMoshtariName.Text = PopupMoshtari.returnTitle
        End If
        PopupMoshtari.Dispose()
    End Sub

    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        ' An empty code clears the name. Otherwise the name is read from an Anbar row with A_Flag
        ' = 1 and a matching code, on the shared DBYear connection.
        If txtAnbar.Text = "" Then
            txtAnbarName.Text = ""
        Else
            Dim prmindex As New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and A_code = @code", DBYear)
            prmindex.Parameters.AddWithValue("@code", txtAnbar.Text)
            Dim drindex As SqlClient.SqlDataReader = prmindex.ExecuteReader

            Try
                ' The name is cleared first so that when no row matches, Read returns False,
                ' drindex(0) throws, the empty Catch swallows it and the name stays blank.
                txtAnbarName.Text = ""
                drindex.Read()
                txtAnbarName.Text = CStr(drindex(0))
            Catch
            End Try
            ' The reader is closed outside the Try so that the failed lookup still releases it
            ' before DBYear is used again.
            drindex.Close()
        End If
    End Sub

    Private Sub txtMoshtari_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoshtari.Leave
        If txtMoshtari.Text = "" Then
            txtMoshtariName.Text = ""
        Else
            ' A customer name is shown only when M_Log and M_LogHsab are both 1 for that code. The
            ' blank-on-no-match handling matches txtAnbar_Leave.
            Dim prmindex As New SqlClient.SqlCommand("SELECT M_Name FROM Moshtari WHERE M_Log = 1 and M_LogHsab = 1 and M_Code = @code", DBYear)
            prmindex.Parameters.AddWithValue("@code", txtMoshtari.Text)
            Dim drindex As SqlClient.SqlDataReader = prmindex.ExecuteReader

            Try
                txtMoshtariName.Text = ""
                drindex.Read()
                txtMoshtariName.Text = CStr(drindex(0))
            Catch
            End Try
            drindex.Close()
        End If
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' The shortcut slots are saved last, after the other option groups.
        btnOK_VorodEtelaat()
        btnOK_DefineKindVahed()
        btnOK_FontForm()
        btnOK_BackupPath()
        btnOK_SharhAnbar()
        btnOK_SharhCBN()
        btnOK_ShortCutBtn()

        ' Apply stays disabled until one of the change handlers below sets it again.
        btnApply.Enabled = False
        ' Tip follows the acc_PM_F6 check box, and only when the options are applied.
        Tip = acc_PM_F6.Checked
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Reuses the Apply path with Nothing arguments, which that handler never reads, and then
        ' closes the form.
        btnApply_Click(Nothing, Nothing)
        Me.Close()
    End Sub

    ''' <summary>
    ''' A single handler serves every listed option control. Any change marks the form dirty by
    ''' enabling Apply.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTreeAshar.CheckedChanged, rbTwoAshar.CheckedChanged, rbOneAshar.CheckedChanged, rbTreeVahed.CheckedChanged, rbTwoVahed.CheckedChanged, rbOneVahed.CheckedChanged, rbNone.CheckedChanged, rbDeAct.CheckedChanged, rbAct.CheckedChanged, acc_PM_F1.CheckedChanged, chkTo2.CheckedChanged, chkTo.CheckedChanged, chkSerial.CheckedChanged, chkShrh.CheckedChanged, chkNo.CheckedChanged, chkName2.CheckedChanged, chkName.CheckedChanged, str_PM_F4.CheckedChanged, str_PM_F5.CheckedChanged, str_PM_F15.CheckedChanged, str_PM_F7.CheckedChanged, str_PM_F6.CheckedChanged, str_PM_F12.CheckedChanged, str_PM_F8.CheckedChanged, str_PM_F11.CheckedChanged, str_PM_F9.CheckedChanged, str_PM_F10.CheckedChanged, str_PM_F18.CheckedChanged, str_PM_F17.CheckedChanged, str_PM_F13.CheckedChanged, str_PM_F19.CheckedChanged, str_PM_F20.CheckedChanged, str_PM_F21.CheckedChanged, cmbBtn0.SelectedIndexChanged, cmbBtn1.SelectedIndexChanged, cmbBtn2.SelectedIndexChanged, cmbBtn3.SelectedIndexChanged, cmbBtn4.SelectedIndexChanged, str_PM_F22.CheckedChanged, str_PM_F23.CheckedChanged, str_PM_F24.CheckedChanged, str_PM_F25.CheckedChanged, str_PM_F28.CheckedChanged, acc_PM_F5.CheckedChanged, txtAnbar.TextChanged, txtMoshtari.TextChanged, cmbBtn5.SelectedIndexChanged, cmbBtn6.SelectedIndexChanged, cmbBtn7.SelectedIndexChanged, str_PM_F35.CheckedChanged, str_PM_F16.CheckedChanged, str_PM_F36.CheckedChanged, str_PM_F37.CheckedChanged, str_PM_F38.CheckedChanged, str_PM_F39.CheckedChanged, str_PM_F41.CheckedChanged
        btnApply.Enabled = True
        If sender Is rbAct Then
            ' A radio button raises CheckedChanged both when it becomes checked and when it
            ' becomes cleared. So acc_PM_F5 is enabled exactly while rbAct is checked.
            acc_PM_F5.Enabled = rbAct.Checked
        ElseIf sender Is rbTreeVahed Then
            ' pnl30 is usable only while rbTreeVahed is checked.
            pnl30.Enabled = rbTreeVahed.Checked
        End If
    End Sub

    Private Sub txtFont_Froms_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFont_Froms.TextChanged, txtShrh.TextChanged
        ' Edits to the font and description text only mark the form dirty. Nothing is saved until
        ' Apply or OK.
        btnApply.Enabled = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without running any save routine, so any changes not yet applied are dropped.
        Me.Close()
    End Sub

End Class
