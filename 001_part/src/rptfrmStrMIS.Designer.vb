Partial Class rptfrmStrMIS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblKala = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.Grp1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.lblGrpF = New System.Windows.Forms.Label
        Me.lblGrpT = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Grp3 = New System.Windows.Forms.GroupBox
        Me.Grp4 = New System.Windows.Forms.GroupBox
        Me.txtMoshtari = New System.Windows.Forms.Label
        Me.cmbMoshtari = New Component_Library.PopupComboBox
        Me.lblMoshtari = New System.Windows.Forms.Label
        Me.lblMande = New System.Windows.Forms.Label
        Me.txtMande = New Component_Library.MaskTextBox
        Me.Grp7 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Grp2 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromKala = New System.Windows.Forms.Label
        Me.txtFromKala = New Component_Library.PopupComboBox
        Me.lblF = New System.Windows.Forms.Label
        Me.lblT = New System.Windows.Forms.Label
        Me.txtTitleToKala = New System.Windows.Forms.Label
        Me.txtToKala = New Component_Library.PopupComboBox
        Me.Grp5 = New System.Windows.Forms.GroupBox
        Me.rdb2 = New System.Windows.Forms.RadioButton
        Me.rdb3 = New System.Windows.Forms.RadioButton
        Me.rdb1 = New System.Windows.Forms.RadioButton
        Me.Grp6 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtForoshande = New Component_Library.MaskTextBox
        Me.Grp8 = New System.Windows.Forms.GroupBox
        Me.cmbDaftar2 = New Component_Library.CustomComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtYear2 = New Component_Library.CustomComboBox
        Me.cmbDaftar1 = New Component_Library.CustomComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtYear1 = New Component_Library.CustomComboBox
        Me.grpMonth = New System.Windows.Forms.GroupBox
        Me.rdbMiladi = New System.Windows.Forms.RadioButton
        Me.rdbGhamari = New System.Windows.Forms.RadioButton
        Me.rdbShamsi = New System.Windows.Forms.RadioButton
        Me.chkMande = New System.Windows.Forms.CheckBox
        Me.Grp1.SuspendLayout()
        Me.Grp3.SuspendLayout()
        Me.Grp4.SuspendLayout()
        Me.Grp7.SuspendLayout()
        Me.Grp2.SuspendLayout()
        Me.Grp5.SuspendLayout()
        Me.Grp6.SuspendLayout()
        Me.Grp8.SuspendLayout()
        Me.grpMonth.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblKala
        '
        Me.lblKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKala.AutoSize = True
        Me.lblKala.ForeColor = System.Drawing.Color.Black
        Me.lblKala.Location = New System.Drawing.Point(193, 23)
        Me.lblKala.Name = "lblKala"
        Me.lblKala.Size = New System.Drawing.Size(28, 13)
        Me.lblKala.TabIndex = 13
        Me.lblKala.Text = "انبار:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(8, 206)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(77, 22)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(89, 206)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(77, 22)
        Me.btnReport.TabIndex = 5
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Grp1
        '
        Me.Grp1.Controls.Add(Me.txtTitleFromGrp)
        Me.Grp1.Controls.Add(Me.txtFromGrp)
        Me.Grp1.Controls.Add(Me.lblGrpF)
        Me.Grp1.Controls.Add(Me.lblGrpT)
        Me.Grp1.Controls.Add(Me.txtTitleToGrp)
        Me.Grp1.Controls.Add(Me.txtToGrp)
        Me.Grp1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp1.Location = New System.Drawing.Point(260, 7)
        Me.Grp1.Name = "Grp1"
        Me.Grp1.Size = New System.Drawing.Size(239, 86)
        Me.Grp1.TabIndex = 0
        Me.Grp1.TabStop = False
        Me.Grp1.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(6, 25)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(136, 24)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'lblGrpF
        '
        Me.lblGrpF.AutoSize = True
        Me.lblGrpF.ForeColor = System.Drawing.Color.Black
        Me.lblGrpF.Location = New System.Drawing.Point(192, 27)
        Me.lblGrpF.Name = "lblGrpF"
        Me.lblGrpF.Size = New System.Drawing.Size(41, 13)
        Me.lblGrpF.TabIndex = 11
        Me.lblGrpF.Text = "از گروه:"
        '
        'lblGrpT
        '
        Me.lblGrpT.AutoSize = True
        Me.lblGrpT.ForeColor = System.Drawing.Color.Black
        Me.lblGrpT.Location = New System.Drawing.Point(192, 57)
        Me.lblGrpT.Name = "lblGrpT"
        Me.lblGrpT.Size = New System.Drawing.Size(17, 13)
        Me.lblGrpT.TabIndex = 12
        Me.lblGrpT.Text = "تا:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(6, 54)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'txtToGrp
        '
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(136, 53)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtAnbar
        '
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(6, 20)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(128, 21)
        Me.txtAnbar.TabIndex = 57
        '
        'cmbAnbar
        '
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.cmbAnbar.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAnbar.Location = New System.Drawing.Point(136, 19)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAnbar.Size = New System.Drawing.Size(54, 23)
        Me.cmbAnbar.TabIndex = 58
        '
        'Grp3
        '
        Me.Grp3.Controls.Add(Me.txtAnbar)
        Me.Grp3.Controls.Add(Me.cmbAnbar)
        Me.Grp3.Controls.Add(Me.lblKala)
        Me.Grp3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp3.Location = New System.Drawing.Point(8, 7)
        Me.Grp3.Name = "Grp3"
        Me.Grp3.Size = New System.Drawing.Size(244, 47)
        Me.Grp3.TabIndex = 2
        Me.Grp3.TabStop = False
        Me.Grp3.Text = "انتخاب انبار"
        '
        'Grp4
        '
        Me.Grp4.Controls.Add(Me.txtMoshtari)
        Me.Grp4.Controls.Add(Me.cmbMoshtari)
        Me.Grp4.Controls.Add(Me.lblMoshtari)
        Me.Grp4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp4.Location = New System.Drawing.Point(8, 54)
        Me.Grp4.Name = "Grp4"
        Me.Grp4.Size = New System.Drawing.Size(244, 47)
        Me.Grp4.TabIndex = 3
        Me.Grp4.TabStop = False
        Me.Grp4.Text = "انتخاب وزیتور"
        '
        'txtMoshtari
        '
        Me.txtMoshtari.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtari.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtari.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtari.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtari.Location = New System.Drawing.Point(6, 20)
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari.Size = New System.Drawing.Size(128, 21)
        Me.txtMoshtari.TabIndex = 57
        '
        'cmbMoshtari
        '
        Me.cmbMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.cmbMoshtari.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbMoshtari.Location = New System.Drawing.Point(136, 19)
        Me.cmbMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMoshtari.MaxLength = 6
        Me.cmbMoshtari.MoveWithEnter = False
        Me.cmbMoshtari.Name = "cmbMoshtari"
        Me.cmbMoshtari.ReadOnly = False
        Me.cmbMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMoshtari.Size = New System.Drawing.Size(54, 23)
        Me.cmbMoshtari.TabIndex = 58
        '
        'lblMoshtari
        '
        Me.lblMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMoshtari.AutoSize = True
        Me.lblMoshtari.ForeColor = System.Drawing.Color.Black
        Me.lblMoshtari.Location = New System.Drawing.Point(192, 23)
        Me.lblMoshtari.Name = "lblMoshtari"
        Me.lblMoshtari.Size = New System.Drawing.Size(42, 13)
        Me.lblMoshtari.TabIndex = 13
        Me.lblMoshtari.Text = "وزیتور : "
        '
        'lblMande
        '
        Me.lblMande.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMande.AutoSize = True
        Me.lblMande.ForeColor = System.Drawing.Color.Black
        Me.lblMande.Location = New System.Drawing.Point(370, 185)
        Me.lblMande.Name = "lblMande"
        Me.lblMande.Size = New System.Drawing.Size(125, 13)
        Me.lblMande.TabIndex = 60
        Me.lblMande.Text = "درصد سقف مانده حساب:"
        Me.lblMande.Visible = False
        '
        'txtMande
        '
        Me.txtMande.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMande.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMande.FlatComboStyle = Component_Library.MaskTextBox.styles.XP
        Me.txtMande.Location = New System.Drawing.Point(260, 185)
        Me.txtMande.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMande.MaxFixLength = 0
        Me.txtMande.MaxFloatLength = 0
        Me.txtMande.MaxLength = 3
        Me.txtMande.MaxValue = "100"
        Me.txtMande.MinValue = ""
        Me.txtMande.MoveWithEnter = False
        Me.txtMande.Name = "txtMande"
        Me.txtMande.Size = New System.Drawing.Size(104, 21)
        Me.txtMande.TabIndex = 59
        Me.txtMande.Visible = False
        '
        'Grp7
        '
        Me.Grp7.Controls.Add(Me.txtDateFrom)
        Me.Grp7.Controls.Add(Me.Label2)
        Me.Grp7.Controls.Add(Me.txtDateTo)
        Me.Grp7.Controls.Add(Me.Label5)
        Me.Grp7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp7.Location = New System.Drawing.Point(8, 128)
        Me.Grp7.Name = "Grp7"
        Me.Grp7.Size = New System.Drawing.Size(245, 53)
        Me.Grp7.TabIndex = 4
        Me.Grp7.TabStop = False
        Me.Grp7.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtDateFrom.Location = New System.Drawing.Point(110, 22)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(191, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtDateTo.Location = New System.Drawing.Point(-2, 22)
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
        Me.Label5.Location = New System.Drawing.Point(85, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا:"
        '
        'Grp2
        '
        Me.Grp2.Controls.Add(Me.txtTitleFromKala)
        Me.Grp2.Controls.Add(Me.txtFromKala)
        Me.Grp2.Controls.Add(Me.lblF)
        Me.Grp2.Controls.Add(Me.lblT)
        Me.Grp2.Controls.Add(Me.txtTitleToKala)
        Me.Grp2.Controls.Add(Me.txtToKala)
        Me.Grp2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp2.Location = New System.Drawing.Point(260, 97)
        Me.Grp2.Name = "Grp2"
        Me.Grp2.Size = New System.Drawing.Size(239, 85)
        Me.Grp2.TabIndex = 1
        Me.Grp2.TabStop = False
        Me.Grp2.Text = "محدوده كالا"
        '
        'txtTitleFromKala
        '
        Me.txtTitleFromKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromKala.Location = New System.Drawing.Point(6, 24)
        Me.txtTitleFromKala.Name = "txtTitleFromKala"
        Me.txtTitleFromKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromKala.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleFromKala.TabIndex = 57
        '
        'txtFromKala
        '
        Me.txtFromKala.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtFromKala.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromKala.Location = New System.Drawing.Point(136, 23)
        Me.txtFromKala.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromKala.MaxLength = 7
        Me.txtFromKala.MoveWithEnter = False
        Me.txtFromKala.Name = "txtFromKala"
        Me.txtFromKala.ReadOnly = False
        Me.txtFromKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromKala.Size = New System.Drawing.Size(54, 23)
        Me.txtFromKala.TabIndex = 0
        '
        'lblF
        '
        Me.lblF.AutoSize = True
        Me.lblF.ForeColor = System.Drawing.Color.Black
        Me.lblF.Location = New System.Drawing.Point(192, 26)
        Me.lblF.Name = "lblF"
        Me.lblF.Size = New System.Drawing.Size(36, 13)
        Me.lblF.TabIndex = 11
        Me.lblF.Text = "از کالا:"
        '
        'lblT
        '
        Me.lblT.AutoSize = True
        Me.lblT.ForeColor = System.Drawing.Color.Black
        Me.lblT.Location = New System.Drawing.Point(192, 56)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(17, 13)
        Me.lblT.TabIndex = 12
        Me.lblT.Text = "تا:"
        '
        'txtTitleToKala
        '
        Me.txtTitleToKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToKala.Location = New System.Drawing.Point(6, 53)
        Me.txtTitleToKala.Name = "txtTitleToKala"
        Me.txtTitleToKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToKala.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleToKala.TabIndex = 56
        '
        'txtToKala
        '
        Me.txtToKala.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtToKala.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToKala.Location = New System.Drawing.Point(136, 52)
        Me.txtToKala.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToKala.MaxLength = 7
        Me.txtToKala.MoveWithEnter = False
        Me.txtToKala.Name = "txtToKala"
        Me.txtToKala.ReadOnly = False
        Me.txtToKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToKala.Size = New System.Drawing.Size(54, 23)
        Me.txtToKala.TabIndex = 1
        '
        'Grp5
        '
        Me.Grp5.Controls.Add(Me.rdb2)
        Me.Grp5.Controls.Add(Me.rdb3)
        Me.Grp5.Controls.Add(Me.rdb1)
        Me.Grp5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp5.Location = New System.Drawing.Point(8, 54)
        Me.Grp5.Name = "Grp5"
        Me.Grp5.Size = New System.Drawing.Size(244, 47)
        Me.Grp5.TabIndex = 3
        Me.Grp5.TabStop = False
        Me.Grp5.Text = "ترتیب"
        Me.Grp5.Visible = False
        '
        'rdb2
        '
        Me.rdb2.AutoSize = True
        Me.rdb2.ForeColor = System.Drawing.Color.Black
        Me.rdb2.Location = New System.Drawing.Point(99, 19)
        Me.rdb2.Name = "rdb2"
        Me.rdb2.Size = New System.Drawing.Size(56, 17)
        Me.rdb2.TabIndex = 1
        Me.rdb2.Text = "نام کالا"
        Me.rdb2.UseVisualStyleBackColor = True
        '
        'rdb3
        '
        Me.rdb3.AutoSize = True
        Me.rdb3.ForeColor = System.Drawing.Color.Black
        Me.rdb3.Location = New System.Drawing.Point(12, 19)
        Me.rdb3.Name = "rdb3"
        Me.rdb3.Size = New System.Drawing.Size(79, 17)
        Me.rdb3.TabIndex = 2
        Me.rdb3.Text = "تعداد فروش"
        Me.rdb3.UseVisualStyleBackColor = True
        '
        'rdb1
        '
        Me.rdb1.AutoSize = True
        Me.rdb1.Checked = True
        Me.rdb1.ForeColor = System.Drawing.Color.Black
        Me.rdb1.Location = New System.Drawing.Point(176, 19)
        Me.rdb1.Name = "rdb1"
        Me.rdb1.Size = New System.Drawing.Size(54, 17)
        Me.rdb1.TabIndex = 0
        Me.rdb1.TabStop = True
        Me.rdb1.Text = "کد کالا"
        Me.rdb1.UseVisualStyleBackColor = True
        '
        'Grp6
        '
        Me.Grp6.Controls.Add(Me.Label1)
        Me.Grp6.Controls.Add(Me.txtForoshande)
        Me.Grp6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp6.Location = New System.Drawing.Point(8, 7)
        Me.Grp6.Name = "Grp6"
        Me.Grp6.Size = New System.Drawing.Size(244, 47)
        Me.Grp6.TabIndex = 7
        Me.Grp6.TabStop = False
        Me.Grp6.Text = "ترتیب"
        Me.Grp6.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(183, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "فروشنده:"
        '
        'txtForoshande
        '
        Me.txtForoshande.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtForoshande.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshande.FlatComboStyle = Component_Library.MaskTextBox.styles.XP
        Me.txtForoshande.Location = New System.Drawing.Point(11, 18)
        Me.txtForoshande.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtForoshande.MaxFixLength = 0
        Me.txtForoshande.MaxFloatLength = 0
        Me.txtForoshande.MaxLength = 50
        Me.txtForoshande.MaxValue = ""
        Me.txtForoshande.MinValue = ""
        Me.txtForoshande.MoveWithEnter = False
        Me.txtForoshande.Name = "txtForoshande"
        Me.txtForoshande.Size = New System.Drawing.Size(169, 21)
        Me.txtForoshande.TabIndex = 60
        '
        'Grp8
        '
        Me.Grp8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grp8.Controls.Add(Me.cmbDaftar2)
        Me.Grp8.Controls.Add(Me.Label4)
        Me.Grp8.Controls.Add(Me.txtYear2)
        Me.Grp8.Controls.Add(Me.cmbDaftar1)
        Me.Grp8.Controls.Add(Me.Label6)
        Me.Grp8.Controls.Add(Me.txtYear1)
        Me.Grp8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grp8.Location = New System.Drawing.Point(8, 55)
        Me.Grp8.Name = "Grp8"
        Me.Grp8.Size = New System.Drawing.Size(246, 100)
        Me.Grp8.TabIndex = 8
        Me.Grp8.TabStop = False
        Me.Grp8.Text = "انتخاب سال مالی"
        Me.Grp8.Visible = False
        '
        'cmbDaftar2
        '
        Me.cmbDaftar2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaftar2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaftar2.FlatComboStyle = Component_Library.CustomComboBox.styles.Style3
        Me.cmbDaftar2.Location = New System.Drawing.Point(53, 57)
        Me.cmbDaftar2.Name = "cmbDaftar2"
        Me.cmbDaftar2.Size = New System.Drawing.Size(149, 21)
        Me.cmbDaftar2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(205, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "با دفتر:"
        '
        'txtYear2
        '
        Me.txtYear2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtYear2.FlatComboStyle = Component_Library.CustomComboBox.styles.Style3
        Me.txtYear2.Location = New System.Drawing.Point(7, 57)
        Me.txtYear2.Name = "txtYear2"
        Me.txtYear2.Size = New System.Drawing.Size(43, 21)
        Me.txtYear2.TabIndex = 3
        '
        'cmbDaftar1
        '
        Me.cmbDaftar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaftar1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaftar1.FlatComboStyle = Component_Library.CustomComboBox.styles.Style3
        Me.cmbDaftar1.Location = New System.Drawing.Point(53, 28)
        Me.cmbDaftar1.Name = "cmbDaftar1"
        Me.cmbDaftar1.Size = New System.Drawing.Size(149, 21)
        Me.cmbDaftar1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(205, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "دفتر:"
        '
        'txtYear1
        '
        Me.txtYear1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtYear1.FlatComboStyle = Component_Library.CustomComboBox.styles.Style3
        Me.txtYear1.Location = New System.Drawing.Point(7, 28)
        Me.txtYear1.Name = "txtYear1"
        Me.txtYear1.Size = New System.Drawing.Size(43, 21)
        Me.txtYear1.TabIndex = 1
        '
        'grpMonth
        '
        Me.grpMonth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMonth.Controls.Add(Me.rdbMiladi)
        Me.grpMonth.Controls.Add(Me.rdbGhamari)
        Me.grpMonth.Controls.Add(Me.rdbShamsi)
        Me.grpMonth.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpMonth.Location = New System.Drawing.Point(8, 54)
        Me.grpMonth.Name = "grpMonth"
        Me.grpMonth.Size = New System.Drawing.Size(244, 47)
        Me.grpMonth.TabIndex = 3
        Me.grpMonth.TabStop = False
        Me.grpMonth.Text = "نمايش ماه به"
        Me.grpMonth.Visible = False
        '
        'rdbMiladi
        '
        Me.rdbMiladi.AutoSize = True
        Me.rdbMiladi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbMiladi.Location = New System.Drawing.Point(88, 21)
        Me.rdbMiladi.Name = "rdbMiladi"
        Me.rdbMiladi.Size = New System.Drawing.Size(58, 17)
        Me.rdbMiladi.TabIndex = 16
        Me.rdbMiladi.Text = "ميلادی"
        Me.rdbMiladi.UseVisualStyleBackColor = True
        '
        'rdbGhamari
        '
        Me.rdbGhamari.AutoSize = True
        Me.rdbGhamari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGhamari.Location = New System.Drawing.Point(19, 21)
        Me.rdbGhamari.Name = "rdbGhamari"
        Me.rdbGhamari.Size = New System.Drawing.Size(44, 17)
        Me.rdbGhamari.TabIndex = 15
        Me.rdbGhamari.Text = "دری"
        Me.rdbGhamari.UseVisualStyleBackColor = True
        '
        'rdbShamsi
        '
        Me.rdbShamsi.AutoSize = True
        Me.rdbShamsi.Checked = True
        Me.rdbShamsi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbShamsi.Location = New System.Drawing.Point(161, 21)
        Me.rdbShamsi.Name = "rdbShamsi"
        Me.rdbShamsi.Size = New System.Drawing.Size(66, 17)
        Me.rdbShamsi.TabIndex = 14
        Me.rdbShamsi.TabStop = True
        Me.rdbShamsi.Text = "شمسی"
        Me.rdbShamsi.UseVisualStyleBackColor = True
        '
        'chkMande
        '
        Me.chkMande.AutoSize = True
        Me.chkMande.Location = New System.Drawing.Point(374, 210)
        Me.chkMande.Name = "chkMande"
        Me.chkMande.Size = New System.Drawing.Size(111, 17)
        Me.chkMande.TabIndex = 61
        Me.chkMande.Text = "مانده بزرگتر از صفر"
        Me.chkMande.UseVisualStyleBackColor = True
        Me.chkMande.Visible = False
        '
        'rptfrmStrMIS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(507, 240)
        Me.Controls.Add(Me.chkMande)
        Me.Controls.Add(Me.txtMande)
        Me.Controls.Add(Me.lblMande)
        Me.Controls.Add(Me.Grp7)
        Me.Controls.Add(Me.Grp4)
        Me.Controls.Add(Me.Grp3)
        Me.Controls.Add(Me.Grp1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.Grp6)
        Me.Controls.Add(Me.Grp5)
        Me.Controls.Add(Me.Grp8)
        Me.Controls.Add(Me.grpMonth)
        Me.Controls.Add(Me.Grp2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrMIS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Grp1.ResumeLayout(False)
        Me.Grp1.PerformLayout()
        Me.Grp3.ResumeLayout(False)
        Me.Grp3.PerformLayout()
        Me.Grp4.ResumeLayout(False)
        Me.Grp4.PerformLayout()
        Me.Grp7.ResumeLayout(False)
        Me.Grp7.PerformLayout()
        Me.Grp2.ResumeLayout(False)
        Me.Grp2.PerformLayout()
        Me.Grp5.ResumeLayout(False)
        Me.Grp5.PerformLayout()
        Me.Grp6.ResumeLayout(False)
        Me.Grp6.PerformLayout()
        Me.Grp8.ResumeLayout(False)
        Me.Grp8.PerformLayout()
        Me.grpMonth.ResumeLayout(False)
        Me.grpMonth.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
