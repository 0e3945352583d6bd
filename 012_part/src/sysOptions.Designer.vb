Partial Class sysOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        TabControl1 = New System.Windows.Forms.TabControl
        TabPage1 = New System.Windows.Forms.TabPage
        str_PM_F40 = New System.Windows.Forms.CheckBox
        str_PM_F41 = New System.Windows.Forms.CheckBox
        str_PM_F39 = New System.Windows.Forms.CheckBox
        str_PM_F38 = New System.Windows.Forms.CheckBox
        str_PM_F37 = New System.Windows.Forms.CheckBox
        str_PM_F36 = New System.Windows.Forms.CheckBox
        acc_PM_F6 = New System.Windows.Forms.CheckBox
        str_PM_F35 = New System.Windows.Forms.CheckBox
        str_PM_F23 = New System.Windows.Forms.CheckBox
        str_PM_F28 = New System.Windows.Forms.CheckBox
        acc_PM_F4 = New System.Windows.Forms.CheckBox
        acc_PM_F3 = New System.Windows.Forms.CheckBox
        str_PM_F25 = New System.Windows.Forms.CheckBox
        str_PM_F24 = New System.Windows.Forms.CheckBox
        str_PM_F22 = New System.Windows.Forms.CheckBox
        str_PM_F21 = New System.Windows.Forms.CheckBox
        str_PM_F20 = New System.Windows.Forms.CheckBox
        str_PM_F19 = New System.Windows.Forms.CheckBox
        str_PM_F13 = New System.Windows.Forms.CheckBox
        str_PM_F18 = New System.Windows.Forms.CheckBox
        str_PM_F17 = New System.Windows.Forms.CheckBox
        Label6 = New System.Windows.Forms.Label
        str_PM_F4 = New System.Windows.Forms.CheckBox
        str_PM_F5 = New System.Windows.Forms.CheckBox
        str_PM_F15 = New System.Windows.Forms.CheckBox
        str_PM_F7 = New System.Windows.Forms.CheckBox
        str_PM_F16 = New System.Windows.Forms.CheckBox
        str_PM_F6 = New System.Windows.Forms.CheckBox
        str_PM_F12 = New System.Windows.Forms.CheckBox
        str_PM_F8 = New System.Windows.Forms.CheckBox
        str_PM_F11 = New System.Windows.Forms.CheckBox
        str_PM_F9 = New System.Windows.Forms.CheckBox
        str_PM_F10 = New System.Windows.Forms.CheckBox
        Label5 = New System.Windows.Forms.Label
        acc_PM_F1 = New System.Windows.Forms.CheckBox
        cmbType = New Component_Library.CustomComboBox
        Label1 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        TabPage2 = New System.Windows.Forms.TabPage
        GroupBox2 = New System.Windows.Forms.GroupBox
        rbNoneMab = New System.Windows.Forms.RadioButton
        rbTreeAsharMab = New System.Windows.Forms.RadioButton
        rbTwoAsharMab = New System.Windows.Forms.RadioButton
        rbOneAsharMab = New System.Windows.Forms.RadioButton
        GroupBox3 = New System.Windows.Forms.GroupBox
        acc_PM_F5 = New System.Windows.Forms.CheckBox
        rbDeAct = New System.Windows.Forms.RadioButton
        rbAct = New System.Windows.Forms.RadioButton
        grpTVahed = New System.Windows.Forms.GroupBox
        pnl30 = New System.Windows.Forms.Panel
        str_PM_F30_0 = New System.Windows.Forms.RadioButton
        str_PM_F30_1 = New System.Windows.Forms.RadioButton
        rbTreeVahed = New System.Windows.Forms.RadioButton
        rbTwoVahed = New System.Windows.Forms.RadioButton
        rbOneVahed = New System.Windows.Forms.RadioButton
        GroupBox1 = New System.Windows.Forms.GroupBox
        rbNone = New System.Windows.Forms.RadioButton
        rbTreeAshar = New System.Windows.Forms.RadioButton
        rbTwoAshar = New System.Windows.Forms.RadioButton
        rbOneAshar = New System.Windows.Forms.RadioButton
        TabPage3 = New System.Windows.Forms.TabPage
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        txtFont_Froms = New System.Windows.Forms.Label
        btnFont_Froms = New System.Windows.Forms.Button
        Label2 = New System.Windows.Forms.Label
        پشتیبان = New System.Windows.Forms.TabPage
        chkBackUp = New System.Windows.Forms.CheckBox
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        txtPath_BackUp = New System.Windows.Forms.Label
        btnPath_BackUp = New System.Windows.Forms.Button
        Label26 = New System.Windows.Forms.Label
        TabPage6 = New System.Windows.Forms.TabPage
        cmbBtn7 = New Component_Library.CustomComboBox
        Label28 = New System.Windows.Forms.Label
        cmbBtn6 = New Component_Library.CustomComboBox
        Label27 = New System.Windows.Forms.Label
        cmbBtn5 = New Component_Library.CustomComboBox
        Label25 = New System.Windows.Forms.Label
        cmbBtn4 = New Component_Library.CustomComboBox
        cmbBtn3 = New Component_Library.CustomComboBox
        cmbBtn2 = New Component_Library.CustomComboBox
        cmbBtn1 = New Component_Library.CustomComboBox
        cmbBtn0 = New Component_Library.CustomComboBox
        Label17 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        TabPage4 = New System.Windows.Forms.TabPage
        txtMoshtari = New Component_Library.PopupComboBox
        txtMoshtariName = New System.Windows.Forms.Label
        lblAcc2 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        txtAnbar = New Component_Library.PopupComboBox
        txtAnbarName = New System.Windows.Forms.Label
        chkTo2 = New System.Windows.Forms.CheckBox
        Label20 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        chkName2 = New System.Windows.Forms.CheckBox
        Label18 = New System.Windows.Forms.Label
        cmdName = New Component_Library.CustomComboBox
        chkTo = New System.Windows.Forms.CheckBox
        Label19 = New System.Windows.Forms.Label
        chkSerial = New System.Windows.Forms.CheckBox
        chkNo = New System.Windows.Forms.CheckBox
        txtShrh = New System.Windows.Forms.TextBox
        chkName = New System.Windows.Forms.CheckBox
        chkShrh = New System.Windows.Forms.CheckBox
        TabPage5 = New System.Windows.Forms.TabPage
        GroupBox6 = New System.Windows.Forms.GroupBox
        chkNoCBN = New System.Windows.Forms.CheckBox
        chkShrhCBN = New System.Windows.Forms.CheckBox
        txtShrhCBN = New System.Windows.Forms.TextBox
        Label4 = New System.Windows.Forms.Label
        cmdNameCBN = New Component_Library.CustomComboBox
        btnApply = New Component_Library.MaskButton
        btnCancel = New Component_Library.MaskButton
        btnOK = New Component_Library.MaskButton
        FontDialog1 = New System.Windows.Forms.FontDialog
        FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage2.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox3.SuspendLayout()
        grpTVahed.SuspendLayout()
        pnl30.SuspendLayout()
        GroupBox1.SuspendLayout()
        TabPage3.SuspendLayout()
        پشتیبان.SuspendLayout()
        TabPage6.SuspendLayout()
        TabPage4.SuspendLayout()
        TabPage5.SuspendLayout()
        GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(پشتیبان)
        TabControl1.Controls.Add(TabPage6)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Location = New System.Drawing.Point(12, 9)
        TabControl1.Multiline = True
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(444, 572)
        TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        TabPage1.Controls.Add(str_PM_F40)
        TabPage1.Controls.Add(str_PM_F41)
        TabPage1.Controls.Add(str_PM_F39)
        TabPage1.Controls.Add(str_PM_F38)
        TabPage1.Controls.Add(str_PM_F37)
        TabPage1.Controls.Add(str_PM_F36)
        TabPage1.Controls.Add(acc_PM_F6)
        TabPage1.Controls.Add(str_PM_F35)
        TabPage1.Controls.Add(str_PM_F23)
        TabPage1.Controls.Add(str_PM_F28)
        TabPage1.Controls.Add(acc_PM_F4)
        TabPage1.Controls.Add(acc_PM_F3)
        TabPage1.Controls.Add(str_PM_F25)
        TabPage1.Controls.Add(str_PM_F24)
        TabPage1.Controls.Add(str_PM_F22)
        TabPage1.Controls.Add(str_PM_F21)
        TabPage1.Controls.Add(str_PM_F20)
        TabPage1.Controls.Add(str_PM_F19)
        TabPage1.Controls.Add(str_PM_F13)
        TabPage1.Controls.Add(str_PM_F18)
        TabPage1.Controls.Add(str_PM_F17)
        TabPage1.Controls.Add(Label6)
        TabPage1.Controls.Add(str_PM_F4)
        TabPage1.Controls.Add(str_PM_F5)
        TabPage1.Controls.Add(str_PM_F15)
        TabPage1.Controls.Add(str_PM_F7)
        TabPage1.Controls.Add(str_PM_F16)
        TabPage1.Controls.Add(str_PM_F6)
        TabPage1.Controls.Add(str_PM_F12)
        TabPage1.Controls.Add(str_PM_F8)
        TabPage1.Controls.Add(str_PM_F11)
        TabPage1.Controls.Add(str_PM_F9)
        TabPage1.Controls.Add(str_PM_F10)
        TabPage1.Controls.Add(Label5)
        TabPage1.Controls.Add(acc_PM_F1)
        TabPage1.Controls.Add(cmbType)
        TabPage1.Controls.Add(Label1)
        TabPage1.Controls.Add(Label7)
        TabPage1.Controls.Add(Label30)
        TabPage1.Controls.Add(Label8)
        TabPage1.Controls.Add(Label29)
        TabPage1.Location = New System.Drawing.Point(4, 40)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(436, 528)
        TabPage1.TabIndex = 0
        TabPage1.Text = "پارامترهای ورود اطلاعات"
        TabPage1.UseVisualStyleBackColor = True
        '
        'str_PM_F40
        '
        str_PM_F40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F40.AutoSize = True
        str_PM_F40.Checked = True
        str_PM_F40.CheckState = System.Windows.Forms.CheckState.Checked
        str_PM_F40.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F40.Location = New System.Drawing.Point(33, 218)
        str_PM_F40.Name = "str_PM_F40"
        str_PM_F40.Size = New System.Drawing.Size(150, 17)
        str_PM_F40.TabIndex = 45
        str_PM_F40.Text = "کنترل کد حسابداری شخص"
        '
        'str_PM_F41
        '
        str_PM_F41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F41.AutoSize = True
        str_PM_F41.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F41.Location = New System.Drawing.Point(285, 466)
        str_PM_F41.Name = "str_PM_F41"
        str_PM_F41.Size = New System.Drawing.Size(123, 17)
        str_PM_F41.TabIndex = 17
        str_PM_F41.Text = "فعال نمودن ارز اتومات"
        '
        'str_PM_F39
        '
        str_PM_F39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F39.AutoSize = True
        str_PM_F39.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F39.Location = New System.Drawing.Point(317, 446)
        str_PM_F39.Name = "str_PM_F39"
        str_PM_F39.Size = New System.Drawing.Size(91, 17)
        str_PM_F39.TabIndex = 17
        str_PM_F39.Text = "فعال نمودن ارز"
        '
        'str_PM_F38
        '
        str_PM_F38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F38.AutoSize = True
        str_PM_F38.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F38.Location = New System.Drawing.Point(253, 163)
        str_PM_F38.Name = "str_PM_F38"
        str_PM_F38.Size = New System.Drawing.Size(155, 17)
        str_PM_F38.TabIndex = 5
        str_PM_F38.Text = "نمایش موجودی کالا در جدول"
        '
        'str_PM_F37
        '
        str_PM_F37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F37.AutoSize = True
        str_PM_F37.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F37.Location = New System.Drawing.Point(52, 316)
        str_PM_F37.Name = "str_PM_F37"
        str_PM_F37.Size = New System.Drawing.Size(131, 17)
        str_PM_F37.TabIndex = 24
        str_PM_F37.Text = "نمایش شرح اسناد انبار"
        '
        'str_PM_F36
        '
        str_PM_F36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F36.AutoSize = True
        str_PM_F36.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F36.Location = New System.Drawing.Point(37, 295)
        str_PM_F36.Name = "str_PM_F36"
        str_PM_F36.Size = New System.Drawing.Size(146, 17)
        str_PM_F36.TabIndex = 23
        str_PM_F36.Text = "محاسبه پورسانت اتوماتیک"
        '
        'acc_PM_F6
        '
        acc_PM_F6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        acc_PM_F6.AutoSize = True
        acc_PM_F6.ForeColor = System.Drawing.SystemColors.ControlText
        acc_PM_F6.Location = New System.Drawing.Point(209, 501)
        acc_PM_F6.Name = "acc_PM_F6"
        acc_PM_F6.Size = New System.Drawing.Size(199, 17)
        acc_PM_F6.TabIndex = 31
        acc_PM_F6.Text = "نمایش شرح کامل اطلاعات متن جداول"
        '
        'str_PM_F35
        '
        str_PM_F35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F35.AutoSize = True
        str_PM_F35.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F35.Location = New System.Drawing.Point(260, 411)
        str_PM_F35.Name = "str_PM_F35"
        str_PM_F35.Size = New System.Drawing.Size(148, 17)
        str_PM_F35.TabIndex = 16
        str_PM_F35.Text = "چاپ فاکتور 8 سانتی از چپ"
        '
        'str_PM_F23
        '
        str_PM_F23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F23.AutoSize = True
        str_PM_F23.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F23.Location = New System.Drawing.Point(290, 389)
        str_PM_F23.Name = "str_PM_F23"
        str_PM_F23.Size = New System.Drawing.Size(118, 17)
        str_PM_F23.TabIndex = 15
        str_PM_F23.Text = "چاپ فاکتور 8 سانتی"
        '
        'str_PM_F28
        '
        str_PM_F28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F28.AutoSize = True
        str_PM_F28.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F28.Location = New System.Drawing.Point(48, 198)
        str_PM_F28.Name = "str_PM_F28"
        str_PM_F28.Size = New System.Drawing.Size(135, 17)
        str_PM_F28.TabIndex = 21
        str_PM_F28.Text = "کنترل محدودۀ قیمت کالا"
        '
        'acc_PM_F4
        '
        acc_PM_F4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        acc_PM_F4.AutoSize = True
        acc_PM_F4.ForeColor = System.Drawing.SystemColors.ControlText
        acc_PM_F4.Location = New System.Drawing.Point(289, 97)
        acc_PM_F4.Name = "acc_PM_F4"
        acc_PM_F4.Size = New System.Drawing.Size(119, 17)
        acc_PM_F4.TabIndex = 2
        acc_PM_F4.Text = "کنترل ماهیت حساب"
        '
        'acc_PM_F3
        '
        acc_PM_F3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        acc_PM_F3.AutoSize = True
        acc_PM_F3.ForeColor = System.Drawing.SystemColors.ControlText
        acc_PM_F3.Location = New System.Drawing.Point(31, 74)
        acc_PM_F3.Name = "acc_PM_F3"
        acc_PM_F3.Size = New System.Drawing.Size(152, 17)
        acc_PM_F3.TabIndex = 3
        acc_PM_F3.Text = "عدم تغییر سند روزهای قبل"
        '
        'str_PM_F25
        '
        str_PM_F25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F25.AutoSize = True
        str_PM_F25.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F25.Location = New System.Drawing.Point(82, 374)
        str_PM_F25.Name = "str_PM_F25"
        str_PM_F25.Size = New System.Drawing.Size(101, 17)
        str_PM_F25.TabIndex = 27
        str_PM_F25.Text = "فعال نمودن بارکد"
        '
        'str_PM_F24
        '
        str_PM_F24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F24.AutoSize = True
        str_PM_F24.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F24.Location = New System.Drawing.Point(292, 287)
        str_PM_F24.Name = "str_PM_F24"
        str_PM_F24.Size = New System.Drawing.Size(116, 17)
        str_PM_F24.TabIndex = 11
        str_PM_F24.Text = "نمایش جمع وزن کالا"
        '
        'str_PM_F22
        '
        str_PM_F22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F22.AutoSize = True
        str_PM_F22.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F22.Location = New System.Drawing.Point(55, 180)
        str_PM_F22.Name = "str_PM_F22"
        str_PM_F22.Size = New System.Drawing.Size(128, 17)
        str_PM_F22.TabIndex = 20
        str_PM_F22.Text = "کنترل ردیف تکراری کالا"
        '
        'str_PM_F21
        '
        str_PM_F21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F21.AutoSize = True
        str_PM_F21.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F21.Location = New System.Drawing.Point(54, 460)
        str_PM_F21.Name = "str_PM_F21"
        str_PM_F21.Size = New System.Drawing.Size(129, 17)
        str_PM_F21.TabIndex = 30
        str_PM_F21.Text = "سریال بصورت اتوماتیک"
        '
        'str_PM_F20
        '
        str_PM_F20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F20.AutoSize = True
        str_PM_F20.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F20.Location = New System.Drawing.Point(282, 369)
        str_PM_F20.Name = "str_PM_F20"
        str_PM_F20.Size = New System.Drawing.Size(126, 17)
        str_PM_F20.TabIndex = 14
        str_PM_F20.Text = "چاپ بدون پیش نمایش"
        '
        'str_PM_F19
        '
        str_PM_F19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F19.AutoSize = True
        str_PM_F19.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F19.Location = New System.Drawing.Point(44, 356)
        str_PM_F19.Name = "str_PM_F19"
        str_PM_F19.Size = New System.Drawing.Size(139, 17)
        str_PM_F19.TabIndex = 26
        str_PM_F19.Text = "امکان تعیین مدت پرداخت"
        '
        'str_PM_F13
        '
        str_PM_F13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F13.AutoSize = True
        str_PM_F13.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F13.Location = New System.Drawing.Point(47, 436)
        str_PM_F13.Name = "str_PM_F13"
        str_PM_F13.Size = New System.Drawing.Size(136, 17)
        str_PM_F13.TabIndex = 29
        str_PM_F13.Text = "عدم تغییر موجودی اولیه"
        '
        'str_PM_F18
        '
        str_PM_F18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F18.AutoSize = True
        str_PM_F18.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F18.Location = New System.Drawing.Point(311, 349)
        str_PM_F18.Name = "str_PM_F18"
        str_PM_F18.Size = New System.Drawing.Size(97, 17)
        str_PM_F18.TabIndex = 13
        str_PM_F18.Text = "دوبار چاپ فاکتور"
        '
        'str_PM_F17
        '
        str_PM_F17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F17.AutoSize = True
        str_PM_F17.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F17.Location = New System.Drawing.Point(297, 329)
        str_PM_F17.Name = "str_PM_F17"
        str_PM_F17.Size = New System.Drawing.Size(111, 17)
        str_PM_F17.TabIndex = 12
        str_PM_F17.Text = "ذخیره و چاپ فاکتور"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Chocolate
        Label6.Location = New System.Drawing.Point(366, 125)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(60, 13)
        Label6.TabIndex = 40
        Label6.Text = "مدیریت انبار"
        '
        'str_PM_F4
        '
        str_PM_F4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F4.AutoSize = True
        str_PM_F4.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F4.Location = New System.Drawing.Point(293, 144)
        str_PM_F4.Name = "str_PM_F4"
        str_PM_F4.Size = New System.Drawing.Size(115, 17)
        str_PM_F4.TabIndex = 4
        str_PM_F4.Text = "نمایش موجودی کالا"
        '
        'str_PM_F5
        '
        str_PM_F5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F5.AutoSize = True
        str_PM_F5.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F5.Location = New System.Drawing.Point(294, 224)
        str_PM_F5.Name = "str_PM_F5"
        str_PM_F5.Size = New System.Drawing.Size(114, 17)
        str_PM_F5.TabIndex = 8
        str_PM_F5.Text = "نمایش فروش قبلی"
        '
        'str_PM_F15
        '
        str_PM_F15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F15.AutoSize = True
        str_PM_F15.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F15.Location = New System.Drawing.Point(71, 144)
        str_PM_F15.Name = "str_PM_F15"
        str_PM_F15.Size = New System.Drawing.Size(112, 17)
        str_PM_F15.TabIndex = 18
        str_PM_F15.Text = "کنترل موجودی انبار"
        '
        'str_PM_F7
        '
        str_PM_F7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F7.AutoSize = True
        str_PM_F7.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F7.Location = New System.Drawing.Point(308, 182)
        str_PM_F7.Name = "str_PM_F7"
        str_PM_F7.Size = New System.Drawing.Size(100, 17)
        str_PM_F7.TabIndex = 6
        str_PM_F7.Text = "نمایش حد اعتبار"
        '
        'str_PM_F16
        '
        str_PM_F16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F16.AutoSize = True
        str_PM_F16.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F16.Location = New System.Drawing.Point(81, 336)
        str_PM_F16.Name = "str_PM_F16"
        str_PM_F16.Size = New System.Drawing.Size(102, 17)
        str_PM_F16.TabIndex = 25
        str_PM_F16.Text = "امکان زدن اعشار"
        str_PM_F16.Visible = False
        '
        'str_PM_F6
        '
        str_PM_F6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F6.AutoSize = True
        str_PM_F6.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F6.Location = New System.Drawing.Point(270, 203)
        str_PM_F6.Name = "str_PM_F6"
        str_PM_F6.Size = New System.Drawing.Size(138, 17)
        str_PM_F6.TabIndex = 7
        str_PM_F6.Text = "نمایش قیمت آخرین خرید"
        '
        'str_PM_F12
        '
        str_PM_F12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F12.AutoSize = True
        str_PM_F12.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F12.Location = New System.Drawing.Point(24, 418)
        str_PM_F12.Name = "str_PM_F12"
        str_PM_F12.Size = New System.Drawing.Size(159, 17)
        str_PM_F12.TabIndex = 28
        str_PM_F12.Text = "عدم تغییر قیمت کالا در فاکتور"
        '
        'str_PM_F8
        '
        str_PM_F8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F8.AutoSize = True
        str_PM_F8.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F8.Location = New System.Drawing.Point(45, 162)
        str_PM_F8.Name = "str_PM_F8"
        str_PM_F8.Size = New System.Drawing.Size(138, 17)
        str_PM_F8.TabIndex = 19
        str_PM_F8.Text = "کنترل حد اعتبار مشتری "
        '
        'str_PM_F11
        '
        str_PM_F11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F11.AutoSize = True
        str_PM_F11.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F11.Location = New System.Drawing.Point(303, 266)
        str_PM_F11.Name = "str_PM_F11"
        str_PM_F11.Size = New System.Drawing.Size(105, 17)
        str_PM_F11.TabIndex = 10
        str_PM_F11.Text = "نمایش جمع اقلام"
        '
        'str_PM_F9
        '
        str_PM_F9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F9.AutoSize = True
        str_PM_F9.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F9.Location = New System.Drawing.Point(258, 245)
        str_PM_F9.Name = "str_PM_F9"
        str_PM_F9.Size = New System.Drawing.Size(150, 17)
        str_PM_F9.TabIndex = 9
        str_PM_F9.Text = "نمایش مانده حساب شخص"
        '
        'str_PM_F10
        '
        str_PM_F10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F10.AutoSize = True
        str_PM_F10.ForeColor = System.Drawing.SystemColors.ControlText
        str_PM_F10.Location = New System.Drawing.Point(75, 277)
        str_PM_F10.Name = "str_PM_F10"
        str_PM_F10.Size = New System.Drawing.Size(108, 17)
        str_PM_F10.TabIndex = 22
        str_PM_F10.Text = "فعال نمودن  وزیتور"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Chocolate
        Label5.Location = New System.Drawing.Point(337, 49)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(91, 13)
        Label5.TabIndex = 39
        Label5.Text = "مدیریت حسابداری"
        '
        'acc_PM_F1
        '
        acc_PM_F1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        acc_PM_F1.AutoSize = True
        acc_PM_F1.ForeColor = System.Drawing.SystemColors.ControlText
        acc_PM_F1.Location = New System.Drawing.Point(248, 74)
        acc_PM_F1.Name = "acc_PM_F1"
        acc_PM_F1.Size = New System.Drawing.Size(160, 17)
        acc_PM_F1.TabIndex = 1
        acc_PM_F1.Text = "تکرار شرح در سند حسابداری"
        '
        'cmbType
        '
        cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbType.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbType.Items.AddRange(New Object() {"کاربر", "کاربر ارشد", "مدير ارشد"})
        cmbType.Location = New System.Drawing.Point(236, 16)
        cmbType.Name = "cmbType"
        cmbType.Size = New System.Drawing.Size(128, 21)
        cmbType.TabIndex = 0
        '
        'Label1
        '
        Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(367, 19)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 13)
        Label1.TabIndex = 36
        Label1.Text = "نوع کاربر : "
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.LightGray
        Label7.Location = New System.Drawing.Point(11, 30)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(337, 50)
        Label7.TabIndex = 41
        Label7.Text = "______________________________________________________"
        Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Label30.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.LightGray
        Label30.Location = New System.Drawing.Point(11, 462)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(330, 51)
        Label30.TabIndex = 44
        Label30.Text = "________________________________________________________"
        Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Label8.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.LightGray
        Label8.Location = New System.Drawing.Point(11, 106)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(358, 51)
        Label8.TabIndex = 42
        Label8.Text = "________________________________________________________"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.ForeColor = System.Drawing.Color.Chocolate
        Label29.Location = New System.Drawing.Point(341, 482)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(65, 13)
        Label29.TabIndex = 43
        Label29.Text = "نمایش جدول"
        '
        'TabPage2
        '
        TabPage2.Controls.Add(GroupBox2)
        TabPage2.Controls.Add(GroupBox3)
        TabPage2.Controls.Add(grpTVahed)
        TabPage2.Controls.Add(GroupBox1)
        TabPage2.Location = New System.Drawing.Point(4, 40)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(436, 528)
        TabPage2.TabIndex = 1
        TabPage2.Text = "واحد انبار"
        TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        GroupBox2.Controls.Add(rbNoneMab)
        GroupBox2.Controls.Add(rbTreeAsharMab)
        GroupBox2.Controls.Add(rbTwoAsharMab)
        GroupBox2.Controls.Add(rbOneAsharMab)
        GroupBox2.ForeColor = System.Drawing.Color.Chocolate
        GroupBox2.Location = New System.Drawing.Point(6, 252)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(189, 195)
        GroupBox2.TabIndex = 5
        GroupBox2.TabStop = False
        GroupBox2.Text = "اعشار بودن قیمت"
        '
        'rbNoneMab
        '
        rbNoneMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbNoneMab.AutoSize = True
        rbNoneMab.Checked = True
        rbNoneMab.ForeColor = System.Drawing.Color.Black
        rbNoneMab.Location = New System.Drawing.Point(87, 40)
        rbNoneMab.Name = "rbNoneMab"
        rbNoneMab.Size = New System.Drawing.Size(78, 17)
        rbNoneMab.TabIndex = 4
        rbNoneMab.TabStop = True
        rbNoneMab.Text = "بدون اعشار"
        '
        'rbTreeAsharMab
        '
        rbTreeAsharMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTreeAsharMab.AutoSize = True
        rbTreeAsharMab.ForeColor = System.Drawing.Color.Black
        rbTreeAsharMab.Location = New System.Drawing.Point(103, 109)
        rbTreeAsharMab.Name = "rbTreeAsharMab"
        rbTreeAsharMab.Size = New System.Drawing.Size(62, 17)
        rbTreeAsharMab.TabIndex = 7
        rbTreeAsharMab.Text = "سه رقم"
        '
        'rbTwoAsharMab
        '
        rbTwoAsharMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTwoAsharMab.AutoSize = True
        rbTwoAsharMab.ForeColor = System.Drawing.Color.Black
        rbTwoAsharMab.Location = New System.Drawing.Point(110, 86)
        rbTwoAsharMab.Name = "rbTwoAsharMab"
        rbTwoAsharMab.Size = New System.Drawing.Size(55, 17)
        rbTwoAsharMab.TabIndex = 6
        rbTwoAsharMab.Text = "دو رقم"
        '
        'rbOneAsharMab
        '
        rbOneAsharMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbOneAsharMab.AutoSize = True
        rbOneAsharMab.ForeColor = System.Drawing.Color.Black
        rbOneAsharMab.Location = New System.Drawing.Point(108, 63)
        rbOneAsharMab.Name = "rbOneAsharMab"
        rbOneAsharMab.Size = New System.Drawing.Size(57, 17)
        rbOneAsharMab.TabIndex = 5
        rbOneAsharMab.Text = "يك رقم"
        '
        'GroupBox3
        '
        GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox3.Controls.Add(acc_PM_F5)
        GroupBox3.Controls.Add(rbDeAct)
        GroupBox3.Controls.Add(rbAct)
        GroupBox3.ForeColor = System.Drawing.Color.Chocolate
        GroupBox3.Location = New System.Drawing.Point(201, 252)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(229, 195)
        GroupBox3.TabIndex = 4
        GroupBox3.TabStop = False
        GroupBox3.Text = "صدور سند حسابداري "
        '
        'acc_PM_F5
        '
        acc_PM_F5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        acc_PM_F5.AutoSize = True
        acc_PM_F5.ForeColor = System.Drawing.SystemColors.ControlText
        acc_PM_F5.Location = New System.Drawing.Point(46, 62)
        acc_PM_F5.Name = "acc_PM_F5"
        acc_PM_F5.Size = New System.Drawing.Size(137, 17)
        acc_PM_F5.TabIndex = 5
        acc_PM_F5.Text = "سند تجمعی به ازاء مرکز"
        '
        'rbDeAct
        '
        rbDeAct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbDeAct.AutoSize = True
        rbDeAct.ForeColor = System.Drawing.Color.Black
        rbDeAct.Location = New System.Drawing.Point(129, 88)
        rbDeAct.Name = "rbDeAct"
        rbDeAct.Size = New System.Drawing.Size(65, 17)
        rbDeAct.TabIndex = 1
        rbDeAct.Text = "غير فعال"
        '
        'rbAct
        '
        rbAct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbAct.AutoSize = True
        rbAct.Checked = True
        rbAct.ForeColor = System.Drawing.Color.Black
        rbAct.Location = New System.Drawing.Point(148, 40)
        rbAct.Name = "rbAct"
        rbAct.Size = New System.Drawing.Size(46, 17)
        rbAct.TabIndex = 0
        rbAct.TabStop = True
        rbAct.Text = "فعال"
        '
        'grpTVahed
        '
        grpTVahed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grpTVahed.Controls.Add(pnl30)
        grpTVahed.Controls.Add(rbTreeVahed)
        grpTVahed.Controls.Add(rbTwoVahed)
        grpTVahed.Controls.Add(rbOneVahed)
        grpTVahed.ForeColor = System.Drawing.Color.Chocolate
        grpTVahed.Location = New System.Drawing.Point(6, 17)
        grpTVahed.Name = "grpTVahed"
        grpTVahed.Size = New System.Drawing.Size(189, 229)
        grpTVahed.TabIndex = 2
        grpTVahed.TabStop = False
        grpTVahed.Text = "معين نمودن تعداد واحدها"
        '
        'pnl30
        '
        pnl30.Controls.Add(str_PM_F30_0)
        pnl30.Controls.Add(str_PM_F30_1)
        pnl30.Enabled = False
        pnl30.Location = New System.Drawing.Point(6, 126)
        pnl30.Name = "pnl30"
        pnl30.Size = New System.Drawing.Size(121, 49)
        pnl30.TabIndex = 5
        '
        'str_PM_F30_0
        '
        str_PM_F30_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F30_0.AutoSize = True
        str_PM_F30_0.Checked = True
        str_PM_F30_0.ForeColor = System.Drawing.Color.Black
        str_PM_F30_0.Location = New System.Drawing.Point(46, 8)
        str_PM_F30_0.Name = "str_PM_F30_0"
        str_PM_F30_0.Size = New System.Drawing.Size(63, 17)
        str_PM_F30_0.TabIndex = 0
        str_PM_F30_0.TabStop = True
        str_PM_F30_0.Text = "متر مربع"
        '
        'str_PM_F30_1
        '
        str_PM_F30_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        str_PM_F30_1.AutoSize = True
        str_PM_F30_1.ForeColor = System.Drawing.Color.Black
        str_PM_F30_1.Location = New System.Drawing.Point(11, 31)
        str_PM_F30_1.Name = "str_PM_F30_1"
        str_PM_F30_1.Size = New System.Drawing.Size(98, 17)
        str_PM_F30_1.TabIndex = 1
        str_PM_F30_1.Text = "سانتی متر مربع"
        '
        'rbTreeVahed
        '
        rbTreeVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTreeVahed.AutoSize = True
        rbTreeVahed.ForeColor = System.Drawing.Color.Black
        rbTreeVahed.Location = New System.Drawing.Point(5, 101)
        rbTreeVahed.Name = "rbTreeVahed"
        rbTreeVahed.Size = New System.Drawing.Size(160, 17)
        rbTreeVahed.TabIndex = 2
        rbTreeVahed.Text = "سه واحدی (طول عرض تعداد)"
        '
        'rbTwoVahed
        '
        rbTwoVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTwoVahed.AutoSize = True
        rbTwoVahed.ForeColor = System.Drawing.Color.Black
        rbTwoVahed.Location = New System.Drawing.Point(25, 60)
        rbTwoVahed.Name = "rbTwoVahed"
        rbTwoVahed.Size = New System.Drawing.Size(140, 17)
        rbTwoVahed.TabIndex = 1
        rbTwoVahed.Text = "دو واحدی ( کلی و جزئی)"
        '
        'rbOneVahed
        '
        rbOneVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbOneVahed.AutoSize = True
        rbOneVahed.Checked = True
        rbOneVahed.ForeColor = System.Drawing.Color.Black
        rbOneVahed.Location = New System.Drawing.Point(29, 36)
        rbOneVahed.Name = "rbOneVahed"
        rbOneVahed.Size = New System.Drawing.Size(136, 17)
        rbOneVahed.TabIndex = 0
        rbOneVahed.TabStop = True
        rbOneVahed.Text = "يك واحدی ( واحد اصلی)"
        '
        'GroupBox1
        '
        GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox1.Controls.Add(rbNone)
        GroupBox1.Controls.Add(rbTreeAshar)
        GroupBox1.Controls.Add(rbTwoAshar)
        GroupBox1.Controls.Add(rbOneAshar)
        GroupBox1.ForeColor = System.Drawing.Color.Chocolate
        GroupBox1.Location = New System.Drawing.Point(201, 15)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(229, 229)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "معين نمودن طول اعشار مقدار كالا"
        '
        'rbNone
        '
        rbNone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbNone.AutoSize = True
        rbNone.Checked = True
        rbNone.ForeColor = System.Drawing.Color.Black
        rbNone.Location = New System.Drawing.Point(116, 36)
        rbNone.Name = "rbNone"
        rbNone.Size = New System.Drawing.Size(78, 17)
        rbNone.TabIndex = 0
        rbNone.TabStop = True
        rbNone.Text = "بدون اعشار"
        '
        'rbTreeAshar
        '
        rbTreeAshar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTreeAshar.AutoSize = True
        rbTreeAshar.ForeColor = System.Drawing.Color.Black
        rbTreeAshar.Location = New System.Drawing.Point(132, 105)
        rbTreeAshar.Name = "rbTreeAshar"
        rbTreeAshar.Size = New System.Drawing.Size(62, 17)
        rbTreeAshar.TabIndex = 3
        rbTreeAshar.Text = "سه رقم"
        '
        'rbTwoAshar
        '
        rbTwoAshar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbTwoAshar.AutoSize = True
        rbTwoAshar.ForeColor = System.Drawing.Color.Black
        rbTwoAshar.Location = New System.Drawing.Point(139, 82)
        rbTwoAshar.Name = "rbTwoAshar"
        rbTwoAshar.Size = New System.Drawing.Size(55, 17)
        rbTwoAshar.TabIndex = 2
        rbTwoAshar.Text = "دو رقم"
        '
        'rbOneAshar
        '
        rbOneAshar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        rbOneAshar.AutoSize = True
        rbOneAshar.ForeColor = System.Drawing.Color.Black
        rbOneAshar.Location = New System.Drawing.Point(137, 59)
        rbOneAshar.Name = "rbOneAshar"
        rbOneAshar.Size = New System.Drawing.Size(57, 17)
        rbOneAshar.TabIndex = 1
        rbOneAshar.Text = "يك رقم"
        '
        'TabPage3
        '
        TabPage3.Controls.Add(Label10)
        TabPage3.Controls.Add(Label11)
        TabPage3.Controls.Add(txtFont_Froms)
        TabPage3.Controls.Add(btnFont_Froms)
        TabPage3.Controls.Add(Label2)
        TabPage3.Location = New System.Drawing.Point(4, 40)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New System.Windows.Forms.Padding(3)
        TabPage3.Size = New System.Drawing.Size(436, 528)
        TabPage3.TabIndex = 2
        TabPage3.Text = "دست خط"
        TabPage3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Chocolate
        Label10.Location = New System.Drawing.Point(325, 12)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(97, 13)
        Label10.TabIndex = 42
        Label10.Text = "تغییر فونت سیستم"
        '
        'Label11
        '
        Label11.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.LightGray
        Label11.Location = New System.Drawing.Point(15, -7)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(327, 50)
        Label11.TabIndex = 43
        Label11.Text = "______________________________________________________"
        Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFont_Froms
        '
        txtFont_Froms.BackColor = System.Drawing.Color.FloralWhite
        txtFont_Froms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        txtFont_Froms.Location = New System.Drawing.Point(117, 51)
        txtFont_Froms.Name = "txtFont_Froms"
        txtFont_Froms.Size = New System.Drawing.Size(218, 21)
        txtFont_Froms.TabIndex = 3
        txtFont_Froms.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFont_Froms
        '
        btnFont_Froms.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        btnFont_Froms.Location = New System.Drawing.Point(36, 50)
        btnFont_Froms.Name = "btnFont_Froms"
        btnFont_Froms.Size = New System.Drawing.Size(75, 23)
        btnFont_Froms.TabIndex = 2
        btnFont_Froms.Text = "تغییر..."
        btnFont_Froms.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(337, 54)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(83, 13)
        Label2.TabIndex = 0
        Label2.Text = "نوع خط و سایز : "
        '
        'پشتیبان
        '
        پشتیبان.Controls.Add(chkBackUp)
        پشتیبان.Controls.Add(Label23)
        پشتیبان.Controls.Add(Label24)
        پشتیبان.Controls.Add(txtPath_BackUp)
        پشتیبان.Controls.Add(btnPath_BackUp)
        پشتیبان.Controls.Add(Label26)
        پشتیبان.Location = New System.Drawing.Point(4, 40)
        پشتیبان.Name = "پشتیبان"
        پشتیبان.Padding = New System.Windows.Forms.Padding(3)
        پشتیبان.Size = New System.Drawing.Size(436, 528)
        پشتیبان.TabIndex = 6
        پشتیبان.Text = "پشتیبان"
        پشتیبان.UseVisualStyleBackColor = True
        '
        'chkBackUp
        '
        chkBackUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkBackUp.AutoSize = True
        chkBackUp.ForeColor = System.Drawing.SystemColors.ControlText
        chkBackUp.Location = New System.Drawing.Point(11, 59)
        chkBackUp.Name = "chkBackUp"
        chkBackUp.Size = New System.Drawing.Size(416, 17)
        chkBackUp.TabIndex = 49
        chkBackUp.Text = "تهیه نسخه پشتیبان از سال مالی در حال اجرا، بصورت اتوماتیک هنگام خروج از نرم افزار"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.ForeColor = System.Drawing.Color.Chocolate
        Label23.Location = New System.Drawing.Point(375, 12)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(44, 13)
        Label23.TabIndex = 47
        Label23.Text = "پشتیبان"
        '
        'Label24
        '
        Label24.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.ForeColor = System.Drawing.Color.LightGray
        Label24.Location = New System.Drawing.Point(15, -7)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(365, 50)
        Label24.TabIndex = 48
        Label24.Text = "______________________________________________________"
        Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPath_BackUp
        '
        txtPath_BackUp.BackColor = System.Drawing.Color.FloralWhite
        txtPath_BackUp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        txtPath_BackUp.Location = New System.Drawing.Point(15, 98)
        txtPath_BackUp.Name = "txtPath_BackUp"
        txtPath_BackUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPath_BackUp.Size = New System.Drawing.Size(320, 21)
        txtPath_BackUp.TabIndex = 46
        txtPath_BackUp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPath_BackUp
        '
        btnPath_BackUp.Location = New System.Drawing.Point(15, 125)
        btnPath_BackUp.Name = "btnPath_BackUp"
        btnPath_BackUp.Size = New System.Drawing.Size(60, 23)
        btnPath_BackUp.TabIndex = 45
        btnPath_BackUp.Text = "مسیر..."
        btnPath_BackUp.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(337, 101)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(78, 13)
        Label26.TabIndex = 44
        Label26.Text = "مسیر پشتیبان:"
        '
        'TabPage6
        '
        TabPage6.Controls.Add(cmbBtn7)
        TabPage6.Controls.Add(Label28)
        TabPage6.Controls.Add(cmbBtn6)
        TabPage6.Controls.Add(Label27)
        TabPage6.Controls.Add(cmbBtn5)
        TabPage6.Controls.Add(Label25)
        TabPage6.Controls.Add(cmbBtn4)
        TabPage6.Controls.Add(cmbBtn3)
        TabPage6.Controls.Add(cmbBtn2)
        TabPage6.Controls.Add(cmbBtn1)
        TabPage6.Controls.Add(cmbBtn0)
        TabPage6.Controls.Add(Label17)
        TabPage6.Controls.Add(Label16)
        TabPage6.Controls.Add(Label15)
        TabPage6.Controls.Add(Label14)
        TabPage6.Controls.Add(Label13)
        TabPage6.Controls.Add(Label9)
        TabPage6.Controls.Add(Label12)
        TabPage6.Location = New System.Drawing.Point(4, 40)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(436, 528)
        TabPage6.TabIndex = 5
        TabPage6.Text = "کلیدهای دسترسی سریع"
        TabPage6.UseVisualStyleBackColor = True
        '
        'cmbBtn7
        '
        cmbBtn7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn7.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn7.FormattingEnabled = True
        cmbBtn7.Location = New System.Drawing.Point(125, 241)
        cmbBtn7.Name = "cmbBtn7"
        cmbBtn7.Size = New System.Drawing.Size(223, 21)
        cmbBtn7.TabIndex = 64
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(357, 246)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(39, 13)
        Label28.TabIndex = 63
        Label28.Text = "کلید 8:"
        '
        'cmbBtn6
        '
        cmbBtn6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn6.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn6.FormattingEnabled = True
        cmbBtn6.Location = New System.Drawing.Point(125, 214)
        cmbBtn6.Name = "cmbBtn6"
        cmbBtn6.Size = New System.Drawing.Size(223, 21)
        cmbBtn6.TabIndex = 62
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(357, 219)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(39, 13)
        Label27.TabIndex = 61
        Label27.Text = "کلید 7:"
        '
        'cmbBtn5
        '
        cmbBtn5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn5.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn5.FormattingEnabled = True
        cmbBtn5.Location = New System.Drawing.Point(125, 187)
        cmbBtn5.Name = "cmbBtn5"
        cmbBtn5.Size = New System.Drawing.Size(223, 21)
        cmbBtn5.TabIndex = 60
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(357, 192)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(39, 13)
        Label25.TabIndex = 59
        Label25.Text = "کلید 6:"
        '
        'cmbBtn4
        '
        cmbBtn4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn4.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn4.FormattingEnabled = True
        cmbBtn4.Location = New System.Drawing.Point(125, 154)
        cmbBtn4.Name = "cmbBtn4"
        cmbBtn4.Size = New System.Drawing.Size(223, 21)
        cmbBtn4.TabIndex = 58
        '
        'cmbBtn3
        '
        cmbBtn3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn3.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn3.FormattingEnabled = True
        cmbBtn3.Location = New System.Drawing.Point(125, 127)
        cmbBtn3.Name = "cmbBtn3"
        cmbBtn3.Size = New System.Drawing.Size(223, 21)
        cmbBtn3.TabIndex = 57
        '
        'cmbBtn2
        '
        cmbBtn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn2.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn2.FormattingEnabled = True
        cmbBtn2.Location = New System.Drawing.Point(125, 100)
        cmbBtn2.Name = "cmbBtn2"
        cmbBtn2.Size = New System.Drawing.Size(223, 21)
        cmbBtn2.TabIndex = 56
        '
        'cmbBtn1
        '
        cmbBtn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn1.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn1.FormattingEnabled = True
        cmbBtn1.Location = New System.Drawing.Point(125, 73)
        cmbBtn1.Name = "cmbBtn1"
        cmbBtn1.Size = New System.Drawing.Size(223, 21)
        cmbBtn1.TabIndex = 55
        '
        'cmbBtn0
        '
        cmbBtn0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmbBtn0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbBtn0.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmbBtn0.FormattingEnabled = True
        cmbBtn0.Location = New System.Drawing.Point(125, 46)
        cmbBtn0.Name = "cmbBtn0"
        cmbBtn0.Size = New System.Drawing.Size(223, 21)
        cmbBtn0.TabIndex = 54
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(357, 159)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(39, 13)
        Label17.TabIndex = 53
        Label17.Text = "کلید 5:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(357, 131)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(39, 13)
        Label16.TabIndex = 52
        Label16.Text = "کلید 4:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(357, 104)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(39, 13)
        Label15.TabIndex = 51
        Label15.Text = "کلید 3:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(357, 77)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(39, 13)
        Label14.TabIndex = 50
        Label14.Text = "کلید 2:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(357, 49)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(39, 13)
        Label13.TabIndex = 49
        Label13.Text = "کلید 1:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = System.Drawing.Color.Chocolate
        Label9.Location = New System.Drawing.Point(298, 12)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(128, 13)
        Label9.TabIndex = 47
        Label9.Text = "کلید های دسترسی سریع"
        '
        'Label12
        '
        Label12.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.LightGray
        Label12.Location = New System.Drawing.Point(15, -7)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(296, 50)
        Label12.TabIndex = 48
        Label12.Text = "______________________________________________________"
        Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage4
        '
        TabPage4.Controls.Add(txtMoshtari)
        TabPage4.Controls.Add(txtMoshtariName)
        TabPage4.Controls.Add(lblAcc2)
        TabPage4.Controls.Add(Label22)
        TabPage4.Controls.Add(txtAnbar)
        TabPage4.Controls.Add(txtAnbarName)
        TabPage4.Controls.Add(chkTo2)
        TabPage4.Controls.Add(Label20)
        TabPage4.Controls.Add(Label3)
        TabPage4.Controls.Add(Label21)
        TabPage4.Controls.Add(chkName2)
        TabPage4.Controls.Add(Label18)
        TabPage4.Controls.Add(cmdName)
        TabPage4.Controls.Add(chkTo)
        TabPage4.Controls.Add(Label19)
        TabPage4.Controls.Add(chkSerial)
        TabPage4.Controls.Add(chkNo)
        TabPage4.Controls.Add(txtShrh)
        TabPage4.Controls.Add(chkName)
        TabPage4.Controls.Add(chkShrh)
        TabPage4.Location = New System.Drawing.Point(4, 40)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(436, 528)
        TabPage4.TabIndex = 3
        TabPage4.Text = "پیش فرض های فاکتور"
        TabPage4.UseVisualStyleBackColor = True
        '
        'txtMoshtari
        '
        txtMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        txtMoshtari.Location = New System.Drawing.Point(269, 337)
        txtMoshtari.MaskType = Component_Library.MaskTextBox.Type.Digit
        txtMoshtari.MaxLength = 6
        txtMoshtari.MoveWithEnter = False
        txtMoshtari.Name = "txtMoshtari"
        txtMoshtari.ReadOnly = False
        txtMoshtari.Size = New System.Drawing.Size(77, 23)
        txtMoshtari.TabIndex = 10
        '
        'txtMoshtariName
        '
        txtMoshtariName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtMoshtariName.BackColor = System.Drawing.Color.FloralWhite
        txtMoshtariName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        txtMoshtariName.Location = New System.Drawing.Point(32, 337)
        txtMoshtariName.Name = "txtMoshtariName"
        txtMoshtariName.Size = New System.Drawing.Size(234, 21)
        txtMoshtariName.TabIndex = 66
        txtMoshtariName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAcc2
        '
        lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblAcc2.AutoSize = True
        lblAcc2.Location = New System.Drawing.Point(352, 341)
        lblAcc2.Name = "lblAcc2"
        lblAcc2.Size = New System.Drawing.Size(48, 13)
        lblAcc2.TabIndex = 64
        lblAcc2.Text = "مشتری:"
        '
        'Label22
        '
        Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(352, 310)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(28, 13)
        Label22.TabIndex = 62
        Label22.Text = "انبار:"
        Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        txtAnbar.Location = New System.Drawing.Point(269, 305)
        txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Digit
        txtAnbar.MaxLength = 4
        txtAnbar.MoveWithEnter = False
        txtAnbar.Name = "txtAnbar"
        txtAnbar.ReadOnly = False
        txtAnbar.Size = New System.Drawing.Size(77, 23)
        txtAnbar.TabIndex = 9
        '
        'txtAnbarName
        '
        txtAnbarName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtAnbarName.BackColor = System.Drawing.Color.FloralWhite
        txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        txtAnbarName.Location = New System.Drawing.Point(32, 305)
        txtAnbarName.Name = "txtAnbarName"
        txtAnbarName.Size = New System.Drawing.Size(234, 21)
        txtAnbarName.TabIndex = 63
        txtAnbarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTo2
        '
        chkTo2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkTo2.AutoSize = True
        chkTo2.Checked = True
        chkTo2.CheckState = System.Windows.Forms.CheckState.Checked
        chkTo2.ForeColor = System.Drawing.SystemColors.WindowText
        chkTo2.Location = New System.Drawing.Point(164, 168)
        chkTo2.Name = "chkTo2"
        chkTo2.Size = New System.Drawing.Size(35, 17)
        chkTo2.TabIndex = 6
        chkTo2.Text = "به"
        chkTo2.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.ForeColor = System.Drawing.Color.Chocolate
        Label20.Location = New System.Drawing.Point(309, 261)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(114, 13)
        Label20.TabIndex = 51
        Label20.Text = "پیش فرض فاکتور فروش"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(355, 60)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 13)
        Label3.TabIndex = 16
        Label3.Text = "نام فاکتور:"
        '
        'Label21
        '
        Label21.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.LightGray
        Label21.Location = New System.Drawing.Point(15, 242)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(304, 50)
        Label21.TabIndex = 52
        Label21.Text = "______________________________________________________"
        Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkName2
        '
        chkName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkName2.AutoSize = True
        chkName2.Checked = True
        chkName2.CheckState = System.Windows.Forms.CheckState.Checked
        chkName2.ForeColor = System.Drawing.SystemColors.WindowText
        chkName2.Location = New System.Drawing.Point(34, 168)
        chkName2.Name = "chkName2"
        chkName2.Size = New System.Drawing.Size(119, 17)
        chkName2.TabIndex = 7
        chkName2.Text = "نام انبار تحويل گيرنده"
        chkName2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.ForeColor = System.Drawing.Color.Chocolate
        Label18.Location = New System.Drawing.Point(213, 12)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(210, 13)
        Label18.TabIndex = 49
        Label18.Text = "پارامترهای شرح جهت صدور سند حسابداری"
        '
        'cmdName
        '
        cmdName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmdName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmdName.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmdName.FormattingEnabled = True
        cmdName.Items.AddRange(New Object() {"فاکتور فروش", "مرجوع فروش", "فروش امانی", "فاکتور خرید", "مرجوع خرید", "انتقال کالا", "حواله انبار", "رسید انبار", "تعدیل کسر", "تعدیل اضافه", "حواله مصرف", "قبض برگشت", "رسید تولید", "پورسانت فاکتور"})
        cmdName.Location = New System.Drawing.Point(204, 56)
        cmdName.Name = "cmdName"
        cmdName.Size = New System.Drawing.Size(144, 21)
        cmdName.TabIndex = 0
        '
        'chkTo
        '
        chkTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkTo.AutoSize = True
        chkTo.Checked = True
        chkTo.CheckState = System.Windows.Forms.CheckState.Checked
        chkTo.ForeColor = System.Drawing.SystemColors.WindowText
        chkTo.Location = New System.Drawing.Point(364, 168)
        chkTo.Name = "chkTo"
        chkTo.Size = New System.Drawing.Size(35, 17)
        chkTo.TabIndex = 4
        chkTo.Text = "به"
        chkTo.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Label19.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.LightGray
        Label19.Location = New System.Drawing.Point(15, -7)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(296, 50)
        Label19.TabIndex = 50
        Label19.Text = "______________________________________________________"
        Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkSerial
        '
        chkSerial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkSerial.AutoSize = True
        chkSerial.Checked = True
        chkSerial.CheckState = System.Windows.Forms.CheckState.Checked
        chkSerial.ForeColor = System.Drawing.SystemColors.WindowText
        chkSerial.Location = New System.Drawing.Point(311, 198)
        chkSerial.Name = "chkSerial"
        chkSerial.Size = New System.Drawing.Size(88, 17)
        chkSerial.TabIndex = 8
        chkSerial.Text = "شماره سریال"
        chkSerial.UseVisualStyleBackColor = True
        '
        'chkNo
        '
        chkNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkNo.AutoSize = True
        chkNo.Checked = True
        chkNo.CheckState = System.Windows.Forms.CheckState.Checked
        chkNo.ForeColor = System.Drawing.SystemColors.WindowText
        chkNo.Location = New System.Drawing.Point(314, 140)
        chkNo.Name = "chkNo"
        chkNo.Size = New System.Drawing.Size(85, 17)
        chkNo.TabIndex = 3
        chkNo.Text = "شماره فاکتور"
        chkNo.UseVisualStyleBackColor = True
        '
        'txtShrh
        '
        txtShrh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtShrh.ForeColor = System.Drawing.SystemColors.WindowText
        txtShrh.Location = New System.Drawing.Point(109, 110)
        txtShrh.MaxLength = 20
        txtShrh.Name = "txtShrh"
        txtShrh.Size = New System.Drawing.Size(181, 21)
        txtShrh.TabIndex = 2
        '
        'chkName
        '
        chkName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkName.AutoSize = True
        chkName.Checked = True
        chkName.CheckState = System.Windows.Forms.CheckState.Checked
        chkName.ForeColor = System.Drawing.SystemColors.WindowText
        chkName.Location = New System.Drawing.Point(229, 168)
        chkName.Name = "chkName"
        chkName.Size = New System.Drawing.Size(119, 17)
        chkName.TabIndex = 5
        chkName.Text = "نام انبار تحويل گيرنده"
        chkName.UseVisualStyleBackColor = True
        '
        'chkShrh
        '
        chkShrh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkShrh.AutoSize = True
        chkShrh.Checked = True
        chkShrh.CheckState = System.Windows.Forms.CheckState.Checked
        chkShrh.ForeColor = System.Drawing.SystemColors.WindowText
        chkShrh.Location = New System.Drawing.Point(318, 112)
        chkShrh.Name = "chkShrh"
        chkShrh.Size = New System.Drawing.Size(81, 17)
        chkShrh.TabIndex = 1
        chkShrh.Text = "عنوان فاکتور"
        chkShrh.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        TabPage5.Controls.Add(GroupBox6)
        TabPage5.Controls.Add(Label4)
        TabPage5.Controls.Add(cmdNameCBN)
        TabPage5.Location = New System.Drawing.Point(4, 40)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New System.Windows.Forms.Padding(3)
        TabPage5.Size = New System.Drawing.Size(436, 528)
        TabPage5.TabIndex = 4
        TabPage5.Text = "تعیین شرح صدور سند دریافت / پرداخت"
        TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox6.Controls.Add(chkNoCBN)
        GroupBox6.Controls.Add(chkShrhCBN)
        GroupBox6.Controls.Add(txtShrhCBN)
        GroupBox6.ForeColor = System.Drawing.Color.Chocolate
        GroupBox6.Location = New System.Drawing.Point(6, 61)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(420, 399)
        GroupBox6.TabIndex = 20
        GroupBox6.TabStop = False
        GroupBox6.Text = "پارامترهای شرح جهت صدور سند حسابداری"
        '
        'chkNoCBN
        '
        chkNoCBN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkNoCBN.AutoSize = True
        chkNoCBN.Checked = True
        chkNoCBN.CheckState = System.Windows.Forms.CheckState.Checked
        chkNoCBN.ForeColor = System.Drawing.SystemColors.WindowText
        chkNoCBN.Location = New System.Drawing.Point(319, 78)
        chkNoCBN.Name = "chkNoCBN"
        chkNoCBN.Size = New System.Drawing.Size(78, 17)
        chkNoCBN.TabIndex = 2
        chkNoCBN.Text = "شماره برگه"
        chkNoCBN.UseVisualStyleBackColor = True
        '
        'chkShrhCBN
        '
        chkShrhCBN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkShrhCBN.AutoSize = True
        chkShrhCBN.Checked = True
        chkShrhCBN.CheckState = System.Windows.Forms.CheckState.Checked
        chkShrhCBN.Enabled = False
        chkShrhCBN.ForeColor = System.Drawing.SystemColors.WindowText
        chkShrhCBN.Location = New System.Drawing.Point(323, 50)
        chkShrhCBN.Name = "chkShrhCBN"
        chkShrhCBN.Size = New System.Drawing.Size(74, 17)
        chkShrhCBN.TabIndex = 0
        chkShrhCBN.Text = "عنوان برگه"
        chkShrhCBN.UseVisualStyleBackColor = True
        '
        'txtShrhCBN
        '
        txtShrhCBN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        txtShrhCBN.Enabled = False
        txtShrhCBN.ForeColor = System.Drawing.SystemColors.WindowText
        txtShrhCBN.Location = New System.Drawing.Point(107, 48)
        txtShrhCBN.MaxLength = 20
        txtShrhCBN.Name = "txtShrhCBN"
        txtShrhCBN.Size = New System.Drawing.Size(181, 21)
        txtShrhCBN.TabIndex = 1
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(367, 27)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(46, 13)
        Label4.TabIndex = 19
        Label4.Text = "نام برگه:"
        '
        'cmdNameCBN
        '
        cmdNameCBN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cmdNameCBN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmdNameCBN.FlatComboStyle = Component_Library.CustomComboBox.styles.Delight
        cmdNameCBN.FormattingEnabled = True
        cmdNameCBN.Items.AddRange(New Object() {"برگه دریافت", "برگه پرداخت", "برگه خدمات", "برگه انتقال حساب اشخاص", "برگه انتقال به حسابها", "برگه وصول و واگذاری چک دريافتی", "برگه پرداخت چک های سررسيد شده"})
        cmdNameCBN.Location = New System.Drawing.Point(171, 23)
        cmdNameCBN.Name = "cmdNameCBN"
        cmdNameCBN.Size = New System.Drawing.Size(189, 21)
        cmdNameCBN.TabIndex = 18
        '
        'btnApply
        '
        btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnApply.BackColor = System.Drawing.Color.Moccasin
        btnApply.Enabled = False
        btnApply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        btnApply.ForeColor = System.Drawing.Color.SaddleBrown
        btnApply.Location = New System.Drawing.Point(369, 587)
        btnApply.MaskType = Component_Library.MaskButton.Type.Apply
        btnApply.Name = "btnApply"
        btnApply.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        btnApply.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        btnApply.Size = New System.Drawing.Size(86, 22)
        btnApply.TabIndex = 12
        btnApply.Text = "اعمال"
        btnApply.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnCancel.BackColor = System.Drawing.Color.Moccasin
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        btnCancel.ForeColor = System.Drawing.Color.SaddleBrown
        btnCancel.Location = New System.Drawing.Point(278, 587)
        btnCancel.MaskType = Component_Library.MaskButton.Type.Apply
        btnCancel.Name = "btnCancel"
        btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        btnCancel.Size = New System.Drawing.Size(86, 22)
        btnCancel.TabIndex = 10
        btnCancel.Text = "انصراف"
        btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        btnOK.BackColor = System.Drawing.Color.Moccasin
        btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        btnOK.Location = New System.Drawing.Point(187, 587)
        btnOK.MaskType = Component_Library.MaskButton.Type.Apply
        btnOK.Name = "btnOK"
        btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        btnOK.Size = New System.Drawing.Size(86, 22)
        btnOK.TabIndex = 9
        btnOK.Text = "تاييد"
        btnOK.UseVisualStyleBackColor = False
        '
        'FontDialog1
        '
        FontDialog1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        FontDialog1.MaxSize = 12
        FontDialog1.MinSize = 7
        '
        'sysOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(468, 613)
        Me.Controls.Add(btnApply)
        Me.Controls.Add(TabControl1)
        Me.Controls.Add(btnCancel)
        Me.Controls.Add(btnOK)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysOptions"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزینه ها"
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        TabPage2.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        grpTVahed.ResumeLayout(False)
        grpTVahed.PerformLayout()
        pnl30.ResumeLayout(False)
        pnl30.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        پشتیبان.ResumeLayout(False)
        پشتیبان.PerformLayout()
        TabPage6.ResumeLayout(False)
        TabPage6.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        TabPage5.ResumeLayout(False)
        TabPage5.PerformLayout()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
