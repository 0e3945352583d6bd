<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrMojodi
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
        Me.grpGoroh = New System.Windows.Forms.GroupBox()
        Me.txtToGrp = New Component_Library.PopupComboBox()
        Me.txtFromGrp = New Component_Library.PopupComboBox()
        Me.txtTitleFromGrp = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTitleToGrp = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbAnbar = New Component_Library.PopupComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbEndPrice = New System.Windows.Forms.RadioButton()
        Me.rbAvgVzn = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtbig = New Component_Library.MaskTextBox()
        Me.rbbig = New System.Windows.Forms.RadioButton()
        Me.txtLess = New Component_Library.MaskTextBox()
        Me.rbLess = New System.Windows.Forms.RadioButton()
        Me.rbNeg = New System.Windows.Forms.RadioButton()
        Me.rbPos = New System.Windows.Forms.RadioButton()
        Me.rbAll = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.btnReport = New Component_Library.MaskButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.WOPrice = New System.Windows.Forms.RadioButton()
        Me.WPrice = New System.Windows.Forms.RadioButton()
        Me.rbCode = New System.Windows.Forms.RadioButton()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbFani = New System.Windows.Forms.RadioButton()
        Me.txtAnbar = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtDateTo = New Component_Library.PopupComboBox()
        Me.grp2Vahed = New System.Windows.Forms.GroupBox()
        Me.rbVKoli = New System.Windows.Forms.RadioButton()
        Me.rbVorodi = New System.Windows.Forms.RadioButton()
        Me.rbZarib = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.grpArz = New System.Windows.Forms.GroupBox()
        Me.cmbArz = New Component_Library.CustomComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.rd_group_kala = New System.Windows.Forms.RadioButton()
        Me.rd_kala = New System.Windows.Forms.RadioButton()
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grp2Vahed.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.grpArz.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.txtToGrp)
        Me.grpGoroh.Controls.Add(Me.txtFromGrp)
        Me.grpGoroh.Controls.Add(Me.txtTitleFromGrp)
        Me.grpGoroh.Controls.Add(Me.Label2)
        Me.grpGoroh.Controls.Add(Me.txtTitleToGrp)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(224, 7)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(240, 84)
        Me.grpGoroh.TabIndex = 0
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده گروه كالا"
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.flag
        Me.txtToGrp.Location = New System.Drawing.Point(136, 51)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtToGrp.MaxLength = 32767
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtToGrp.TabIndex = 1
        Me.txtToGrp.Tag = "0"
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.flag
        Me.txtFromGrp.Location = New System.Drawing.Point(136, 25)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtFromGrp.MaxLength = 32767
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtFromGrp.TabIndex = 0
        Me.txtFromGrp.Tag = "0"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(7, 26)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(125, 18)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(192, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "تا گروه:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(7, 54)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(125, 18)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(192, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از گروه:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(193, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "انبار:"
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.flag
        Me.cmbAnbar.Location = New System.Drawing.Point(135, 14)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(54, 23)
        Me.cmbAnbar.TabIndex = 1
        Me.cmbAnbar.Tag = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rbEndPrice)
        Me.GroupBox2.Controls.Add(Me.rbAvgVzn)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(115, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(102, 70)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "نوع قيمت"
        '
        'rbEndPrice
        '
        Me.rbEndPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbEndPrice.AutoSize = True
        Me.rbEndPrice.ForeColor = System.Drawing.Color.Black
        Me.rbEndPrice.Location = New System.Drawing.Point(17, 43)
        Me.rbEndPrice.Name = "rbEndPrice"
        Me.rbEndPrice.Size = New System.Drawing.Size(75, 17)
        Me.rbEndPrice.TabIndex = 1
        Me.rbEndPrice.Text = "آخرين خريد"
        '
        'rbAvgVzn
        '
        Me.rbAvgVzn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAvgVzn.AutoSize = True
        Me.rbAvgVzn.Checked = True
        Me.rbAvgVzn.ForeColor = System.Drawing.Color.Black
        Me.rbAvgVzn.Location = New System.Drawing.Point(3, 23)
        Me.rbAvgVzn.Name = "rbAvgVzn"
        Me.rbAvgVzn.Size = New System.Drawing.Size(89, 17)
        Me.rbAvgVzn.TabIndex = 0
        Me.rbAvgVzn.TabStop = True
        Me.rbAvgVzn.Text = "ميانگين موزون"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtbig)
        Me.GroupBox3.Controls.Add(Me.rbbig)
        Me.GroupBox3.Controls.Add(Me.txtLess)
        Me.GroupBox3.Controls.Add(Me.rbLess)
        Me.GroupBox3.Controls.Add(Me.rbNeg)
        Me.GroupBox3.Controls.Add(Me.rbPos)
        Me.GroupBox3.Controls.Add(Me.rbAll)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(9, 79)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(208, 132)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نوع مقدار"
        '
        'txtbig
        '
        Me.txtbig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtbig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbig.FlatComboStyle = Component_Library.MaskTextBox.styles.flag
        Me.txtbig.Location = New System.Drawing.Point(7, 105)
        Me.txtbig.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtbig.MaxFixLength = 0
        Me.txtbig.MaxFloatLength = 0
        Me.txtbig.MaxLength = 14
        Me.txtbig.MaxValue = Nothing
        Me.txtbig.MinValue = Nothing
        Me.txtbig.MoveWithEnter = False
        Me.txtbig.Name = "txtbig"
        Me.txtbig.ReadOnly = True
        Me.txtbig.Size = New System.Drawing.Size(100, 21)
        Me.txtbig.TabIndex = 6
        '
        'rbbig
        '
        Me.rbbig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbbig.AutoSize = True
        Me.rbbig.ForeColor = System.Drawing.Color.Black
        Me.rbbig.Location = New System.Drawing.Point(105, 105)
        Me.rbbig.Name = "rbbig"
        Me.rbbig.Size = New System.Drawing.Size(91, 17)
        Me.rbbig.TabIndex = 5
        Me.rbbig.Text = "بیشتر از مقدار"
        Me.rbbig.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLess
        '
        Me.txtLess.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLess.FlatComboStyle = Component_Library.MaskTextBox.styles.flag
        Me.txtLess.Location = New System.Drawing.Point(7, 82)
        Me.txtLess.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtLess.MaxFixLength = 0
        Me.txtLess.MaxFloatLength = 0
        Me.txtLess.MaxLength = 14
        Me.txtLess.MaxValue = Nothing
        Me.txtLess.MinValue = Nothing
        Me.txtLess.MoveWithEnter = False
        Me.txtLess.Name = "txtLess"
        Me.txtLess.Size = New System.Drawing.Size(100, 21)
        Me.txtLess.TabIndex = 4
        '
        'rbLess
        '
        Me.rbLess.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbLess.AutoSize = True
        Me.rbLess.ForeColor = System.Drawing.Color.Black
        Me.rbLess.Location = New System.Drawing.Point(112, 82)
        Me.rbLess.Name = "rbLess"
        Me.rbLess.Size = New System.Drawing.Size(84, 17)
        Me.rbLess.TabIndex = 3
        Me.rbLess.Text = "كمتر از مقدار"
        Me.rbLess.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbNeg
        '
        Me.rbNeg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbNeg.AutoSize = True
        Me.rbNeg.ForeColor = System.Drawing.Color.Black
        Me.rbNeg.Location = New System.Drawing.Point(103, 60)
        Me.rbNeg.Name = "rbNeg"
        Me.rbNeg.Size = New System.Drawing.Size(93, 17)
        Me.rbNeg.TabIndex = 2
        Me.rbNeg.Text = "موجودي منفي"
        Me.rbNeg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbPos
        '
        Me.rbPos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbPos.AutoSize = True
        Me.rbPos.ForeColor = System.Drawing.Color.Black
        Me.rbPos.Location = New System.Drawing.Point(118, 40)
        Me.rbPos.Name = "rbPos"
        Me.rbPos.Size = New System.Drawing.Size(78, 17)
        Me.rbPos.TabIndex = 1
        Me.rbPos.Text = "موجودي دار"
        Me.rbPos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbAll
        '
        Me.rbAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAll.AutoSize = True
        Me.rbAll.Checked = True
        Me.rbAll.ForeColor = System.Drawing.Color.Black
        Me.rbAll.Location = New System.Drawing.Point(121, 20)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(75, 17)
        Me.rbAll.TabIndex = 0
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "كليه مقادير"
        Me.rbAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(302, 275)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(78, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(384, 275)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(78, 23)
        Me.btnReport.TabIndex = 9
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(136, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "تا تاريخ:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.WOPrice)
        Me.GroupBox1.Controls.Add(Me.WPrice)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(101, 71)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع لیست"
        '
        'WOPrice
        '
        Me.WOPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WOPrice.AutoSize = True
        Me.WOPrice.ForeColor = System.Drawing.Color.Black
        Me.WOPrice.Location = New System.Drawing.Point(16, 43)
        Me.WOPrice.Name = "WOPrice"
        Me.WOPrice.Size = New System.Drawing.Size(75, 17)
        Me.WOPrice.TabIndex = 1
        Me.WOPrice.Text = "بدون قیمت"
        Me.WOPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WPrice
        '
        Me.WPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WPrice.AutoSize = True
        Me.WPrice.Checked = True
        Me.WPrice.ForeColor = System.Drawing.Color.Black
        Me.WPrice.Location = New System.Drawing.Point(34, 23)
        Me.WPrice.Name = "WPrice"
        Me.WPrice.Size = New System.Drawing.Size(57, 17)
        Me.WPrice.TabIndex = 0
        Me.WPrice.TabStop = True
        Me.WPrice.Text = "باقیمت"
        Me.WPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbCode
        '
        Me.rbCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbCode.AutoSize = True
        Me.rbCode.Checked = True
        Me.rbCode.ForeColor = System.Drawing.Color.Black
        Me.rbCode.Location = New System.Drawing.Point(18, 20)
        Me.rbCode.Name = "rbCode"
        Me.rbCode.Size = New System.Drawing.Size(77, 17)
        Me.rbCode.TabIndex = 0
        Me.rbCode.TabStop = True
        Me.rbCode.Text = "براساس كد"
        '
        'rbName
        '
        Me.rbName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbName.AutoSize = True
        Me.rbName.ForeColor = System.Drawing.Color.Black
        Me.rbName.Location = New System.Drawing.Point(16, 42)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(79, 17)
        Me.rbName.TabIndex = 1
        Me.rbName.Text = "براساس نام"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rbFani)
        Me.GroupBox4.Controls.Add(Me.rbName)
        Me.GroupBox4.Controls.Add(Me.rbCode)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox4.Location = New System.Drawing.Point(346, 136)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(117, 87)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "نوع ترتيب"
        '
        'rbFani
        '
        Me.rbFani.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbFani.AutoSize = True
        Me.rbFani.ForeColor = System.Drawing.Color.Black
        Me.rbFani.Location = New System.Drawing.Point(17, 64)
        Me.rbFani.Name = "rbFani"
        Me.rbFani.Size = New System.Drawing.Size(78, 17)
        Me.rbFani.TabIndex = 2
        Me.rbFani.TabStop = True
        Me.rbFani.Text = "شماره فني"
        Me.rbFani.UseVisualStyleBackColor = True
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(6, 15)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(126, 18)
        Me.txtAnbar.TabIndex = 57
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtAnbar)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.cmbAnbar)
        Me.GroupBox5.Location = New System.Drawing.Point(225, 92)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(237, 42)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.flag
        Me.txtDateTo.Location = New System.Drawing.Point(50, 16)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 80
        '
        'grp2Vahed
        '
        Me.grp2Vahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grp2Vahed.Controls.Add(Me.rbVKoli)
        Me.grp2Vahed.Controls.Add(Me.rbVorodi)
        Me.grp2Vahed.Controls.Add(Me.rbZarib)
        Me.grp2Vahed.ForeColor = System.Drawing.Color.DarkGreen
        Me.grp2Vahed.Location = New System.Drawing.Point(225, 136)
        Me.grp2Vahed.Name = "grp2Vahed"
        Me.grp2Vahed.Size = New System.Drawing.Size(117, 87)
        Me.grp2Vahed.TabIndex = 3
        Me.grp2Vahed.TabStop = False
        '
        'rbVKoli
        '
        Me.rbVKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbVKoli.AutoSize = True
        Me.rbVKoli.ForeColor = System.Drawing.Color.Black
        Me.rbVKoli.Location = New System.Drawing.Point(30, 64)
        Me.rbVKoli.Name = "rbVKoli"
        Me.rbVKoli.Size = New System.Drawing.Size(78, 17)
        Me.rbVKoli.TabIndex = 2
        Me.rbVKoli.Text = "با واحد کلی"
        '
        'rbVorodi
        '
        Me.rbVorodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbVorodi.AutoSize = True
        Me.rbVorodi.ForeColor = System.Drawing.Color.Black
        Me.rbVorodi.Location = New System.Drawing.Point(17, 42)
        Me.rbVorodi.Name = "rbVorodi"
        Me.rbVorodi.Size = New System.Drawing.Size(91, 17)
        Me.rbVorodi.TabIndex = 1
        Me.rbVorodi.Text = "با تعیین ورودی"
        '
        'rbZarib
        '
        Me.rbZarib.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbZarib.AutoSize = True
        Me.rbZarib.Checked = True
        Me.rbZarib.ForeColor = System.Drawing.Color.Black
        Me.rbZarib.Location = New System.Drawing.Point(20, 20)
        Me.rbZarib.Name = "rbZarib"
        Me.rbZarib.Size = New System.Drawing.Size(88, 17)
        Me.rbZarib.TabIndex = 0
        Me.rbZarib.TabStop = True
        Me.rbZarib.Text = "با ضریب تبدیل"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.txtDateTo)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox6.Location = New System.Drawing.Point(9, 212)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(208, 46)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "محدوده تاريخ"
        '
        'grpArz
        '
        Me.grpArz.Controls.Add(Me.cmbArz)
        Me.grpArz.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpArz.Location = New System.Drawing.Point(9, 259)
        Me.grpArz.Name = "grpArz"
        Me.grpArz.Size = New System.Drawing.Size(208, 42)
        Me.grpArz.TabIndex = 8
        Me.grpArz.TabStop = False
        Me.grpArz.Text = "نوع ارز"
        Me.grpArz.Visible = False
        '
        'cmbArz
        '
        Me.cmbArz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbArz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArz.FlatComboStyle = Component_Library.CustomComboBox.styles.close
        Me.cmbArz.Location = New System.Drawing.Point(34, 16)
        Me.cmbArz.Name = "cmbArz"
        Me.cmbArz.Size = New System.Drawing.Size(112, 21)
        Me.cmbArz.TabIndex = 71
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.rd_group_kala)
        Me.GroupBox7.Controls.Add(Me.rd_kala)
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox7.Location = New System.Drawing.Point(225, 224)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(237, 40)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "بر اساس"
        '
        'rd_group_kala
        '
        Me.rd_group_kala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rd_group_kala.AutoSize = True
        Me.rd_group_kala.ForeColor = System.Drawing.Color.Black
        Me.rd_group_kala.Location = New System.Drawing.Point(88, 20)
        Me.rd_group_kala.Name = "rd_group_kala"
        Me.rd_group_kala.Size = New System.Drawing.Size(63, 17)
        Me.rd_group_kala.TabIndex = 1
        Me.rd_group_kala.Text = "گروه کالا"
        Me.rd_group_kala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rd_kala
        '
        Me.rd_kala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rd_kala.AutoSize = True
        Me.rd_kala.Checked = True
        Me.rd_kala.ForeColor = System.Drawing.Color.Black
        Me.rd_kala.Location = New System.Drawing.Point(187, 20)
        Me.rd_kala.Name = "rd_kala"
        Me.rd_kala.Size = New System.Drawing.Size(40, 17)
        Me.rd_kala.TabIndex = 0
        Me.rd_kala.TabStop = True
        Me.rd_kala.Text = "کالا"
        Me.rd_kala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rptfrmStrMojodi
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(473, 308)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.grpArz)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.grp2Vahed)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpGoroh)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrMojodi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش موجودی كالا"
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grp2Vahed.ResumeLayout(False)
        Me.grp2Vahed.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.grpArz.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents WOPrice As System.Windows.Forms.RadioButton
    Friend WithEvents WPrice As System.Windows.Forms.RadioButton
    Friend WithEvents rbCode As System.Windows.Forms.RadioButton
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents grp2Vahed As System.Windows.Forms.GroupBox
    Friend WithEvents rbVorodi As System.Windows.Forms.RadioButton
    Friend WithEvents rbZarib As System.Windows.Forms.RadioButton
    Friend WithEvents rbFani As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents txtLess As Component_Library.MaskTextBox
    Friend WithEvents rbLess As System.Windows.Forms.RadioButton
    Friend WithEvents rbNeg As System.Windows.Forms.RadioButton
    Friend WithEvents rbPos As System.Windows.Forms.RadioButton
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbEndPrice As System.Windows.Forms.RadioButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents rbAvgVzn As System.Windows.Forms.RadioButton
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents grpArz As System.Windows.Forms.GroupBox
    Friend WithEvents cmbArz As Component_Library.CustomComboBox
    Friend WithEvents rbVKoli As System.Windows.Forms.RadioButton
    Friend WithEvents txtbig As Component_Library.MaskTextBox
    Friend WithEvents rbbig As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rd_group_kala As System.Windows.Forms.RadioButton
    Friend WithEvents rd_kala As System.Windows.Forms.RadioButton
End Class
