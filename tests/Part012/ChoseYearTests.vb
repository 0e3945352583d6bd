Imports System.Reflection

''' <summary>J1201: sysChoseYear creates a fiscal year through dlgSysChoseYear (a new year database) and deletes it.</summary>
Public Class ChoseYearTests
    Inherits Part012Test

    <Fact>
    Public Sub YearIsCreatedAndDeleted()
        ' A year row or database left over from an earlier run would make the creation fail as an
        ' existing year.
        Db.Execute("FentedorMain", "Delete From SysYear Where Y_Year = 1410")
        If CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = 'FentedorACC14101'")) > 0 Then
            Db.Execute("FentedorMain", "Drop Database FentedorACC14101")
        End If
        Dim proposed As String = Nothing
        UI.Run(Sub()
                   Dim f As Form = Open(Menu("sysChoseYear"))
                   ' the dialog's OK shows a message of its own, so it is pressed after the dialog is filled
                   Dialogs.OnModal = Sub(d As Form)
                                         ' The handler clears itself first, so the message that OK
                                         ' shows is not handed to it again.
                                         Dialogs.OnModal = Nothing
                                         proposed = Ctl(Of NumericUpDown)(d, "txtYear").Text
                                         ' Mono's SelectedItem = 0 (not an item) clears the ledger the dialog chose; the user picks it
                                         Ctl(Of ComboBox)(d, "cmbDaftar").SelectedIndex = 0
                                         Ctl(Of NumericUpDown)(d, "txtYear").Value = 1410
                                         SetText(d, "txtDateF", "1410/01/01")
                                         SetText(d, "txtDateE", "1410/12/29")
                                         Check(d, "chkmoveCoding", True)
                                         ' BeginInvoke lets this handler return and the dialog
                                         ' finish showing before OK is pressed. If the dialog is
                                         ' still visible afterwards, it is closed so the modal
                                         ' call can end.
                                         d.BeginInvoke(New Action(Sub()
                                                                      Click(d, "btnOK")
                                                                      If d.Visible Then d.Close()
                                                                  End Sub))
                                     End Sub
                   ' right after login, before any year is open: sysLogin as the start makes it, then the login fills it
                   Dim fields() As FieldInfo = GetType(الماس.sysLogin).GetFields(BindingFlags.Public Or BindingFlags.Static)
                   Dim session() As Object = fields.Select(Function(fi) fi.GetValue(Nothing)).ToArray
                   Try
                       For Each fi As FieldInfo In fields
                           fi.SetValue(Nothing, Nothing)
                       Next
                       ' Invoking the type initializer runs sysLogin's static constructor again on
                       ' the cleared fields, before Program.Login fills them.
                       GetType(الماس.sysLogin).TypeInitializer.Invoke(Nothing, Nothing)
                       Assert.True(Program.Login(AdminName, AdminPassword))
                       Click(f, "btnCreate")
                   Finally
                       For i As Integer = 0 To fields.Length - 1
                           fields(i).SetValue(Nothing, session(i))
                       Next
                   End Try
                   ' with no year it proposes the current date's year
                   Assert.Equal(الماس.GetDate.Substring(0, 4), proposed)
                   Assert.Equal("!سال مالی '1410' ایجاد شد", Dialogs.Last)
                   Assert.Equal("FentedorACC14101", Db.Scalar("FentedorMain", "Select Y_DBName From SysYear Where Y_Year = 1410"))
                   ' The new year database exists and holds no vouchers.
                   Assert.Equal(0, CInt(Db.Scalar("FentedorACC14101", "Select Count(*) From Sanad")))

                   Dim years As ComboBox = Ctl(Of ComboBox)(f, "cmbYear")
                   ' The year is picked by its text, since its index in the combo is not known.
                   years.SelectedIndex = years.Items.IndexOf(years.Items.Cast(Of Object).First(Function(y) y.ToString = "1410"))
                   Click(f, "btnDelete")
                   ' The expected text comes from the same clsMessages function, not from a
                   ' literal.
                   Assert.Equal(الماس.clsMessages.Information_DelDB("1410"), Dialogs.Last)
                   f.Close()
               End Sub)
        ' Both the SysYear row and the database itself must be gone after the delete.
        Assert.Equal(0, CInt(Db.Scalar("FentedorMain", "Select Count(*) From SysYear Where Y_Year = 1410")))
        Assert.Equal(0, CInt(Db.Scalar("FentedorMain", "Select Count(*) From master..sysdatabases Where name = 'FentedorACC14101'")))
    End Sub

    <Fact>
    Public Sub ExistingYearIsRefusedAndLeftAsItIs()
        ' The account count of the existing year is taken first, so an unchanged count shows its
        ' database was left alone.
        Dim accounts As Integer = CInt(Db.Scalar("FentedorACC14031", "Select Count(*) From Onvan"))
        UI.Run(Sub()
                   ' the menu leaf shows the year choice as a dialog, and its «ایجاد سال مالی» another
                   PartUI.OnNextDialog(Sub(f)
                                           PartUI.OnNextDialog(Sub(d)
                                                                   Ctl(Of ComboBox)(d, "cmbDaftar").SelectedIndex = 0
                                                                   Ctl(Of NumericUpDown)(d, "txtYear").Value = 1403
                                                                   SetText(d, "txtDateF", "1403/01/01")
                                                                   SetText(d, "txtDateE", "1403/12/29")
                                                                   Check(d, "chkmoveCoding", False)
                                                                   Click(d, "btnOK")
                                                               End Sub)
                                           Click(f, "btnCreate")
                                       End Sub)
                   PartUI.OpenLeaf(1201)
               End Sub)
        Assert.Equal("!سال مالی وارد شده، وجود دارد", Dialogs.Last)
        ' There is still a single SysYear row for 1403.
        Assert.Equal(1, CInt(Db.Scalar("FentedorMain", "Select Count(*) From SysYear Where Y_Year = 1403")))
        Assert.Equal(accounts, CInt(Db.Scalar("FentedorACC14031", "Select Count(*) From Onvan")))
    End Sub

    <Fact>
    Public Sub EveryLedgerOfTheCompanyIsListed()
        ' This adds a second ledger with a 1403 year under company 1, next to the one the session
        ' uses.
        Db.Execute("FentedorMain", "Insert Into SysDaftar (D_ID, D_Name) Values (2, N'دفتر دوم'); " & _
                   "Insert Into SysYear (Y_Year, Y_Daftar, Y_Company, Y_DateF, Y_DateE, Y_DBName) Values (1403, 2, 1, '1403/01/01', '1403/12/30', 'FentedorACC14032')")
        Dim ledgers As New List(Of String)
        Try
            UI.Run(Sub()
                       PartUI.OnNextDialog(Sub(f)
                                               ' The ledger names are only collected; nothing is
                                               ' entered in this dialog.
                                               PartUI.OnNextDialog(Sub(d) ledgers.AddRange(Ctl(Of ComboBox)(d, "cmbDaftar").Items.Cast(Of Object).Select(Function(i) i.ToString)))
                                               Click(f, "btnCreate")
                                           End Sub)
                       PartUI.OpenLeaf(1201)
                   End Sub)
        Finally
            ' Finally removes ledger 2 and its year even when the run fails, so other tests do not
            ' see it.
            Db.Execute("FentedorMain", "Delete From SysYear Where Y_Daftar = 2; Delete From SysDaftar Where D_ID = 2")
        End Try
        ' the company's ledgers are those its years are kept in, whatever their numbers
        Assert.Equal(New String() {"دفتر اصلی", "دفتر دوم"}, ledgers.OrderBy(Function(l) l, StringComparer.Ordinal).ToArray)
    End Sub

End Class
