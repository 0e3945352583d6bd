Imports System.Reflection
Imports الماس

''' <summary>
''' The session as the program's start fills it: the base connection from main's settings (pointed at
''' the test server), the login form with the seeded administrator, 012's sysChoseYear with the first
''' company, ledger and year, then the main window (frmMain) shown.
''' </summary>
Public Module Program

    Public Const AdminName As String = "admin"
    Public Const AdminPassword As String = "1"

    ''' <summary>Signs in once; later calls only make sure the session is still open.</summary>
    Public Sub SignIn()
        UI.Run(Sub()
                   If frmMain IsNot Nothing AndAlso Not frmMain.IsDisposed AndAlso DBYear.State = ConnectionState.Open _
                      AndAlso sysLogin.UserName = AdminName Then Return
                   UseTestServer()
                   If DBBase.State <> ConnectionState.Open Then
                       DBBase.ConnectionString = ConnString & "FentedorMain"
                       DBBase.Open()
                   End If
                   If Not Login(AdminName, AdminPassword) Then Throw New Exception("login refused: " & Dialogs.Last)
                   If Not ChooseYear() Then Throw New Exception("year not opened: " & Dialogs.Last)
                   If frmMain Is Nothing OrElse frmMain.IsDisposed Then
                       frmMain = New sysMain
                       frmMain.Show()
                   Else
                       frmMain.CreateMenu()
                   End If
                   UI.Pump()
               End Sub)
    End Sub

    ''' <summary>Points main's server setting at the test server (TEST_SQL_PORT).</summary>
    Public Sub UseTestServer()
        Dim t As Type = GetType(sysMain).Assembly.GetType("الماس.My.MySettings")
        Dim settings As Object = t.GetProperty("Default", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing, Nothing)
        t.GetProperty("Item", New Type() {GetType(String)}).SetValue(settings, "127.0.0.1," & Db.Port, New Object() {"Server"})
    End Sub

    ''' <summary>Fills the login form and presses its OK button; True when the form accepts.</summary>
    Public Function Login(ByVal name As String, ByVal password As String) As Boolean
        Dim dlg As New dlgLogin
        dlg.Show()
        UI.Pump()
        dlg.Controls.Find("txtUserName", True)(0).Text = name
        dlg.Controls.Find("txtPassword", True)(0).Text = password
        CType(dlg.Controls.Find("btnOK", True)(0), Button).PerformClick()
        Dim ok As Boolean = dlg.DialogResult = DialogResult.OK
        dlg.Close()
        dlg.Dispose()
        Return ok
    End Function

    ''' <summary>Shows 012's sysChoseYear as the start makes it, keeps its first choices, presses OK.</summary>
    Public Function ChooseYear() As Boolean
        Dim frm As Form = CreateForm("part012", "سیستمی.sysChoseYear", Nothing)
        frm.Show()
        UI.Pump()
        Dim ok As Button = CType(frm.Controls.Find("btnOK", True)(0), Button)
        ok.PerformClick()
        UI.Pump()
        Dim accepted As Boolean = frm.DialogResult = DialogResult.OK AndAlso TakeYear(frm)
        frm.Close()
        Return accepted
    End Function

End Module
