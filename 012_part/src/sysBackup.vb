' Backs up chosen SQL Server databases from a form. On load it lists each fiscal year's database
' and pre-checks the one for the current login. The path button records a target name and whether
' zip or plain .bak output was picked. The OK handler checks the input, deletes old .bak files and
' sends one batch of BACKUP DATABASE statements. For zip output, ZipFiles then collects the .bak
' files from the startup folder in the same order and passes them to the compressor. txtPath.Tag
' carries the chosen filter index from the path dialog to the OK handler.
Imports Class_Library.MessageBox
Imports Component_Library
Imports System.IO
Imports System.Data.SqlClient
Imports System.Windows.Forms.Help
Public Class sysBackup

    Private Sub sysBackup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/امکانات/تهيه%20نسخه%20پشتيبان.htm")
        End If
    End Sub

    Private Sub sysBackUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As SqlDataAdapter
        Dim ds As New DataSet
        da = New SqlDataAdapter("", الماس.clsGeneralModule.DBBase)
        da.SelectCommand.CommandText = " Select Y_Year, D_Name, Y_DBName From sysYear Inner Join sysDaftar On Y_Daftar = D_ID Order By Y_Year Desc, D_Name Desc"
        da.Fill(ds)

        For Each r As DataRow In ds.Tables(0).Rows
            ' Each item shows the year and ledger name and keeps the database name as its tag for
            ' the BACKUP statements. It starts checked only when it is the current login's
            ' database.
            listYears.AddItem("سال مالی: " & r("Y_Year") & " - " & "دفتر: " & r("D_Name"), r("Y_DBName"), r("Y_DBName") = الماس.clsGeneralModule.sysLogin.DBName)
        Next

        ' The default backup folder is created first so the save dialog can open inside it.
        If Not Directory.Exists(Application.StartupPath & "\Data Backup") Then Directory.CreateDirectory(Application.StartupPath & "\Data Backup")
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Data Backup"
        If الماس.clsGeneralModule.ExistEMP() Then chkEMP.Enabled = True
    End Sub

    Private Sub btnPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPath.Click
        With SaveFileDialog1
            .DefaultExt = "zip"
            .Filter = "Compressed Backup Files (*.zip)|*.zip|Backup Files (*.bak)|*.bak"
            .FileName = "Data " & الماس.clsGeneralModule.sysInfo.today.Replace("/", "-")
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtPath.Text = Path.GetDirectoryName(.FileName)
                ' GetDirectoryName returns a drive root such as D:\ with its backslash already, so
                ' one is added only when missing. Picking D:\Bk\Data X.bak gives D:\Bk\Data X.
                If txtPath.Text.Substring(txtPath.Text.Length - 1, 1) <> "\" Then txtPath.Text &= "\"
                txtPath.Text &= Path.GetFileNameWithoutExtension(.FileName)
                ' FilterIndex is 1 for zip and 2 for bak, and btnOK_Click branches on this value.
                txtPath.Tag = .FilterIndex
            End If
        End With
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtPath.Text = "" Then
            ShowMessage(".مسیر فایل را وارد نمایید", MessageDlgType.Warning)
            btnPath.Focus()
            Exit Sub
        End If
        ' At least one database must be chosen, or the batch would have no statement to run.
        If chkMain.Checked = False AndAlso chkEMP.Checked = False AndAlso listYears.CheckedItems.Count = 0 Then
            ShowMessage(".سال مالی را انتخاب نمایید", MessageDlgType.Warning)
            chkMain.Focus()
            Exit Sub
        End If
        If txtPassword1.Text <> txtPassword2.Text Then
            ShowMessage(".کلمه رمز و تکرار آن با هم یکسان نمی باشند", MessageDlgType.Warning)
            txtPassword1.Focus()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim cmd As New SqlCommand("", الماس.clsGeneralModule.DBYear)
        Dim btDir As String = Application.StartupPath & "\"
        ' For .bak output the files go into a folder named after the chosen file, for example
        ' D:\Bk\Data X\. For zip they are written to the startup folder, where ZipFiles looks for
        ' them.
        If txtPath.Tag = 2 Then
            btDir = Path.GetDirectoryName(txtPath.Text) & "\" & Path.GetFileNameWithoutExtension(txtPath.Text) & "\"
            If Not Directory.Exists(btDir) Then Directory.CreateDirectory(btDir)
        End If
        Dim i As Integer
        Try
            If chkMain.Checked Then
                ' The old file is removed first so each .bak holds only this backup, since BACKUP
                ' TO DISK appends to an existing file by default.
                If File.Exists(btDir & "FentedorMain.bak") Then File.Delete(btDir & "FentedorMain.bak")
                ' Single quotes are doubled so the path and password stay inside their SQL string
                ' literals. The PASSWORD clause is added only when a password was entered.
                cmd.CommandText = "BACKUP DATABASE " & "FentedorMain" & " TO DISK = '" & btDir.Replace("'", "''") & "FentedorMain" & ".bak" & "'" & _
                    IIf(txtPassword1.Text = "", "", " With PASSWORD = '" & txtPassword1.Text.Replace("'", "''") & "'") & "; "
            End If
            If chkEMP.Checked Then
                If File.Exists(btDir & "FentedorEMP.bak") Then File.Delete(btDir & "FentedorEMP.bak")
                cmd.CommandText += "BACKUP DATABASE " & "FentedorEMP" & " TO DISK = '" & btDir.Replace("'", "''") & "FentedorEMP" & ".bak" & "'" & _
                    IIf(txtPassword1.Text = "", "", " With PASSWORD = '" & txtPassword1.Text.Replace("'", "''") & "'") & "; "
            End If
            ' Each checked year adds its own statement to the same batch, using the database name
            ' stored in the item tag.
            For i = 0 To listYears.Items.Count - 1
                If listYears.GetItemChecked(i) Then
                    If File.Exists(btDir & listYears.ItemTag(i).Trim & ".bak") Then File.Delete(btDir & listYears.ItemTag(i).Trim & ".bak")
                    cmd.CommandText += "BACKUP DATABASE " & listYears.ItemTag(i) & " TO DISK = '" & btDir.Replace("'", "''") & listYears.ItemTag(i).Trim & ".bak" & "'" & _
                        IIf(txtPassword1.Text = "", "", " With PASSWORD = '" & txtPassword1.Text.Replace("'", "''") & "'") & "; "
                End If
            Next
            ' All statements run as one batch, so the timeout is raised to 600 seconds to cover
            ' several backups. A failing statement raises a SqlException, which is shown below,
            ' and the form stays open.
            cmd.CommandTimeout = 600
            cmd.ExecuteNonQuery()
            If txtPath.Tag = 1 Then
                ZipFiles()
            Else
                ShowMessage("!نسخه پشتیبان ایجاد شد", MessageDlgType.Information)
                Me.Close()
            End If
        Catch ex As SqlException
            ShowMessage(ex.Message, MessageDlgType.Warning)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ZipFiles()
        Dim i, btnum, idx As Integer
        Dim btDir As String
        ' The array is sized to the number of chosen databases, and btnOK_Click makes sure there
        ' is at least one.
        For i = 0 To listYears.Items.Count - 1
            If listYears.GetItemChecked(i) Then btnum += 1
        Next
        If chkMain.Checked Then btnum += 1
        If chkEMP.Checked Then btnum += 1
        Dim btList(btnum - 1) As String

        btDir = Application.StartupPath & "\"
        ' Paths are added in the same main, EMP, years order and from the same startup folder that
        ' btnOK_Click used when writing the backups.
        If chkMain.Checked Then
            btList(idx) = btDir & "FentedorMain.bak"
            idx += 1
        End If
        If chkEMP.Checked Then
            btList(idx) = btDir & "FentedorEMP.bak"
            idx += 1
        End If

        For i = 0 To listYears.Items.Count - 1
            If listYears.GetItemChecked(i) Then
                btList(idx) = btDir & listYears.ItemTag(i).Trim & ".bak"
                idx += 1
            End If
        Next

        If Not Directory.Exists(txtPath.Text) Then Directory.CreateDirectory(txtPath.Text)
        ' The success message is shown and the form closes only when compression reports success;
        ' otherwise nothing more happens here.
        If GZip.GZip.CompressFile(txtPath.Text, btList) Then
            ShowMessage("!نسخه پشتیبان ایجاد شد", MessageDlgType.Information)
            Me.Close()
        End If
    End Sub

    Private Sub listYears_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listYears.SelectedIndexChanged

    End Sub
End Class
