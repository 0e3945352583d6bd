' Asks for a password and closes with OK only when the typed text equals the one given to the
' constructor. A wrong entry shows a warning, selects the text and keeps the dialog open, and
' Cancel or Escape closes it with Cancel.
Namespace Forms_Library

    ''' <summary>
    ''' پرسیدن کلمه عبور کاربر پیش از اصلاح اطلاعات او؛ کلمه عبور درست به سازنده داده می شود و
    ''' اگر همان وارد شود DialogResult برابر OK می شود.
    ''' </summary>
    Public Class frmGetPass
        Inherits System.Windows.Forms.Form

        Friend WithEvents grpBox As System.Windows.Forms.GroupBox
        Friend WithEvents txtPass As System.Windows.Forms.TextBox
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents btnCancel As System.Windows.Forms.Button

        Private mPass As String

        Public Sub New(ByVal Pass As String)
            InitializeComponent()
            ' A Nothing password becomes empty, so an empty entry then matches.
            mPass = IIf(Pass Is Nothing, "", Pass)
        End Sub

        Private Sub InitializeComponent()
            grpBox = New System.Windows.Forms.GroupBox
            txtPass = New System.Windows.Forms.TextBox
            btnOK = New System.Windows.Forms.Button
            btnCancel = New System.Windows.Forms.Button
            grpBox.SuspendLayout()
            Me.SuspendLayout()
            '
            'grpBox
            '
            grpBox.Controls.Add(txtPass)
            grpBox.Location = New System.Drawing.Point(8, 8)
            grpBox.Name = "grpBox"
            grpBox.Size = New System.Drawing.Size(264, 56)
            grpBox.TabIndex = 0
            grpBox.TabStop = False
            grpBox.Text = "کلمه عبور"
            '
            'txtPass
            '
            txtPass.Location = New System.Drawing.Point(12, 22)
            txtPass.Name = "txtPass"
            txtPass.PasswordChar = "*"c
            txtPass.Size = New System.Drawing.Size(240, 21)
            txtPass.TabIndex = 0
            '
            'btnOK
            '
            btnOK.Location = New System.Drawing.Point(192, 72)
            btnOK.Name = "btnOK"
            btnOK.Size = New System.Drawing.Size(80, 26)
            btnOK.TabIndex = 1
            btnOK.Text = "تاييد"
            '
            'btnCancel
            '
            btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            btnCancel.Location = New System.Drawing.Point(104, 72)
            btnCancel.Name = "btnCancel"
            btnCancel.Size = New System.Drawing.Size(80, 26)
            btnCancel.TabIndex = 2
            btnCancel.Text = "انصراف"
            '
            'frmGetPass
            '
            Me.AcceptButton = btnOK
            Me.CancelButton = btnCancel
            Me.ClientSize = New System.Drawing.Size(280, 106)
            Me.Controls.Add(grpBox)
            Me.Controls.Add(btnOK)
            Me.Controls.Add(btnCancel)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "frmGetPass"
            Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "کلمه عبور"
            grpBox.ResumeLayout(False)
            grpBox.PerformLayout()
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>
        ''' btnOK sets no DialogResult of its own, so Enter through AcceptButton runs this check
        ''' before the dialog can close.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            If txtPass.Text = mPass Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                Class_Library.MessageBox.ShowMessage(".کلمه عبور صحیح نمی باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                txtPass.SelectAll()
                txtPass.Focus()
            End If
        End Sub

    End Class

End Namespace
