Partial Class sysPrintCheck
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnPrint = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.txtCode = New Component_Library.PopupComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnSave = New Component_Library.MaskButton
        Me.grp = New System.Windows.Forms.GroupBox
        Me.txtREn = New Component_Library.MaskTextBox
        Me.txtLEn = New Component_Library.MaskTextBox
        Me.lblLEn = New System.Windows.Forms.Label
        Me.lblREn = New System.Windows.Forms.Label
        Me.chEng = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.LStMab = New Component_Library.MaskTextBox
        Me.RStMab = New Component_Library.MaskTextBox
        Me.RnmMab = New Component_Library.MaskTextBox
        Me.LnmMab = New Component_Library.MaskTextBox
        Me.txtMab = New Component_Library.MaskTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GrpResid = New System.Windows.Forms.GroupBox
        Me.txtCheck = New Component_Library.PopupComboBox
        Me.btnCancelResid = New Component_Library.MaskButton
        Me.btnPintResid = New Component_Library.MaskButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtHsb = New Component_Library.MaskTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtRBabt = New Component_Library.MaskTextBox
        Me.txtLBabt = New Component_Library.MaskTextBox
        Me.txtbabt = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtRmDate = New Component_Library.MaskTextBox
        Me.txtLmDate = New Component_Library.MaskTextBox
        Me.lblLmDate = New System.Windows.Forms.Label
        Me.lblRmDate = New System.Windows.Forms.Label
        Me.chkDate = New System.Windows.Forms.CheckBox
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.RDate = New Component_Library.MaskTextBox
        Me.LDate = New Component_Library.MaskTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chToman = New System.Windows.Forms.CheckBox
        Me.chTram = New System.Windows.Forms.CheckBox
        Me.chNeg = New System.Windows.Forms.CheckBox
        Me.chBackWirte = New System.Windows.Forms.CheckBox
        Me.btnResid = New Component_Library.MaskButton
        Me.pnlPrint = New System.Windows.Forms.Panel
        Me.lblEng = New System.Windows.Forms.Label
        Me.lblDateNum = New System.Windows.Forms.Label
        Me.lblDateStr = New System.Windows.Forms.Label
        Me.lblMabNum = New System.Windows.Forms.Label
        Me.lblBabat = New System.Windows.Forms.Label
        Me.lblMabStr = New System.Windows.Forms.Label
        Me.lblFaghed = New System.Windows.Forms.Label
        Me.txtFont = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnFont = New Component_Library.MaskButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblRBackWirte = New System.Windows.Forms.Label
        Me.lblLBackWirte = New System.Windows.Forms.Label
        Me.txtRBackWirte = New Component_Library.MaskTextBox
        Me.txtLBackWirte = New Component_Library.MaskTextBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkRight = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtHeight = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWidth = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.grp.SuspendLayout()
        Me.GrpResid.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlPrint.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.MistyRose
        Me.btnPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnPrint.Location = New System.Drawing.Point(594, 295)
        Me.btnPrint.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPrint.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnPrint.Size = New System.Drawing.Size(93, 23)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.Text = "پرينت"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancel.Location = New System.Drawing.Point(498, 295)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.No
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.FlatComboStyle = Component_Library.PopupComboBox.styles.style3
        Me.txtCode.Location = New System.Drawing.Point(560, 6)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxLength = 32767
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ReadOnly = False
        Me.txtCode.Size = New System.Drawing.Size(57, 23)
        Me.txtCode.TabIndex = 0
        Me.txtCode.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(621, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(60, 14)
        Me.Label14.TabIndex = 7
        Me.Label14.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Text = "نوع بانک : "
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(205, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Size = New System.Drawing.Size(352, 22)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.MistyRose
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnSave.Location = New System.Drawing.Point(8, 295)
        Me.btnSave.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnSave.Size = New System.Drawing.Size(112, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "ذخيره مشخصات"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'grp
        '
        Me.grp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grp.Controls.Add(Me.txtREn)
        Me.grp.Controls.Add(Me.txtLEn)
        Me.grp.Controls.Add(Me.lblLEn)
        Me.grp.Controls.Add(Me.lblREn)
        Me.grp.Controls.Add(Me.chEng)
        Me.grp.Controls.Add(Me.Label22)
        Me.grp.Controls.Add(Me.LStMab)
        Me.grp.Controls.Add(Me.RStMab)
        Me.grp.Controls.Add(Me.RnmMab)
        Me.grp.Controls.Add(Me.LnmMab)
        Me.grp.Controls.Add(Me.txtMab)
        Me.grp.Controls.Add(Me.Label5)
        Me.grp.Controls.Add(Me.Label8)
        Me.grp.Controls.Add(Me.Label7)
        Me.grp.Controls.Add(Me.Label4)
        Me.grp.Controls.Add(Me.Label6)
        Me.grp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.grp.Location = New System.Drawing.Point(172, 90)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(515, 93)
        Me.grp.TabIndex = 4
        Me.grp.TabStop = False
        '
        'txtREn
        '
        Me.txtREn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREn.BackColor = System.Drawing.Color.White
        Me.txtREn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtREn.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtREn.Location = New System.Drawing.Point(154, 65)
        Me.txtREn.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtREn.MaxFixLength = 0
        Me.txtREn.MaxFloatLength = 0
        Me.txtREn.MaxLength = 4
        Me.txtREn.MaxValue = Nothing
        Me.txtREn.MinValue = Nothing
        Me.txtREn.MoveWithEnter = False
        Me.txtREn.Name = "txtREn"
        Me.txtREn.Size = New System.Drawing.Size(41, 21)
        Me.txtREn.TabIndex = 6
        '
        'txtLEn
        '
        Me.txtLEn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLEn.BackColor = System.Drawing.Color.White
        Me.txtLEn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLEn.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtLEn.Location = New System.Drawing.Point(33, 65)
        Me.txtLEn.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtLEn.MaxFixLength = 0
        Me.txtLEn.MaxFloatLength = 0
        Me.txtLEn.MaxLength = 4
        Me.txtLEn.MaxValue = Nothing
        Me.txtLEn.MinValue = Nothing
        Me.txtLEn.MoveWithEnter = False
        Me.txtLEn.Name = "txtLEn"
        Me.txtLEn.Size = New System.Drawing.Size(41, 21)
        Me.txtLEn.TabIndex = 7
        '
        'lblLEn
        '
        Me.lblLEn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLEn.AutoSize = True
        Me.lblLEn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLEn.Location = New System.Drawing.Point(78, 69)
        Me.lblLEn.Name = "lblLEn"
        Me.lblLEn.Size = New System.Drawing.Size(61, 13)
        Me.lblLEn.TabIndex = 11
        Me.lblLEn.Text = "ستون مبلغ:"
        Me.lblLEn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblREn
        '
        Me.lblREn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblREn.AutoSize = True
        Me.lblREn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblREn.Location = New System.Drawing.Point(199, 69)
        Me.lblREn.Name = "lblREn"
        Me.lblREn.Size = New System.Drawing.Size(58, 13)
        Me.lblREn.TabIndex = 14
        Me.lblREn.Text = "سطر مبلغ:"
        Me.lblREn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chEng
        '
        Me.chEng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chEng.AutoSize = True
        Me.chEng.Checked = True
        Me.chEng.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chEng.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chEng.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chEng.Location = New System.Drawing.Point(347, 69)
        Me.chEng.Name = "chEng"
        Me.chEng.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chEng.Size = New System.Drawing.Size(99, 17)
        Me.chEng.TabIndex = 5
        Me.chEng.Text = "معادل انگلیسی"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(329, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "مكان مبلغ چك به حروف:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LStMab
        '
        Me.LStMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LStMab.BackColor = System.Drawing.Color.White
        Me.LStMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LStMab.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.LStMab.Location = New System.Drawing.Point(33, 14)
        Me.LStMab.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.LStMab.MaxFixLength = 0
        Me.LStMab.MaxFloatLength = 0
        Me.LStMab.MaxLength = 4
        Me.LStMab.MaxValue = Nothing
        Me.LStMab.MinValue = Nothing
        Me.LStMab.MoveWithEnter = False
        Me.LStMab.Name = "LStMab"
        Me.LStMab.Size = New System.Drawing.Size(41, 21)
        Me.LStMab.TabIndex = 2
        '
        'RStMab
        '
        Me.RStMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RStMab.BackColor = System.Drawing.Color.White
        Me.RStMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RStMab.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.RStMab.Location = New System.Drawing.Point(154, 14)
        Me.RStMab.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.RStMab.MaxFixLength = 0
        Me.RStMab.MaxFloatLength = 0
        Me.RStMab.MaxLength = 4
        Me.RStMab.MaxValue = Nothing
        Me.RStMab.MinValue = Nothing
        Me.RStMab.MoveWithEnter = False
        Me.RStMab.Name = "RStMab"
        Me.RStMab.Size = New System.Drawing.Size(41, 21)
        Me.RStMab.TabIndex = 1
        '
        'RnmMab
        '
        Me.RnmMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RnmMab.BackColor = System.Drawing.Color.White
        Me.RnmMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RnmMab.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.RnmMab.Location = New System.Drawing.Point(154, 40)
        Me.RnmMab.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.RnmMab.MaxFixLength = 0
        Me.RnmMab.MaxFloatLength = 0
        Me.RnmMab.MaxLength = 4
        Me.RnmMab.MaxValue = Nothing
        Me.RnmMab.MinValue = Nothing
        Me.RnmMab.MoveWithEnter = False
        Me.RnmMab.Name = "RnmMab"
        Me.RnmMab.Size = New System.Drawing.Size(41, 21)
        Me.RnmMab.TabIndex = 3
        '
        'LnmMab
        '
        Me.LnmMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LnmMab.BackColor = System.Drawing.Color.White
        Me.LnmMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LnmMab.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.LnmMab.Location = New System.Drawing.Point(33, 40)
        Me.LnmMab.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.LnmMab.MaxFixLength = 0
        Me.LnmMab.MaxFloatLength = 0
        Me.LnmMab.MaxLength = 4
        Me.LnmMab.MaxValue = Nothing
        Me.LnmMab.MinValue = Nothing
        Me.LnmMab.MoveWithEnter = False
        Me.LnmMab.Name = "LnmMab"
        Me.LnmMab.Size = New System.Drawing.Size(41, 21)
        Me.LnmMab.TabIndex = 4
        '
        'txtMab
        '
        Me.txtMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMab.BackColor = System.Drawing.Color.White
        Me.txtMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtMab.Location = New System.Drawing.Point(279, 14)
        Me.txtMab.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab.MaxFixLength = 0
        Me.txtMab.MaxFloatLength = 0
        Me.txtMab.MaxLength = 15
        Me.txtMab.MaxValue = Nothing
        Me.txtMab.MinValue = Nothing
        Me.txtMab.MoveWithEnter = False
        Me.txtMab.Name = "txtMab"
        Me.txtMab.Size = New System.Drawing.Size(166, 21)
        Me.txtMab.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(77, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "ستون مبلغ:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(78, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "ستون مبلغ:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(199, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "سطر مبلغ:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(198, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "سطر مبلغ:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(447, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "مبلغ چك:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GrpResid
        '
        Me.GrpResid.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GrpResid.Controls.Add(Me.txtCheck)
        Me.GrpResid.Controls.Add(Me.btnCancelResid)
        Me.GrpResid.Controls.Add(Me.btnPintResid)
        Me.GrpResid.Controls.Add(Me.Label16)
        Me.GrpResid.Controls.Add(Me.txtHsb)
        Me.GrpResid.Controls.Add(Me.Label17)
        Me.GrpResid.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.GrpResid.Location = New System.Drawing.Point(172, 173)
        Me.GrpResid.Name = "GrpResid"
        Me.GrpResid.Size = New System.Drawing.Size(419, 103)
        Me.GrpResid.TabIndex = 0
        Me.GrpResid.TabStop = False
        Me.GrpResid.Text = "مشخصات رسید کالا"
        Me.GrpResid.Visible = False
        '
        'txtCheck
        '
        Me.txtCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCheck.FlatComboStyle = Component_Library.PopupComboBox.styles.style3
        Me.txtCheck.Location = New System.Drawing.Point(250, 30)
        Me.txtCheck.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCheck.MaxLength = 32767
        Me.txtCheck.MoveWithEnter = False
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.ReadOnly = False
        Me.txtCheck.Size = New System.Drawing.Size(96, 23)
        Me.txtCheck.TabIndex = 9
        Me.txtCheck.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btnCancelResid
        '
        Me.btnCancelResid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelResid.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancelResid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancelResid.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancelResid.Location = New System.Drawing.Point(210, 70)
        Me.btnCancelResid.MaskType = Component_Library.MaskButton.Type.No
        Me.btnCancelResid.Name = "btnCancelResid"
        Me.btnCancelResid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancelResid.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnCancelResid.Size = New System.Drawing.Size(93, 23)
        Me.btnCancelResid.TabIndex = 2
        Me.btnCancelResid.Text = "انصراف"
        Me.btnCancelResid.UseVisualStyleBackColor = False
        '
        'btnPintResid
        '
        Me.btnPintResid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPintResid.BackColor = System.Drawing.Color.MistyRose
        Me.btnPintResid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnPintResid.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnPintResid.Location = New System.Drawing.Point(312, 70)
        Me.btnPintResid.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnPintResid.Name = "btnPintResid"
        Me.btnPintResid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPintResid.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnPintResid.Size = New System.Drawing.Size(93, 23)
        Me.btnPintResid.TabIndex = 1
        Me.btnPintResid.Text = "پرينت"
        Me.btnPintResid.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(347, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "شماره چک:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHsb
        '
        Me.txtHsb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHsb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHsb.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtHsb.Location = New System.Drawing.Point(0, 28)
        Me.txtHsb.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtHsb.MaxFixLength = 0
        Me.txtHsb.MaxFloatLength = 0
        Me.txtHsb.MaxLength = 24
        Me.txtHsb.MaxValue = Nothing
        Me.txtHsb.MinValue = Nothing
        Me.txtHsb.MoveWithEnter = False
        Me.txtHsb.Name = "txtHsb"
        Me.txtHsb.Size = New System.Drawing.Size(162, 21)
        Me.txtHsb.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(165, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "شماره حساب:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtRBabt)
        Me.GroupBox2.Controls.Add(Me.txtLBabt)
        Me.GroupBox2.Controls.Add(Me.txtbabt)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Location = New System.Drawing.Point(172, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(515, 69)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(199, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "سـطـر بـابـت:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(78, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "ستـون بـابـت:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRBabt
        '
        Me.txtRBabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRBabt.BackColor = System.Drawing.Color.White
        Me.txtRBabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRBabt.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtRBabt.Location = New System.Drawing.Point(154, 40)
        Me.txtRBabt.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtRBabt.MaxFixLength = 0
        Me.txtRBabt.MaxFloatLength = 0
        Me.txtRBabt.MaxLength = 4
        Me.txtRBabt.MaxValue = Nothing
        Me.txtRBabt.MinValue = Nothing
        Me.txtRBabt.MoveWithEnter = False
        Me.txtRBabt.Name = "txtRBabt"
        Me.txtRBabt.Size = New System.Drawing.Size(41, 21)
        Me.txtRBabt.TabIndex = 1
        '
        'txtLBabt
        '
        Me.txtLBabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLBabt.BackColor = System.Drawing.Color.White
        Me.txtLBabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLBabt.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtLBabt.Location = New System.Drawing.Point(33, 40)
        Me.txtLBabt.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtLBabt.MaxFixLength = 0
        Me.txtLBabt.MaxFloatLength = 0
        Me.txtLBabt.MaxLength = 4
        Me.txtLBabt.MaxValue = Nothing
        Me.txtLBabt.MinValue = Nothing
        Me.txtLBabt.MoveWithEnter = False
        Me.txtLBabt.Name = "txtLBabt"
        Me.txtLBabt.Size = New System.Drawing.Size(41, 21)
        Me.txtLBabt.TabIndex = 2
        '
        'txtbabt
        '
        Me.txtbabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtbabt.BackColor = System.Drawing.Color.White
        Me.txtbabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbabt.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtbabt.Location = New System.Drawing.Point(33, 14)
        Me.txtbabt.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtbabt.MaxFixLength = 0
        Me.txtbabt.MaxFloatLength = 0
        Me.txtbabt.MaxLength = 100
        Me.txtbabt.MaxValue = Nothing
        Me.txtbabt.MinValue = Nothing
        Me.txtbabt.MoveWithEnter = False
        Me.txtbabt.Name = "txtbabt"
        Me.txtbabt.Size = New System.Drawing.Size(412, 21)
        Me.txtbabt.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(448, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "در وجه:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtRmDate)
        Me.GroupBox1.Controls.Add(Me.txtLmDate)
        Me.GroupBox1.Controls.Add(Me.lblLmDate)
        Me.GroupBox1.Controls.Add(Me.lblRmDate)
        Me.GroupBox1.Controls.Add(Me.chkDate)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.RDate)
        Me.GroupBox1.Controls.Add(Me.LDate)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(172, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(515, 66)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'txtRmDate
        '
        Me.txtRmDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRmDate.BackColor = System.Drawing.Color.White
        Me.txtRmDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRmDate.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtRmDate.Location = New System.Drawing.Point(154, 39)
        Me.txtRmDate.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtRmDate.MaxFixLength = 0
        Me.txtRmDate.MaxFloatLength = 0
        Me.txtRmDate.MaxLength = 4
        Me.txtRmDate.MaxValue = Nothing
        Me.txtRmDate.MinValue = Nothing
        Me.txtRmDate.MoveWithEnter = False
        Me.txtRmDate.Name = "txtRmDate"
        Me.txtRmDate.Size = New System.Drawing.Size(41, 21)
        Me.txtRmDate.TabIndex = 4
        '
        'txtLmDate
        '
        Me.txtLmDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLmDate.BackColor = System.Drawing.Color.White
        Me.txtLmDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLmDate.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtLmDate.Location = New System.Drawing.Point(33, 39)
        Me.txtLmDate.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtLmDate.MaxFixLength = 0
        Me.txtLmDate.MaxFloatLength = 0
        Me.txtLmDate.MaxLength = 4
        Me.txtLmDate.MaxValue = Nothing
        Me.txtLmDate.MinValue = Nothing
        Me.txtLmDate.MoveWithEnter = False
        Me.txtLmDate.Name = "txtLmDate"
        Me.txtLmDate.Size = New System.Drawing.Size(41, 21)
        Me.txtLmDate.TabIndex = 5
        '
        'lblLmDate
        '
        Me.lblLmDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLmDate.AutoSize = True
        Me.lblLmDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblLmDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLmDate.Location = New System.Drawing.Point(77, 42)
        Me.lblLmDate.Name = "lblLmDate"
        Me.lblLmDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLmDate.Size = New System.Drawing.Size(72, 14)
        Me.lblLmDate.TabIndex = 8
        Me.lblLmDate.Text = "ستـون تـاريخ:"
        Me.lblLmDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRmDate
        '
        Me.lblRmDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRmDate.AutoSize = True
        Me.lblRmDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblRmDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRmDate.Location = New System.Drawing.Point(197, 42)
        Me.lblRmDate.Name = "lblRmDate"
        Me.lblRmDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRmDate.Size = New System.Drawing.Size(71, 14)
        Me.lblRmDate.TabIndex = 5
        Me.lblRmDate.Text = "سطـر تـاريـخ:"
        Me.lblRmDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkDate
        '
        Me.chkDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDate.AutoSize = True
        Me.chkDate.Checked = True
        Me.chkDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDate.Location = New System.Drawing.Point(338, 43)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDate.Size = New System.Drawing.Size(108, 17)
        Me.chkDate.TabIndex = 3
        Me.chkDate.Text = "تاريخ چك به حروف"
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.style3
        Me.txtDate.Location = New System.Drawing.Point(347, 14)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDate.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(447, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "تاريخ چك:"
        '
        'RDate
        '
        Me.RDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RDate.BackColor = System.Drawing.Color.White
        Me.RDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RDate.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.RDate.Location = New System.Drawing.Point(154, 14)
        Me.RDate.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.RDate.MaxFixLength = 0
        Me.RDate.MaxFloatLength = 0
        Me.RDate.MaxLength = 4
        Me.RDate.MaxValue = Nothing
        Me.RDate.MinValue = Nothing
        Me.RDate.MoveWithEnter = False
        Me.RDate.Name = "RDate"
        Me.RDate.Size = New System.Drawing.Size(41, 21)
        Me.RDate.TabIndex = 1
        '
        'LDate
        '
        Me.LDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LDate.BackColor = System.Drawing.Color.White
        Me.LDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDate.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.LDate.Location = New System.Drawing.Point(33, 14)
        Me.LDate.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.LDate.MaxFixLength = 0
        Me.LDate.MaxFloatLength = 0
        Me.LDate.MaxLength = 4
        Me.LDate.MaxValue = Nothing
        Me.LDate.MinValue = Nothing
        Me.LDate.MoveWithEnter = False
        Me.LDate.Name = "LDate"
        Me.LDate.Size = New System.Drawing.Size(41, 21)
        Me.LDate.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(77, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(72, 14)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "ستـون تـاريخ:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(197, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(71, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "سطـر تـاريـخ:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chToman)
        Me.GroupBox3.Controls.Add(Me.chTram)
        Me.GroupBox3.Controls.Add(Me.chNeg)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(158, 115)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'chToman
        '
        Me.chToman.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chToman.AutoSize = True
        Me.chToman.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chToman.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chToman.Location = New System.Drawing.Point(63, 24)
        Me.chToman.Name = "chToman"
        Me.chToman.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chToman.Size = New System.Drawing.Size(80, 17)
        Me.chToman.TabIndex = 1
        Me.chToman.Text = "معادل تومان"
        '
        'chTram
        '
        Me.chTram.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chTram.AutoSize = True
        Me.chTram.Checked = True
        Me.chTram.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chTram.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chTram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chTram.Location = New System.Drawing.Point(48, 50)
        Me.chTram.Name = "chTram"
        Me.chTram.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chTram.Size = New System.Drawing.Size(95, 17)
        Me.chTram.TabIndex = 2
        Me.chTram.Text = "مبلغ داراي ترام"
        '
        'chNeg
        '
        Me.chNeg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chNeg.AutoSize = True
        Me.chNeg.Checked = True
        Me.chNeg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chNeg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chNeg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chNeg.Location = New System.Drawing.Point(70, 76)
        Me.chNeg.Name = "chNeg"
        Me.chNeg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chNeg.Size = New System.Drawing.Size(73, 17)
        Me.chNeg.TabIndex = 3
        Me.chNeg.Text = "نگاتيو مبلغ"
        '
        'chBackWirte
        '
        Me.chBackWirte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chBackWirte.AutoSize = True
        Me.chBackWirte.Checked = True
        Me.chBackWirte.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chBackWirte.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chBackWirte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chBackWirte.Location = New System.Drawing.Point(334, 17)
        Me.chBackWirte.Name = "chBackWirte"
        Me.chBackWirte.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chBackWirte.Size = New System.Drawing.Size(110, 17)
        Me.chBackWirte.TabIndex = 0
        Me.chBackWirte.Text = "فاقد پشت نويسي"
        '
        'btnResid
        '
        Me.btnResid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResid.BackColor = System.Drawing.Color.MistyRose
        Me.btnResid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnResid.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnResid.Location = New System.Drawing.Point(128, 295)
        Me.btnResid.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnResid.Name = "btnResid"
        Me.btnResid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnResid.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnResid.Size = New System.Drawing.Size(112, 23)
        Me.btnResid.TabIndex = 12
        Me.btnResid.Text = "رسید چک"
        Me.btnResid.UseVisualStyleBackColor = False
        '
        'pnlPrint
        '
        Me.pnlPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPrint.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPrint.Controls.Add(Me.lblEng)
        Me.pnlPrint.Controls.Add(Me.lblDateNum)
        Me.pnlPrint.Controls.Add(Me.lblDateStr)
        Me.pnlPrint.Controls.Add(Me.lblMabNum)
        Me.pnlPrint.Controls.Add(Me.lblBabat)
        Me.pnlPrint.Controls.Add(Me.lblMabStr)
        Me.pnlPrint.Controls.Add(Me.lblFaghed)
        Me.pnlPrint.Location = New System.Drawing.Point(0, 324)
        Me.pnlPrint.Name = "pnlPrint"
        Me.pnlPrint.Size = New System.Drawing.Size(696, 262)
        Me.pnlPrint.TabIndex = 0
        '
        'lblEng
        '
        Me.lblEng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEng.AutoSize = True
        Me.lblEng.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblEng.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblEng.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEng.ForeColor = System.Drawing.Color.Black
        Me.lblEng.Location = New System.Drawing.Point(274, 200)
        Me.lblEng.Name = "lblEng"
        Me.lblEng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEng.Size = New System.Drawing.Size(95, 19)
        Me.lblEng.TabIndex = 85
        Me.lblEng.Text = "مبلغ به انگیسی"
        '
        'lblDateNum
        '
        Me.lblDateNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDateNum.AutoSize = True
        Me.lblDateNum.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblDateNum.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblDateNum.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDateNum.ForeColor = System.Drawing.Color.Black
        Me.lblDateNum.Location = New System.Drawing.Point(481, 18)
        Me.lblDateNum.Name = "lblDateNum"
        Me.lblDateNum.Size = New System.Drawing.Size(115, 34)
        Me.lblDateNum.TabIndex = 84
        Me.lblDateNum.Text = "تاریخ چک به عدد"
        '
        'lblDateStr
        '
        Me.lblDateStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDateStr.AutoSize = True
        Me.lblDateStr.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblDateStr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblDateStr.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDateStr.ForeColor = System.Drawing.Color.Black
        Me.lblDateStr.Location = New System.Drawing.Point(431, 47)
        Me.lblDateStr.Name = "lblDateStr"
        Me.lblDateStr.Size = New System.Drawing.Size(131, 34)
        Me.lblDateStr.TabIndex = 83
        Me.lblDateStr.Text = "تاریخ چک به حروف"
        '
        'lblMabNum
        '
        Me.lblMabNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMabNum.AutoSize = True
        Me.lblMabNum.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblMabNum.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMabNum.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMabNum.ForeColor = System.Drawing.Color.Black
        Me.lblMabNum.Location = New System.Drawing.Point(190, 166)
        Me.lblMabNum.Name = "lblMabNum"
        Me.lblMabNum.Size = New System.Drawing.Size(106, 34)
        Me.lblMabNum.TabIndex = 82
        Me.lblMabNum.Text = "مبلغ چک به عدد"
        '
        'lblBabat
        '
        Me.lblBabat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBabat.AutoSize = True
        Me.lblBabat.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblBabat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblBabat.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblBabat.ForeColor = System.Drawing.Color.Black
        Me.lblBabat.Location = New System.Drawing.Point(565, 112)
        Me.lblBabat.Name = "lblBabat"
        Me.lblBabat.Size = New System.Drawing.Size(59, 34)
        Me.lblBabat.TabIndex = 79
        Me.lblBabat.Text = "در وجه"
        '
        'lblMabStr
        '
        Me.lblMabStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMabStr.AutoSize = True
        Me.lblMabStr.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblMabStr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMabStr.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMabStr.ForeColor = System.Drawing.Color.Black
        Me.lblMabStr.Location = New System.Drawing.Point(375, 81)
        Me.lblMabStr.Name = "lblMabStr"
        Me.lblMabStr.Size = New System.Drawing.Size(126, 34)
        Me.lblMabStr.TabIndex = 78
        Me.lblMabStr.Text = "مبلغ  چک به حروف"
        '
        'lblFaghed
        '
        Me.lblFaghed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFaghed.AutoSize = True
        Me.lblFaghed.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblFaghed.Font = New System.Drawing.Font("B Davat", 12.75!, System.Drawing.FontStyle.Bold)
        Me.lblFaghed.ForeColor = System.Drawing.Color.Black
        Me.lblFaghed.Location = New System.Drawing.Point(51, 226)
        Me.lblFaghed.Name = "lblFaghed"
        Me.lblFaghed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFaghed.Size = New System.Drawing.Size(108, 34)
        Me.lblFaghed.TabIndex = 5
        Me.lblFaghed.Text = "فاقد پشت نویسی"
        '
        'txtFont
        '
        Me.txtFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFont.BackColor = System.Drawing.Color.FloralWhite
        Me.txtFont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtFont.Font = New System.Drawing.Font("B Davat", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtFont.Location = New System.Drawing.Point(38, 37)
        Me.txtFont.Name = "txtFont"
        Me.txtFont.Size = New System.Drawing.Size(113, 22)
        Me.txtFont.TabIndex = 0
        Me.txtFont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.btnFont)
        Me.GroupBox4.Controls.Add(Me.txtFont)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(158, 66)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(121, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label26.Size = New System.Drawing.Size(28, 14)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "قلم:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnFont
        '
        Me.btnFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFont.BackColor = System.Drawing.Color.MistyRose
        Me.btnFont.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnFont.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnFont.Location = New System.Drawing.Point(12, 37)
        Me.btnFont.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnFont.Name = "btnFont"
        Me.btnFont.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnFont.SchemeColor = Component_Library.MaskButton.Scheme.Custom
        Me.btnFont.Size = New System.Drawing.Size(24, 22)
        Me.btnFont.TabIndex = 1
        Me.btnFont.Text = "..."
        Me.btnFont.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblRBackWirte)
        Me.GroupBox5.Controls.Add(Me.chBackWirte)
        Me.GroupBox5.Controls.Add(Me.lblLBackWirte)
        Me.GroupBox5.Controls.Add(Me.txtRBackWirte)
        Me.GroupBox5.Controls.Add(Me.txtLBackWirte)
        Me.GroupBox5.Location = New System.Drawing.Point(172, 246)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(515, 41)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        '
        'lblRBackWirte
        '
        Me.lblRBackWirte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRBackWirte.AutoSize = True
        Me.lblRBackWirte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRBackWirte.Location = New System.Drawing.Point(199, 17)
        Me.lblRBackWirte.Name = "lblRBackWirte"
        Me.lblRBackWirte.Size = New System.Drawing.Size(69, 13)
        Me.lblRBackWirte.TabIndex = 3
        Me.lblRBackWirte.Text = "سـطـر بـابـت:"
        Me.lblRBackWirte.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLBackWirte
        '
        Me.lblLBackWirte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLBackWirte.AutoSize = True
        Me.lblLBackWirte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLBackWirte.Location = New System.Drawing.Point(78, 17)
        Me.lblLBackWirte.Name = "lblLBackWirte"
        Me.lblLBackWirte.Size = New System.Drawing.Size(69, 13)
        Me.lblLBackWirte.TabIndex = 6
        Me.lblLBackWirte.Text = "ستـون بـابـت:"
        Me.lblLBackWirte.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRBackWirte
        '
        Me.txtRBackWirte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRBackWirte.BackColor = System.Drawing.Color.White
        Me.txtRBackWirte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRBackWirte.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtRBackWirte.Location = New System.Drawing.Point(154, 14)
        Me.txtRBackWirte.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtRBackWirte.MaxFixLength = 0
        Me.txtRBackWirte.MaxFloatLength = 0
        Me.txtRBackWirte.MaxLength = 4
        Me.txtRBackWirte.MaxValue = Nothing
        Me.txtRBackWirte.MinValue = Nothing
        Me.txtRBackWirte.MoveWithEnter = False
        Me.txtRBackWirte.Name = "txtRBackWirte"
        Me.txtRBackWirte.Size = New System.Drawing.Size(41, 21)
        Me.txtRBackWirte.TabIndex = 4
        '
        'txtLBackWirte
        '
        Me.txtLBackWirte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLBackWirte.BackColor = System.Drawing.Color.White
        Me.txtLBackWirte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLBackWirte.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtLBackWirte.Location = New System.Drawing.Point(33, 14)
        Me.txtLBackWirte.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtLBackWirte.MaxFixLength = 0
        Me.txtLBackWirte.MaxFloatLength = 0
        Me.txtLBackWirte.MaxLength = 4
        Me.txtLBackWirte.MaxValue = Nothing
        Me.txtLBackWirte.MinValue = Nothing
        Me.txtLBackWirte.MoveWithEnter = False
        Me.txtLBackWirte.Name = "txtLBackWirte"
        Me.txtLBackWirte.Size = New System.Drawing.Size(41, 21)
        Me.txtLBackWirte.TabIndex = 5
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.GroupBox4)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.GroupBox6)
        Me.pnlMain.Controls.Add(Me.GroupBox7)
        Me.pnlMain.Controls.Add(Me.txtHeight)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtWidth)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtCode)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.btnResid)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.btnSave)
        Me.pnlMain.Controls.Add(Me.grp)
        Me.pnlMain.Controls.Add(Me.btnCancel)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.btnPrint)
        Me.pnlMain.Controls.Add(Me.GroupBox5)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(697, 321)
        Me.pnlMain.TabIndex = 12
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkRight)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 202)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(158, 38)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        '
        'chkRight
        '
        Me.chkRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRight.AutoSize = True
        Me.chkRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chkRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRight.Location = New System.Drawing.Point(26, 15)
        Me.chkRight.Name = "chkRight"
        Me.chkRight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRight.Size = New System.Drawing.Size(117, 17)
        Me.chkRight.TabIndex = 4
        Me.chkRight.Text = "شروع چاپ از راست"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 237)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(158, 50)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Brown
        Me.Label19.Location = New System.Drawing.Point(7, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(151, 30)
        Me.Label19.TabIndex = 13
        Me.Label19.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Text = "کلیه مختصات ها (سطر و ستون ) به میلیمتر می باشد."
        '
        'txtHeight
        '
        Me.txtHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeight.BackColor = System.Drawing.Color.White
        Me.txtHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeight.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtHeight.Location = New System.Drawing.Point(13, 7)
        Me.txtHeight.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtHeight.MaxFixLength = 0
        Me.txtHeight.MaxFloatLength = 0
        Me.txtHeight.MaxLength = 3
        Me.txtHeight.MaxValue = Nothing
        Me.txtHeight.MinValue = Nothing
        Me.txtHeight.MoveWithEnter = False
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(30, 21)
        Me.txtHeight.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(46, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 14
        Me.Label3.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Text = "طول چک:"
        '
        'txtWidth
        '
        Me.txtWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWidth.BackColor = System.Drawing.Color.White
        Me.txtWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWidth.FlatComboStyle = Component_Library.MaskTextBox.styles.style3
        Me.txtWidth.Location = New System.Drawing.Point(107, 7)
        Me.txtWidth.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtWidth.MaxFixLength = 0
        Me.txtWidth.MaxFloatLength = 0
        Me.txtWidth.MaxLength = 3
        Me.txtWidth.MaxValue = Nothing
        Me.txtWidth.MinValue = Nothing
        Me.txtWidth.MoveWithEnter = False
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(30, 21)
        Me.txtWidth.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(139, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(61, 14)
        Me.Label1.TabIndex = 12
        Me.Label1.Tag = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Text = "عرض چک:"
        '
        'sysPrintCheck
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(697, 589)
        Me.Controls.Add(Me.GrpResid)
        Me.Controls.Add(Me.pnlPrint)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysPrintCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پرينت چك"
        Me.grp.ResumeLayout(False)
        Me.grp.PerformLayout()
        Me.GrpResid.ResumeLayout(False)
        Me.GrpResid.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlPrint.ResumeLayout(False)
        Me.pnlPrint.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
