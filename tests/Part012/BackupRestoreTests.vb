Imports System.IO

''' <summary>J1202, J1203: sysBackup backs up the chosen databases (.bak files or gzip files) and sysRestore puts one back.</summary>
Public Class BackupRestoreTests
    Inherits Part012Test

    ''' <summary>
    ''' All three tests share this folder. Each one deletes and recreates it first, so a file from
    ''' an earlier test can never satisfy a File.Exists check.
    ''' </summary>
    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bk012")

    ''' <summary>Backs up the current year (and optionally the system database) as btnPath_Click leaves the form: tag 1 zip, 2 bak.</summary>
    Private Shared Sub Backup(ByVal target As String, ByVal tag As Integer, ByVal withMain As Boolean)
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysBackup"))
                   ' the year of the session starts checked
                   Dim years As Component_Library.CheckListBoxControl = Ctl(Of Component_Library.CheckListBoxControl)(f, "listYears")
                   ' Only the session's year starts checked, so the backup covers that year's
                   ' database, plus the system database when chkMain is set.
                   Assert.Equal(1, years.CheckedIndices.Count)
                   Assert.Equal("FentedorACC14031", years.ItemTag(years.CheckedIndices(0)).Trim)
                   Ctl(Of CheckBox)(f, "chkMain").Checked = withMain
                   Ctl(Of Control)(f, "txtPath").Text = target
                   ' Text and Tag are set as btnPath_Click leaves them. Tag selects the format: 1
                   ' for zip, 2 for bak.
                   Ctl(Of Control)(f, "txtPath").Tag = tag
                   Click(f, "btnOK")
                   ' The recorded messages are joined into the failure text, so a refused backup
                   ' reports why.
                   Assert.True(f.IsDisposed, String.Join(" | ", Dialogs.Messages))
               End Sub)
        Assert.Contains("!نسخه پشتیبان ایجاد شد", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub BakFilesGoIntoAFolderNamedAfterTheFile()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        ' With the target Folder\Data, each file lands inside the Data folder, named after its
        ' database.
        Backup(Path.Combine(Folder, "Data"), 2, True)
        Assert.True(File.Exists(Path.Combine(Folder, "Data", "FentedorMain.bak")))
        Assert.True(File.Exists(Path.Combine(Folder, "Data", "FentedorACC14031.bak")))
    End Sub

    <Fact>
    Public Sub ZipBackupRestoresTheYear()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        ' The marker row is written before the backup and changed after it. Only a real restore
        ' brings back the earlier text that the last assert expects.
        Exec("Delete From SMS Where Tel = '09120000012'; Insert Into SMS (Tel, txt, Type, Status) Values ('09120000012', N'پیش از پشتیبان', 1, 0)")
        Backup(Path.Combine(Folder, "Zip"), 1, False)
        Dim zip As String = Path.Combine(Folder, "Zip", "FentedorACC14031.zip")
        Assert.True(File.Exists(zip))
        ' withMain was False, so no archive of the system database may exist.
        Assert.False(File.Exists(Path.Combine(Folder, "Zip", "FentedorMain.zip")))
        Exec("Update SMS Set txt = N'پس از پشتیبان' Where Tel = '09120000012'")

        Dialogs.Reset()
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysRestore"))
                   ' what btnPath_Click does with the chosen zip file
                   Ctl(Of Control)(f, "txtPath").Text = zip
                   Ctl(Of Control)(f, "txtPath").Tag = 1
                   ' The output goes to the folder of a new temporary file, which is the system
                   ' temp folder.
                   GZip.GZip.UncompressFile(zip, Path.GetDirectoryName(Path.GetTempFileName()))
                   Dim years As Component_Library.CheckListBoxControl = Ctl(Of Component_Library.CheckListBoxControl)(f, "listYears")
                   For i As Integer = 0 To years.Items.Count - 1
                       ' Only the year whose database was backed up is checked and selected for
                       ' the restore.
                       If years.ItemTag(i).Trim = "FentedorACC14031" Then
                           years.SetItemChecked(i, True)
                           years.SelectedIndex = i
                       End If
                   Next
                   Click(f, "btnOK")
                   Assert.True(f.IsDisposed, String.Join(" | ", Dialogs.Messages))
               End Sub)
        Assert.Contains("!اطلاعات با موفقیت بازیابی شد", Dialogs.Messages)
        ' After the restore, the year connection must be open again.
        Assert.Equal(ConnectionState.Open, الماس.clsGeneralModule.DBYear.State)
        Assert.Equal("پیش از پشتیبان", Value("Select txt From SMS Where Tel = '09120000012'"))
    End Sub

    <Fact>
    Public Sub AYearFileIsNotRestoredOverTheSystemDatabase()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        Backup(Path.Combine(Folder, "Data"), 2, False)
        Dialogs.Reset()
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysRestore"))
                   Ctl(Of Control)(f, "txtPath").Text = Path.Combine(Folder, "Data", "FentedorACC14031.bak")
                   Ctl(Of Control)(f, "txtPath").Tag = 2
                   ' A year .bak is offered with chkMain checked. The refusal shows as the form
                   ' staying open.
                   Ctl(Of CheckBox)(f, "chkMain").Checked = True
                   Click(f, "btnOK")
                   Assert.False(f.IsDisposed)
                   f.Close()
               End Sub)
        ' The system database still holds its admin user, so it was not overwritten.
        Assert.Equal(1, CInt(Db.Scalar("FentedorMain", "Select Count(*) From [User] Where U_Name = N'admin'")))
    End Sub

End Class
