' Loads the options form: it reads print-message and export-description rows from the database,
' fills the form's controls from them and from shared settings, and shows the per-user-kind flags
' for the selected user kind. The Load handler runs SetData before SetForm, because SetForm reads
' dtStrSharh, which SetData fills. Setting cmbType in SetForm raises its SelectedIndexChanged
' handler, which copies one user kind's rows from dtPrnMsg into the checkboxes. After the first
' pass, each later change calls SaveRows before the checkboxes are overwritten.
Imports System.Data.SqlClient
Imports الماس.clsGeneralModule

Partial Public Class sysOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach to these instances' events with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents PopupAnabr As الماس.dlgAccMenuCode
    Private WithEvents PopupMoshtari As الماس.dlgAccMenuCode

    Private Sub sysOptions_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        ' F1 opens help at the anchor for the current tab. A tab index above 6 has no case, so no
        ' help opens for it.
        If e.KeyCode = Keys.F1 Then
            Select Case TabControl1.SelectedIndex
                Case 0
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#پارامترهای ورود اطلاعات")
                Case 1
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#واحد انبار")
                Case 2
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#فونت نمایش")
                Case 3
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#پشتیبان")
                Case 4
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#کلید های دسترسی سریع")
                Case 5
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#تعیین شرح صدور سند انبار")
                Case 6
                    Help.ShowHelp(Me, HelpURL, "URL/امکانات/گزينه%20ها.htm#تعیین شرح صدور سند نقدوبانک")
            End Select
        End If
    End Sub

    Private Sub sysOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        SetData()
        SetForm()
        ' Apply is turned off after all controls are filled, so whatever the filling did to it is
        ' undone.
        btnApply.Enabled = False
        Cursor = Cursors.Default
    End Sub

    Private Sub SetData()
        ' Prn_Msg needs at least one row, because Rows(0) is read below and an empty table would
        ' throw.
        Dim s As New SqlDataAdapter("Select * From Prn_Msg", DBBase)

        ' Fill adds rows to what the table already holds, so it is cleared first to keep a reload
        ' from doubling the rows.
        dtPrnMsg.Clear()
        s.Fill(dtPrnMsg)

        txtAnbar.Text = dtPrnMsg.Rows(0).Item("PM_FAnbar").ToString
        ' The Leave handler is called directly so the loaded value goes through the same handling
        ' as a typed one. It gets Nothing for both arguments.
        txtAnbar_Leave(Nothing, Nothing)

        txtMoshtari.Text = dtPrnMsg.Rows(0).Item("PM_FMshtri").ToString
        txtMoshtari_Leave(Nothing, Nothing)

        Dim ssh As New SqlDataAdapter("Select * From SharhExport", DBBase)

        dtStrSharh.Clear()
        ssh.Fill(dtStrSharh)
    End Sub

    Private Sub SetForm()
        Me.Text += " " + sysLogin.CompanyName
        Try
            ' An index that is out of range for the combo throws, and the catch then falls back to
            ' the first item. Either assignment can raise SelectedIndexChanged before the rest of
            ' this method runs.
            cmbType.SelectedIndex = sysLogin.UserKind
        Catch ex As Exception
            cmbType.SelectedIndex = 0
        End Try
        lastUser = cmbType.SelectedIndex

        ' These Select Case blocks have no Case Else, so a stored value outside the listed cases
        ' leaves every radio button in that group unchecked. K_Vahed has no case for 0.
        Select Case KindVahed.K_RGHM
            Case 0 : rbNone.Checked = True
            Case 1 : rbOneAshar.Checked = True
            Case 2 : rbTwoAshar.Checked = True
            Case 3 : rbTreeAshar.Checked = True
        End Select

        Select Case KindVahed.K_Vahed
            Case 1 : rbOneVahed.Checked = True
            Case 2 : rbTwoVahed.Checked = True
            Case 3 : rbTreeVahed.Checked = True
        End Select

        Select Case KindVahed.K_Float
            Case 0 : rbNoneMab.Checked = True
            Case 1 : rbOneAsharMab.Checked = True
            Case 2 : rbTwoAsharMab.Checked = True
            Case 3 : rbTreeAsharMab.Checked = True
        End Select

        rbAct.Checked = KindVahed.K_Auto
        rbDeAct.Checked = Not rbAct.Checked

        cmdName.SelectedIndex = 0
        cmdNameCBN.SelectedIndex = 0

        ' Str puts a leading space before a non-negative number, so the font name "Tahoma" with
        ' size 9 gives "Tahoma; 9; " followed by the style text.
        txtFont_Froms.Text = fontName + ";" + Str(fontSize) + "; " + fontStyle.ToString

        ' The backup box is checked exactly when a backup path is stored.
        chkBackUp.Checked = IIf(sysInfo.backupPath <> "", True, False)
        txtPath_BackUp.Text = sysInfo.backupPath

        ' Only rows with a non-blank Object_Name and a type other than 'Title' are read, ordered
        ' by ObjectID.
        Dim Sys_info As New SqlDataAdapter("SELECT * FROM SystemObjects WHERE (NOT (Object_Name IS NULL)) AND (LTRIM(Object_Name) <> '') AND Object_Type <> 'Title' Order By ObjectID", DBBase)
        Dim Objects As New DataTable
        Dim Drows As DataRow
        Dim ObjectID As String

        Sys_info.Fill(Objects)
        ' Each row that passes InHGD is added with the same text and tag to all eight button
        ' combos. Its ObjectID is appended to aryObjectID, so an item's position in the list
        ' matches its index in each combo.
        For Each Drows In Objects.Rows
            ObjectID = CType(Drows("ObjectID"), String)
            If InHGD(ObjectID) Then
                cmbBtn0.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn1.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn2.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn3.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn4.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn5.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn6.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                cmbBtn7.AddItem(Drows("txt"), CType(Drows("Object_Name"), String))
                aryObjectID.Add(Drows("ObjectID"))
            End If
        Next

        ' Each combo's saved tag is read from the VB program-settings registry area, under a
        ' section named from the user ID plus "stb", with keys "00" through "77". A missing key
        ' gives an empty string.
        cmbBtn0.SelectedIndex = cmbBtn0.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "00", ""))
        cmbBtn1.SelectedIndex = cmbBtn1.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "11", ""))
        cmbBtn2.SelectedIndex = cmbBtn2.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "22", ""))
        cmbBtn3.SelectedIndex = cmbBtn3.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "33", ""))
        cmbBtn4.SelectedIndex = cmbBtn4.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "44", ""))
        cmbBtn5.SelectedIndex = cmbBtn5.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "55", ""))
        cmbBtn6.SelectedIndex = cmbBtn6.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "66", ""))
        cmbBtn7.SelectedIndex = cmbBtn7.FindTag(GetSetting(ProgramRegEdit, sysLogin.UserID + "stb", "77", ""))

        ' SharhExport must contain a row with tbl = 'D', or Darr(0) throws. Its chk2 value is
        ' converted implicitly to Boolean.
        Dim Darr() As DataRow = dtStrSharh.Select("tbl = 'D' ")
        chkNoCBN.Checked = Darr(0).Item("chk2")
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        ' inShow is only set at the end of this handler, so the first selection loads the
        ' checkboxes without saving anything.
        If inShow Then SaveRows()

        Dim Drows As DataRow
        ' Each row for the selected user kind fills one group of controls chosen by PM_Kind. Kind
        ' 0 fills the acc_ boxes, kind 1 fills the str_ boxes, and kind 2 fills nothing. If two
        ' rows share a kind, the later row wins. If no row matches, the boxes keep their previous
        ' values.
        For Each Drows In dtPrnMsg.Select("PM_UserKind = " & cmbType.SelectedIndex)
            Select Case Drows("PM_Kind")
                Case 0
                    acc_PM_F1.Checked = Drows("PM_F1")
                    acc_PM_F3.Checked = Drows("PM_F3")
                    acc_PM_F4.Checked = Drows("PM_F4")
                    acc_PM_F5.Checked = Drows("PM_F5")
                    acc_PM_F6.Checked = Drows("PM_F6")
                Case 1
                    str_PM_F4.Checked = Drows("PM_F4")
                    str_PM_F5.Checked = Drows("PM_F5")
                    str_PM_F6.Checked = Drows("PM_F6")
                    str_PM_F7.Checked = Drows("PM_F7")
                    str_PM_F8.Checked = Drows("PM_F8")
                    str_PM_F9.Checked = Drows("PM_F9")
                    str_PM_F10.Checked = Drows("PM_F10")
                    str_PM_F11.Checked = Drows("PM_F11")
                    str_PM_F12.Checked = Drows("PM_F12")
                    str_PM_F13.Checked = Drows("PM_F13")
                    str_PM_F15.Checked = Drows("PM_F15")
                    str_PM_F16.Checked = Drows("PM_F16")
                    str_PM_F17.Checked = Drows("PM_F17")
                    str_PM_F18.Checked = Drows("PM_F18")
                    str_PM_F19.Checked = Drows("PM_F19")
                    str_PM_F20.Checked = Drows("PM_F20")
                    str_PM_F21.Checked = Drows("PM_F21")
                    str_PM_F22.Checked = Drows("PM_F22")
                    str_PM_F23.Checked = Drows("PM_F23")
                    str_PM_F24.Checked = Drows("PM_F24")
                    str_PM_F25.Checked = Drows("PM_F25")
                    str_PM_F28.Checked = Drows("PM_F28")
                    '30
                    If Drows("PM_F30") Then
                        str_PM_F30_0.Checked = True
                    Else
                        str_PM_F30_1.Checked = True
                    End If

                    str_PM_F35.Checked = Drows("PM_F35")

                    str_PM_F36.Checked = Drows("PM_F36")
                    str_PM_F37.Checked = Drows("PM_F37")
                    str_PM_F38.Checked = Drows("PM_F38")
                    str_PM_F39.Checked = Drows("PM_F39")
                    str_PM_F40.Checked = Drows("PM_F40")
                    str_PM_F41.Checked = Drows("PM_F41")
                Case 2
            End Select
        Next

        inShow = True
    End Sub

End Class
