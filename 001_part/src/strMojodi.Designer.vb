Partial Class strMojodi
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tabpage = New System.Windows.Forms.TabControl
        Me.tpKalaList = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSearch = New Component_Library.MaskButton
        Me.cmbSearch = New Component_Library.CustomComboBox
        Me.txtSearch = New Component_Library.MaskTextBox
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.lblArzesh = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txttp1NameGrp = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbtp1GrpKala = New Component_Library.PopupComboBox
        Me.grdMojodi = New Component_Library.DataGridControl
        Me.dvMojodi = New System.Data.DataView
        Me.DGrdTbSt = New Component_Library.DataGridTableStyleControl
        Me.ColAnbar = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVahed = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMoj = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColForoshM = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColSefarsh = New Component_Library.DataGridRowSelectedColumnControl
        Me.DGrdTbst2 = New Component_Library.DataGridTableStyleControl
        Me.ColAnbar2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColCode2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColName2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColVahedKoli = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColmojKoli = New Component_Library.DataGridRowSelectedColumnControl
        Me.colvahed2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.Colmoj2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColArzesh = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColSefaresh = New Component_Library.DataGridRowSelectedColumnControl
        Me.txttp1NameAnbar = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbtp1Anbar = New Component_Library.PopupComboBox
        Me.tpKalaInfo = New System.Windows.Forms.TabPage
        Me.grpInf = New System.Windows.Forms.GroupBox
        Me.pnlArz = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtArz = New System.Windows.Forms.Label
        Me.lblArzSymbol = New System.Windows.Forms.Label
        Me.txtArzArzesh = New Component_Library.MaskTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbtp2Anbar = New Component_Library.PopupComboBox
        Me.txttp2NameAnbar = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCode = New Component_Library.PopupComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtArzesh = New Component_Library.MaskTextBox
        Me.txtSefaresh = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblvahed = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMoj = New Component_Library.MaskTextBox
        Me.pnlVahed2 = New System.Windows.Forms.Panel
        Me.txtMojKoli = New Component_Library.MaskTextBox
        Me.txtZarib = New System.Windows.Forms.Label
        Me.lblMojkoli = New System.Windows.Forms.Label
        Me.txtVahedKoli = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.grpKindHsb = New System.Windows.Forms.GroupBox
        Me.txtMax = New Component_Library.MaskTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtAdress = New Component_Library.MaskTextBox
        Me.txtMin = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnNew = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.tabpage.SuspendLayout()
        Me.tpKalaList.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdMojodi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvMojodi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKalaInfo.SuspendLayout()
        Me.grpInf.SuspendLayout()
        Me.pnlArz.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlVahed2.SuspendLayout()
        Me.grpKindHsb.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpKalaList)
        Me.tabpage.Controls.Add(Me.tpKalaInfo)
        Me.tabpage.Location = New System.Drawing.Point(8, 12)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(623, 383)
        Me.tabpage.TabIndex = 0
        '
        'tpKalaList
        '
        Me.tpKalaList.BackColor = System.Drawing.SystemColors.Control
        Me.tpKalaList.Controls.Add(Me.GroupBox1)
        Me.tpKalaList.Controls.Add(Me.lblArzesh)
        Me.tpKalaList.Controls.Add(Me.lblNum)
        Me.tpKalaList.Controls.Add(Me.Label8)
        Me.tpKalaList.Controls.Add(Me.Label12)
        Me.tpKalaList.Controls.Add(Me.Label15)
        Me.tpKalaList.Controls.Add(Me.txttp1NameGrp)
        Me.tpKalaList.Controls.Add(Me.Label4)
        Me.tpKalaList.Controls.Add(Me.cmbtp1GrpKala)
        Me.tpKalaList.Controls.Add(Me.grdMojodi)
        Me.tpKalaList.Controls.Add(Me.txttp1NameAnbar)
        Me.tpKalaList.Controls.Add(Me.Label1)
        Me.tpKalaList.Controls.Add(Me.cmbtp1Anbar)
        Me.tpKalaList.ForeColor = System.Drawing.Color.Black
        Me.tpKalaList.Location = New System.Drawing.Point(4, 22)
        Me.tpKalaList.Name = "tpKalaList"
        Me.tpKalaList.Size = New System.Drawing.Size(615, 357)
        Me.tpKalaList.TabIndex = 0
        Me.tpKalaList.Text = "انتخاب كالا"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.cmbSearch)
        Me.GroupBox1.Controls.Add(Me.txtSearch)
        Me.GroupBox1.Controls.Add(Me.chkInText)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 294)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(604, 55)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "جستجو"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSearch.Location = New System.Drawing.Point(156, 23)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.None
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnSearch.Size = New System.Drawing.Size(84, 24)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FlatComboStyle = Component_Library.CustomComboBox.styles.HighLight
        Me.cmbSearch.FormattingEnabled = True
        Me.cmbSearch.Items.AddRange(New Object() {"کد کالا", "نام کالا ", "مشخصات فنی"})
        Me.cmbSearch.Location = New System.Drawing.Point(443, 24)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(141, 21)
        Me.cmbSearch.TabIndex = 38
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtSearch.Location = New System.Drawing.Point(246, 24)
        Me.txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSearch.MaxFixLength = 0
        Me.txtSearch.MaxFloatLength = 0
        Me.txtSearch.MaxValue = Nothing
        Me.txtSearch.MinValue = Nothing
        Me.txtSearch.MoveWithEnter = False
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(193, 21)
        Me.txtSearch.TabIndex = 39
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.BackColor = System.Drawing.Color.Transparent
        Me.chkInText.ForeColor = System.Drawing.Color.Green
        Me.chkInText.Location = New System.Drawing.Point(40, 28)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(108, 17)
        Me.chkInText.TabIndex = 41
        Me.chkInText.Text = "جستجو داخل متن"
        Me.chkInText.UseVisualStyleBackColor = False
        '
        'lblArzesh
        '
        Me.lblArzesh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblArzesh.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblArzesh.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArzesh.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblArzesh.Location = New System.Drawing.Point(18, 272)
        Me.lblArzesh.Name = "lblArzesh"
        Me.lblArzesh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblArzesh.Size = New System.Drawing.Size(179, 17)
        Me.lblArzesh.TabIndex = 37
        Me.lblArzesh.Text = "0"
        '
        'lblNum
        '
        Me.lblNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblNum.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblNum.Location = New System.Drawing.Point(336, 274)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNum.Size = New System.Drawing.Size(115, 17)
        Me.lblNum.TabIndex = 36
        Me.lblNum.Text = "0"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(201, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "ارزش موجودي انبار : "
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(450, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 18)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "تعداد اقلام : "
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(8, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(604, 25)
        Me.Label15.TabIndex = 33
        '
        'txttp1NameGrp
        '
        Me.txttp1NameGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttp1NameGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txttp1NameGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txttp1NameGrp.ForeColor = System.Drawing.Color.Teal
        Me.txttp1NameGrp.Location = New System.Drawing.Point(296, 8)
        Me.txttp1NameGrp.Name = "txttp1NameGrp"
        Me.txttp1NameGrp.Size = New System.Drawing.Size(176, 20)
        Me.txttp1NameGrp.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(542, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "گروه كالا:"
        '
        'cmbtp1GrpKala
        '
        Me.cmbtp1GrpKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp1GrpKala.FlatComboStyle = Component_Library.PopupComboBox.styles.HighLight
        Me.cmbtp1GrpKala.Location = New System.Drawing.Point(475, 7)
        Me.cmbtp1GrpKala.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbtp1GrpKala.MaxLength = 3
        Me.cmbtp1GrpKala.MoveWithEnter = False
        Me.cmbtp1GrpKala.Name = "cmbtp1GrpKala"
        Me.cmbtp1GrpKala.ReadOnly = False
        Me.cmbtp1GrpKala.Size = New System.Drawing.Size(64, 23)
        Me.cmbtp1GrpKala.TabIndex = 0
        '
        'grdMojodi
        '
        Me.grdMojodi.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grdMojodi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdMojodi.BackColor = System.Drawing.Color.Honeydew
        Me.grdMojodi.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdMojodi.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdMojodi.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdMojodi.CaptionText = "تعيين موجودي كالا"
        Me.grdMojodi.ColumnResize = -1
        Me.grdMojodi.DataMember = ""
        Me.grdMojodi.DataSource = Me.dvMojodi
        Me.grdMojodi.FlatMode = True
        Me.grdMojodi.ForeColor = System.Drawing.Color.DarkGreen
        Me.grdMojodi.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdMojodi.HeaderBackColor = System.Drawing.Color.Green
        Me.grdMojodi.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdMojodi.LinkColor = System.Drawing.Color.Teal
        Me.grdMojodi.Location = New System.Drawing.Point(8, 61)
        Me.grdMojodi.MoveWithEnter = False
        Me.grdMojodi.Name = "grdMojodi"
        Me.grdMojodi.ReadOnly = True
        Me.grdMojodi.RowHeaderWidth = 16
        Me.grdMojodi.SchemeColor = Component_Library.DataGridControl.Scheme.Classic
        Me.grdMojodi.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdMojodi.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdMojodi.SetColumnSize = 0
        Me.grdMojodi.Size = New System.Drawing.Size(604, 203)
        Me.grdMojodi.TabIndex = 2
        Me.grdMojodi.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTbSt, Me.DGrdTbst2})
        Me.grdMojodi.Tip = False
        '
        'dvMojodi
        '
        Me.dvMojodi.AllowNew = False
        '
        'DGrdTbSt
        '
        Me.DGrdTbSt.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbSt.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbSt.DataGrid = Me.grdMojodi
        Me.DGrdTbSt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbSt.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ColAnbar, Me.ColCode, Me.ColName, Me.colVahed, Me.colMoj, Me.ColForoshM, Me.ColSefarsh})
        Me.DGrdTbSt.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbSt.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbSt.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbSt.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbSt.MappingName = "KALAM"
        Me.DGrdTbSt.RowHeaderWidth = 16
        Me.DGrdTbSt.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Classic
        Me.DGrdTbSt.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbSt.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ColAnbar
        '
        Me.ColAnbar.Format = ""
        Me.ColAnbar.FormatInfo = Nothing
        Me.ColAnbar.HeaderText = "کد انبار"
        Me.ColAnbar.MappingName = "KM_Anbar"
        Me.ColAnbar.NullText = ""
        Me.ColAnbar.Width = 25
        '
        'ColCode
        '
        Me.ColCode.Format = ""
        Me.ColCode.FormatInfo = Nothing
        Me.ColCode.HeaderText = "كد  كالا"
        Me.ColCode.MappingName = "Km_Code"
        Me.ColCode.NullText = ""
        Me.ColCode.Width = 60
        '
        'ColName
        '
        Me.ColName.Format = ""
        Me.ColName.FormatInfo = Nothing
        Me.ColName.HeaderText = "نام  كالا"
        Me.ColName.MappingName = "K_Name"
        Me.ColName.NullText = ""
        Me.ColName.Width = 180
        '
        'colVahed
        '
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "K_Vahed"
        Me.colVahed.NullText = ""
        Me.colVahed.Width = 60
        '
        'colMoj
        '
        Me.colMoj.Format = ""
        Me.colMoj.FormatInfo = Nothing
        Me.colMoj.HeaderText = "مقدار"
        Me.colMoj.MappingName = "Km_Moj"
        Me.colMoj.NullText = "0"
        Me.colMoj.Width = 60
        '
        'ColForoshM
        '
        Me.ColForoshM.Format = ""
        Me.ColForoshM.FormatInfo = Nothing
        Me.ColForoshM.HeaderText = "قيمت خريد"
        Me.ColForoshM.MappingName = "Km_Arzesh"
        Me.ColForoshM.NullText = "0"
        Me.ColForoshM.Width = 60
        '
        'ColSefarsh
        '
        Me.ColSefarsh.Format = ""
        Me.ColSefarsh.FormatInfo = Nothing
        Me.ColSefarsh.HeaderText = "مقدار سفارش"
        Me.ColSefarsh.MappingName = "Km_Sefaresh"
        Me.ColSefarsh.NullText = "0"
        Me.ColSefarsh.Width = 122
        '
        'DGrdTbst2
        '
        Me.DGrdTbst2.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbst2.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbst2.DataGrid = Me.grdMojodi
        Me.DGrdTbst2.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbst2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ColAnbar2, Me.ColCode2, Me.ColName2, Me.ColVahedKoli, Me.ColmojKoli, Me.colvahed2, Me.Colmoj2, Me.ColArzesh, Me.ColSefaresh})
        Me.DGrdTbst2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbst2.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbst2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbst2.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbst2.MappingName = "KALAM2"
        Me.DGrdTbst2.RowHeaderWidth = 16
        Me.DGrdTbst2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Classic
        Me.DGrdTbst2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbst2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ColAnbar2
        '
        Me.ColAnbar2.Format = ""
        Me.ColAnbar2.FormatInfo = Nothing
        Me.ColAnbar2.HeaderText = "کد انبار"
        Me.ColAnbar2.MappingName = "KM_Anbar"
        Me.ColAnbar2.NullText = ""
        Me.ColAnbar2.Width = 45
        '
        'ColCode2
        '
        Me.ColCode2.Format = ""
        Me.ColCode2.FormatInfo = Nothing
        Me.ColCode2.HeaderText = "كد كالا"
        Me.ColCode2.MappingName = "Km_Code"
        Me.ColCode2.NullText = ""
        Me.ColCode2.Width = 50
        '
        'ColName2
        '
        Me.ColName2.Format = ""
        Me.ColName2.FormatInfo = Nothing
        Me.ColName2.HeaderText = "نام كالا"
        Me.ColName2.MappingName = "K_Name"
        Me.ColName2.NullText = ""
        Me.ColName2.Width = 180
        '
        'ColVahedKoli
        '
        Me.ColVahedKoli.Format = ""
        Me.ColVahedKoli.FormatInfo = Nothing
        Me.ColVahedKoli.HeaderText = "واحد كلي"
        Me.ColVahedKoli.MappingName = "K_VahedKoli"
        Me.ColVahedKoli.NullText = ""
        Me.ColVahedKoli.Width = 75
        '
        'ColmojKoli
        '
        Me.ColmojKoli.Format = ""
        Me.ColmojKoli.FormatInfo = Nothing
        Me.ColmojKoli.HeaderText = "مقدار كلي"
        Me.ColmojKoli.MappingName = "KM_mojKol"
        Me.ColmojKoli.NullText = ""
        Me.ColmojKoli.Width = 65
        '
        'colvahed2
        '
        Me.colvahed2.Format = ""
        Me.colvahed2.FormatInfo = Nothing
        Me.colvahed2.HeaderText = "واحد "
        Me.colvahed2.MappingName = "K_Vahed"
        Me.colvahed2.NullText = ""
        Me.colvahed2.Width = 55
        '
        'Colmoj2
        '
        Me.Colmoj2.Format = ""
        Me.Colmoj2.FormatInfo = Nothing
        Me.Colmoj2.HeaderText = "مقدار"
        Me.Colmoj2.MappingName = "Km_Moj"
        Me.Colmoj2.NullText = "0"
        Me.Colmoj2.Width = 60
        '
        'ColArzesh
        '
        Me.ColArzesh.Format = ""
        Me.ColArzesh.FormatInfo = Nothing
        Me.ColArzesh.HeaderText = "قيمت خريد"
        Me.ColArzesh.MappingName = "Km_Arzesh"
        Me.ColArzesh.NullText = "0"
        Me.ColArzesh.Width = 75
        '
        'ColSefaresh
        '
        Me.ColSefaresh.Format = ""
        Me.ColSefaresh.FormatInfo = Nothing
        Me.ColSefaresh.HeaderText = "مقدار سفارش"
        Me.ColSefaresh.MappingName = "km_Sefaresh"
        Me.ColSefaresh.NullText = "0"
        Me.ColSefaresh.Width = 75
        '
        'txttp1NameAnbar
        '
        Me.txttp1NameAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttp1NameAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txttp1NameAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txttp1NameAnbar.ForeColor = System.Drawing.Color.Teal
        Me.txttp1NameAnbar.Location = New System.Drawing.Point(295, 33)
        Me.txttp1NameAnbar.Name = "txttp1NameAnbar"
        Me.txttp1NameAnbar.Size = New System.Drawing.Size(176, 21)
        Me.txttp1NameAnbar.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(543, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "كد انبار:"
        '
        'cmbtp1Anbar
        '
        Me.cmbtp1Anbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp1Anbar.FlatComboStyle = Component_Library.PopupComboBox.styles.HighLight
        Me.cmbtp1Anbar.Location = New System.Drawing.Point(474, 33)
        Me.cmbtp1Anbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbtp1Anbar.MaxLength = 2
        Me.cmbtp1Anbar.MoveWithEnter = False
        Me.cmbtp1Anbar.Name = "cmbtp1Anbar"
        Me.cmbtp1Anbar.ReadOnly = False
        Me.cmbtp1Anbar.Size = New System.Drawing.Size(64, 23)
        Me.cmbtp1Anbar.TabIndex = 1
        '
        'tpKalaInfo
        '
        Me.tpKalaInfo.Controls.Add(Me.grpInf)
        Me.tpKalaInfo.Controls.Add(Me.grpKindHsb)
        Me.tpKalaInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpKalaInfo.Name = "tpKalaInfo"
        Me.tpKalaInfo.Size = New System.Drawing.Size(615, 357)
        Me.tpKalaInfo.TabIndex = 2
        Me.tpKalaInfo.Text = "مشخصات موجودي كالا"
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.pnlArz)
        Me.grpInf.Controls.Add(Me.Panel2)
        Me.grpInf.Controls.Add(Me.Panel1)
        Me.grpInf.Controls.Add(Me.pnlVahed2)
        Me.grpInf.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpInf.Location = New System.Drawing.Point(8, 7)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(599, 208)
        Me.grpInf.TabIndex = 0
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات موجودي كالا"
        '
        'pnlArz
        '
        Me.pnlArz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlArz.Controls.Add(Me.Label18)
        Me.pnlArz.Controls.Add(Me.txtArz)
        Me.pnlArz.Controls.Add(Me.lblArzSymbol)
        Me.pnlArz.Controls.Add(Me.txtArzArzesh)
        Me.pnlArz.Controls.Add(Me.Label17)
        Me.pnlArz.Location = New System.Drawing.Point(6, 177)
        Me.pnlArz.Name = "pnlArz"
        Me.pnlArz.Size = New System.Drawing.Size(585, 28)
        Me.pnlArz.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(172, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "نوع ارز:"
        '
        'txtArz
        '
        Me.txtArz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtArz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtArz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtArz.Location = New System.Drawing.Point(59, 2)
        Me.txtArz.Name = "txtArz"
        Me.txtArz.Size = New System.Drawing.Size(109, 22)
        Me.txtArz.TabIndex = 78
        '
        'lblArzSymbol
        '
        Me.lblArzSymbol.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblArzSymbol.ForeColor = System.Drawing.Color.Black
        Me.lblArzSymbol.Location = New System.Drawing.Point(306, 3)
        Me.lblArzSymbol.Name = "lblArzSymbol"
        Me.lblArzSymbol.Size = New System.Drawing.Size(19, 17)
        Me.lblArzSymbol.TabIndex = 2
        '
        'txtArzArzesh
        '
        Me.txtArzArzesh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArzArzesh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArzArzesh.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtArzArzesh.Location = New System.Drawing.Point(331, 2)
        Me.txtArzArzesh.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
        Me.txtArzArzesh.MaxFixLength = 13
        Me.txtArzArzesh.MaxFloatLength = 3
        Me.txtArzArzesh.MaxLength = 17
        Me.txtArzArzesh.MaxValue = Nothing
        Me.txtArzArzesh.MinValue = Nothing
        Me.txtArzArzesh.MoveWithEnter = False
        Me.txtArzArzesh.Name = "txtArzArzesh"
        Me.txtArzArzesh.Size = New System.Drawing.Size(138, 21)
        Me.txtArzArzesh.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(471, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "قيمت خريد ارزی:"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.cmbtp2Anbar)
        Me.Panel2.Controls.Add(Me.txttp2NameAnbar)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtCode)
        Me.Panel2.Location = New System.Drawing.Point(274, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(317, 86)
        Me.Panel2.TabIndex = 0
        '
        'cmbtp2Anbar
        '
        Me.cmbtp2Anbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp2Anbar.FlatComboStyle = Component_Library.PopupComboBox.styles.HighLight
        Me.cmbtp2Anbar.Location = New System.Drawing.Point(171, 21)
        Me.cmbtp2Anbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbtp2Anbar.MaxLength = 2
        Me.cmbtp2Anbar.MoveWithEnter = False
        Me.cmbtp2Anbar.Name = "cmbtp2Anbar"
        Me.cmbtp2Anbar.ReadOnly = False
        Me.cmbtp2Anbar.Size = New System.Drawing.Size(82, 23)
        Me.cmbtp2Anbar.TabIndex = 0
        '
        'txttp2NameAnbar
        '
        Me.txttp2NameAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txttp2NameAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txttp2NameAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txttp2NameAnbar.ForeColor = System.Drawing.Color.Black
        Me.txttp2NameAnbar.Location = New System.Drawing.Point(5, 22)
        Me.txttp2NameAnbar.Name = "txttp2NameAnbar"
        Me.txttp2NameAnbar.Size = New System.Drawing.Size(162, 20)
        Me.txttp2NameAnbar.TabIndex = 38
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(258, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "كد انبار:"
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(5, 51)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(162, 20)
        Me.txtName.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(258, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "كد كالا:"
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.FlatComboStyle = Component_Library.PopupComboBox.styles.HighLight
        Me.txtCode.Location = New System.Drawing.Point(171, 50)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxLength = 6
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ReadOnly = False
        Me.txtCode.Size = New System.Drawing.Size(83, 23)
        Me.txtCode.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.txtArzesh)
        Me.Panel1.Controls.Add(Me.txtSefaresh)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblvahed)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtMoj)
        Me.Panel1.Location = New System.Drawing.Point(5, 111)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(586, 64)
        Me.Panel1.TabIndex = 2
        '
        'txtArzesh
        '
        Me.txtArzesh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArzesh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArzesh.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtArzesh.Location = New System.Drawing.Point(332, 7)
        Me.txtArzesh.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtArzesh.MaxFixLength = 0
        Me.txtArzesh.MaxFloatLength = 3
        Me.txtArzesh.MaxLength = 13
        Me.txtArzesh.MaxValue = Nothing
        Me.txtArzesh.MinValue = Nothing
        Me.txtArzesh.MoveWithEnter = False
        Me.txtArzesh.Name = "txtArzesh"
        Me.txtArzesh.Size = New System.Drawing.Size(138, 21)
        Me.txtArzesh.TabIndex = 0
        '
        'txtSefaresh
        '
        Me.txtSefaresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSefaresh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSefaresh.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtSefaresh.Location = New System.Drawing.Point(332, 34)
        Me.txtSefaresh.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtSefaresh.MaxFixLength = 0
        Me.txtSefaresh.MaxFloatLength = 0
        Me.txtSefaresh.MaxLength = 13
        Me.txtSefaresh.MaxValue = Nothing
        Me.txtSefaresh.MinValue = Nothing
        Me.txtSefaresh.MoveWithEnter = False
        Me.txtSefaresh.Name = "txtSefaresh"
        Me.txtSefaresh.Size = New System.Drawing.Size(138, 21)
        Me.txtSefaresh.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(472, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "مقدار سفارش:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(472, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "قيمت خريد:"
        '
        'lblvahed
        '
        Me.lblvahed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblvahed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblvahed.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblvahed.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblvahed.Location = New System.Drawing.Point(60, 7)
        Me.lblvahed.Name = "lblvahed"
        Me.lblvahed.Size = New System.Drawing.Size(109, 21)
        Me.lblvahed.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(175, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "واحد:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(175, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "مقدار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMoj
        '
        Me.txtMoj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMoj.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtMoj.Location = New System.Drawing.Point(60, 34)
        Me.txtMoj.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMoj.MaxFixLength = 10
        Me.txtMoj.MaxFloatLength = 3
        Me.txtMoj.MaxLength = 14
        Me.txtMoj.MaxValue = Nothing
        Me.txtMoj.MinValue = Nothing
        Me.txtMoj.MoveWithEnter = False
        Me.txtMoj.Name = "txtMoj"
        Me.txtMoj.Size = New System.Drawing.Size(111, 21)
        Me.txtMoj.TabIndex = 3
        '
        'pnlVahed2
        '
        Me.pnlVahed2.Controls.Add(Me.txtMojKoli)
        Me.pnlVahed2.Controls.Add(Me.txtZarib)
        Me.pnlVahed2.Controls.Add(Me.lblMojkoli)
        Me.pnlVahed2.Controls.Add(Me.txtVahedKoli)
        Me.pnlVahed2.Controls.Add(Me.Label2)
        Me.pnlVahed2.Controls.Add(Me.Label5)
        Me.pnlVahed2.Location = New System.Drawing.Point(3, 20)
        Me.pnlVahed2.Name = "pnlVahed2"
        Me.pnlVahed2.Size = New System.Drawing.Size(265, 85)
        Me.pnlVahed2.TabIndex = 1
        '
        'txtMojKoli
        '
        Me.txtMojKoli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMojKoli.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtMojKoli.Location = New System.Drawing.Point(62, 52)
        Me.txtMojKoli.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMojKoli.MaxFixLength = 6
        Me.txtMojKoli.MaxFloatLength = 3
        Me.txtMojKoli.MaxLength = 10
        Me.txtMojKoli.MaxValue = Nothing
        Me.txtMojKoli.MinValue = Nothing
        Me.txtMojKoli.MoveWithEnter = False
        Me.txtMojKoli.Name = "txtMojKoli"
        Me.txtMojKoli.Size = New System.Drawing.Size(110, 21)
        Me.txtMojKoli.TabIndex = 0
        '
        'txtZarib
        '
        Me.txtZarib.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtZarib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtZarib.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtZarib.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtZarib.Location = New System.Drawing.Point(62, 29)
        Me.txtZarib.Name = "txtZarib"
        Me.txtZarib.Size = New System.Drawing.Size(109, 19)
        Me.txtZarib.TabIndex = 1
        '
        'lblMojkoli
        '
        Me.lblMojkoli.AutoSize = True
        Me.lblMojkoli.ForeColor = System.Drawing.Color.Black
        Me.lblMojkoli.Location = New System.Drawing.Point(175, 54)
        Me.lblMojkoli.Name = "lblMojkoli"
        Me.lblMojkoli.Size = New System.Drawing.Size(59, 13)
        Me.lblMojkoli.TabIndex = 22
        Me.lblMojkoli.Text = "مقدار كلي:"
        Me.lblMojkoli.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVahedKoli
        '
        Me.txtVahedKoli.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVahedKoli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVahedKoli.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVahedKoli.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtVahedKoli.Location = New System.Drawing.Point(62, 6)
        Me.txtVahedKoli.Name = "txtVahedKoli"
        Me.txtVahedKoli.Size = New System.Drawing.Size(109, 19)
        Me.txtVahedKoli.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(175, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "واحد كلي:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(175, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "مقدار در بسته:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpKindHsb
        '
        Me.grpKindHsb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpKindHsb.Controls.Add(Me.txtMax)
        Me.grpKindHsb.Controls.Add(Me.Label16)
        Me.grpKindHsb.Controls.Add(Me.txtAdress)
        Me.grpKindHsb.Controls.Add(Me.txtMin)
        Me.grpKindHsb.Controls.Add(Me.Label11)
        Me.grpKindHsb.Controls.Add(Me.Label14)
        Me.grpKindHsb.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpKindHsb.Location = New System.Drawing.Point(8, 220)
        Me.grpKindHsb.Name = "grpKindHsb"
        Me.grpKindHsb.Size = New System.Drawing.Size(599, 102)
        Me.grpKindHsb.TabIndex = 1
        Me.grpKindHsb.TabStop = False
        Me.grpKindHsb.Text = "وضعيت موجودي كالا"
        '
        'txtMax
        '
        Me.txtMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMax.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtMax.Location = New System.Drawing.Point(67, 30)
        Me.txtMax.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMax.MaxFixLength = 0
        Me.txtMax.MaxFloatLength = 0
        Me.txtMax.MaxLength = 13
        Me.txtMax.MaxValue = Nothing
        Me.txtMax.MinValue = Nothing
        Me.txtMax.MoveWithEnter = False
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(138, 21)
        Me.txtMax.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(209, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "حداکثر موجودی:"
        '
        'txtAdress
        '
        Me.txtAdress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtAdress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdress.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtAdress.Location = New System.Drawing.Point(64, 59)
        Me.txtAdress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAdress.MaxFixLength = 0
        Me.txtAdress.MaxFloatLength = 0
        Me.txtAdress.MaxLength = 30
        Me.txtAdress.MaxValue = Nothing
        Me.txtAdress.MinValue = Nothing
        Me.txtAdress.MoveWithEnter = False
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Size = New System.Drawing.Size(411, 21)
        Me.txtAdress.TabIndex = 2
        '
        'txtMin
        '
        Me.txtMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMin.FlatComboStyle = Component_Library.MaskTextBox.styles.HighLight
        Me.txtMin.Location = New System.Drawing.Point(337, 30)
        Me.txtMin.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMin.MaxFixLength = 0
        Me.txtMin.MaxFloatLength = 0
        Me.txtMin.MaxLength = 13
        Me.txtMin.MaxValue = Nothing
        Me.txtMin.MinValue = Nothing
        Me.txtMin.MoveWithEnter = False
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(138, 21)
        Me.txtMin.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(477, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "حداقل موجودي:"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(477, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "آدرس در انبار:"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(520, 404)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.None
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnNew.Size = New System.Drawing.Size(111, 24)
        Me.btnNew.TabIndex = 17
        Me.btnNew.Text = " جديد: Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(357, 404)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnEdit.Size = New System.Drawing.Size(159, 24)
        Me.btnEdit.TabIndex = 18
        Me.btnEdit.Text = "ويرايش: Ctrl+Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(226, 404)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnDelete.Size = New System.Drawing.Size(127, 24)
        Me.btnDelete.TabIndex = 19
        Me.btnDelete.Text = "حذف: Ctrl+Del"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(412, 404)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.None
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnCancel.Size = New System.Drawing.Size(104, 24)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(527, 404)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.System
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'strMojodi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(639, 437)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tabpage)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(640, 376)
        Me.Name = "strMojodi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تعيين موجودي کالا"
        Me.tabpage.ResumeLayout(False)
        Me.tpKalaList.ResumeLayout(False)
        Me.tpKalaList.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdMojodi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvMojodi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKalaInfo.ResumeLayout(False)
        Me.grpInf.ResumeLayout(False)
        Me.pnlArz.ResumeLayout(False)
        Me.pnlArz.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlVahed2.ResumeLayout(False)
        Me.pnlVahed2.PerformLayout()
        Me.grpKindHsb.ResumeLayout(False)
        Me.grpKindHsb.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
