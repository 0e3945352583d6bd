<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrKhasKala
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("انتقالی")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله مصرف")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل کسر")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع خرید")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش امانی")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("پیش فاکتور")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله انبار")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("همه اسناد صادره", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("خرید")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انتقالی")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل اضافه")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ورود تولید")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع فروش")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("سفارش خرید")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("قبض برگشت")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انبار")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("همه اسناد وارده", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17})
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbPrsn = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbKala = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.txtKala = New System.Windows.Forms.Label
        Me.txtPrsn = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chSadere = New Component_Library.TreeViewControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chVarede = New Component_Library.TreeViewControl
        Me.txtPorsant = New System.Windows.Forms.Label
        Me.cmbPorsant = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(494, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "انبار:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.cmbAnbar.Location = New System.Drawing.Point(430, 45)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(62, 23)
        Me.cmbAnbar.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(390, 244)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnCancel.Size = New System.Drawing.Size(77, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(475, 244)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Print
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnReport.Size = New System.Drawing.Size(77, 23)
        Me.btnReport.TabIndex = 8
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(292, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 86)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.txtDateFrom.Location = New System.Drawing.Point(80, 22)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(165, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.txtDateTo.Location = New System.Drawing.Point(80, 48)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(165, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا تاريخ:"
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.cmbMarkaz.Location = New System.Drawing.Point(430, 18)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbMarkaz.MaxLength = 2
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(62, 23)
        Me.cmbMarkaz.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(494, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "مركز:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbPrsn
        '
        Me.cmbPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.cmbPrsn.Location = New System.Drawing.Point(430, 73)
        Me.cmbPrsn.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbPrsn.MaxLength = 32767
        Me.cmbPrsn.MoveWithEnter = False
        Me.cmbPrsn.Name = "cmbPrsn"
        Me.cmbPrsn.ReadOnly = False
        Me.cmbPrsn.Size = New System.Drawing.Size(62, 23)
        Me.cmbPrsn.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(494, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "شخص خاص:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKala
        '
        Me.cmbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.cmbKala.Location = New System.Drawing.Point(430, 99)
        Me.cmbKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbKala.MaxLength = 32767
        Me.cmbKala.MoveWithEnter = False
        Me.cmbKala.Name = "cmbKala"
        Me.cmbKala.ReadOnly = False
        Me.cmbKala.Size = New System.Drawing.Size(62, 23)
        Me.cmbKala.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(494, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "كالاهاي خاص:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.Black
        Me.txtMarkaz.Location = New System.Drawing.Point(295, 19)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(132, 19)
        Me.txtMarkaz.TabIndex = 64
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(295, 46)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(132, 19)
        Me.txtAnbar.TabIndex = 63
        '
        'txtKala
        '
        Me.txtKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKala.ForeColor = System.Drawing.Color.Black
        Me.txtKala.Location = New System.Drawing.Point(294, 101)
        Me.txtKala.Name = "txtKala"
        Me.txtKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala.Size = New System.Drawing.Size(133, 17)
        Me.txtKala.TabIndex = 66
        '
        'txtPrsn
        '
        Me.txtPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPrsn.ForeColor = System.Drawing.Color.Black
        Me.txtPrsn.Location = New System.Drawing.Point(295, 73)
        Me.txtPrsn.Name = "txtPrsn"
        Me.txtPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPrsn.Size = New System.Drawing.Size(132, 19)
        Me.txtPrsn.TabIndex = 65
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chSadere)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(134, 231)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نوع سند صادره"
        '
        'chSadere
        '
        Me.chSadere.CheckBoxes = True
        Me.chSadere.CheckedParentsChild = True
        Me.chSadere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chSadere.Location = New System.Drawing.Point(3, 17)
        Me.chSadere.Mirrored = True
        Me.chSadere.Name = "chSadere"
        TreeNode1.Name = "Node1"
        TreeNode1.Text = "فروش"
        TreeNode2.Name = "Node2"
        TreeNode2.Text = "انتقالی"
        TreeNode3.Name = "Node3"
        TreeNode3.Text = "حواله مصرف"
        TreeNode4.Name = "Node4"
        TreeNode4.Text = "تعدیل کسر"
        TreeNode5.Name = "Node5"
        TreeNode5.Text = "مرجوع خرید"
        TreeNode6.Name = "Node6"
        TreeNode6.Text = "فروش امانی"
        TreeNode7.Name = "Node7"
        TreeNode7.Text = "پیش فاکتور"
        TreeNode8.Name = "Node0"
        TreeNode8.Text = "حواله انبار"
        TreeNode9.Name = "Node0"
        TreeNode9.Text = "همه اسناد صادره"
        Me.chSadere.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9})
        Me.chSadere.ReadOnly = False
        Me.chSadere.Size = New System.Drawing.Size(128, 211)
        Me.chSadere.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chVarede)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(147, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(140, 231)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع سند وارده"
        '
        'chVarede
        '
        Me.chVarede.CheckBoxes = True
        Me.chVarede.CheckedParentsChild = True
        Me.chVarede.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chVarede.Location = New System.Drawing.Point(3, 17)
        Me.chVarede.Mirrored = True
        Me.chVarede.Name = "chVarede"
        TreeNode10.Name = "Node2"
        TreeNode10.Text = "خرید"
        TreeNode11.Name = "Node3"
        TreeNode11.Text = "رسید انتقالی"
        TreeNode12.Name = "Node4"
        TreeNode12.Text = "تعدیل اضافه"
        TreeNode13.Name = "Node5"
        TreeNode13.Text = "ورود تولید"
        TreeNode14.Name = "Node6"
        TreeNode14.Text = "مرجوع فروش"
        TreeNode15.Name = "Node7"
        TreeNode15.Text = "سفارش خرید"
        TreeNode16.Name = "Node8"
        TreeNode16.Text = "قبض برگشت"
        TreeNode17.Name = "Node1"
        TreeNode17.Text = "رسید انبار"
        TreeNode18.Name = "Node0"
        TreeNode18.Text = "همه اسناد وارده"
        Me.chVarede.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode18})
        Me.chVarede.ReadOnly = False
        Me.chVarede.Size = New System.Drawing.Size(134, 211)
        Me.chVarede.TabIndex = 0
        '
        'txtPorsant
        '
        Me.txtPorsant.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPorsant.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPorsant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPorsant.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPorsant.ForeColor = System.Drawing.Color.Black
        Me.txtPorsant.Location = New System.Drawing.Point(292, 127)
        Me.txtPorsant.Name = "txtPorsant"
        Me.txtPorsant.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPorsant.Size = New System.Drawing.Size(134, 19)
        Me.txtPorsant.TabIndex = 69
        '
        'cmbPorsant
        '
        Me.cmbPorsant.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPorsant.FlatComboStyle = Component_Library.PopupComboBox.styles.Default
        Me.cmbPorsant.Location = New System.Drawing.Point(428, 126)
        Me.cmbPorsant.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbPorsant.MaxLength = 32767
        Me.cmbPorsant.MoveWithEnter = False
        Me.cmbPorsant.Name = "cmbPorsant"
        Me.cmbPorsant.ReadOnly = False
        Me.cmbPorsant.Size = New System.Drawing.Size(63, 23)
        Me.cmbPorsant.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(494, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "ویزیتور:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rptfrmStrKhasKala
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(574, 275)
        Me.Controls.Add(Me.txtPorsant)
        Me.Controls.Add(Me.cmbPorsant)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtKala)
        Me.Controls.Add(Me.txtPrsn)
        Me.Controls.Add(Me.txtMarkaz)
        Me.Controls.Add(Me.txtAnbar)
        Me.Controls.Add(Me.cmbKala)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbPrsn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbMarkaz)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.cmbAnbar)
        Me.Controls.Add(Me.Label3)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrKhasKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش خاص كالا"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents txtKala As System.Windows.Forms.Label
    Friend WithEvents txtPrsn As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chSadere As Component_Library.TreeViewControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chVarede As Component_Library.TreeViewControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPrsn As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbKala As Component_Library.PopupComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents txtPorsant As System.Windows.Forms.Label
    Friend WithEvents cmbPorsant As Component_Library.PopupComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
