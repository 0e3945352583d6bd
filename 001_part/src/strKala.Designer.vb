Imports Component_Library


Partial Class strKala
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(strKala))
        Me.tabpage = New System.Windows.Forms.TabControl
        Me.tpKalaList = New System.Windows.Forms.TabPage
        Me.MaskButton1 = New Component_Library.MaskButton
        Me.chlFilter = New System.Windows.Forms.CheckBox
        Me.btnMaliat = New Component_Library.MaskButton
        Me.btnMaliatNot = New Component_Library.MaskButton
        Me.cmbSearch = New Component_Library.CustomComboBox
        Me.btnSearch = New Component_Library.MaskButton
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.txtSearch = New Component_Library.MaskTextBox
        Me.grdKala = New Component_Library.DataGridControl
        Me.dvKala = New System.Data.DataView
        Me.DGrdTbSt = New Component_Library.DataGridTableStyleControl
        Me.ColGoroh = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFani = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColVahed = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColForoshM = New Component_Library.DataGridTextBoxColumnControl
        Me.colForoshH1 = New Component_Library.DataGridTextBoxColumnControl
        Me.DGrdTbst2 = New Component_Library.DataGridTableStyleControl
        Me.ColGrp = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColCode2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColName2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFani2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColVahedKoli = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColZarib = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColVahed2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colForoshM2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colForoshH = New Component_Library.DataGridTextBoxColumnControl
        Me.txtNameGrp = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbtp1GrpKala = New Component_Library.PopupComboBox
        Me.tpKalaInfo = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtArzMab = New Component_Library.MaskTextBox
        Me.cmbArz = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtArz = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtFani = New Component_Library.MaskTextBox
        Me.txtFani2 = New Component_Library.MaskTextBox
        Me.txtNameL = New Component_Library.MaskTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtVazn = New Component_Library.MaskTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtMax = New Component_Library.MaskTextBox
        Me.txtMin = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPorsant = New Component_Library.MaskTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtDarsad = New Component_Library.MaskTextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtForoshN = New Component_Library.MaskTextBox
        Me.txtForoshMsrf = New Component_Library.MaskTextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtForoshMd = New Component_Library.MaskTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtForoshM = New Component_Library.MaskTextBox
        Me.txtOmde = New Component_Library.MaskTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtForoshH = New Component_Library.MaskTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkBarcode = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.chkMaliat = New System.Windows.Forms.CheckBox
        Me.txtMaliat = New Component_Library.MaskTextBox
        Me.chkAvarez = New System.Windows.Forms.CheckBox
        Me.txtAvarez = New Component_Library.MaskTextBox
        Me.btnFMonth = New Component_Library.MaskButton
        Me.btnMojodi = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSharh = New System.Windows.Forms.TextBox
        Me.grpPic = New System.Windows.Forms.GroupBox
        Me.btnDelPic = New System.Windows.Forms.Button
        Me.btnOpenPic = New System.Windows.Forms.Button
        Me.txtPic = New System.Windows.Forms.PictureBox
        Me.grpInf = New System.Windows.Forms.GroupBox
        Me.txtMali = New Component_Library.MaskTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txttp2TitleGrp = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtBarcode = New Component_Library.MaskTextBox
        Me.cmbVahed = New Component_Library.PopupComboBox
        Me.txtName = New Component_Library.MaskTextBox
        Me.chAct = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pnlVahed2 = New System.Windows.Forms.Panel
        Me.cmbVahed2 = New Component_Library.PopupComboBox
        Me.txtZarib = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbGrp = New Component_Library.PopupComboBox
        Me.txtCode = New Component_Library.MaskTextBox
        Me.lbl = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.BarCodeCtrl1 = New DSBarCode.BarCodeCtrl
        Me.tpKalaTree = New System.Windows.Forms.TabPage
        Me.TreeView1 = New Component_Library.TreeViewControl
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnNew = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.DataGridRowSelectedColumnControl1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.btnExcel = New Component_Library.MaskButton
        Me.tabpage.SuspendLayout()
        Me.tpKalaList.SuspendLayout()
        CType(Me.grdKala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvKala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKalaInfo.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpPic.SuspendLayout()
        CType(Me.txtPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInf.SuspendLayout()
        Me.pnlVahed2.SuspendLayout()
        Me.tpKalaTree.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpKalaList)
        Me.tabpage.Controls.Add(Me.tpKalaInfo)
        Me.tabpage.Controls.Add(Me.tpKalaTree)
        Me.tabpage.Location = New System.Drawing.Point(9, 10)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(851, 594)
        Me.tabpage.TabIndex = 0
        '
        'tpKalaList
        '
        Me.tpKalaList.BackColor = System.Drawing.Color.Transparent
        Me.tpKalaList.Controls.Add(Me.MaskButton1)
        Me.tpKalaList.Controls.Add(Me.chlFilter)
        Me.tpKalaList.Controls.Add(Me.btnMaliat)
        Me.tpKalaList.Controls.Add(Me.btnMaliatNot)
        Me.tpKalaList.Controls.Add(Me.cmbSearch)
        Me.tpKalaList.Controls.Add(Me.btnSearch)
        Me.tpKalaList.Controls.Add(Me.chkInText)
        Me.tpKalaList.Controls.Add(Me.txtSearch)
        Me.tpKalaList.Controls.Add(Me.grdKala)
        Me.tpKalaList.Controls.Add(Me.txtNameGrp)
        Me.tpKalaList.Controls.Add(Me.Label1)
        Me.tpKalaList.Controls.Add(Me.cmbtp1GrpKala)
        Me.tpKalaList.Location = New System.Drawing.Point(4, 22)
        Me.tpKalaList.Name = "tpKalaList"
        Me.tpKalaList.Size = New System.Drawing.Size(843, 568)
        Me.tpKalaList.TabIndex = 0
        Me.tpKalaList.Text = "انتخاب كالا"
        Me.tpKalaList.UseVisualStyleBackColor = True
        '
        'MaskButton1
        '
        Me.MaskButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MaskButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MaskButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.MaskButton1.Location = New System.Drawing.Point(567, 530)
        Me.MaskButton1.MaskType = Component_Library.MaskButton.Type.Registration
        Me.MaskButton1.Name = "MaskButton1"
        Me.MaskButton1.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.MaskButton1.Size = New System.Drawing.Size(217, 24)
        Me.MaskButton1.TabIndex = 17
        Me.MaskButton1.Text = "افزایش قیمت"
        Me.MaskButton1.UseVisualStyleBackColor = False
        '
        'chlFilter
        '
        Me.chlFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chlFilter.AutoSize = True
        Me.chlFilter.ForeColor = System.Drawing.Color.Green
        Me.chlFilter.Location = New System.Drawing.Point(94, 470)
        Me.chlFilter.Name = "chlFilter"
        Me.chlFilter.Size = New System.Drawing.Size(113, 17)
        Me.chlFilter.TabIndex = 16
        Me.chlFilter.Text = "فیلتر کردن اطلاعات"
        '
        'btnMaliat
        '
        Me.btnMaliat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMaliat.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMaliat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnMaliat.Location = New System.Drawing.Point(295, 530)
        Me.btnMaliat.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnMaliat.Name = "btnMaliat"
        Me.btnMaliat.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnMaliat.Size = New System.Drawing.Size(267, 24)
        Me.btnMaliat.TabIndex = 15
        Me.btnMaliat.Text = "انتخاب عوارض و مالیات برای کلیه کالاها"
        Me.btnMaliat.UseVisualStyleBackColor = False
        '
        'btnMaliatNot
        '
        Me.btnMaliatNot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMaliatNot.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMaliatNot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnMaliatNot.Location = New System.Drawing.Point(10, 530)
        Me.btnMaliatNot.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnMaliatNot.Name = "btnMaliatNot"
        Me.btnMaliatNot.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnMaliatNot.Size = New System.Drawing.Size(279, 24)
        Me.btnMaliatNot.TabIndex = 14
        Me.btnMaliatNot.Text = "برداشتن عوارض و مالیات برای کلیه کالاها"
        Me.btnMaliatNot.UseVisualStyleBackColor = False
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FlatComboStyle = Component_Library.CustomComboBox.styles.Hover
        Me.cmbSearch.FormattingEnabled = True
        Me.cmbSearch.Items.AddRange(New Object() {"کد کالا", "نام کالا ", "مشخصات فنی"})
        Me.cmbSearch.Location = New System.Drawing.Point(686, 468)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(141, 21)
        Me.cmbSearch.TabIndex = 2
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSearch.Location = New System.Drawing.Point(412, 467)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnSearch.Size = New System.Drawing.Size(84, 24)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.BackColor = System.Drawing.Color.Transparent
        Me.chkInText.ForeColor = System.Drawing.Color.Green
        Me.chkInText.Location = New System.Drawing.Point(202, 470)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(207, 17)
        Me.chkInText.TabIndex = 5
        Me.chkInText.Text = "جستجو داخل متن (ترکیب جستجو با + )"
        Me.chkInText.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtSearch.Location = New System.Drawing.Point(502, 468)
        Me.txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSearch.MaxFixLength = 0
        Me.txtSearch.MaxFloatLength = 0
        Me.txtSearch.MaxValue = Nothing
        Me.txtSearch.MinValue = Nothing
        Me.txtSearch.MoveWithEnter = False
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(180, 21)
        Me.txtSearch.TabIndex = 3
        '
        'grdKala
        '
        Me.grdKala.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grdKala.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdKala.BackColor = System.Drawing.Color.Honeydew
        Me.grdKala.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdKala.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdKala.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdKala.CaptionText = "معرفي كالا"
        Me.grdKala.ColumnResize = CType(2, Short)
        Me.grdKala.DataMember = ""
        Me.grdKala.DataSource = Me.dvKala
        Me.grdKala.FlatMode = True
        Me.grdKala.ForeColor = System.Drawing.Color.DarkGreen
        Me.grdKala.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdKala.HeaderBackColor = System.Drawing.Color.Green
        Me.grdKala.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdKala.LinkColor = System.Drawing.Color.Teal
        Me.grdKala.Location = New System.Drawing.Point(10, 43)
        Me.grdKala.MoveWithEnter = False
        Me.grdKala.Name = "grdKala"
        Me.grdKala.ReadOnly = True
        Me.grdKala.RowHeaderWidth = 16
        Me.grdKala.SchemeColor = Component_Library.DataGridControl.Scheme.Default
        Me.grdKala.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdKala.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdKala.SetColumnSize = 0
        Me.grdKala.Size = New System.Drawing.Size(823, 413)
        Me.grdKala.TabIndex = 1
        Me.grdKala.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTbSt, Me.DGrdTbst2})
        Me.grdKala.Tip = False
        '
        'dvKala
        '
        Me.dvKala.AllowNew = False
        '
        'DGrdTbSt
        '
        Me.DGrdTbSt.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbSt.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbSt.DataGrid = Me.grdKala
        Me.DGrdTbSt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbSt.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ColGoroh, Me.ColCode, Me.ColName, Me.colFani, Me.ColVahed, Me.ColForoshM, Me.colForoshH1})
        Me.DGrdTbSt.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbSt.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbSt.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbSt.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbSt.MappingName = "KALA"
        Me.DGrdTbSt.RowHeaderWidth = 16
        Me.DGrdTbSt.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Default
        Me.DGrdTbSt.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbSt.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ColGoroh
        '
        Me.ColGoroh.Format = ""
        Me.ColGoroh.FormatInfo = Nothing
        Me.ColGoroh.HeaderText = "گروه كالا"
        Me.ColGoroh.MappingName = "GK_Name"
        Me.ColGoroh.NullText = ""
        Me.ColGoroh.Width = 77
        '
        'ColCode
        '
        Me.ColCode.Format = ""
        Me.ColCode.FormatInfo = Nothing
        Me.ColCode.HeaderText = "كد كالا"
        Me.ColCode.MappingName = "K_Code"
        Me.ColCode.NullText = ""
        Me.ColCode.Width = 60
        '
        'ColName
        '
        Me.ColName.Format = ""
        Me.ColName.FormatInfo = Nothing
        Me.ColName.HeaderText = "نام كالا"
        Me.ColName.MappingName = "K_Name"
        Me.ColName.NullText = ""
        Me.ColName.Width = 329
        '
        'colFani
        '
        Me.colFani.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.colFani.Format = ""
        Me.colFani.FormatInfo = Nothing
        Me.colFani.HeaderText = "مشخصات فنی"
        Me.colFani.MappingName = "K_Fani"
        Me.colFani.NullText = ""
        Me.colFani.Width = 110
        '
        'ColVahed
        '
        Me.ColVahed.Format = ""
        Me.ColVahed.FormatInfo = Nothing
        Me.ColVahed.HeaderText = "واحد"
        Me.ColVahed.MappingName = "K_Vahed"
        Me.ColVahed.NullText = ""
        Me.ColVahed.Width = 50
        '
        'ColForoshM
        '
        Me.ColForoshM.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Main
        Me.ColForoshM.DefaultValue = ""
        Me.ColForoshM.Format = ""
        Me.ColForoshM.FormatInfo = Nothing
        Me.ColForoshM.HeaderText = "قيمت فروش"
        Me.ColForoshM.MappingName = "K_ForoshM"
        Me.ColForoshM.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Integer
        Me.ColForoshM.MaxFixLength = 0
        Me.ColForoshM.MaxFloatLength = 0
        Me.ColForoshM.MaxLength = 32767
        Me.ColForoshM.NullText = ""
        Me.ColForoshM.txt = ""
        Me.ColForoshM.Width = 80
        '
        'colForoshH1
        '
        Me.colForoshH1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Main
        Me.colForoshH1.DefaultValue = ""
        Me.colForoshH1.Format = ""
        Me.colForoshH1.FormatInfo = Nothing
        Me.colForoshH1.HeaderText = "قیمت همکار"
        Me.colForoshH1.MappingName = "K_ForoshH"
        Me.colForoshH1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Integer
        Me.colForoshH1.MaxFixLength = 0
        Me.colForoshH1.MaxFloatLength = 0
        Me.colForoshH1.MaxLength = 32767
        Me.colForoshH1.NullText = ""
        Me.colForoshH1.txt = ""
        Me.colForoshH1.Width = 80
        '
        'DGrdTbst2
        '
        Me.DGrdTbst2.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbst2.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbst2.DataGrid = Me.grdKala
        Me.DGrdTbst2.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbst2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ColGrp, Me.ColCode2, Me.ColName2, Me.colFani2, Me.ColVahedKoli, Me.ColZarib, Me.ColVahed2, Me.colForoshM2, Me.colForoshH})
        Me.DGrdTbst2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbst2.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbst2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbst2.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbst2.MappingName = "KALA2"
        Me.DGrdTbst2.RowHeaderWidth = 16
        Me.DGrdTbst2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Default
        Me.DGrdTbst2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbst2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ColGrp
        '
        Me.ColGrp.Format = ""
        Me.ColGrp.FormatInfo = Nothing
        Me.ColGrp.HeaderText = "گروه كالا"
        Me.ColGrp.MappingName = "GK_Name"
        Me.ColGrp.NullText = ""
        Me.ColGrp.Width = 80
        '
        'ColCode2
        '
        Me.ColCode2.Format = ""
        Me.ColCode2.FormatInfo = Nothing
        Me.ColCode2.HeaderText = "كد كالا"
        Me.ColCode2.MappingName = "K_Code"
        Me.ColCode2.NullText = ""
        Me.ColCode2.Width = 60
        '
        'ColName2
        '
        Me.ColName2.Format = ""
        Me.ColName2.FormatInfo = Nothing
        Me.ColName2.HeaderText = "نام كالا"
        Me.ColName2.MappingName = "K_Name"
        Me.ColName2.NullText = ""
        Me.ColName2.Width = 200
        '
        'colFani2
        '
        Me.colFani2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.colFani2.Format = ""
        Me.colFani2.FormatInfo = Nothing
        Me.colFani2.HeaderText = "مشخصات فنی"
        Me.colFani2.MappingName = "K_Fani"
        Me.colFani2.NullText = ""
        Me.colFani2.Width = 110
        '
        'ColVahedKoli
        '
        Me.ColVahedKoli.Format = ""
        Me.ColVahedKoli.FormatInfo = Nothing
        Me.ColVahedKoli.HeaderText = "واحد كلي"
        Me.ColVahedKoli.MappingName = "K_VAHEDKoli"
        Me.ColVahedKoli.NullText = ""
        Me.ColVahedKoli.Width = 60
        '
        'ColZarib
        '
        Me.ColZarib.Format = ""
        Me.ColZarib.FormatInfo = Nothing
        Me.ColZarib.HeaderText = "مقدار در بسته"
        Me.ColZarib.MappingName = "K_Zarib"
        Me.ColZarib.NullText = ""
        Me.ColZarib.Width = 70
        '
        'ColVahed2
        '
        Me.ColVahed2.Format = ""
        Me.ColVahed2.FormatInfo = Nothing
        Me.ColVahed2.HeaderText = "واحد جزئي"
        Me.ColVahed2.MappingName = "K_VAHED"
        Me.ColVahed2.NullText = ""
        Me.ColVahed2.Width = 60
        '
        'colForoshM2
        '
        Me.colForoshM2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Main
        Me.colForoshM2.DefaultValue = ""
        Me.colForoshM2.Format = ""
        Me.colForoshM2.FormatInfo = Nothing
        Me.colForoshM2.HeaderText = "قيمت فروش"
        Me.colForoshM2.MappingName = "K_ForoshM"
        Me.colForoshM2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Integer
        Me.colForoshM2.MaxFixLength = 0
        Me.colForoshM2.MaxFloatLength = 0
        Me.colForoshM2.MaxLength = 32767
        Me.colForoshM2.NullText = ""
        Me.colForoshM2.txt = ""
        Me.colForoshM2.Width = 80
        '
        'colForoshH
        '
        Me.colForoshH.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Main
        Me.colForoshH.DefaultValue = ""
        Me.colForoshH.Format = ""
        Me.colForoshH.FormatInfo = Nothing
        Me.colForoshH.HeaderText = "قیمت همکار"
        Me.colForoshH.MappingName = "K_ForoshH"
        Me.colForoshH.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Integer
        Me.colForoshH.MaxFixLength = 0
        Me.colForoshH.MaxFloatLength = 0
        Me.colForoshH.MaxLength = 32767
        Me.colForoshH.NullText = ""
        Me.colForoshH.txt = ""
        Me.colForoshH.Width = 80
        '
        'txtNameGrp
        '
        Me.txtNameGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNameGrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtNameGrp.Location = New System.Drawing.Point(516, 16)
        Me.txtNameGrp.Name = "txtNameGrp"
        Me.txtNameGrp.Size = New System.Drawing.Size(184, 21)
        Me.txtNameGrp.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(770, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "گروه كالا:"
        '
        'cmbtp1GrpKala
        '
        Me.cmbtp1GrpKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp1GrpKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Hover
        Me.cmbtp1GrpKala.Location = New System.Drawing.Point(703, 15)
        Me.cmbtp1GrpKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbtp1GrpKala.MaxLength = 32767
        Me.cmbtp1GrpKala.MoveWithEnter = False
        Me.cmbtp1GrpKala.Name = "cmbtp1GrpKala"
        Me.cmbtp1GrpKala.ReadOnly = False
        Me.cmbtp1GrpKala.Size = New System.Drawing.Size(64, 23)
        Me.cmbtp1GrpKala.TabIndex = 0
        '
        'tpKalaInfo
        '
        Me.tpKalaInfo.BackColor = System.Drawing.Color.Transparent
        Me.tpKalaInfo.Controls.Add(Me.TableLayoutPanel1)
        Me.tpKalaInfo.Controls.Add(Me.GroupBox2)
        Me.tpKalaInfo.Controls.Add(Me.btnFMonth)
        Me.tpKalaInfo.Controls.Add(Me.btnMojodi)
        Me.tpKalaInfo.Controls.Add(Me.GroupBox1)
        Me.tpKalaInfo.Controls.Add(Me.grpPic)
        Me.tpKalaInfo.Controls.Add(Me.grpInf)
        Me.tpKalaInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpKalaInfo.Name = "tpKalaInfo"
        Me.tpKalaInfo.Size = New System.Drawing.Size(843, 568)
        Me.tpKalaInfo.TabIndex = 2
        Me.tpKalaInfo.Text = "مشخصات كالا"
        Me.tpKalaInfo.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox6, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 239)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(834, 210)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(272, 204)
        Me.Panel2.TabIndex = 40
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtArzMab)
        Me.GroupBox3.Controls.Add(Me.cmbArz)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtArz)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(266, 81)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "اطلاعات ارز"
        '
        'txtArzMab
        '
        Me.txtArzMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArzMab.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtArzMab.Location = New System.Drawing.Point(13, 55)
        Me.txtArzMab.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtArzMab.MaxFixLength = 0
        Me.txtArzMab.MaxFloatLength = 0
        Me.txtArzMab.MaxLength = 14
        Me.txtArzMab.MaxValue = Nothing
        Me.txtArzMab.MinValue = Nothing
        Me.txtArzMab.MoveWithEnter = False
        Me.txtArzMab.Name = "txtArzMab"
        Me.txtArzMab.Size = New System.Drawing.Size(97, 21)
        Me.txtArzMab.TabIndex = 1
        '
        'cmbArz
        '
        Me.cmbArz.FlatComboStyle = Component_Library.PopupComboBox.styles.Hover
        Me.cmbArz.Location = New System.Drawing.Point(131, 24)
        Me.cmbArz.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbArz.MaxLength = 1
        Me.cmbArz.MoveWithEnter = False
        Me.cmbArz.Name = "cmbArz"
        Me.cmbArz.ReadOnly = False
        Me.cmbArz.Size = New System.Drawing.Size(50, 23)
        Me.cmbArz.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(115, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "قيمت ارز:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(191, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "نوع ارز:"
        '
        'txtArz
        '
        Me.txtArz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtArz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtArz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtArz.Location = New System.Drawing.Point(13, 25)
        Me.txtArz.Name = "txtArz"
        Me.txtArz.Size = New System.Drawing.Size(116, 22)
        Me.txtArz.TabIndex = 36
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtFani)
        Me.GroupBox4.Controls.Add(Me.txtFani2)
        Me.GroupBox4.Controls.Add(Me.txtNameL)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox4.Location = New System.Drawing.Point(1, 82)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(266, 122)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "سایر اطلاعات"
        '
        'txtFani
        '
        Me.txtFani.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFani.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtFani.Location = New System.Drawing.Point(-23, 21)
        Me.txtFani.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFani.MaxFixLength = 0
        Me.txtFani.MaxFloatLength = 0
        Me.txtFani.MaxLength = 15
        Me.txtFani.MaxValue = Nothing
        Me.txtFani.MinValue = Nothing
        Me.txtFani.MoveWithEnter = False
        Me.txtFani.Name = "txtFani"
        Me.txtFani.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFani.Size = New System.Drawing.Size(134, 21)
        Me.txtFani.TabIndex = 0
        '
        'txtFani2
        '
        Me.txtFani2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFani2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFani2.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtFani2.Location = New System.Drawing.Point(-23, 49)
        Me.txtFani2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFani2.MaxFixLength = 0
        Me.txtFani2.MaxFloatLength = 0
        Me.txtFani2.MaxLength = 15
        Me.txtFani2.MaxValue = Nothing
        Me.txtFani2.MinValue = Nothing
        Me.txtFani2.MoveWithEnter = False
        Me.txtFani2.Name = "txtFani2"
        Me.txtFani2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFani2.Size = New System.Drawing.Size(134, 21)
        Me.txtFani2.TabIndex = 1
        '
        'txtNameL
        '
        Me.txtNameL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameL.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtNameL.Location = New System.Drawing.Point(-23, 75)
        Me.txtNameL.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameL.MaxFixLength = 0
        Me.txtNameL.MaxFloatLength = 0
        Me.txtNameL.MaxLength = 30
        Me.txtNameL.MaxValue = Nothing
        Me.txtNameL.MinValue = Nothing
        Me.txtNameL.MoveWithEnter = False
        Me.txtNameL.Name = "txtNameL"
        Me.txtNameL.Size = New System.Drawing.Size(134, 21)
        Me.txtNameL.TabIndex = 3
        Me.txtNameL.Visible = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(114, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "شماره فني سازنده:"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(114, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "نام دوم كالا:"
        Me.Label14.Visible = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(114, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "شماره فني اصلی:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(281, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 204)
        Me.Panel1.TabIndex = 9
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.txtVazn)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 158)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 46)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        '
        'txtVazn
        '
        Me.txtVazn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVazn.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtVazn.Location = New System.Drawing.Point(11, 15)
        Me.txtVazn.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVazn.MaxFixLength = 5
        Me.txtVazn.MaxFloatLength = 3
        Me.txtVazn.MaxLength = 9
        Me.txtVazn.MaxValue = Nothing
        Me.txtVazn.MinValue = Nothing
        Me.txtVazn.MoveWithEnter = False
        Me.txtVazn.Name = "txtVazn"
        Me.txtVazn.Size = New System.Drawing.Size(102, 21)
        Me.txtVazn.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(119, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "وزن کالا:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtMax)
        Me.GroupBox5.Controls.Add(Me.txtMin)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox5.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(266, 81)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "بازه قیمت"
        '
        'txtMax
        '
        Me.txtMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMax.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtMax.Location = New System.Drawing.Point(13, 52)
        Me.txtMax.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMax.MaxFixLength = 0
        Me.txtMax.MaxFloatLength = 0
        Me.txtMax.MaxLength = 13
        Me.txtMax.MaxValue = Nothing
        Me.txtMax.MinValue = Nothing
        Me.txtMax.MoveWithEnter = False
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(102, 21)
        Me.txtMax.TabIndex = 4
        '
        'txtMin
        '
        Me.txtMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMin.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtMin.Location = New System.Drawing.Point(13, 25)
        Me.txtMin.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMin.MaxFixLength = 0
        Me.txtMin.MaxFloatLength = 0
        Me.txtMin.MaxLength = 13
        Me.txtMin.MaxValue = Nothing
        Me.txtMin.MinValue = Nothing
        Me.txtMin.MoveWithEnter = False
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(102, 21)
        Me.txtMin.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(119, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "حداكثر قيمت فروش:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(119, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "حداقل قيمت فروش:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.txtPorsant)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.txtDarsad)
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox7.Location = New System.Drawing.Point(1, 82)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(266, 76)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(119, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(80, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "در صد پورسانت:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPorsant
        '
        Me.txtPorsant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPorsant.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtPorsant.Location = New System.Drawing.Point(13, 44)
        Me.txtPorsant.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPorsant.MaxFixLength = 0
        Me.txtPorsant.MaxFloatLength = 0
        Me.txtPorsant.MaxLength = 3
        Me.txtPorsant.MaxValue = Nothing
        Me.txtPorsant.MinValue = Nothing
        Me.txtPorsant.MoveWithEnter = False
        Me.txtPorsant.Name = "txtPorsant"
        Me.txtPorsant.Size = New System.Drawing.Size(102, 21)
        Me.txtPorsant.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(119, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(71, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "در صد تخفیف:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDarsad
        '
        Me.txtDarsad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDarsad.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtDarsad.Location = New System.Drawing.Point(13, 17)
        Me.txtDarsad.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDarsad.MaxFixLength = 0
        Me.txtDarsad.MaxFloatLength = 0
        Me.txtDarsad.MaxLength = 3
        Me.txtDarsad.MaxValue = Nothing
        Me.txtDarsad.MinValue = Nothing
        Me.txtDarsad.MoveWithEnter = False
        Me.txtDarsad.Name = "txtDarsad"
        Me.txtDarsad.Size = New System.Drawing.Size(102, 21)
        Me.txtDarsad.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtForoshN)
        Me.GroupBox6.Controls.Add(Me.txtForoshMsrf)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.txtForoshMd)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.txtForoshM)
        Me.GroupBox6.Controls.Add(Me.txtOmde)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.txtForoshH)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox6.Location = New System.Drawing.Point(559, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(272, 204)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "اطلاعات قیمت فروش کالا"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(123, 165)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "قيمت مصرف کننده:"
        '
        'txtForoshN
        '
        Me.txtForoshN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshN.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtForoshN.Location = New System.Drawing.Point(15, 109)
        Me.txtForoshN.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtForoshN.MaxFixLength = 13
        Me.txtForoshN.MaxFloatLength = 2
        Me.txtForoshN.MaxLength = 16
        Me.txtForoshN.MaxValue = Nothing
        Me.txtForoshN.MinValue = Nothing
        Me.txtForoshN.MoveWithEnter = False
        Me.txtForoshN.Name = "txtForoshN"
        Me.txtForoshN.Size = New System.Drawing.Size(102, 21)
        Me.txtForoshN.TabIndex = 3
        '
        'txtForoshMsrf
        '
        Me.txtForoshMsrf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshMsrf.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtForoshMsrf.Location = New System.Drawing.Point(15, 163)
        Me.txtForoshMsrf.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtForoshMsrf.MaxFixLength = 13
        Me.txtForoshMsrf.MaxFloatLength = 2
        Me.txtForoshMsrf.MaxLength = 16
        Me.txtForoshMsrf.MaxValue = Nothing
        Me.txtForoshMsrf.MinValue = Nothing
        Me.txtForoshMsrf.MoveWithEnter = False
        Me.txtForoshMsrf.Name = "txtForoshMsrf"
        Me.txtForoshMsrf.Size = New System.Drawing.Size(102, 21)
        Me.txtForoshMsrf.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(123, 111)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "قيمت نقدی:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(123, 138)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 13)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "قيمت مدت:"
        '
        'txtForoshMd
        '
        Me.txtForoshMd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshMd.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtForoshMd.Location = New System.Drawing.Point(15, 136)
        Me.txtForoshMd.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtForoshMd.MaxFixLength = 13
        Me.txtForoshMd.MaxFloatLength = 2
        Me.txtForoshMd.MaxLength = 16
        Me.txtForoshMd.MaxValue = Nothing
        Me.txtForoshMd.MinValue = Nothing
        Me.txtForoshMd.MoveWithEnter = False
        Me.txtForoshMd.Name = "txtForoshMd"
        Me.txtForoshMd.Size = New System.Drawing.Size(102, 21)
        Me.txtForoshMd.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(123, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "قيمت عمده:"
        '
        'txtForoshM
        '
        Me.txtForoshM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshM.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtForoshM.Location = New System.Drawing.Point(15, 28)
        Me.txtForoshM.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtForoshM.MaxFixLength = 13
        Me.txtForoshM.MaxFloatLength = 2
        Me.txtForoshM.MaxLength = 16
        Me.txtForoshM.MaxValue = Nothing
        Me.txtForoshM.MinValue = Nothing
        Me.txtForoshM.MoveWithEnter = False
        Me.txtForoshM.Name = "txtForoshM"
        Me.txtForoshM.Size = New System.Drawing.Size(102, 21)
        Me.txtForoshM.TabIndex = 0
        '
        'txtOmde
        '
        Me.txtOmde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOmde.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtOmde.Location = New System.Drawing.Point(15, 82)
        Me.txtOmde.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtOmde.MaxFixLength = 13
        Me.txtOmde.MaxFloatLength = 2
        Me.txtOmde.MaxLength = 16
        Me.txtOmde.MaxValue = Nothing
        Me.txtOmde.MinValue = Nothing
        Me.txtOmde.MoveWithEnter = False
        Me.txtOmde.Name = "txtOmde"
        Me.txtOmde.Size = New System.Drawing.Size(102, 21)
        Me.txtOmde.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(123, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "قيمت فروش:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(123, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "قيمت همكار:"
        '
        'txtForoshH
        '
        Me.txtForoshH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshH.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtForoshH.Location = New System.Drawing.Point(15, 55)
        Me.txtForoshH.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtForoshH.MaxFixLength = 13
        Me.txtForoshH.MaxFloatLength = 2
        Me.txtForoshH.MaxLength = 16
        Me.txtForoshH.MaxValue = Nothing
        Me.txtForoshH.MinValue = Nothing
        Me.txtForoshH.MoveWithEnter = False
        Me.txtForoshH.Name = "txtForoshH"
        Me.txtForoshH.Size = New System.Drawing.Size(102, 21)
        Me.txtForoshH.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkBarcode)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.chkMaliat)
        Me.GroupBox2.Controls.Add(Me.txtMaliat)
        Me.GroupBox2.Controls.Add(Me.chkAvarez)
        Me.GroupBox2.Controls.Add(Me.txtAvarez)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(223, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(611, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "اطلاعات عوارض و مالیات ارزش افزوده کالا"
        '
        'chkBarcode
        '
        Me.chkBarcode.AutoSize = True
        Me.chkBarcode.ForeColor = System.Drawing.Color.Black
        Me.chkBarcode.Location = New System.Drawing.Point(38, 21)
        Me.chkBarcode.Name = "chkBarcode"
        Me.chkBarcode.Size = New System.Drawing.Size(73, 17)
        Me.chkBarcode.TabIndex = 5
        Me.chkBarcode.Tag = ""
        Me.chkBarcode.Text = "بارکد وزنی"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(174, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(18, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(412, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(18, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkMaliat
        '
        Me.chkMaliat.AutoSize = True
        Me.chkMaliat.Checked = True
        Me.chkMaliat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMaliat.ForeColor = System.Drawing.Color.Black
        Me.chkMaliat.Location = New System.Drawing.Point(240, 21)
        Me.chkMaliat.Name = "chkMaliat"
        Me.chkMaliat.Size = New System.Drawing.Size(124, 17)
        Me.chkMaliat.TabIndex = 2
        Me.chkMaliat.Text = "مالیات برارزش افزوده:"
        '
        'txtMaliat
        '
        Me.txtMaliat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaliat.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtMaliat.Location = New System.Drawing.Point(200, 19)
        Me.txtMaliat.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMaliat.MaxFixLength = 0
        Me.txtMaliat.MaxFloatLength = 0
        Me.txtMaliat.MaxLength = 3
        Me.txtMaliat.MaxValue = Nothing
        Me.txtMaliat.MinValue = Nothing
        Me.txtMaliat.MoveWithEnter = False
        Me.txtMaliat.Name = "txtMaliat"
        Me.txtMaliat.Size = New System.Drawing.Size(30, 21)
        Me.txtMaliat.TabIndex = 3
        Me.txtMaliat.Text = "6"
        '
        'chkAvarez
        '
        Me.chkAvarez.AutoSize = True
        Me.chkAvarez.Checked = True
        Me.chkAvarez.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAvarez.ForeColor = System.Drawing.Color.Black
        Me.chkAvarez.Location = New System.Drawing.Point(474, 22)
        Me.chkAvarez.Name = "chkAvarez"
        Me.chkAvarez.Size = New System.Drawing.Size(128, 17)
        Me.chkAvarez.TabIndex = 0
        Me.chkAvarez.Text = "عوارض برارزش افزوده:"
        '
        'txtAvarez
        '
        Me.txtAvarez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAvarez.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtAvarez.Location = New System.Drawing.Point(438, 20)
        Me.txtAvarez.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAvarez.MaxFixLength = 0
        Me.txtAvarez.MaxFloatLength = 0
        Me.txtAvarez.MaxLength = 3
        Me.txtAvarez.MaxValue = Nothing
        Me.txtAvarez.MinValue = Nothing
        Me.txtAvarez.MoveWithEnter = False
        Me.txtAvarez.Name = "txtAvarez"
        Me.txtAvarez.Size = New System.Drawing.Size(30, 21)
        Me.txtAvarez.TabIndex = 1
        Me.txtAvarez.Text = "3"
        '
        'btnFMonth
        '
        Me.btnFMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFMonth.AutoSize = True
        Me.btnFMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnFMonth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFMonth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnFMonth.Location = New System.Drawing.Point(231, 535)
        Me.btnFMonth.MaskType = Component_Library.MaskButton.Type.FixedMonth
        Me.btnFMonth.Name = "btnFMonth"
        Me.btnFMonth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnFMonth.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnFMonth.Size = New System.Drawing.Size(298, 24)
        Me.btnFMonth.TabIndex = 4
        Me.btnFMonth.Text = "پیش بینی فروش ماهانه"
        Me.btnFMonth.UseVisualStyleBackColor = False
        '
        'btnMojodi
        '
        Me.btnMojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMojodi.AutoSize = True
        Me.btnMojodi.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMojodi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMojodi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnMojodi.Location = New System.Drawing.Point(535, 535)
        Me.btnMojodi.MaskType = Component_Library.MaskButton.Type.FixedMonth
        Me.btnMojodi.Name = "btnMojodi"
        Me.btnMojodi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnMojodi.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnMojodi.Size = New System.Drawing.Size(298, 24)
        Me.btnMojodi.TabIndex = 3
        Me.btnMojodi.Text = "تعیین موجودی اولیه کالا"
        Me.btnMojodi.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtSharh)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(5, 448)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(829, 82)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "توضیحات"
        '
        'txtSharh
        '
        Me.txtSharh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSharh.Location = New System.Drawing.Point(9, 20)
        Me.txtSharh.Multiline = True
        Me.txtSharh.Name = "txtSharh"
        Me.txtSharh.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSharh.Size = New System.Drawing.Size(811, 55)
        Me.txtSharh.TabIndex = 0
        '
        'grpPic
        '
        Me.grpPic.Controls.Add(Me.btnDelPic)
        Me.grpPic.Controls.Add(Me.btnOpenPic)
        Me.grpPic.Controls.Add(Me.txtPic)
        Me.grpPic.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpPic.Location = New System.Drawing.Point(5, 8)
        Me.grpPic.Name = "grpPic"
        Me.grpPic.Size = New System.Drawing.Size(212, 228)
        Me.grpPic.TabIndex = 5
        Me.grpPic.TabStop = False
        Me.grpPic.Text = "تصوير كالا"
        '
        'btnDelPic
        '
        Me.btnDelPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPic.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnDelPic.Image = CType(resources.GetObject("btnDelPic.Image"), System.Drawing.Image)
        Me.btnDelPic.Location = New System.Drawing.Point(43, 196)
        Me.btnDelPic.Name = "btnDelPic"
        Me.btnDelPic.Size = New System.Drawing.Size(30, 25)
        Me.btnDelPic.TabIndex = 1
        Me.btnDelPic.UseVisualStyleBackColor = False
        '
        'btnOpenPic
        '
        Me.btnOpenPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOpenPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOpenPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenPic.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnOpenPic.Image = CType(resources.GetObject("btnOpenPic.Image"), System.Drawing.Image)
        Me.btnOpenPic.Location = New System.Drawing.Point(9, 196)
        Me.btnOpenPic.Name = "btnOpenPic"
        Me.btnOpenPic.Size = New System.Drawing.Size(30, 25)
        Me.btnOpenPic.TabIndex = 0
        Me.btnOpenPic.UseVisualStyleBackColor = False
        '
        'txtPic
        '
        Me.txtPic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPic.BackColor = System.Drawing.Color.White
        Me.txtPic.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtPic.Location = New System.Drawing.Point(9, 21)
        Me.txtPic.Name = "txtPic"
        Me.txtPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPic.Size = New System.Drawing.Size(196, 171)
        Me.txtPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.txtPic.TabIndex = 39
        Me.txtPic.TabStop = False
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.txtMali)
        Me.grpInf.Controls.Add(Me.Label26)
        Me.grpInf.Controls.Add(Me.txttp2TitleGrp)
        Me.grpInf.Controls.Add(Me.Label17)
        Me.grpInf.Controls.Add(Me.Label8)
        Me.grpInf.Controls.Add(Me.txtBarcode)
        Me.grpInf.Controls.Add(Me.cmbVahed)
        Me.grpInf.Controls.Add(Me.txtName)
        Me.grpInf.Controls.Add(Me.chAct)
        Me.grpInf.Controls.Add(Me.Label7)
        Me.grpInf.Controls.Add(Me.pnlVahed2)
        Me.grpInf.Controls.Add(Me.cmbGrp)
        Me.grpInf.Controls.Add(Me.txtCode)
        Me.grpInf.Controls.Add(Me.lbl)
        Me.grpInf.Controls.Add(Me.Label16)
        Me.grpInf.Controls.Add(Me.BarCodeCtrl1)
        Me.grpInf.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpInf.Location = New System.Drawing.Point(223, 8)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(612, 173)
        Me.grpInf.TabIndex = 0
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات كالا"
        '
        'txtMali
        '
        Me.txtMali.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMali.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMali.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtMali.Location = New System.Drawing.Point(191, 53)
        Me.txtMali.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMali.MaxFixLength = 0
        Me.txtMali.MaxFloatLength = 0
        Me.txtMali.MaxLength = 13
        Me.txtMali.MaxValue = Nothing
        Me.txtMali.MinValue = Nothing
        Me.txtMali.MoveWithEnter = False
        Me.txtMali.Name = "txtMali"
        Me.txtMali.Size = New System.Drawing.Size(115, 21)
        Me.txtMali.TabIndex = 37
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(311, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label26.Size = New System.Drawing.Size(100, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "شناسه مالیاتی کالا:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txttp2TitleGrp
        '
        Me.txttp2TitleGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttp2TitleGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txttp2TitleGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txttp2TitleGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txttp2TitleGrp.Location = New System.Drawing.Point(191, 26)
        Me.txttp2TitleGrp.Name = "txttp2TitleGrp"
        Me.txttp2TitleGrp.Size = New System.Drawing.Size(271, 22)
        Me.txttp2TitleGrp.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(383, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(32, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "بارکد:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(533, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "واحد:"
        '
        'txtBarcode
        '
        Me.txtBarcode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarcode.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtBarcode.Location = New System.Drawing.Point(240, 107)
        Me.txtBarcode.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtBarcode.MaxFixLength = 0
        Me.txtBarcode.MaxFloatLength = 0
        Me.txtBarcode.MaxLength = 40
        Me.txtBarcode.MaxValue = Nothing
        Me.txtBarcode.MinValue = Nothing
        Me.txtBarcode.MoveWithEnter = False
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBarcode.Size = New System.Drawing.Size(140, 21)
        Me.txtBarcode.TabIndex = 4
        '
        'cmbVahed
        '
        Me.cmbVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbVahed.FlatComboStyle = Component_Library.PopupComboBox.styles.Hover
        Me.cmbVahed.Location = New System.Drawing.Point(441, 107)
        Me.cmbVahed.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbVahed.MaxLength = 2
        Me.cmbVahed.MoveWithEnter = False
        Me.cmbVahed.Name = "cmbVahed"
        Me.cmbVahed.ReadOnly = False
        Me.cmbVahed.Size = New System.Drawing.Size(88, 23)
        Me.cmbVahed.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtName.Location = New System.Drawing.Point(240, 80)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 60
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(289, 21)
        Me.txtName.TabIndex = 2
        '
        'chAct
        '
        Me.chAct.AutoSize = True
        Me.chAct.ForeColor = System.Drawing.Color.Black
        Me.chAct.Location = New System.Drawing.Point(6, 30)
        Me.chAct.Name = "chAct"
        Me.chAct.Size = New System.Drawing.Size(105, 17)
        Me.chAct.TabIndex = 7
        Me.chAct.Text = "كالا غيرفعال شود"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(533, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "كد كالا:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlVahed2
        '
        Me.pnlVahed2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVahed2.Controls.Add(Me.cmbVahed2)
        Me.pnlVahed2.Controls.Add(Me.txtZarib)
        Me.pnlVahed2.Controls.Add(Me.Label2)
        Me.pnlVahed2.Controls.Add(Me.Label5)
        Me.pnlVahed2.Location = New System.Drawing.Point(231, 136)
        Me.pnlVahed2.Name = "pnlVahed2"
        Me.pnlVahed2.Size = New System.Drawing.Size(371, 32)
        Me.pnlVahed2.TabIndex = 6
        '
        'cmbVahed2
        '
        Me.cmbVahed2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbVahed2.FlatComboStyle = Component_Library.PopupComboBox.styles.Hover
        Me.cmbVahed2.Location = New System.Drawing.Point(210, 4)
        Me.cmbVahed2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbVahed2.MaxLength = 2
        Me.cmbVahed2.MoveWithEnter = False
        Me.cmbVahed2.Name = "cmbVahed2"
        Me.cmbVahed2.ReadOnly = False
        Me.cmbVahed2.Size = New System.Drawing.Size(88, 23)
        Me.cmbVahed2.TabIndex = 0
        '
        'txtZarib
        '
        Me.txtZarib.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZarib.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZarib.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtZarib.Location = New System.Drawing.Point(9, 4)
        Me.txtZarib.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtZarib.MaxFixLength = 5
        Me.txtZarib.MaxFloatLength = 2
        Me.txtZarib.MaxLength = 8
        Me.txtZarib.MaxValue = Nothing
        Me.txtZarib.MinValue = Nothing
        Me.txtZarib.MoveWithEnter = False
        Me.txtZarib.Name = "txtZarib"
        Me.txtZarib.Size = New System.Drawing.Size(90, 21)
        Me.txtZarib.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(300, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "واحد كلي:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(101, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "مقدار در بسته:"
        '
        'cmbGrp
        '
        Me.cmbGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Hover
        Me.cmbGrp.Location = New System.Drawing.Point(465, 25)
        Me.cmbGrp.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbGrp.MaxLength = 3
        Me.cmbGrp.MoveWithEnter = False
        Me.cmbGrp.Name = "cmbGrp"
        Me.cmbGrp.ReadOnly = False
        Me.cmbGrp.Size = New System.Drawing.Size(64, 23)
        Me.cmbGrp.TabIndex = 0
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Hover
        Me.txtCode.Location = New System.Drawing.Point(465, 53)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 3
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(64, 21)
        Me.txtCode.TabIndex = 1
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.Location = New System.Drawing.Point(533, 84)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(42, 13)
        Me.lbl.TabIndex = 30
        Me.lbl.Text = "نام كالا:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(533, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "گروه كالا:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BarCodeCtrl1
        '
        Me.BarCodeCtrl1.BarCode = ""
        Me.BarCodeCtrl1.BarCodeHeight = 70
        Me.BarCodeCtrl1.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BarCodeCtrl1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.BarCodeCtrl1.HeaderText = "UGD"
        Me.BarCodeCtrl1.LeftMargin = 10
        Me.BarCodeCtrl1.Location = New System.Drawing.Point(6, 80)
        Me.BarCodeCtrl1.Name = "BarCodeCtrl1"
        Me.BarCodeCtrl1.ShowFooter = False
        Me.BarCodeCtrl1.ShowHeader = False
        Me.BarCodeCtrl1.Size = New System.Drawing.Size(228, 87)
        Me.BarCodeCtrl1.TabIndex = 36
        Me.BarCodeCtrl1.TopMargin = 10
        Me.BarCodeCtrl1.VertAlign = DSBarCode.AlignType.NoSet
        Me.BarCodeCtrl1.Weight = DSBarCode.BarCodeWeight.Med
        '
        'tpKalaTree
        '
        Me.tpKalaTree.Controls.Add(Me.TreeView1)
        Me.tpKalaTree.Location = New System.Drawing.Point(4, 22)
        Me.tpKalaTree.Name = "tpKalaTree"
        Me.tpKalaTree.Padding = New System.Windows.Forms.Padding(3)
        Me.tpKalaTree.Size = New System.Drawing.Size(843, 568)
        Me.tpKalaTree.TabIndex = 3
        Me.tpKalaTree.Text = "نمودار درختی کالاها"
        Me.tpKalaTree.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.CheckedParentsChild = False
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TreeView1.Indent = 25
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Location = New System.Drawing.Point(15, 17)
        Me.TreeView1.Mirrored = True
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.ReadOnly = True
        Me.TreeView1.RightToLeftLayout = True
        Me.TreeView1.Size = New System.Drawing.Size(712, 409)
        Me.TreeView1.TabIndex = 1
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(749, 611)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnNew.Size = New System.Drawing.Size(111, 25)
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
        Me.btnEdit.Location = New System.Drawing.Point(589, 611)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Enter
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnEdit.Size = New System.Drawing.Size(154, 25)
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
        Me.btnDelete.Location = New System.Drawing.Point(456, 611)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.FixedMonth
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnDelete.Size = New System.Drawing.Size(127, 25)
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
        Me.btnCancel.Location = New System.Drawing.Point(639, 611)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(104, 23)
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
        Me.btnOK.Location = New System.Drawing.Point(753, 611)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Registration
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(104, 23)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'DataGridRowSelectedColumnControl1
        '
        Me.DataGridRowSelectedColumnControl1.Format = ""
        Me.DataGridRowSelectedColumnControl1.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl1.HeaderText = "گروه كالا"
        Me.DataGridRowSelectedColumnControl1.MappingName = "K_Goroh"
        Me.DataGridRowSelectedColumnControl1.NullText = ""
        Me.DataGridRowSelectedColumnControl1.Width = 75
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnExcel.Location = New System.Drawing.Point(12, 611)
        Me.btnExcel.MaskType = Component_Library.MaskButton.Type.Excel
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnExcel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnExcel.Size = New System.Drawing.Size(126, 25)
        Me.btnExcel.TabIndex = 22
        Me.btnExcel.Text = "خروجی اکسل"
        Me.btnExcel.UseVisualStyleBackColor = False
        '
        'strKala
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(867, 646)
        Me.Controls.Add(Me.btnExcel)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tabpage)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(640, 512)
        Me.Name = "strKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "معرفي كالا"
        Me.tabpage.ResumeLayout(False)
        Me.tpKalaList.ResumeLayout(False)
        Me.tpKalaList.PerformLayout()
        CType(Me.grdKala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvKala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKalaInfo.ResumeLayout(False)
        Me.tpKalaInfo.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpPic.ResumeLayout(False)
        CType(Me.txtPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInf.ResumeLayout(False)
        Me.grpInf.PerformLayout()
        Me.pnlVahed2.ResumeLayout(False)
        Me.pnlVahed2.PerformLayout()
        Me.tpKalaTree.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
