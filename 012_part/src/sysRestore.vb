' Restores a SQL Server backup file over one chosen database. The target is a year database listed
' from sysYear joined to sysDaftar, FentedorMain (chkMain) or FentedorEMP (chkEMP). btnPath picks
' a .zip or .bak file, unpacks a zip into the temp folder and pre-checks the target whose name
' matches the file. btnOK then validates through CheckInformation, asks for confirmation and
' checks the file name against the target. It then closes the module connection for that database,
' clears the pools and runs RESTORE DATABASE WITH REPLACE. The shared DBBase, DBYear and DBEMP
' connections are reopened afterwards.
Imports System.Data.SqlClient
Imports Class_Library.MessageBox
Imports الماس
Imports الماس.clsGeneralModule

Public Class sysRestore

    ''' <summary>
    ''' F1 opens the restore page of the help file at HelpURL.
    ''' </summary>
    Private Sub sysRestore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, HelpURL, "URL/امکانات/بازيابي%20نسخه%20پشتيبان.htm")
        End If
    End Sub

    Private Sub sysRestore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The sysYear query below needs DBBase, so the module connection is created here when it
        ' does not exist yet.
        If الماس.clsGeneralModule.DBBase Is Nothing Then الماس.clsGeneralModule.CreateDBnLogin()

        Dim Dset As New DataSet
        Dim dAdapt As New SqlDataAdapter("", DBBase)
        dAdapt.SelectCommand.CommandText = " Select Y_Year, D_Name, Y_DBName " & _
        "From sysYear Inner Join sysDaftar On Y_Daftar = D_ID Order By Y_Year Desc, D_Name Desc"
        dAdapt.Fill(Dset)
        Dim row As DataRow
        For Each row In Dset.Tables(0).Rows
            ' Each item's tag holds Y_DBName, and btnOK uses that tag as the database name to
            ' restore. Items start unchecked.
            listYears.AddItem("سال مالی: " & row("Y_Year") & " [" & Trim(row("Y_DBName")) & "] - " & "دفتر: " & row("D_Name"), row("Y_DBName"), False)
        Next

        OpenFileDialog1.InitialDirectory() = Application.StartupPath & "\Data Backup"

        ' chkEMP stays disabled unless ExistEMP reports true, so the FentedorEMP target cannot be
        ' chosen otherwise.
        If ExistEMP() Then
            chkEMP.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Counts every checked year item plus chkMain and chkEMP. Exactly one target and a non-empty
    ''' path are required. Each Exit Function returns the Boolean default, False. Year is the chosen
    ''' file name without its extension.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        Dim AnySelected As Integer
        Dim Year As String = System.IO.Path.GetFileNameWithoutExtension(txtPath.Text)

        For i As Integer = 0 To listYears.Items.Count - 1
            If listYears.GetItemChecked(i) = True Then AnySelected += 1
        Next

        If chkMain.Checked Then AnySelected += 1
        If chkEMP.Checked Then AnySelected += 1

        If txtPath.Text = "" Then
            ShowMessage(".مسیر فایل را وارد نمایید", MessageDlgType.Warning)
            btnPath.Focus()
            Exit Function
        End If

        If AnySelected = 0 Then
            ShowMessage(".سال مالی را انتخاب نمایید", MessageDlgType.Warning)
            chkMain.Focus()
            Exit Function
        End If

        If AnySelected > 1 Then
            ShowMessage(".اجازه بازیابی بر روی دو بانک اطلاعاتی را بصورت هم زمان ندارید", MessageDlgType.Warning)
            chkMain.Focus()
            Exit Function
        End If


        ' A file whose name starts with the 11-character prefix "FentedorACC" cannot go onto the
        ' system database. This case returns False without any message.
        If Strings.Left(Year, 11) = "FentedorACC" And chkMain.Checked Then
            Exit Function
        End If

        If chkMain.Checked Then
            If ShowMessage("آیا مطمئن به بازیابی اطلاعات سال مالی بر روی اطلاعات سیستمی هستید؟", MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
                Return True
            Else
                Return False
            End If
        End If

        ' Restoring a FentedorMain file onto a checked year item needs an explicit OK.
        If Year = "FentedorMain" And listYears.CheckedItems.Count > 0 Then
            If ShowMessage("آیا مطمئن به بازیابی اطلاعات سیستمی بر روی اطلاعات سال مالی هستید؟", MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
                Return True
            Else
                Return False
            End If
        End If

        If Strings.Left(Year, 11) = "FentedorACC" Then
            ' Compares the four characters after the prefix in the target's tag and in the file
            ' name. For example, "FentedorACC1392" against the tag "FentedorACC1391" compares
            ' "1392" with "1391" and asks before going on.
            If Not listYears.ItemTag(listYears.SelectedIndex).Substring(11, 4) = Year.Substring(11, 4) Then
                If ShowMessage(clsMessages.RestoreOnDiffYear(Year.Substring(11, 4), listYears.ItemTag(listYears.SelectedIndex).Substring(11, 4)), MessageDlgType.Question) = Windows.Forms.DialogResult.OK Then
                    Return True
                Else
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        ' A second warning follows, and only Cancel stops the restore.
        If ShowMessage("با انجام عمل بازیابی، اطلاعات سال مالی انتخاب شده حذف می شود و اطلاعات فایل پشتیبان جایگزین آن می گردد. آیا مایل به ادامه کار هستید؟", MessageDlgType.Error) = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Cursor = Cursors.WaitCursor

        Dim cmd As SqlCommand
        Dim DBName As String

        If chkMain.Checked Then
            DBName = "FentedorMain"
        ElseIf chkEMP.Checked Then
            DBName = "FentedorEMP"
        Else
            ' For a year restore, the selected item's tag (Y_DBName) names the database.
            DBName = listYears.ItemTag(listYears.SelectedIndex)
        End If

        ' Tag holds the dialog's 1-based FilterIndex, so 1 means a zip that was unpacked into the
        ' temp folder. Example: "D:\Backup\FentedorMain.zip" becomes "<temp folder>\FentedorMain".
        Dim strMDFFile As String = IIf(txtPath.Tag = 1, System.IO.Path.GetDirectoryName(My.Computer.FileSystem.GetTempFileName) + "\" + System.IO.Path.GetFileNameWithoutExtension(txtPath.Text), txtPath.Text)

        ' The file name must contain "FentedorEMP" exactly when the payroll target is checked, and
        ' "FentedorMain" exactly when the system target is checked. A year restore therefore
        ' rejects files bearing either name.
        If (chkEMP.Checked And Not strMDFFile.Contains("FentedorEMP")) Or (Not chkEMP.Checked And strMDFFile.Contains("FentedorEMP")) _
        Or (chkMain.Checked And Not strMDFFile.Contains("FentedorMain")) Or (Not chkMain.Checked And strMDFFile.Contains("FentedorMain")) Then

            ShowMessage("نام فایل انتخاب شده صحیح نمی باشد ", MessageDlgType.Warning)
            Cursor = Cursors.Default
            Exit Sub
        End If

        cmd = New SqlCommand("RESTORE DATABASE " & DBName & " FROM DISK = @Disk With REPLACE" & _
        IIf(txtPassword1.Text = "", "", ", PASSWORD = @Password") & "; ", DBBase)
        ' @Password is always added, but it is referenced only when the PASSWORD clause was
        ' appended above.
        cmd.Parameters.AddWithValue("@Disk", strMDFFile)
        cmd.Parameters.AddWithValue("@Password", txtPassword1.Text)

        Try
            ' The connection to the database being replaced is closed and the pools cleared so
            ' that no open connection keeps it in use. Otherwise the restore fails with 3101.
            ' FentedorMain is restored over DBYear because DBBase is now closed.
            If DBName = "FentedorMain" Then
                DBBase.Close()
                SqlConnection.ClearAllPools()
                cmd.Connection = DBYear
            ElseIf DBName = "FentedorEMP" Then
                DBEMP.Close()
                SqlConnection.ClearAllPools()
            Else
                DBYear.Close()
                SqlConnection.ClearAllPools()
            End If

            ' Restoring a large backup can take long, so the timeout is raised to 1000 seconds.
            cmd.CommandTimeout = 1000
            cmd.ExecuteNonQuery()

            ShowMessage("!اطلاعات با موفقیت بازیابی شد", MessageDlgType.Information)
            ' All three connections are reopened after success. Failures here are ignored so the
            ' form still closes.
            Try
                If DBYear.State = ConnectionState.Closed Then
                    DBYear.Open()
                End If
                If الماس.clsGeneralModule.DBBase.State = ConnectionState.Closed Then الماس.clsGeneralModule.DBBase.Open()
                If DBEMP.State = ConnectionState.Closed Then
                    DBEMP.Open()
                End If
            Catch ex As Exception
            End Try

            ' Closing the form does not skip the Finally block below.
            Me.Close()
        Catch sqlerr As SqlException
            If sqlerr.Number = 3101 Then
                ShowMessage("!بانک اطلاعاتی در حال استفاده است. امکان بازیابی آن در این زمان وجود ندارد", MessageDlgType.Warning)
                ShowMessage("لطفا از برنامه خارج شده و مجددا عمل بازیابی را انجام دهید", MessageDlgType.Warning)
            ElseIf sqlerr.Number = 3279 Then
                ShowMessage(".کلمه رمز صحیح نمی باشد", MessageDlgType.Warning)
            Else
                ShowMessage(sqlerr.Number & ":" & sqlerr.Message, MessageDlgType.Warning)
            End If
        Finally
            ' The Finally block runs after success or any failure and reopens DBYear and DBBase.
            ' DBEMP is reopened only in the success path above.
            If DBYear.State = ConnectionState.Closed Then
                DBYear.Open()
            End If
            If الماس.clsGeneralModule.DBBase.State = ConnectionState.Closed Then الماس.clsGeneralModule.DBBase.Open()
        End Try

        Cursor = Cursors.Default
    End Sub

    Private Sub btnPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPath.Click
        With OpenFileDialog1
            .DefaultExt = "zip"
            ' The filter order fixes FilterIndex: 1 for zip and 2 for bak. btnOK relies on these
            ' values through txtPath.Tag.
            .Filter = "Compressed Backup Files (*.zip)|*.zip|Backup files (*.bak)|*.bak"
            .FileName = ""

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtPath.Text = .FileName
                ' The index is stored in the tag so that btnOK can rebuild the path of the
                ' unpacked file in the temp folder.
                txtPath.Tag = .FilterIndex
                If txtPath.Tag = 1 Then GZip.GZip.UncompressFile(.FileName, System.IO.Path.GetDirectoryName(My.Computer.FileSystem.GetTempFileName))

                For i As Integer = 0 To listYears.Items.Count - 1
                    ' Checks and selects the year item whose tag equals the file name without its
                    ' extension, and unchecks all others. For example, a file named after an
                    ' item's Y_DBName selects that item.
                    If Trim(listYears.ItemTag(i)) = Trim(System.IO.Path.GetFileNameWithoutExtension(txtPath.Text)) Then
                        listYears.SetItemChecked(i, True)
                        listYears.SelectedIndex = i
                    Else
                        listYears.SetItemChecked(i, False)
                    End If
                Next

                ' These lines only check chkMain and chkEMP and never uncheck them, so a target
                ' checked earlier stays checked. CheckInformation then rejects the selection as
                ' more than one target.
                If System.IO.Path.GetFileNameWithoutExtension(txtPath.Text) = "FentedorMain" Then chkMain.Checked = True
                If System.IO.Path.GetFileNameWithoutExtension(txtPath.Text) = "FentedorEMP" Then chkEMP.Checked = True

            End If
        End With
    End Sub

End Class
