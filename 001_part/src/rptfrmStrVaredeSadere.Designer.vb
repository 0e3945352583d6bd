<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrVaredeSadere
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
        Me.components = New System.ComponentModel.Container
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("خرید")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انتقالی")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل اضافه")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ورود تولید")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع فروش")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("سفارش خرید")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("قبض برگشت")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انبار")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اسناد وارده", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("انتقالی")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله مصرف")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل کسر")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع خرید")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش امانی")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("پیش فاکتور")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله انبار")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اسناد صادره", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17})
        Me.txtMarkzName = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lstVarede = New Component_Library.TreeViewControl
        Me.lstSadere = New Component_Library.TreeViewControl
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnReport = New Component_Library.MaskButton
        Me.txtMarkz = New Component_Library.PopupComboBox
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.txtAnbarName1 = New System.Windows.Forms.Label
        Me.txtAnbar1 = New Component_Library.PopupComboBox
        Me.txtAnbar2 = New Component_Library.PopupComboBox
        Me.txtAnbarName2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdbKoli = New System.Windows.Forms.RadioButton
        Me.rdbRiz = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtNoTo = New Component_Library.MaskTextBox
        Me.txtNoFrom = New Component_Library.MaskTextBox
        Me.lblAcc2 = New System.Windows.Forms.Label
        Me.lblAcc1 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtKalaName1 = New System.Windows.Forms.Label
        Me.txtKala1 = New Component_Library.PopupComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMarkzName
        '
        Me.txtMarkzName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkzName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkzName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkzName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkzName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkzName.Location = New System.Drawing.Point(7, 20)
        Me.txtMarkzName.Name = "txtMarkzName"
        Me.txtMarkzName.Size = New System.Drawing.Size(137, 21)
        Me.txtMarkzName.TabIndex = 65
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lstVarede)
        Me.GroupBox1.Controls.Add(Me.lstSadere)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(330, 321)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع سند"
        '
        'lstVarede
        '
        Me.lstVarede.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstVarede.CheckBoxes = True
        Me.lstVarede.CheckedParentsChild = True
        Me.lstVarede.Location = New System.Drawing.Point(161, 20)
        Me.lstVarede.Mirrored = True
        Me.lstVarede.Name = "lstVarede"
        TreeNode1.Name = "Node2"
        TreeNode1.Text = "خرید"
        TreeNode2.Name = "Node3"
        TreeNode2.Text = "رسید انتقالی"
        TreeNode3.Name = "Node4"
        TreeNode3.Text = "تعدیل اضافه"
        TreeNode4.Name = "Node5"
        TreeNode4.Text = "ورود تولید"
        TreeNode5.Name = "Node6"
        TreeNode5.Text = "مرجوع فروش"
        TreeNode6.Name = "Node7"
        TreeNode6.Text = "سفارش خرید"
        TreeNode7.Name = "Node8"
        TreeNode7.Text = "قبض برگشت"
        TreeNode8.Name = "Node0"
        TreeNode8.Text = "رسید انبار"
        TreeNode9.Name = "Node0"
        TreeNode9.Text = "اسناد وارده"
        Me.lstVarede.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9})
        Me.lstVarede.ReadOnly = False
        Me.lstVarede.Size = New System.Drawing.Size(162, 295)
        Me.lstVarede.TabIndex = 0
        '
        'lstSadere
        '
        Me.lstSadere.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstSadere.CheckBoxes = True
        Me.lstSadere.CheckedParentsChild = True
        Me.lstSadere.Location = New System.Drawing.Point(6, 20)
        Me.lstSadere.Mirrored = True
        Me.lstSadere.Name = "lstSadere"
        TreeNode10.Name = "Node1"
        TreeNode10.Text = "فروش"
        TreeNode11.Name = "Node2"
        TreeNode11.Text = "انتقالی"
        TreeNode12.Name = "Node3"
        TreeNode12.Text = "حواله مصرف"
        TreeNode13.Name = "Node4"
        TreeNode13.Text = "تعدیل کسر"
        TreeNode14.Name = "Node5"
        TreeNode14.Text = "مرجوع خرید"
        TreeNode15.Name = "Node6"
        TreeNode15.Text = "فروش امانی"
        TreeNode16.Name = "Node7"
        TreeNode16.Text = "پیش فاکتور"
        TreeNode17.Name = "Node0"
        TreeNode17.Text = "حواله انبار"
        TreeNode18.Name = "Node0"
        TreeNode18.Text = "اسناد صادره"
        Me.lstSadere.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode18})
        Me.lstSadere.ReadOnly = False
        Me.lstSadere.Size = New System.Drawing.Size(149, 295)
        Me.lstSadere.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(436, 337)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Mask
        Me.btnCancel.Size = New System.Drawing.Size(88, 22)
        Me.btnCancel.TabIndex = 63
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(437, 247)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 85)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(6, 25)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(98, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(113, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(6, 52)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(98, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(113, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "تا تاريخ:"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(530, 337)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Inquiry
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Mask
        Me.btnReport.Size = New System.Drawing.Size(92, 22)
        Me.btnReport.TabIndex = 62
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'txtMarkz
        '
        Me.txtMarkz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkz.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtMarkz.Location = New System.Drawing.Point(146, 20)
        Me.txtMarkz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMarkz.MaxLength = 2
        Me.txtMarkz.MoveWithEnter = False
        Me.txtMarkz.Name = "txtMarkz"
        Me.txtMarkz.ReadOnly = False
        Me.txtMarkz.Size = New System.Drawing.Size(61, 23)
        Me.txtMarkz.TabIndex = 0
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.txtAnbarName1)
        Me.grpGoroh.Controls.Add(Me.txtAnbar1)
        Me.grpGoroh.Controls.Add(Me.txtAnbar2)
        Me.grpGoroh.Controls.Add(Me.txtAnbarName2)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.Controls.Add(Me.Label6)
        Me.grpGoroh.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpGoroh.Location = New System.Drawing.Point(348, 12)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(276, 81)
        Me.grpGoroh.TabIndex = 0
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "نام انبار"
        '
        'txtAnbarName1
        '
        Me.txtAnbarName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbarName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbarName1.Location = New System.Drawing.Point(7, 21)
        Me.txtAnbarName1.Name = "txtAnbarName1"
        Me.txtAnbarName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbarName1.Size = New System.Drawing.Size(137, 21)
        Me.txtAnbarName1.TabIndex = 63
        '
        'txtAnbar1
        '
        Me.txtAnbar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar1.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtAnbar1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtAnbar1.Location = New System.Drawing.Point(146, 21)
        Me.txtAnbar1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar1.MaxLength = 3
        Me.txtAnbar1.MoveWithEnter = False
        Me.txtAnbar1.Name = "txtAnbar1"
        Me.txtAnbar1.ReadOnly = False
        Me.txtAnbar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar1.Size = New System.Drawing.Size(61, 23)
        Me.txtAnbar1.TabIndex = 0
        '
        'txtAnbar2
        '
        Me.txtAnbar2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar2.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtAnbar2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtAnbar2.Location = New System.Drawing.Point(146, 49)
        Me.txtAnbar2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar2.MaxLength = 3
        Me.txtAnbar2.MoveWithEnter = False
        Me.txtAnbar2.Name = "txtAnbar2"
        Me.txtAnbar2.ReadOnly = False
        Me.txtAnbar2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar2.Size = New System.Drawing.Size(61, 23)
        Me.txtAnbar2.TabIndex = 1
        '
        'txtAnbarName2
        '
        Me.txtAnbarName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbarName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbarName2.Location = New System.Drawing.Point(7, 49)
        Me.txtAnbarName2.Name = "txtAnbarName2"
        Me.txtAnbarName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbarName2.Size = New System.Drawing.Size(137, 21)
        Me.txtAnbarName2.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(212, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "انباردهنده:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(212, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "انبار گیرنده:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(221, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "مرکز:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtMarkzName)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtMarkz)
        Me.GroupBox3.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox3.Location = New System.Drawing.Point(348, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 50)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نام مرکز"
        '
        'rdbKoli
        '
        Me.rdbKoli.AutoSize = True
        Me.rdbKoli.ForeColor = System.Drawing.Color.Black
        Me.rdbKoli.Location = New System.Drawing.Point(24, 52)
        Me.rdbKoli.Name = "rdbKoli"
        Me.rdbKoli.Size = New System.Drawing.Size(45, 17)
        Me.rdbKoli.TabIndex = 1
        Me.rdbKoli.TabStop = True
        Me.rdbKoli.Text = "کلی"
        Me.rdbKoli.UseVisualStyleBackColor = True
        '
        'rdbRiz
        '
        Me.rdbRiz.AutoSize = True
        Me.rdbRiz.Checked = True
        Me.rdbRiz.ForeColor = System.Drawing.Color.Black
        Me.rdbRiz.Location = New System.Drawing.Point(32, 29)
        Me.rdbRiz.Name = "rdbRiz"
        Me.rdbRiz.Size = New System.Drawing.Size(37, 17)
        Me.rdbRiz.TabIndex = 0
        Me.rdbRiz.TabStop = True
        Me.rdbRiz.Text = "ریز"
        Me.rdbRiz.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rdbRiz)
        Me.GroupBox4.Controls.Add(Me.rdbKoli)
        Me.GroupBox4.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox4.Location = New System.Drawing.Point(348, 248)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(83, 85)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtNoTo)
        Me.GroupBox5.Controls.Add(Me.txtNoFrom)
        Me.GroupBox5.Controls.Add(Me.lblAcc2)
        Me.GroupBox5.Controls.Add(Me.lblAcc1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox5.Location = New System.Drawing.Point(348, 202)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(276, 46)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "محدوده اسناد"
        '
        'txtNoTo
        '
        Me.txtNoTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNoTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNoTo.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNoTo.Location = New System.Drawing.Point(16, 19)
        Me.txtNoTo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNoTo.MaxFixLength = 0
        Me.txtNoTo.MaxFloatLength = 0
        Me.txtNoTo.MaxLength = 8
        Me.txtNoTo.MaxValue = Nothing
        Me.txtNoTo.MinValue = Nothing
        Me.txtNoTo.MoveWithEnter = True
        Me.txtNoTo.Name = "txtNoTo"
        Me.txtNoTo.Size = New System.Drawing.Size(76, 21)
        Me.txtNoTo.TabIndex = 1
        '
        'txtNoFrom
        '
        Me.txtNoFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNoFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNoFrom.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNoFrom.Location = New System.Drawing.Point(128, 19)
        Me.txtNoFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNoFrom.MaxFixLength = 0
        Me.txtNoFrom.MaxFloatLength = 0
        Me.txtNoFrom.MaxLength = 8
        Me.txtNoFrom.MaxValue = Nothing
        Me.txtNoFrom.MinValue = Nothing
        Me.txtNoFrom.MoveWithEnter = True
        Me.txtNoFrom.Name = "txtNoFrom"
        Me.txtNoFrom.Size = New System.Drawing.Size(79, 21)
        Me.txtNoFrom.TabIndex = 0
        '
        'lblAcc2
        '
        Me.lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc2.Location = New System.Drawing.Point(96, 22)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(17, 13)
        Me.lblAcc2.TabIndex = 74
        Me.lblAcc2.Text = "تا:"
        '
        'lblAcc1
        '
        Me.lblAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc1.AutoSize = True
        Me.lblAcc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc1.Location = New System.Drawing.Point(211, 22)
        Me.lblAcc1.Name = "lblAcc1"
        Me.lblAcc1.Size = New System.Drawing.Size(47, 13)
        Me.lblAcc1.TabIndex = 64
        Me.lblAcc1.Text = "از فاکتور:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.txtKalaName1)
        Me.GroupBox6.Controls.Add(Me.txtKala1)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox6.Location = New System.Drawing.Point(348, 150)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(276, 50)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "نام کالا"
        '
        'txtKalaName1
        '
        Me.txtKalaName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName1.Location = New System.Drawing.Point(6, 21)
        Me.txtKalaName1.Name = "txtKalaName1"
        Me.txtKalaName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName1.Size = New System.Drawing.Size(136, 19)
        Me.txtKalaName1.TabIndex = 72
        '
        'txtKala1
        '
        Me.txtKala1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala1.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtKala1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtKala1.Location = New System.Drawing.Point(146, 20)
        Me.txtKala1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtKala1.MaxLength = 6
        Me.txtKala1.MoveWithEnter = False
        Me.txtKala1.Name = "txtKala1"
        Me.txtKala1.ReadOnly = False
        Me.txtKala1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala1.Size = New System.Drawing.Size(61, 23)
        Me.txtKala1.TabIndex = 70
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(210, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = " کالا:"
        '
        'rptfrmStrVaredeSadere
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(632, 362)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.grpGoroh)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrVaredeSadere"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش وارده/صادره کالا"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtMarkzName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents txtMarkz As Component_Library.PopupComboBox
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAnbarName1 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar1 As Component_Library.PopupComboBox
    Friend WithEvents txtAnbar2 As Component_Library.PopupComboBox
    Friend WithEvents txtAnbarName2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKoli As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRiz As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lstVarede As Component_Library.TreeViewControl
    Friend WithEvents lstSadere As Component_Library.TreeViewControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNoTo As Component_Library.MaskTextBox
    Friend WithEvents txtNoFrom As Component_Library.MaskTextBox
    Friend WithEvents lblAcc2 As System.Windows.Forms.Label
    Friend WithEvents lblAcc1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKalaName1 As System.Windows.Forms.Label
    Friend WithEvents txtKala1 As Component_Library.PopupComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
