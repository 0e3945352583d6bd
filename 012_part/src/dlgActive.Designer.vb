<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgActive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdbClient = New System.Windows.Forms.RadioButton
        Me.rdbServer = New System.Windows.Forms.RadioButton
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.lblFinish = New System.Windows.Forms.Label
        Me.txtSerial4 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnRegister = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.txtSerial3 = New System.Windows.Forms.TextBox
        Me.txtSerial2 = New System.Windows.Forms.TextBox
        Me.txtSerial1 = New System.Windows.Forms.TextBox
        Me.txtSerial5 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdbClient
        '
        Me.rdbClient.AutoSize = True
        Me.rdbClient.Location = New System.Drawing.Point(205, 97)
        Me.rdbClient.Name = "rdbClient"
        Me.rdbClient.Size = New System.Drawing.Size(51, 17)
        Me.rdbClient.TabIndex = 8
        Me.rdbClient.Text = "Client"
        Me.rdbClient.UseVisualStyleBackColor = True
        '
        'rdbServer
        '
        Me.rdbServer.AutoSize = True
        Me.rdbServer.Checked = True
        Me.rdbServer.Location = New System.Drawing.Point(279, 97)
        Me.rdbServer.Name = "rdbServer"
        Me.rdbServer.Size = New System.Drawing.Size(56, 17)
        Me.rdbServer.TabIndex = 7
        Me.rdbServer.TabStop = True
        Me.rdbServer.Text = "Server"
        Me.rdbServer.UseVisualStyleBackColor = True
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 21)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCompanyName.Size = New System.Drawing.Size(323, 20)
        Me.txtCompanyName.TabIndex = 1
        '
        'lblFinish
        '
        Me.lblFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFinish.AutoSize = True
        Me.lblFinish.BackColor = System.Drawing.Color.Transparent
        Me.lblFinish.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.lblFinish.ForeColor = System.Drawing.Color.Black
        Me.lblFinish.Location = New System.Drawing.Point(341, 21)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.Size = New System.Drawing.Size(130, 14)
        Me.lblFinish.TabIndex = 52
        Me.lblFinish.Text = "نام شرکت و یا مؤسسه:"
        '
        'txtSerial4
        '
        Me.txtSerial4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial4.Location = New System.Drawing.Point(218, 56)
        Me.txtSerial4.MaxLength = 5
        Me.txtSerial4.Name = "txtSerial4"
        Me.txtSerial4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial4.Size = New System.Drawing.Size(56, 20)
        Me.txtSerial4.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(341, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "سریال:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(46, 138)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegister.Location = New System.Drawing.Point(179, 138)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(127, 23)
        Me.btnRegister.TabIndex = 11
        Me.btnRegister.Text = "ثبت برنامه"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(173, 41)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "نسخه"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "الماس2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(82, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "الماس"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtSerial3
        '
        Me.txtSerial3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial3.Location = New System.Drawing.Point(156, 56)
        Me.txtSerial3.MaxLength = 5
        Me.txtSerial3.Name = "txtSerial3"
        Me.txtSerial3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial3.Size = New System.Drawing.Size(56, 20)
        Me.txtSerial3.TabIndex = 4
        '
        'txtSerial2
        '
        Me.txtSerial2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial2.Location = New System.Drawing.Point(94, 56)
        Me.txtSerial2.MaxLength = 5
        Me.txtSerial2.Name = "txtSerial2"
        Me.txtSerial2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial2.Size = New System.Drawing.Size(56, 20)
        Me.txtSerial2.TabIndex = 3
        '
        'txtSerial1
        '
        Me.txtSerial1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial1.Location = New System.Drawing.Point(32, 56)
        Me.txtSerial1.MaxLength = 5
        Me.txtSerial1.Name = "txtSerial1"
        Me.txtSerial1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial1.Size = New System.Drawing.Size(56, 20)
        Me.txtSerial1.TabIndex = 2
        '
        'txtSerial5
        '
        Me.txtSerial5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial5.Location = New System.Drawing.Point(280, 56)
        Me.txtSerial5.MaxLength = 5
        Me.txtSerial5.Name = "txtSerial5"
        Me.txtSerial5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial5.Size = New System.Drawing.Size(56, 20)
        Me.txtSerial5.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(-2, -7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 177)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(104, 71)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(260, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(120, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(247, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "شماره تلفن شرکت نمونه را وارد نمائید:"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(312, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 23)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "خروج از ثبت"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dlgActive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 173)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.txtSerial1)
        Me.Controls.Add(Me.txtSerial2)
        Me.Controls.Add(Me.txtSerial3)
        Me.Controls.Add(Me.txtSerial5)
        Me.Controls.Add(Me.txtSerial4)
        Me.Controls.Add(Me.rdbClient)
        Me.Controls.Add(Me.rdbServer)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFinish)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgActive"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdbClient As System.Windows.Forms.RadioButton
    Friend WithEvents rdbServer As System.Windows.Forms.RadioButton
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents lblFinish As System.Windows.Forms.Label
    Friend WithEvents txtSerial4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtSerial3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
