<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSysPhoneBook
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnOK = New Component_Library.MaskButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSMS = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMobil2 = New Component_Library.MaskTextBox()
        Me.txtTel3 = New Component_Library.MaskTextBox()
        Me.txtTel4 = New Component_Library.MaskTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEmail = New Component_Library.MaskTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPost = New Component_Library.MaskTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTel1 = New Component_Library.MaskTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbGrpName = New Component_Library.CustomComboBox()
        Me.txtMobil = New Component_Library.MaskTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTel2 = New Component_Library.MaskTextBox()
        Me.txtAdress = New Component_Library.MaskTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtName = New Component_Library.MaskTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(450, 339)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Traditional
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Generic
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Moccasin
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnCancel.Location = New System.Drawing.Point(346, 339)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Traditional
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Generic
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkSMS)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtMobil2)
        Me.GroupBox1.Controls.Add(Me.txtTel3)
        Me.GroupBox1.Controls.Add(Me.txtTel4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtPost)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtTel1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cmbGrpName)
        Me.GroupBox1.Controls.Add(Me.txtMobil)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtTel2)
        Me.GroupBox1.Controls.Add(Me.txtAdress)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Chocolate
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(538, 318)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "شماره تماس"
        '
        'chkSMS
        '
        Me.chkSMS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSMS.AutoSize = True
        Me.chkSMS.ForeColor = System.Drawing.Color.Black
        Me.chkSMS.Location = New System.Drawing.Point(354, 173)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.Size = New System.Drawing.Size(75, 17)
        Me.chkSMS.TabIndex = 69
        Me.chkSMS.Text = "ارسال sms"
        Me.chkSMS.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(226, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "همراه 2:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMobil2
        '
        Me.txtMobil2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobil2.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMobil2.Location = New System.Drawing.Point(92, 142)
        Me.txtMobil2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMobil2.MaxFixLength = 0
        Me.txtMobil2.MaxFloatLength = 0
        Me.txtMobil2.MaxLength = 15
        Me.txtMobil2.MaxValue = Nothing
        Me.txtMobil2.MinValue = Nothing
        Me.txtMobil2.MoveWithEnter = False
        Me.txtMobil2.Name = "txtMobil2"
        Me.txtMobil2.Size = New System.Drawing.Size(131, 21)
        Me.txtMobil2.TabIndex = 67
        '
        'txtTel3
        '
        Me.txtTel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel3.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtTel3.Location = New System.Drawing.Point(298, 115)
        Me.txtTel3.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTel3.MaxFixLength = 0
        Me.txtTel3.MaxFloatLength = 0
        Me.txtTel3.MaxLength = 15
        Me.txtTel3.MaxValue = Nothing
        Me.txtTel3.MinValue = Nothing
        Me.txtTel3.MoveWithEnter = False
        Me.txtTel3.Name = "txtTel3"
        Me.txtTel3.Size = New System.Drawing.Size(131, 21)
        Me.txtTel3.TabIndex = 63
        '
        'txtTel4
        '
        Me.txtTel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel4.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtTel4.Location = New System.Drawing.Point(92, 117)
        Me.txtTel4.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTel4.MaxFixLength = 0
        Me.txtTel4.MaxFloatLength = 0
        Me.txtTel4.MaxLength = 15
        Me.txtTel4.MaxValue = Nothing
        Me.txtTel4.MinValue = Nothing
        Me.txtTel4.MoveWithEnter = False
        Me.txtTel4.Name = "txtTel4"
        Me.txtTel4.Size = New System.Drawing.Size(131, 21)
        Me.txtTel4.TabIndex = 64
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(227, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "تلفن 4:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(432, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "تلفن 3:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtEmail.Location = New System.Drawing.Point(65, 227)
        Me.txtEmail.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtEmail.MaxFixLength = 0
        Me.txtEmail.MaxFloatLength = 0
        Me.txtEmail.MaxLength = 70
        Me.txtEmail.MaxValue = Nothing
        Me.txtEmail.MinValue = Nothing
        Me.txtEmail.MoveWithEnter = False
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(364, 21)
        Me.txtEmail.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(432, 231)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "ایمیل:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPost
        '
        Me.txtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPost.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtPost.Location = New System.Drawing.Point(305, 198)
        Me.txtPost.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtPost.MaxFixLength = 0
        Me.txtPost.MaxFloatLength = 0
        Me.txtPost.MaxLength = 10
        Me.txtPost.MaxValue = Nothing
        Me.txtPost.MinValue = Nothing
        Me.txtPost.MoveWithEnter = False
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(124, 21)
        Me.txtPost.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(432, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "کد پستی:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTel1
        '
        Me.txtTel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel1.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtTel1.Location = New System.Drawing.Point(298, 86)
        Me.txtTel1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTel1.MaxFixLength = 0
        Me.txtTel1.MaxFloatLength = 0
        Me.txtTel1.MaxLength = 15
        Me.txtTel1.MaxValue = Nothing
        Me.txtTel1.MinValue = Nothing
        Me.txtTel1.MoveWithEnter = False
        Me.txtTel1.Name = "txtTel1"
        Me.txtTel1.Size = New System.Drawing.Size(131, 21)
        Me.txtTel1.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(432, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "همراه 1:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbGrpName
        '
        Me.cmbGrpName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGrpName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrpName.FlatComboStyle = Component_Library.CustomComboBox.styles.Office2007
        Me.cmbGrpName.Location = New System.Drawing.Point(269, 28)
        Me.cmbGrpName.Name = "cmbGrpName"
        Me.cmbGrpName.Size = New System.Drawing.Size(160, 21)
        Me.cmbGrpName.TabIndex = 0
        '
        'txtMobil
        '
        Me.txtMobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobil.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMobil.Location = New System.Drawing.Point(298, 144)
        Me.txtMobil.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMobil.MaxFixLength = 0
        Me.txtMobil.MaxFloatLength = 0
        Me.txtMobil.MaxLength = 15
        Me.txtMobil.MaxValue = Nothing
        Me.txtMobil.MinValue = Nothing
        Me.txtMobil.MoveWithEnter = False
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.Size = New System.Drawing.Size(131, 21)
        Me.txtMobil.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(432, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "نام گروه:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTel2
        '
        Me.txtTel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel2.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtTel2.Location = New System.Drawing.Point(92, 88)
        Me.txtTel2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTel2.MaxFixLength = 0
        Me.txtTel2.MaxFloatLength = 0
        Me.txtTel2.MaxLength = 15
        Me.txtTel2.MaxValue = Nothing
        Me.txtTel2.MinValue = Nothing
        Me.txtTel2.MoveWithEnter = False
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.Size = New System.Drawing.Size(131, 21)
        Me.txtTel2.TabIndex = 3
        '
        'txtAdress
        '
        Me.txtAdress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdress.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtAdress.Location = New System.Drawing.Point(13, 256)
        Me.txtAdress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAdress.MaxFixLength = 0
        Me.txtAdress.MaxFloatLength = 0
        Me.txtAdress.MaxLength = 100
        Me.txtAdress.MaxValue = Nothing
        Me.txtAdress.MinValue = Nothing
        Me.txtAdress.MoveWithEnter = False
        Me.txtAdress.Multiline = True
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Size = New System.Drawing.Size(416, 46)
        Me.txtAdress.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(432, 261)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "آدرس :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.Location = New System.Drawing.Point(432, 61)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(58, 13)
        Me.lbl.TabIndex = 47
        Me.lbl.Text = "نام شخص:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(227, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "تلفن 2:"
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtName.Location = New System.Drawing.Point(191, 57)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 50
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(238, 21)
        Me.txtName.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(432, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "تلفن 1:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dlgSysPhoneBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(556, 374)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgSysPhoneBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMobil As Component_Library.MaskTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAdress As Component_Library.MaskTextBox
    Friend WithEvents txtTel2 As Component_Library.MaskTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTel1 As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbGrpName As Component_Library.CustomComboBox
    Friend WithEvents txtEmail As Component_Library.MaskTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPost As Component_Library.MaskTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMobil2 As Component_Library.MaskTextBox
    Friend WithEvents txtTel3 As Component_Library.MaskTextBox
    Friend WithEvents txtTel4 As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkSMS As System.Windows.Forms.CheckBox
End Class
