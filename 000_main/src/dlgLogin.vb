Imports System.Data.SqlClient

''' <summary>
''' ورود به برنامه: نام کاربر و کلمه عبور با جدول [User] پایگاه داده پایه سنجیده می شود.
''' کلمه عبور با Functions.Encrypt ذخیره شده است؛ کلمه عبور خالی به صورت Encrypt(BlankPass(نام)).
''' </summary>
Public Class dlgLogin
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.ComboBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    ''' <summary>
    ''' Counts failed attempts for this dialog instance only; a new form starts again from zero.
    ''' </summary>
    Private nTry As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblUserName = New System.Windows.Forms.Label
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.ComboBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(340, 48)
        Me.lblTitle.Text = "الماس"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUserName
        '
        Me.lblUserName.Location = New System.Drawing.Point(236, 66)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(90, 20)
        Me.lblUserName.Text = "نام کاربر :"
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(236, 100)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(90, 20)
        Me.lblPassword.Text = "کلمه عبور :"
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(20, 63)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(210, 21)
        Me.txtUserName.TabIndex = 0
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(20, 97)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.Size = New System.Drawing.Size(210, 21)
        Me.txtPassword.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(236, 140)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ورود"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(140, 140)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "انصراف"
        '
        'dlgLogin
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(340, 184)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgLogin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ورود به برنامه"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub dlgLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = GetResIcon("الماس.Diamond.ico")
        ' A failure to read the user list is swallowed; the combo then stays empty, but a name can
        ' still be typed because the ComboBox is editable.
        Try
            ' Only active users are offered; an inactive name can still be typed, and CheckLogin
            ' rejects it.
            Dim da As New SqlDataAdapter("Select U_Name From [User] Where U_Active = 1 Order By U_Name", DBBase)
            Dim dt As New DataTable
            da.Fill(dt)
            For Each r As DataRow In dt.Rows
                txtUserName.Items.Add(r("U_Name").ToString)
            Next
        Catch
        End Try
        ' Prefills the last name that btnOK_Click saved under the same keys after a successful
        ' login.
        txtUserName.Text = GetSetting(ProgramRegEdit, "0", "0", "")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtUserName.Text.Trim = "" Then
            Class_Library.MessageBox.ShowMessage(EnterX("نام کاربر"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtUserName.Focus()
            Exit Sub
        End If
        If CheckLogin(txtUserName.Text.Trim, txtPassword.Text) Then
            ' Saved only after success, so the next Load offers this name.
            SaveSetting(ProgramRegEdit, "0", "0", txtUserName.Text.Trim)
            Me.DialogResult = DialogResult.OK
        Else
            ' The first two wrong tries only clear the password and return focus to it for another
            ' attempt.
            nTry += 1
            txtPassword.Text = ""
            txtPassword.Focus()
            ' After three wrong tries the program closes.
            If nTry >= 3 Then Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' نام و کلمه عبور را می سنجد و در صورت درستی sysLogin و sysAccess را پر می کند.
    ''' </summary>
    Public Shared Function CheckLogin(ByVal UserName As String, ByVal Password As String) As Boolean
        ' The name match is done by SQL Server, so case sensitivity follows the database
        ' collation; the password is compared afterwards as encrypted text.
        Dim cmd As New SqlCommand("Select * From [User] Where U_Name = @Name", DBBase)
        cmd.Parameters.AddWithValue("@Name", UserName)
        Dim dt As New DataTable
        ' ExecuteReader needs DBBase to be open already; the reader is closed in Finally so the
        ' connection is free for later commands.
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Try
            dt.Load(dr)
        Finally
            dr.Close()
        End Try
        ' An empty password is replaced by BlankPass(UserName) before encryption, matching how a
        ' blank password is stored.
        Dim sRamz As String = Class_Library.Functions.Encrypt(IIf(Password = "", Class_Library.Functions.BlankPass(UserName), Password))
        ' An unknown name and a wrong password give the same message; only the first returned row
        ' is checked.
        If dt.Rows.Count = 0 OrElse dt.Rows(0)("U_Ramz").ToString <> sRamz Then
            Class_Library.MessageBox.ShowMessage("!نام کاربر یا کلمه عبور نادرست است", Class_Library.MessageBox.MessageDlgType.Warning)
            Return False
        End If
        Dim row As DataRow = dt.Rows(0)
        If Not IsTrue(row("U_Active")) Then
            Class_Library.MessageBox.ShowMessage("!این کاربر غیر فعال است", Class_Library.MessageBox.MessageDlgType.Warning)
            Return False
        End If
        ' The deactivation date and the allowed hours that sysUserAccess stores.
        Dim sToday As String = sysInfo.today.Substring(0, 10)
        ' The limit date is compared as text, which matches date order only while both values
        ' share the same fixed-width, year-first layout; any other length or a '_' from an
        ' unfilled mask means no limit.
        Dim sDateL As String = ColText(row, "U_DateL")
        If sDateL.Length = 10 AndAlso Not sDateL.Contains("_") AndAlso String.CompareOrdinal(sToday, sDateL) > 0 Then
            Class_Library.MessageBox.ShowMessage("!مهلت استفاده این کاربر از برنامه تمام شده است", Class_Library.MessageBox.MessageDlgType.Warning)
            Return False
        End If
        Dim sTimeF As String = ColText(row, "U_TimeF"), sTimeE As String = ColText(row, "U_TimeE"), sNow As String = Format(Now, "HH:mm")
        ' Checked only when both times are complete HH:mm values and differ; with 08:00 to 16:00,
        ' 07:59 and 16:01 are refused while both bounds themselves are allowed.
        If sTimeF.Length = 5 AndAlso sTimeE.Length = 5 AndAlso Not (sTimeF & sTimeE).Contains("_") AndAlso sTimeF <> sTimeE Then
            If String.CompareOrdinal(sNow, sTimeF) < 0 Or String.CompareOrdinal(sNow, sTimeE) > 0 Then
                Class_Library.MessageBox.ShowMessage("!این کاربر در این ساعت اجازه ورود ندارد", Class_Library.MessageBox.MessageDlgType.Warning)
                Return False
            End If
        End If

        ' Global login state is written only after every check has passed, so a failed attempt
        ' leaves the earlier values untouched.
        sysLogin.UserID = row("U_No").ToString
        sysLogin.UserName = row("U_Name").ToString
        ' A null kind counts as 0.
        sysLogin.UserKind = IIf(row("U_Kind") Is DBNull.Value, 0, row("U_Kind"))
        sysLogin.IsAdministrator = (sysLogin.UserKind = UserKind.Admin)
        sysAccess.U_ADD = IsTrue(row("U_Add"))
        sysAccess.U_Edit = IsTrue(row("U_Esla"))
        sysAccess.U_Del = IsTrue(row("U_Dele"))
        sysAccess.U_List = IsTrue(row("U_List"))
        sysAccess.U_Add_DB = IsTrue(row("U_Add_DB"))
        sysAccess.U_Del_DB = IsTrue(row("U_Del_DB"))
        sysAccess.U_HGD = ColText(row, "U_HGD")
        Return True
    End Function

    ''' <summary>
    ''' Nothing and DBNull read as False; any other value goes through CBool, so a nonzero number
    ''' reads as True.
    ''' </summary>
    Private Shared Function IsTrue(ByVal o As Object) As Boolean
        If o Is Nothing OrElse o Is DBNull.Value Then Return False
        Return CBool(o)
    End Function

    ''' <summary>
    ''' A missing column or a null value gives an empty string, which the date and time checks treat
    ''' as no restriction.
    ''' </summary>
    Private Shared Function ColText(ByVal row As DataRow, ByVal Column As String) As String
        If Not row.Table.Columns.Contains(Column) OrElse row(Column) Is DBNull.Value Then Return ""
        Return row(Column).ToString.Trim
    End Function

End Class
