<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrCompVS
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
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("انتقالی")
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله مصرف")
        Dim Node4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل کسر")
        Dim Node5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع خرید")
        Dim Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("فروش امانی")
        Dim Node7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("سفارش کالا")
        Dim Node8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حواله انبار")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("همه اسناد صادره", New System.Windows.Forms.TreeNode() {Node1, Node2, Node3, Node4, Node5, Node6, Node7, Node8})
        Dim Node1_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("موجودی اولیه کالا")
        Dim Node2_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("خرید")
        Dim Node3_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انتقالی")
        Dim Node4_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تعدیل اضافه")
        Dim Node5_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ورود تولید")
        Dim Node6_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مرجوع فروش")
        Dim Node7_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("سفارش خرید")
        Dim Node8_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("قبض برگشت")
        Dim Node9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("رسید انبار")
        Dim Node0_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("همه اسناد وارده", New System.Windows.Forms.TreeNode() {Node1_2, Node2_2, Node3_2, Node4_2, Node5_2, Node6_2, Node7_2, Node8_2, Node9})
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chSadere = New Component_Library.TreeViewControl
        Me.chVarede = New Component_Library.TreeViewControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox2.SuspendLayout()
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(296, 153)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(233, 86)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدوده تاريخ"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(139, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا تاريخ:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(139, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاريخ:"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtDateFrom.AutoSize = True
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.EnableNoBorder
        Me.txtDateFrom.Location = New System.Drawing.Point(52, 24)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtDateTo.AutoSize = True
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.EnableNoBorder
        Me.txtDateTo.Location = New System.Drawing.Point(52, 51)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(385, 248)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.EnableWine
        Me.btnCancel.Size = New System.Drawing.Size(69, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(462, 248)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.EnableWine
        Me.btnReport.Size = New System.Drawing.Size(69, 23)
        Me.btnReport.TabIndex = 5
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.EnableNoBorder
        Me.cmbAnbar.Location = New System.Drawing.Point(137, 14)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbAnbar.MaxLength = 32767
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(57, 23)
        Me.cmbAnbar.TabIndex = 1
        Me.cmbAnbar.Tag = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(195, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "انبار:"
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.grpGoroh.Controls.Add(Me.txtTitleFromGrp)
        Me.grpGoroh.Controls.Add(Me.txtFromGrp)
        Me.grpGoroh.Controls.Add(Me.txtToGrp)
        Me.grpGoroh.Controls.Add(Me.Label6)
        Me.grpGoroh.Controls.Add(Me.txtTitleToGrp)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(309, 8)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(232, 98)
        Me.grpGoroh.TabIndex = 0
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(5, 30)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(123, 20)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtFromGrp.AutoSize = True
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.EnableNoBorder
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(129, 28)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(57, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtToGrp.AutoSize = True
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.EnableNoBorder
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(129, 56)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.Size = New System.Drawing.Size(57, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(185, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "تا گروه:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(5, 57)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(123, 21)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(185, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از گروه:"
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(9, 14)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(125, 21)
        Me.txtAnbar.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox1.Controls.Add(Me.chSadere)
        Me.GroupBox1.Controls.Add(Me.chVarede)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(296, 231)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع سند "
        '
        'chSadere
        '
        Me.chSadere.CheckBoxes = True
        Me.chSadere.CheckedParentsChild = True
        Me.chSadere.Location = New System.Drawing.Point(7, 17)
        Me.chSadere.Mirrored = True
        Me.chSadere.Name = "chSadere"
        Node1.Name = "Node1"
        Node1.Text = "فروش"
        Node2.Name = "Node2"
        Node2.Text = "انتقالی"
        Node3.Name = "Node3"
        Node3.Text = "حواله مصرف"
        Node4.Name = "Node4"
        Node4.Text = "تعدیل کسر"
        Node5.Name = "Node5"
        Node5.Text = "مرجوع خرید"
        Node6.Name = "Node6"
        Node6.Text = "فروش امانی"
        Node7.Name = "Node7"
        Node7.Text = "سفارش کالا"
        Node8.Name = "Node0"
        Node8.Text = "حواله انبار"
        Node0.Name = "Node0"
        Node0.Text = "همه اسناد صادره"
        Me.chSadere.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0})
        Me.chSadere.ReadOnly = False
        Me.chSadere.Size = New System.Drawing.Size(141, 211)
        Me.chSadere.TabIndex = 0
        '
        'chVarede
        '
        Me.chVarede.CheckBoxes = True
        Me.chVarede.CheckedParentsChild = True
        Me.chVarede.Location = New System.Drawing.Point(153, 17)
        Me.chVarede.Mirrored = True
        Me.chVarede.Name = "chVarede"
        Node1_2.Name = "Node1"
        Node1_2.Text = "موجودی اولیه کالا"
        Node2_2.Name = "Node2"
        Node2_2.Text = "خرید"
        Node3_2.Name = "Node3"
        Node3_2.Text = "رسید انتقالی"
        Node4_2.Name = "Node4"
        Node4_2.Text = "تعدیل اضافه"
        Node5_2.Name = "Node5"
        Node5_2.Text = "ورود تولید"
        Node6_2.Name = "Node6"
        Node6_2.Text = "مرجوع فروش"
        Node7_2.Name = "Node7"
        Node7_2.Text = "سفارش خرید"
        Node8_2.Name = "Node8"
        Node8_2.Text = "قبض برگشت"
        Node9.Name = "Node0"
        Node9.Text = "رسید انبار"
        Node0_2.Name = "Node0"
        Node0_2.Text = "همه اسناد وارده"
        Me.chVarede.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0_2})
        Me.chVarede.ReadOnly = False
        Me.chVarede.Size = New System.Drawing.Size(136, 211)
        Me.chVarede.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox5.Controls.Add(Me.txtAnbar)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.cmbAnbar)
        Me.GroupBox5.Location = New System.Drawing.Point(311, 107)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 42)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'rptfrmStrCompVS
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(549, 279)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.grpGoroh)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrCompVS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مقایسه خرید و فروش کالا"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chVarede As Component_Library.TreeViewControl
    Friend WithEvents chSadere As Component_Library.TreeViewControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
End Class
