''' <summary>J1206: sysOptions keeps data-entry flags per user kind, the stock unit, the backup path and the voucher-description parts.</summary>
Public Class OptionsTests
    Inherits Part012Test

    <Fact>
    Public Sub ApplySavesEachTab()
        Db.Execute("FentedorMain", "Update Prn_Msg Set PM_F1 = 0, PM_F9 = 0 Where PM_UserKind = 1; Delete From SharhExport Where tbl <> N'D'")
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysOptions"))
                   ' user kind 1 (senior user): repeat description, show person balance
                   Ctl(Of ComboBox)(f, "cmbType").SelectedIndex = 1
                   Check(f, "acc_PM_F1", True)
                   Check(f, "str_PM_F9", True)
                   ' leaving the kind keeps its boxes; coming back shows them again
                   Ctl(Of ComboBox)(f, "cmbType").SelectedIndex = 0
                   Ctl(Of ComboBox)(f, "cmbType").SelectedIndex = 1
                   Assert.True(Ctl(Of CheckBox)(f, "str_PM_F9").Checked)
                   ' purchase invoice: no serial, own title
                   Ctl(Of ComboBox)(f, "cmdName").SelectedIndex = 3
                   Check(f, "chkSerial", False)
                   SetText(f, "txtShrh", "خرید کالا")
                   Ctl(Of ComboBox)(f, "cmdName").SelectedIndex = 0
                   Check(f, "chkBackUp", True)
                   Ctl(Of Label)(f, "txtPath_BackUp").Text = "/tmp/backup012"
                   Click(f, "btnOK")
                   Assert.True(f.IsDisposed)
               End Sub)
        Dim pm As DataTable = Db.Query("FentedorMain", "Select PM_Kind, PM_F1, PM_F9 From Prn_Msg Where PM_UserKind = 1 Order By PM_Kind")
        Assert.True(CBool(pm.Rows(0)("PM_F1")))
        Assert.True(CBool(pm.Rows(1)("PM_F9")))
        Dim sh As DataTable = Db.Query("FentedorMain", "Select chk1, chk3, txt From SharhExport Where tbl = N'FK'")
        Assert.Equal(1, sh.Rows.Count)
        Assert.True(CBool(sh.Rows(0)("chk1")))
        Assert.False(CBool(sh.Rows(0)("chk3")))
        Assert.Equal("خرید کالا", sh.Rows(0)("txt"))
        Assert.Equal("/tmp/backup012", الماس.clsGeneralModule.sysInfo.backupPath)
        Assert.Equal("/tmp/backup012", GetSetting(الماس.clsGeneralModule.ProgramRegEdit, "3", "0", ""))

        ' opened again, the purchase invoice shows what was kept
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysOptions"))
                   Ctl(Of ComboBox)(f, "cmdName").SelectedIndex = 3
                   Assert.False(Ctl(Of CheckBox)(f, "chkSerial").Checked)
                   Assert.Equal("خرید کالا", Ctl(Of TextBox)(f, "txtShrh").Text)
                   f.Close()
               End Sub)
    End Sub

End Class
