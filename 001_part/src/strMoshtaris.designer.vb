Partial Class strMoshtaris
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(strMoshtaris))
        Me.tabpage = New System.Windows.Forms.TabControl()
        Me.tpMoshtariList = New System.Windows.Forms.TabPage()
        Me.txtMantaghNamFrom = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtmantaghFrom = New Component_Library.PopupComboBox()
        Me.btnSearch = New Component_Library.MaskButton()
        Me.chkInText = New System.Windows.Forms.CheckBox()
        Me.txtSearch = New Component_Library.MaskTextBox()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.txtNameGrp = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbtp1GrpMoshtari = New Component_Library.PopupComboBox()
        Me.grdMoshtari = New Component_Library.DataGridControl()
        Me.dvMoshtari = New System.Data.DataView()
        Me.DGrdTbSt = New Component_Library.DataGridTableStyleControl()
        Me.DataGridRowSelectedColumnControl6 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl7 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl2 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl5 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl3 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl4 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridRowSelectedColumnControl1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.tpMoshtariInfo = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.chSMS = New System.Windows.Forms.CheckBox()
        Me.txtMobil2 = New Component_Library.MaskTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTel4 = New Component_Library.MaskTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtTel3 = New Component_Library.MaskTextBox()
        Me.txtLan = New Component_Library.CustomComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMobil = New Component_Library.MaskTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtNameL = New Component_Library.MaskTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTel2 = New Component_Library.MaskTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTel1 = New Component_Library.MaskTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtAdress = New Component_Library.MaskTextBox()
        Me.txtEmail = New Component_Library.MaskTextBox()
        Me.txtCity = New Component_Library.MaskTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPost = New Component_Library.MaskTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtOstan = New Component_Library.MaskTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtSharh = New System.Windows.Forms.TextBox()
        Me.grpPic = New System.Windows.Forms.GroupBox()
        Me.btnDelPic = New System.Windows.Forms.Button()
        Me.btnOpenPic = New System.Windows.Forms.Button()
        Me.txtPic = New System.Windows.Forms.PictureBox()
        Me.grpInf = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtAtbar = New Component_Library.MaskTextBox()
        Me.txtMeli = New Component_Library.MaskTextBox()
        Me.Checkmodir = New System.Windows.Forms.CheckBox()
        Me.txtSabt = New Component_Library.MaskTextBox()
        Me.PopupComboBox1 = New Component_Library.PopupComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtEconomy = New Component_Library.MaskTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtName = New Component_Library.MaskTextBox()
        Me.txtCode = New Component_Library.MaskTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chHsb = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbOnvan = New Component_Library.CustomComboBox()
        Me.cmbtp2GrpMoshtari = New Component_Library.PopupComboBox()
        Me.txtGrp = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.chAct = New System.Windows.Forms.CheckBox()
        Me.grpKindHsb = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GBPrsn = New System.Windows.Forms.GroupBox()
        Me.chMdt = New System.Windows.Forms.RadioButton()
        Me.chNghd = New System.Windows.Forms.RadioButton()
        Me.chMsrf = New System.Windows.Forms.RadioButton()
        Me.chHamkar = New System.Windows.Forms.RadioButton()
        Me.chMosht = New System.Windows.Forms.RadioButton()
        Me.chOmde = New System.Windows.Forms.RadioButton()
        Me.txtTitleK = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCodeT = New Component_Library.PopupComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitleT = New System.Windows.Forms.Label()
        Me.txtTitleM = New System.Windows.Forms.Label()
        Me.txtCodeM = New Component_Library.PopupComboBox()
        Me.txtCodeK = New Component_Library.PopupComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tpMoshtariTakmili = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rb3Zemanat = New System.Windows.Forms.RadioButton()
        Me.rb3Hesab = New System.Windows.Forms.RadioButton()
        Me.rb3Mlk = New System.Windows.Forms.RadioButton()
        Me.rb3Sfte = New System.Windows.Forms.RadioButton()
        Me.rb3Check = New System.Windows.Forms.RadioButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtZmn3Address = New Component_Library.MaskTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtZmn3Tel = New Component_Library.MaskTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtZmn3CodeMli = New Component_Library.MaskTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtZmn3 = New Component_Library.MaskTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rb2Zemanat = New System.Windows.Forms.RadioButton()
        Me.rb2Hesab = New System.Windows.Forms.RadioButton()
        Me.rb2Mlk = New System.Windows.Forms.RadioButton()
        Me.rb2Sfte = New System.Windows.Forms.RadioButton()
        Me.rb2Check = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtZmn2Address = New Component_Library.MaskTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtZmn2Tel = New Component_Library.MaskTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtZmn2CodeMli = New Component_Library.MaskTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtZmn2 = New Component_Library.MaskTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rb1Zemanat = New System.Windows.Forms.RadioButton()
        Me.rb1Hesab = New System.Windows.Forms.RadioButton()
        Me.rb1Mlk = New System.Windows.Forms.RadioButton()
        Me.rb1Sfte = New System.Windows.Forms.RadioButton()
        Me.rb1Check = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtZmn1Address = New Component_Library.MaskTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtZmn1Tel = New Component_Library.MaskTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtZmn1CodeMli = New Component_Library.MaskTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtZmn1 = New Component_Library.MaskTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtDateEnd = New Component_Library.PopupComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtDateFirst = New Component_Library.PopupComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.rbZemanat = New System.Windows.Forms.RadioButton()
        Me.rbHesab = New System.Windows.Forms.RadioButton()
        Me.rbMlk = New System.Windows.Forms.RadioButton()
        Me.rbSfte = New System.Windows.Forms.RadioButton()
        Me.rbCheck = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtAddressKar = New Component_Library.MaskTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAddressMnzl = New Component_Library.MaskTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSadere = New Component_Library.MaskTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTavalod = New Component_Library.PopupComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtShnasnameh = New Component_Library.MaskTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtFather = New Component_Library.MaskTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tpMoshtariTree = New System.Windows.Forms.TabPage()
        Me.TreeView1 = New Component_Library.TreeViewControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnNew = New Component_Library.MaskButton()
        Me.btnEdit = New Component_Library.MaskButton()
        Me.btnDelete = New Component_Library.MaskButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.btnOK = New Component_Library.MaskButton()
        Me.cmdIns2Moshtari = New System.Data.SqlClient.SqlCommand()
        Me.cmdEditMoshtari = New System.Data.SqlClient.SqlCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnExcel = New Component_Library.MaskButton()
        Me.tabpage.SuspendLayout()
        Me.tpMoshtariList.SuspendLayout()
        CType(Me.grdMoshtari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvMoshtari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMoshtariInfo.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpPic.SuspendLayout()
        CType(Me.txtPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInf.SuspendLayout()
        Me.grpKindHsb.SuspendLayout()
        Me.GBPrsn.SuspendLayout()
        Me.tpMoshtariTakmili.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpMoshtariTree.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpMoshtariList)
        Me.tabpage.Controls.Add(Me.tpMoshtariInfo)
        Me.tabpage.Controls.Add(Me.tpMoshtariTakmili)
        Me.tabpage.Controls.Add(Me.tpMoshtariTree)
        Me.tabpage.Location = New System.Drawing.Point(6, 9)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(771, 536)
        Me.tabpage.TabIndex = 0
        '
        'tpMoshtariList
        '
        Me.tpMoshtariList.BackColor = System.Drawing.Color.Transparent
        Me.tpMoshtariList.Controls.Add(Me.txtMantaghNamFrom)
        Me.tpMoshtariList.Controls.Add(Me.Label51)
        Me.tpMoshtariList.Controls.Add(Me.txtmantaghFrom)
        Me.tpMoshtariList.Controls.Add(Me.btnSearch)
        Me.tpMoshtariList.Controls.Add(Me.chkInText)
        Me.tpMoshtariList.Controls.Add(Me.txtSearch)
        Me.tpMoshtariList.Controls.Add(Me.lblSearch)
        Me.tpMoshtariList.Controls.Add(Me.txtNameGrp)
        Me.tpMoshtariList.Controls.Add(Me.Label1)
        Me.tpMoshtariList.Controls.Add(Me.cmbtp1GrpMoshtari)
        Me.tpMoshtariList.Controls.Add(Me.grdMoshtari)
        Me.tpMoshtariList.Location = New System.Drawing.Point(4, 22)
        Me.tpMoshtariList.Name = "tpMoshtariList"
        Me.tpMoshtariList.Size = New System.Drawing.Size(763, 510)
        Me.tpMoshtariList.TabIndex = 0
        Me.tpMoshtariList.Text = "انتخاب اشخاص"
        Me.tpMoshtariList.UseVisualStyleBackColor = True
        '
        'txtMantaghNamFrom
        '
        Me.txtMantaghNamFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMantaghNamFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMantaghNamFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMantaghNamFrom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMantaghNamFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMantaghNamFrom.Location = New System.Drawing.Point(43, 15)
        Me.txtMantaghNamFrom.Name = "txtMantaghNamFrom"
        Me.txtMantaghNamFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMantaghNamFrom.Size = New System.Drawing.Size(185, 19)
        Me.txtMantaghNamFrom.TabIndex = 63
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(296, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 13)
        Me.Label51.TabIndex = 62
        Me.Label51.Text = " کد منطقه:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtmantaghFrom
        '
        Me.txtmantaghFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtmantaghFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtmantaghFrom.Location = New System.Drawing.Point(232, 15)
        Me.txtmantaghFrom.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtmantaghFrom.MaxLength = 32767
        Me.txtmantaghFrom.MoveWithEnter = False
        Me.txtmantaghFrom.Name = "txtmantaghFrom"
        Me.txtmantaghFrom.ReadOnly = False
        Me.txtmantaghFrom.Size = New System.Drawing.Size(61, 23)
        Me.txtmantaghFrom.TabIndex = 61
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSearch.Location = New System.Drawing.Point(253, 473)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Full
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnSearch.Size = New System.Drawing.Size(80, 24)
        Me.btnSearch.TabIndex = 17
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.BackColor = System.Drawing.Color.Transparent
        Me.chkInText.ForeColor = System.Drawing.Color.Green
        Me.chkInText.Location = New System.Drawing.Point(139, 479)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(108, 17)
        Me.chkInText.TabIndex = 18
        Me.chkInText.Text = "جستجو داخل متن"
        Me.chkInText.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtSearch.Location = New System.Drawing.Point(339, 474)
        Me.txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSearch.MaxFixLength = 0
        Me.txtSearch.MaxFloatLength = 0
        Me.txtSearch.MaxValue = Nothing
        Me.txtSearch.MinValue = Nothing
        Me.txtSearch.MoveWithEnter = False
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(253, 21)
        Me.txtSearch.TabIndex = 16
        '
        'lblSearch
        '
        Me.lblSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.ForeColor = System.Drawing.Color.Green
        Me.lblSearch.Location = New System.Drawing.Point(593, 477)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(127, 13)
        Me.lblSearch.TabIndex = 15
        Me.lblSearch.Text = "جستجو کد و یا نام شخص:"
        '
        'txtNameGrp
        '
        Me.txtNameGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNameGrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtNameGrp.Location = New System.Drawing.Point(386, 16)
        Me.txtNameGrp.Name = "txtNameGrp"
        Me.txtNameGrp.Size = New System.Drawing.Size(205, 22)
        Me.txtNameGrp.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(661, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "گروه شخص:"
        '
        'cmbtp1GrpMoshtari
        '
        Me.cmbtp1GrpMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp1GrpMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.cmbtp1GrpMoshtari.Location = New System.Drawing.Point(594, 16)
        Me.cmbtp1GrpMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbtp1GrpMoshtari.MaxLength = 3
        Me.cmbtp1GrpMoshtari.MoveWithEnter = False
        Me.cmbtp1GrpMoshtari.Name = "cmbtp1GrpMoshtari"
        Me.cmbtp1GrpMoshtari.ReadOnly = False
        Me.cmbtp1GrpMoshtari.Size = New System.Drawing.Size(64, 23)
        Me.cmbtp1GrpMoshtari.TabIndex = 0
        '
        'grdMoshtari
        '
        Me.grdMoshtari.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdMoshtari.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMoshtari.BackColor = System.Drawing.Color.OldLace
        Me.grdMoshtari.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdMoshtari.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdMoshtari.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdMoshtari.CaptionText = "ليست اشخاص"
        Me.grdMoshtari.ColumnResize = -1
        Me.grdMoshtari.DataMember = ""
        Me.grdMoshtari.DataSource = Me.dvMoshtari
        Me.grdMoshtari.FlatMode = True
        Me.grdMoshtari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdMoshtari.GridLineColor = System.Drawing.Color.Tan
        Me.grdMoshtari.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdMoshtari.HeaderForeColor = System.Drawing.Color.White
        Me.grdMoshtari.Location = New System.Drawing.Point(10, 47)
        Me.grdMoshtari.MoveWithEnter = False
        Me.grdMoshtari.Name = "grdMoshtari"
        Me.grdMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdMoshtari.RowHeaderWidth = 16
        Me.grdMoshtari.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdMoshtari.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdMoshtari.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdMoshtari.SetColumnSize = 0
        Me.grdMoshtari.Size = New System.Drawing.Size(737, 415)
        Me.grdMoshtari.TabIndex = 1
        Me.grdMoshtari.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTbSt})
        Me.grdMoshtari.Tip = False
        '
        'dvMoshtari
        '
        Me.dvMoshtari.AllowNew = False
        '
        'DGrdTbSt
        '
        Me.DGrdTbSt.AllowSorting = False
        Me.DGrdTbSt.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbSt.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbSt.DataGrid = Me.grdMoshtari
        Me.DGrdTbSt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbSt.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridRowSelectedColumnControl6, Me.DataGridRowSelectedColumnControl7, Me.DataGridRowSelectedColumnControl2, Me.colName, Me.DataGridRowSelectedColumnControl5, Me.DataGridRowSelectedColumnControl3, Me.DataGridRowSelectedColumnControl4, Me.DataGridRowSelectedColumnControl1})
        Me.DGrdTbSt.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbSt.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbSt.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbSt.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbSt.MappingName = "Moshtari"
        Me.DGrdTbSt.RowHeaderWidth = 16
        Me.DGrdTbSt.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DGrdTbSt.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbSt.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'DataGridRowSelectedColumnControl6
        '
        Me.DataGridRowSelectedColumnControl6.Format = ""
        Me.DataGridRowSelectedColumnControl6.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl6.HeaderText = "گروه شخص"
        Me.DataGridRowSelectedColumnControl6.MappingName = "GM_Name"
        Me.DataGridRowSelectedColumnControl6.NullText = ""
        Me.DataGridRowSelectedColumnControl6.Width = 124
        '
        'DataGridRowSelectedColumnControl7
        '
        Me.DataGridRowSelectedColumnControl7.Format = ""
        Me.DataGridRowSelectedColumnControl7.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl7.HeaderText = "منطقه"
        Me.DataGridRowSelectedColumnControl7.MappingName = "Name_Mantagh"
        Me.DataGridRowSelectedColumnControl7.NullText = ""
        Me.DataGridRowSelectedColumnControl7.Width = 124
        '
        'DataGridRowSelectedColumnControl2
        '
        Me.DataGridRowSelectedColumnControl2.Format = ""
        Me.DataGridRowSelectedColumnControl2.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl2.HeaderText = "كد شخص"
        Me.DataGridRowSelectedColumnControl2.MappingName = "M_Code"
        Me.DataGridRowSelectedColumnControl2.NullText = ""
        Me.DataGridRowSelectedColumnControl2.Width = 62
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام شخص"
        Me.colName.MappingName = "M_Name"
        Me.colName.NullText = ""
        Me.colName.Width = 182
        '
        'DataGridRowSelectedColumnControl5
        '
        Me.DataGridRowSelectedColumnControl5.Format = ""
        Me.DataGridRowSelectedColumnControl5.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl5.HeaderText = "حد اعتبار"
        Me.DataGridRowSelectedColumnControl5.MappingName = "M_Atbar"
        Me.DataGridRowSelectedColumnControl5.NullText = ""
        Me.DataGridRowSelectedColumnControl5.Width = 94
        '
        'DataGridRowSelectedColumnControl3
        '
        Me.DataGridRowSelectedColumnControl3.Format = ""
        Me.DataGridRowSelectedColumnControl3.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl3.HeaderText = "تلفن1"
        Me.DataGridRowSelectedColumnControl3.MappingName = "M_Tel1"
        Me.DataGridRowSelectedColumnControl3.NullText = ""
        Me.DataGridRowSelectedColumnControl3.Width = 77
        '
        'DataGridRowSelectedColumnControl4
        '
        Me.DataGridRowSelectedColumnControl4.Format = ""
        Me.DataGridRowSelectedColumnControl4.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl4.HeaderText = "تلفن همراه"
        Me.DataGridRowSelectedColumnControl4.MappingName = "M_Mobil"
        Me.DataGridRowSelectedColumnControl4.NullText = ""
        Me.DataGridRowSelectedColumnControl4.Width = 84
        '
        'DataGridRowSelectedColumnControl1
        '
        Me.DataGridRowSelectedColumnControl1.Format = ""
        Me.DataGridRowSelectedColumnControl1.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl1.HeaderText = "تلفن2"
        Me.DataGridRowSelectedColumnControl1.MappingName = "M_Tel2"
        Me.DataGridRowSelectedColumnControl1.NullText = ""
        Me.DataGridRowSelectedColumnControl1.Width = 77
        '
        'tpMoshtariInfo
        '
        Me.tpMoshtariInfo.Controls.Add(Me.TabControl1)
        Me.tpMoshtariInfo.Controls.Add(Me.GroupBox1)
        Me.tpMoshtariInfo.Controls.Add(Me.grpPic)
        Me.tpMoshtariInfo.Controls.Add(Me.grpInf)
        Me.tpMoshtariInfo.Controls.Add(Me.grpKindHsb)
        Me.tpMoshtariInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpMoshtariInfo.Name = "tpMoshtariInfo"
        Me.tpMoshtariInfo.Size = New System.Drawing.Size(763, 510)
        Me.tpMoshtariInfo.TabIndex = 2
        Me.tpMoshtariInfo.Text = "مشخصات شخص"
        Me.tpMoshtariInfo.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 316)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(735, 122)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.chSMS)
        Me.TabPage1.Controls.Add(Me.txtMobil2)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.txtTel4)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtTel3)
        Me.TabPage1.Controls.Add(Me.txtLan)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtMobil)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtNameL)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtTel2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtTel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(727, 96)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "تلفن"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'chSMS
        '
        Me.chSMS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chSMS.AutoSize = True
        Me.chSMS.ForeColor = System.Drawing.Color.Black
        Me.chSMS.Location = New System.Drawing.Point(258, 4)
        Me.chSMS.Name = "chSMS"
        Me.chSMS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chSMS.Size = New System.Drawing.Size(75, 17)
        Me.chSMS.TabIndex = 26
        Me.chSMS.Text = "ارسال sms"
        '
        'txtMobil2
        '
        Me.txtMobil2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobil2.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtMobil2.Location = New System.Drawing.Point(339, 33)
        Me.txtMobil2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMobil2.MaxFixLength = 0
        Me.txtMobil2.MaxFloatLength = 0
        Me.txtMobil2.MaxLength = 11
        Me.txtMobil2.MaxValue = Nothing
        Me.txtMobil2.MinValue = Nothing
        Me.txtMobil2.MoveWithEnter = False
        Me.txtMobil2.Name = "txtMobil2"
        Me.txtMobil2.Size = New System.Drawing.Size(124, 21)
        Me.txtMobil2.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(468, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "همراه 2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(469, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "فکس:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTel4
        '
        Me.txtTel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel4.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtTel4.Location = New System.Drawing.Point(339, 64)
        Me.txtTel4.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTel4.MaxFixLength = 0
        Me.txtTel4.MaxFloatLength = 0
        Me.txtTel4.MaxLength = 15
        Me.txtTel4.MaxValue = Nothing
        Me.txtTel4.MinValue = Nothing
        Me.txtTel4.MoveWithEnter = False
        Me.txtTel4.Name = "txtTel4"
        Me.txtTel4.Size = New System.Drawing.Size(124, 21)
        Me.txtTel4.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(668, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "تلفن 3:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTel3
        '
        Me.txtTel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel3.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtTel3.Location = New System.Drawing.Point(527, 64)
        Me.txtTel3.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTel3.MaxFixLength = 0
        Me.txtTel3.MaxFloatLength = 0
        Me.txtTel3.MaxLength = 15
        Me.txtTel3.MaxValue = Nothing
        Me.txtTel3.MinValue = Nothing
        Me.txtTel3.MoveWithEnter = False
        Me.txtTel3.Name = "txtTel3"
        Me.txtTel3.Size = New System.Drawing.Size(137, 21)
        Me.txtTel3.TabIndex = 22
        '
        'txtLan
        '
        Me.txtLan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtLan.FlatComboStyle = Component_Library.CustomComboBox.styles.Blue
        Me.txtLan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLan.Items.AddRange(New Object() {"فارسي ", "انگليسي", "عربي", "تركي", "روسي"})
        Me.txtLan.Location = New System.Drawing.Point(124, 19)
        Me.txtLan.Name = "txtLan"
        Me.txtLan.Size = New System.Drawing.Size(140, 21)
        Me.txtLan.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(270, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "نوع زبان:"
        '
        'txtMobil
        '
        Me.txtMobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobil.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtMobil.Location = New System.Drawing.Point(339, 2)
        Me.txtMobil.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMobil.MaxFixLength = 0
        Me.txtMobil.MaxFloatLength = 0
        Me.txtMobil.MaxLength = 11
        Me.txtMobil.MaxValue = Nothing
        Me.txtMobil.MinValue = Nothing
        Me.txtMobil.MoveWithEnter = False
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.Size = New System.Drawing.Size(124, 21)
        Me.txtMobil.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(270, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "نام دوم شخص:"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(468, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "همراه:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNameL
        '
        Me.txtNameL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameL.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtNameL.Location = New System.Drawing.Point(6, 53)
        Me.txtNameL.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameL.MaxFixLength = 0
        Me.txtNameL.MaxFloatLength = 0
        Me.txtNameL.MaxLength = 30
        Me.txtNameL.MaxValue = Nothing
        Me.txtNameL.MinValue = Nothing
        Me.txtNameL.MoveWithEnter = False
        Me.txtNameL.Name = "txtNameL"
        Me.txtNameL.Size = New System.Drawing.Size(258, 21)
        Me.txtNameL.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(668, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "تلفن 2:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTel2
        '
        Me.txtTel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel2.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtTel2.Location = New System.Drawing.Point(528, 33)
        Me.txtTel2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTel2.MaxFixLength = 0
        Me.txtTel2.MaxFloatLength = 0
        Me.txtTel2.MaxLength = 15
        Me.txtTel2.MaxValue = Nothing
        Me.txtTel2.MinValue = Nothing
        Me.txtTel2.MoveWithEnter = False
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.Size = New System.Drawing.Size(136, 21)
        Me.txtTel2.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(668, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "تلفن 1:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTel1
        '
        Me.txtTel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel1.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtTel1.Location = New System.Drawing.Point(527, 2)
        Me.txtTel1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTel1.MaxFixLength = 0
        Me.txtTel1.MaxFloatLength = 0
        Me.txtTel1.MaxLength = 15
        Me.txtTel1.MaxValue = Nothing
        Me.txtTel1.MinValue = Nothing
        Me.txtTel1.MoveWithEnter = False
        Me.txtTel1.Name = "txtTel1"
        Me.txtTel1.Size = New System.Drawing.Size(137, 21)
        Me.txtTel1.TabIndex = 20
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtAdress)
        Me.TabPage2.Controls.Add(Me.txtEmail)
        Me.TabPage2.Controls.Add(Me.txtCity)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtPost)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtOstan)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(727, 96)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "آدرس"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtAdress
        '
        Me.txtAdress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdress.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtAdress.Location = New System.Drawing.Point(15, 64)
        Me.txtAdress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAdress.MaxFixLength = 0
        Me.txtAdress.MaxFloatLength = 0
        Me.txtAdress.MaxLength = 100
        Me.txtAdress.MaxValue = Nothing
        Me.txtAdress.MinValue = Nothing
        Me.txtAdress.MoveWithEnter = False
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Size = New System.Drawing.Size(624, 21)
        Me.txtAdress.TabIndex = 4
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtEmail.Location = New System.Drawing.Point(275, 36)
        Me.txtEmail.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtEmail.MaxFixLength = 0
        Me.txtEmail.MaxFloatLength = 0
        Me.txtEmail.MaxLength = 70
        Me.txtEmail.MaxValue = Nothing
        Me.txtEmail.MinValue = Nothing
        Me.txtEmail.MoveWithEnter = False
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(364, 21)
        Me.txtEmail.TabIndex = 3
        '
        'txtCity
        '
        Me.txtCity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtCity.Location = New System.Drawing.Point(502, 10)
        Me.txtCity.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtCity.MaxFixLength = 0
        Me.txtCity.MaxFloatLength = 0
        Me.txtCity.MaxLength = 30
        Me.txtCity.MaxValue = Nothing
        Me.txtCity.MinValue = Nothing
        Me.txtCity.MoveWithEnter = False
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(137, 21)
        Me.txtCity.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(642, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "ایمیل:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(643, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "شهر:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPost
        '
        Me.txtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPost.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtPost.Location = New System.Drawing.Point(3, 10)
        Me.txtPost.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPost.MaxFixLength = 0
        Me.txtPost.MaxFloatLength = 0
        Me.txtPost.MaxLength = 10
        Me.txtPost.MaxValue = Nothing
        Me.txtPost.MinValue = Nothing
        Me.txtPost.MoveWithEnter = False
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(124, 21)
        Me.txtPost.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(412, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "استان:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(130, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "کد پستی:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(643, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "آدرس :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOstan
        '
        Me.txtOstan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOstan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOstan.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtOstan.Location = New System.Drawing.Point(275, 10)
        Me.txtOstan.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtOstan.MaxFixLength = 0
        Me.txtOstan.MaxFloatLength = 0
        Me.txtOstan.MaxLength = 30
        Me.txtOstan.MaxValue = Nothing
        Me.txtOstan.MinValue = Nothing
        Me.txtOstan.MoveWithEnter = False
        Me.txtOstan.Name = "txtOstan"
        Me.txtOstan.Size = New System.Drawing.Size(133, 21)
        Me.txtOstan.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtSharh)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 436)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(747, 65)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "توضیحات"
        '
        'txtSharh
        '
        Me.txtSharh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSharh.Location = New System.Drawing.Point(7, 20)
        Me.txtSharh.Multiline = True
        Me.txtSharh.Name = "txtSharh"
        Me.txtSharh.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSharh.Size = New System.Drawing.Size(728, 34)
        Me.txtSharh.TabIndex = 30
        '
        'grpPic
        '
        Me.grpPic.Controls.Add(Me.btnDelPic)
        Me.grpPic.Controls.Add(Me.btnOpenPic)
        Me.grpPic.Controls.Add(Me.txtPic)
        Me.grpPic.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpPic.Location = New System.Drawing.Point(8, 9)
        Me.grpPic.Name = "grpPic"
        Me.grpPic.Size = New System.Drawing.Size(197, 171)
        Me.grpPic.TabIndex = 874
        Me.grpPic.TabStop = False
        Me.grpPic.Text = "تصوير شخص"
        '
        'btnDelPic
        '
        Me.btnDelPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPic.ForeColor = System.Drawing.Color.Navy
        Me.btnDelPic.Image = CType(resources.GetObject("btnDelPic.Image"), System.Drawing.Image)
        Me.btnDelPic.Location = New System.Drawing.Point(38, 135)
        Me.btnDelPic.Name = "btnDelPic"
        Me.btnDelPic.Size = New System.Drawing.Size(30, 25)
        Me.btnDelPic.TabIndex = 8687
        Me.ToolTip1.SetToolTip(Me.btnDelPic, "حذف عکس")
        Me.btnDelPic.UseVisualStyleBackColor = False
        '
        'btnOpenPic
        '
        Me.btnOpenPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOpenPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOpenPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenPic.ForeColor = System.Drawing.Color.Navy
        Me.btnOpenPic.Image = CType(resources.GetObject("btnOpenPic.Image"), System.Drawing.Image)
        Me.btnOpenPic.Location = New System.Drawing.Point(6, 135)
        Me.btnOpenPic.Name = "btnOpenPic"
        Me.btnOpenPic.Size = New System.Drawing.Size(30, 25)
        Me.btnOpenPic.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btnOpenPic, "انتخاب عکس")
        Me.btnOpenPic.UseVisualStyleBackColor = False
        '
        'txtPic
        '
        Me.txtPic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPic.BackColor = System.Drawing.Color.White
        Me.txtPic.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtPic.Location = New System.Drawing.Point(19, 24)
        Me.txtPic.Name = "txtPic"
        Me.txtPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPic.Size = New System.Drawing.Size(155, 104)
        Me.txtPic.TabIndex = 39
        Me.txtPic.TabStop = False
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.Label48)
        Me.grpInf.Controls.Add(Me.txtAtbar)
        Me.grpInf.Controls.Add(Me.txtMeli)
        Me.grpInf.Controls.Add(Me.Checkmodir)
        Me.grpInf.Controls.Add(Me.txtSabt)
        Me.grpInf.Controls.Add(Me.PopupComboBox1)
        Me.grpInf.Controls.Add(Me.Label50)
        Me.grpInf.Controls.Add(Me.txtEconomy)
        Me.grpInf.Controls.Add(Me.Label9)
        Me.grpInf.Controls.Add(Me.txtName)
        Me.grpInf.Controls.Add(Me.txtCode)
        Me.grpInf.Controls.Add(Me.Label2)
        Me.grpInf.Controls.Add(Me.Label49)
        Me.grpInf.Controls.Add(Me.chHsb)
        Me.grpInf.Controls.Add(Me.Label5)
        Me.grpInf.Controls.Add(Me.Label14)
        Me.grpInf.Controls.Add(Me.cmbOnvan)
        Me.grpInf.Controls.Add(Me.cmbtp2GrpMoshtari)
        Me.grpInf.Controls.Add(Me.txtGrp)
        Me.grpInf.Controls.Add(Me.Label12)
        Me.grpInf.Controls.Add(Me.lbl)
        Me.grpInf.Controls.Add(Me.chAct)
        Me.grpInf.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpInf.Location = New System.Drawing.Point(211, 9)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(544, 171)
        Me.grpInf.TabIndex = 0
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات شخص"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(-134, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(237, 27)
        Me.Label48.TabIndex = 5
        '
        'txtAtbar
        '
        Me.txtAtbar.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtAtbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAtbar.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtAtbar.Location = New System.Drawing.Point(267, 144)
        Me.txtAtbar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtAtbar.MaxFixLength = 0
        Me.txtAtbar.MaxFloatLength = 0
        Me.txtAtbar.MaxLength = 13
        Me.txtAtbar.MaxValue = Nothing
        Me.txtAtbar.MinValue = Nothing
        Me.txtAtbar.MoveWithEnter = False
        Me.txtAtbar.Name = "txtAtbar"
        Me.txtAtbar.Size = New System.Drawing.Size(189, 21)
        Me.txtAtbar.TabIndex = 4
        '
        'txtMeli
        '
        Me.txtMeli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMeli.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtMeli.Location = New System.Drawing.Point(8, 114)
        Me.txtMeli.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMeli.MaxFixLength = 0
        Me.txtMeli.MaxFloatLength = 0
        Me.txtMeli.MaxLength = 30
        Me.txtMeli.MaxValue = Nothing
        Me.txtMeli.MinValue = Nothing
        Me.txtMeli.MoveWithEnter = False
        Me.txtMeli.Name = "txtMeli"
        Me.txtMeli.Size = New System.Drawing.Size(232, 21)
        Me.txtMeli.TabIndex = 9
        '
        'Checkmodir
        '
        Me.Checkmodir.ForeColor = System.Drawing.Color.Black
        Me.Checkmodir.Location = New System.Drawing.Point(6, 86)
        Me.Checkmodir.Name = "Checkmodir"
        Me.Checkmodir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Checkmodir.Size = New System.Drawing.Size(165, 23)
        Me.Checkmodir.TabIndex = 8
        Me.Checkmodir.Text = "مشاهده نشدن حساب شخص"
        '
        'txtSabt
        '
        Me.txtSabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSabt.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtSabt.Location = New System.Drawing.Point(267, 116)
        Me.txtSabt.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSabt.MaxFixLength = 0
        Me.txtSabt.MaxFloatLength = 0
        Me.txtSabt.MaxLength = 24
        Me.txtSabt.MaxValue = Nothing
        Me.txtSabt.MinValue = Nothing
        Me.txtSabt.MoveWithEnter = False
        Me.txtSabt.Name = "txtSabt"
        Me.txtSabt.Size = New System.Drawing.Size(192, 21)
        Me.txtSabt.TabIndex = 3
        '
        'PopupComboBox1
        '
        Me.PopupComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopupComboBox1.AutoSize = True
        Me.PopupComboBox1.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.PopupComboBox1.ForeColor = System.Drawing.Color.Chocolate
        Me.PopupComboBox1.Location = New System.Drawing.Point(109, 25)
        Me.PopupComboBox1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.PopupComboBox1.MaxLength = 3
        Me.PopupComboBox1.MoveWithEnter = False
        Me.PopupComboBox1.Name = "PopupComboBox1"
        Me.PopupComboBox1.ReadOnly = False
        Me.PopupComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PopupComboBox1.Size = New System.Drawing.Size(64, 23)
        Me.PopupComboBox1.TabIndex = 5
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(458, 115)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 13)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "شماره ثبت :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEconomy
        '
        Me.txtEconomy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEconomy.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtEconomy.Location = New System.Drawing.Point(9, 144)
        Me.txtEconomy.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtEconomy.MaxFixLength = 0
        Me.txtEconomy.MaxFloatLength = 0
        Me.txtEconomy.MaxLength = 20
        Me.txtEconomy.MaxValue = Nothing
        Me.txtEconomy.MinValue = Nothing
        Me.txtEconomy.MoveWithEnter = False
        Me.txtEconomy.Name = "txtEconomy"
        Me.txtEconomy.Size = New System.Drawing.Size(231, 21)
        Me.txtEconomy.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(247, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "كد اقتصادی:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtName.Location = New System.Drawing.Point(63, 85)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 40
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(323, 21)
        Me.txtName.TabIndex = 3
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtCode.Location = New System.Drawing.Point(392, 57)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 4
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(64, 21)
        Me.txtCode.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(463, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 479
        Me.Label2.Text = "كد شخص:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(176, 28)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 13)
        Me.Label49.TabIndex = 789
        Me.Label49.Text = "منطقه:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chHsb
        '
        Me.chHsb.ForeColor = System.Drawing.Color.Black
        Me.chHsb.Location = New System.Drawing.Point(6, 57)
        Me.chHsb.Name = "chHsb"
        Me.chHsb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chHsb.Size = New System.Drawing.Size(165, 23)
        Me.chHsb.TabIndex = 7
        Me.chHsb.Text = "حساب مسدود شود"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(463, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 457
        Me.Label5.Text = "حد اعتبار:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(245, 119)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = " کد ملی/ شناسه صنفی:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbOnvan
        '
        Me.cmbOnvan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbOnvan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOnvan.FlatComboStyle = Component_Library.CustomComboBox.styles.Blue
        Me.cmbOnvan.Items.AddRange(New Object() {"آقاي", "خانم", "شركت", "موسسه", "حاج آقا", "", "فروشگاه"})
        Me.cmbOnvan.Location = New System.Drawing.Point(392, 85)
        Me.cmbOnvan.Name = "cmbOnvan"
        Me.cmbOnvan.Size = New System.Drawing.Size(64, 21)
        Me.cmbOnvan.TabIndex = 2
        '
        'cmbtp2GrpMoshtari
        '
        Me.cmbtp2GrpMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp2GrpMoshtari.AutoSize = True
        Me.cmbtp2GrpMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.cmbtp2GrpMoshtari.ForeColor = System.Drawing.Color.Chocolate
        Me.cmbtp2GrpMoshtari.Location = New System.Drawing.Point(392, 27)
        Me.cmbtp2GrpMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbtp2GrpMoshtari.MaxLength = 3
        Me.cmbtp2GrpMoshtari.MoveWithEnter = False
        Me.cmbtp2GrpMoshtari.Name = "cmbtp2GrpMoshtari"
        Me.cmbtp2GrpMoshtari.ReadOnly = False
        Me.cmbtp2GrpMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbtp2GrpMoshtari.Size = New System.Drawing.Size(64, 23)
        Me.cmbtp2GrpMoshtari.TabIndex = 0
        '
        'txtGrp
        '
        Me.txtGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtGrp.Location = New System.Drawing.Point(236, 27)
        Me.txtGrp.Name = "txtGrp"
        Me.txtGrp.Size = New System.Drawing.Size(153, 23)
        Me.txtGrp.TabIndex = 44
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(459, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "گروه اشخاص:"
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.Color.Maroon
        Me.lbl.Location = New System.Drawing.Point(463, 89)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(58, 13)
        Me.lbl.TabIndex = 487
        Me.lbl.Text = "نام شخص:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chAct
        '
        Me.chAct.ForeColor = System.Drawing.Color.Black
        Me.chAct.Location = New System.Drawing.Point(6, 20)
        Me.chAct.Name = "chAct"
        Me.chAct.Size = New System.Drawing.Size(165, 31)
        Me.chAct.TabIndex = 6
        Me.chAct.Text = "شخص غيرفعال شود"
        '
        'grpKindHsb
        '
        Me.grpKindHsb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKindHsb.Controls.Add(Me.Label16)
        Me.grpKindHsb.Controls.Add(Me.GBPrsn)
        Me.grpKindHsb.Controls.Add(Me.txtTitleK)
        Me.grpKindHsb.Controls.Add(Me.Label6)
        Me.grpKindHsb.Controls.Add(Me.txtCodeT)
        Me.grpKindHsb.Controls.Add(Me.Label3)
        Me.grpKindHsb.Controls.Add(Me.txtTitleT)
        Me.grpKindHsb.Controls.Add(Me.txtTitleM)
        Me.grpKindHsb.Controls.Add(Me.txtCodeM)
        Me.grpKindHsb.Controls.Add(Me.txtCodeK)
        Me.grpKindHsb.Controls.Add(Me.Label4)
        Me.grpKindHsb.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpKindHsb.Location = New System.Drawing.Point(9, 186)
        Me.grpKindHsb.Name = "grpKindHsb"
        Me.grpKindHsb.Size = New System.Drawing.Size(747, 124)
        Me.grpKindHsb.TabIndex = 1
        Me.grpKindHsb.TabStop = False
        Me.grpKindHsb.Text = "ایجاد کد حسابداری شخص (F2)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(341, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 456
        Me.Label16.Text = "نوع قیمت:"
        '
        'GBPrsn
        '
        Me.GBPrsn.Controls.Add(Me.chMdt)
        Me.GBPrsn.Controls.Add(Me.chNghd)
        Me.GBPrsn.Controls.Add(Me.chMsrf)
        Me.GBPrsn.Controls.Add(Me.chHamkar)
        Me.GBPrsn.Controls.Add(Me.chMosht)
        Me.GBPrsn.Controls.Add(Me.chOmde)
        Me.GBPrsn.Location = New System.Drawing.Point(3, 47)
        Me.GBPrsn.Name = "GBPrsn"
        Me.GBPrsn.Size = New System.Drawing.Size(333, 68)
        Me.GBPrsn.TabIndex = 141
        Me.GBPrsn.TabStop = False
        '
        'chMdt
        '
        Me.chMdt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMdt.AutoSize = True
        Me.chMdt.ForeColor = System.Drawing.Color.Black
        Me.chMdt.Location = New System.Drawing.Point(183, 36)
        Me.chMdt.Name = "chMdt"
        Me.chMdt.Size = New System.Drawing.Size(46, 17)
        Me.chMdt.TabIndex = 17
        Me.chMdt.Text = "مدت"
        Me.chMdt.UseVisualStyleBackColor = True
        '
        'chNghd
        '
        Me.chNghd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chNghd.AutoSize = True
        Me.chNghd.ForeColor = System.Drawing.Color.Black
        Me.chNghd.Location = New System.Drawing.Point(265, 36)
        Me.chNghd.Name = "chNghd"
        Me.chNghd.Size = New System.Drawing.Size(50, 17)
        Me.chNghd.TabIndex = 15
        Me.chNghd.Text = "نقدی"
        Me.chNghd.UseVisualStyleBackColor = True
        '
        'chMsrf
        '
        Me.chMsrf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMsrf.AutoSize = True
        Me.chMsrf.ForeColor = System.Drawing.Color.Black
        Me.chMsrf.Location = New System.Drawing.Point(56, 36)
        Me.chMsrf.Name = "chMsrf"
        Me.chMsrf.Size = New System.Drawing.Size(82, 17)
        Me.chMsrf.TabIndex = 19
        Me.chMsrf.Text = "مصرف کننده"
        Me.chMsrf.UseVisualStyleBackColor = True
        '
        'chHamkar
        '
        Me.chHamkar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chHamkar.AutoSize = True
        Me.chHamkar.ForeColor = System.Drawing.Color.Black
        Me.chHamkar.Location = New System.Drawing.Point(176, 13)
        Me.chHamkar.Name = "chHamkar"
        Me.chHamkar.Size = New System.Drawing.Size(53, 17)
        Me.chHamkar.TabIndex = 16
        Me.chHamkar.Text = "همکار"
        Me.chHamkar.UseVisualStyleBackColor = True
        '
        'chMosht
        '
        Me.chMosht.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMosht.AutoSize = True
        Me.chMosht.Checked = True
        Me.chMosht.ForeColor = System.Drawing.Color.Black
        Me.chMosht.Location = New System.Drawing.Point(263, 13)
        Me.chMosht.Name = "chMosht"
        Me.chMosht.Size = New System.Drawing.Size(53, 17)
        Me.chMosht.TabIndex = 14
        Me.chMosht.TabStop = True
        Me.chMosht.Text = "فروش"
        Me.chMosht.UseVisualStyleBackColor = True
        '
        'chOmde
        '
        Me.chOmde.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chOmde.AutoSize = True
        Me.chOmde.ForeColor = System.Drawing.Color.Black
        Me.chOmde.Location = New System.Drawing.Point(88, 13)
        Me.chOmde.Name = "chOmde"
        Me.chOmde.Size = New System.Drawing.Size(50, 17)
        Me.chOmde.TabIndex = 18
        Me.chOmde.Text = "عمده"
        Me.chOmde.UseVisualStyleBackColor = True
        '
        'txtTitleK
        '
        Me.txtTitleK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleK.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtTitleK.Location = New System.Drawing.Point(469, 31)
        Me.txtTitleK.Name = "txtTitleK"
        Me.txtTitleK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleK.Size = New System.Drawing.Size(127, 21)
        Me.txtTitleK.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(668, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "كد معين:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCodeT
        '
        Me.txtCodeT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeT.AutoSize = True
        Me.txtCodeT.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtCodeT.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeT.Location = New System.Drawing.Point(601, 96)
        Me.txtCodeT.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeT.MaxLength = 4
        Me.txtCodeT.MoveWithEnter = False
        Me.txtCodeT.Name = "txtCodeT"
        Me.txtCodeT.ReadOnly = False
        Me.txtCodeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeT.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeT.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(667, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "كد تفصيلي:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTitleT
        '
        Me.txtTitleT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtTitleT.Location = New System.Drawing.Point(469, 96)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleT.Size = New System.Drawing.Size(127, 21)
        Me.txtTitleT.TabIndex = 45
        '
        'txtTitleM
        '
        Me.txtTitleM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleM.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtTitleM.Location = New System.Drawing.Point(469, 63)
        Me.txtTitleM.Name = "txtTitleM"
        Me.txtTitleM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleM.Size = New System.Drawing.Size(127, 21)
        Me.txtTitleM.TabIndex = 42
        '
        'txtCodeM
        '
        Me.txtCodeM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeM.AutoSize = True
        Me.txtCodeM.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtCodeM.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeM.Location = New System.Drawing.Point(601, 63)
        Me.txtCodeM.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeM.MaxLength = 2
        Me.txtCodeM.MoveWithEnter = False
        Me.txtCodeM.Name = "txtCodeM"
        Me.txtCodeM.ReadOnly = False
        Me.txtCodeM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeM.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeM.TabIndex = 12
        '
        'txtCodeK
        '
        Me.txtCodeK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeK.AutoSize = True
        Me.txtCodeK.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtCodeK.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeK.Location = New System.Drawing.Point(601, 31)
        Me.txtCodeK.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeK.MaxLength = 2
        Me.txtCodeK.MoveWithEnter = False
        Me.txtCodeK.Name = "txtCodeK"
        Me.txtCodeK.ReadOnly = False
        Me.txtCodeK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeK.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeK.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(668, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "كد كل:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tpMoshtariTakmili
        '
        Me.tpMoshtariTakmili.Controls.Add(Me.GroupBox5)
        Me.tpMoshtariTakmili.Controls.Add(Me.GroupBox4)
        Me.tpMoshtariTakmili.Controls.Add(Me.GroupBox3)
        Me.tpMoshtariTakmili.Controls.Add(Me.GroupBox2)
        Me.tpMoshtariTakmili.Location = New System.Drawing.Point(4, 22)
        Me.tpMoshtariTakmili.Name = "tpMoshtariTakmili"
        Me.tpMoshtariTakmili.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMoshtariTakmili.Size = New System.Drawing.Size(763, 510)
        Me.tpMoshtariTakmili.TabIndex = 4
        Me.tpMoshtariTakmili.Text = "مشخصات تکمیلی"
        Me.tpMoshtariTakmili.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.rb3Zemanat)
        Me.GroupBox5.Controls.Add(Me.rb3Hesab)
        Me.GroupBox5.Controls.Add(Me.rb3Mlk)
        Me.GroupBox5.Controls.Add(Me.rb3Sfte)
        Me.GroupBox5.Controls.Add(Me.rb3Check)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.txtZmn3Address)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txtZmn3Tel)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.txtZmn3CodeMli)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.txtZmn3)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox5.Location = New System.Drawing.Point(8, 435)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(747, 116)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "اطلاعات ضامن 2"
        '
        'rb3Zemanat
        '
        Me.rb3Zemanat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb3Zemanat.AutoSize = True
        Me.rb3Zemanat.ForeColor = System.Drawing.Color.Black
        Me.rb3Zemanat.Location = New System.Drawing.Point(251, 82)
        Me.rb3Zemanat.Name = "rb3Zemanat"
        Me.rb3Zemanat.Size = New System.Drawing.Size(78, 17)
        Me.rb3Zemanat.TabIndex = 8
        Me.rb3Zemanat.Text = "ضمانت نامه"
        Me.rb3Zemanat.UseVisualStyleBackColor = True
        '
        'rb3Hesab
        '
        Me.rb3Hesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb3Hesab.AutoSize = True
        Me.rb3Hesab.ForeColor = System.Drawing.Color.Black
        Me.rb3Hesab.Location = New System.Drawing.Point(354, 82)
        Me.rb3Hesab.Name = "rb3Hesab"
        Me.rb3Hesab.Size = New System.Drawing.Size(56, 17)
        Me.rb3Hesab.TabIndex = 7
        Me.rb3Hesab.Text = "حساب"
        Me.rb3Hesab.UseVisualStyleBackColor = True
        '
        'rb3Mlk
        '
        Me.rb3Mlk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb3Mlk.AutoSize = True
        Me.rb3Mlk.ForeColor = System.Drawing.Color.Black
        Me.rb3Mlk.Location = New System.Drawing.Point(435, 82)
        Me.rb3Mlk.Name = "rb3Mlk"
        Me.rb3Mlk.Size = New System.Drawing.Size(46, 17)
        Me.rb3Mlk.TabIndex = 6
        Me.rb3Mlk.Text = "ملک"
        Me.rb3Mlk.UseVisualStyleBackColor = True
        '
        'rb3Sfte
        '
        Me.rb3Sfte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb3Sfte.AutoSize = True
        Me.rb3Sfte.ForeColor = System.Drawing.Color.Black
        Me.rb3Sfte.Location = New System.Drawing.Point(506, 82)
        Me.rb3Sfte.Name = "rb3Sfte"
        Me.rb3Sfte.Size = New System.Drawing.Size(52, 17)
        Me.rb3Sfte.TabIndex = 5
        Me.rb3Sfte.Text = "سفته"
        Me.rb3Sfte.UseVisualStyleBackColor = True
        '
        'rb3Check
        '
        Me.rb3Check.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb3Check.AutoSize = True
        Me.rb3Check.Checked = True
        Me.rb3Check.ForeColor = System.Drawing.Color.Black
        Me.rb3Check.Location = New System.Drawing.Point(583, 82)
        Me.rb3Check.Name = "rb3Check"
        Me.rb3Check.Size = New System.Drawing.Size(43, 17)
        Me.rb3Check.TabIndex = 4
        Me.rb3Check.TabStop = True
        Me.rb3Check.Text = "چک"
        Me.rb3Check.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(634, 82)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 13)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "نوع وثیقه:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn3Address
        '
        Me.txtZmn3Address.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn3Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn3Address.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn3Address.Location = New System.Drawing.Point(19, 49)
        Me.txtZmn3Address.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn3Address.MaxFixLength = 0
        Me.txtZmn3Address.MaxFloatLength = 0
        Me.txtZmn3Address.MaxLength = 100
        Me.txtZmn3Address.MaxValue = Nothing
        Me.txtZmn3Address.MinValue = Nothing
        Me.txtZmn3Address.MoveWithEnter = False
        Me.txtZmn3Address.Name = "txtZmn3Address"
        Me.txtZmn3Address.Size = New System.Drawing.Size(610, 21)
        Me.txtZmn3Address.TabIndex = 3
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(634, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(36, 13)
        Me.Label44.TabIndex = 94
        Me.Label44.Text = "آدرس:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn3Tel
        '
        Me.txtZmn3Tel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn3Tel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn3Tel.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn3Tel.Location = New System.Drawing.Point(19, 20)
        Me.txtZmn3Tel.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn3Tel.MaxFixLength = 0
        Me.txtZmn3Tel.MaxFloatLength = 0
        Me.txtZmn3Tel.MaxLength = 15
        Me.txtZmn3Tel.MaxValue = Nothing
        Me.txtZmn3Tel.MinValue = Nothing
        Me.txtZmn3Tel.MoveWithEnter = False
        Me.txtZmn3Tel.Name = "txtZmn3Tel"
        Me.txtZmn3Tel.Size = New System.Drawing.Size(96, 21)
        Me.txtZmn3Tel.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(118, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 13)
        Me.Label45.TabIndex = 92
        Me.Label45.Text = "تلفن:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn3CodeMli
        '
        Me.txtZmn3CodeMli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn3CodeMli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn3CodeMli.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn3CodeMli.Location = New System.Drawing.Point(190, 20)
        Me.txtZmn3CodeMli.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn3CodeMli.MaxFixLength = 0
        Me.txtZmn3CodeMli.MaxFloatLength = 0
        Me.txtZmn3CodeMli.MaxLength = 15
        Me.txtZmn3CodeMli.MaxValue = Nothing
        Me.txtZmn3CodeMli.MinValue = Nothing
        Me.txtZmn3CodeMli.MoveWithEnter = False
        Me.txtZmn3CodeMli.Name = "txtZmn3CodeMli"
        Me.txtZmn3CodeMli.Size = New System.Drawing.Size(151, 21)
        Me.txtZmn3CodeMli.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(345, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 13)
        Me.Label46.TabIndex = 49
        Me.Label46.Text = "کد ملی:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn3
        '
        Me.txtZmn3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn3.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn3.Location = New System.Drawing.Point(435, 20)
        Me.txtZmn3.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn3.MaxFixLength = 0
        Me.txtZmn3.MaxFloatLength = 0
        Me.txtZmn3.MaxLength = 15
        Me.txtZmn3.MaxValue = Nothing
        Me.txtZmn3.MinValue = Nothing
        Me.txtZmn3.MoveWithEnter = False
        Me.txtZmn3.Name = "txtZmn3"
        Me.txtZmn3.Size = New System.Drawing.Size(194, 21)
        Me.txtZmn3.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(634, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 13)
        Me.Label47.TabIndex = 47
        Me.Label47.Text = "نام ضامن:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rb2Zemanat)
        Me.GroupBox4.Controls.Add(Me.rb2Hesab)
        Me.GroupBox4.Controls.Add(Me.rb2Mlk)
        Me.GroupBox4.Controls.Add(Me.rb2Sfte)
        Me.GroupBox4.Controls.Add(Me.rb2Check)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.txtZmn2Address)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.txtZmn2Tel)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.txtZmn2CodeMli)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.txtZmn2)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox4.Location = New System.Drawing.Point(8, 315)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(747, 116)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "اطلاعات ضامن 2"
        '
        'rb2Zemanat
        '
        Me.rb2Zemanat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2Zemanat.AutoSize = True
        Me.rb2Zemanat.ForeColor = System.Drawing.Color.Black
        Me.rb2Zemanat.Location = New System.Drawing.Point(251, 82)
        Me.rb2Zemanat.Name = "rb2Zemanat"
        Me.rb2Zemanat.Size = New System.Drawing.Size(78, 17)
        Me.rb2Zemanat.TabIndex = 8
        Me.rb2Zemanat.Text = "ضمانت نامه"
        Me.rb2Zemanat.UseVisualStyleBackColor = True
        '
        'rb2Hesab
        '
        Me.rb2Hesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2Hesab.AutoSize = True
        Me.rb2Hesab.ForeColor = System.Drawing.Color.Black
        Me.rb2Hesab.Location = New System.Drawing.Point(354, 82)
        Me.rb2Hesab.Name = "rb2Hesab"
        Me.rb2Hesab.Size = New System.Drawing.Size(56, 17)
        Me.rb2Hesab.TabIndex = 7
        Me.rb2Hesab.Text = "حساب"
        Me.rb2Hesab.UseVisualStyleBackColor = True
        '
        'rb2Mlk
        '
        Me.rb2Mlk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2Mlk.AutoSize = True
        Me.rb2Mlk.ForeColor = System.Drawing.Color.Black
        Me.rb2Mlk.Location = New System.Drawing.Point(435, 82)
        Me.rb2Mlk.Name = "rb2Mlk"
        Me.rb2Mlk.Size = New System.Drawing.Size(46, 17)
        Me.rb2Mlk.TabIndex = 6
        Me.rb2Mlk.Text = "ملک"
        Me.rb2Mlk.UseVisualStyleBackColor = True
        '
        'rb2Sfte
        '
        Me.rb2Sfte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2Sfte.AutoSize = True
        Me.rb2Sfte.ForeColor = System.Drawing.Color.Black
        Me.rb2Sfte.Location = New System.Drawing.Point(506, 82)
        Me.rb2Sfte.Name = "rb2Sfte"
        Me.rb2Sfte.Size = New System.Drawing.Size(52, 17)
        Me.rb2Sfte.TabIndex = 5
        Me.rb2Sfte.Text = "سفته"
        Me.rb2Sfte.UseVisualStyleBackColor = True
        '
        'rb2Check
        '
        Me.rb2Check.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2Check.AutoSize = True
        Me.rb2Check.Checked = True
        Me.rb2Check.ForeColor = System.Drawing.Color.Black
        Me.rb2Check.Location = New System.Drawing.Point(583, 82)
        Me.rb2Check.Name = "rb2Check"
        Me.rb2Check.Size = New System.Drawing.Size(43, 17)
        Me.rb2Check.TabIndex = 4
        Me.rb2Check.TabStop = True
        Me.rb2Check.Text = "چک"
        Me.rb2Check.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(634, 82)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 95
        Me.Label38.Text = "نوع وثیقه:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn2Address
        '
        Me.txtZmn2Address.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn2Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn2Address.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn2Address.Location = New System.Drawing.Point(19, 49)
        Me.txtZmn2Address.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn2Address.MaxFixLength = 0
        Me.txtZmn2Address.MaxFloatLength = 0
        Me.txtZmn2Address.MaxLength = 100
        Me.txtZmn2Address.MaxValue = Nothing
        Me.txtZmn2Address.MinValue = Nothing
        Me.txtZmn2Address.MoveWithEnter = False
        Me.txtZmn2Address.Name = "txtZmn2Address"
        Me.txtZmn2Address.Size = New System.Drawing.Size(610, 21)
        Me.txtZmn2Address.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(634, 53)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 13)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "آدرس:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn2Tel
        '
        Me.txtZmn2Tel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn2Tel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn2Tel.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn2Tel.Location = New System.Drawing.Point(19, 20)
        Me.txtZmn2Tel.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn2Tel.MaxFixLength = 0
        Me.txtZmn2Tel.MaxFloatLength = 0
        Me.txtZmn2Tel.MaxLength = 15
        Me.txtZmn2Tel.MaxValue = Nothing
        Me.txtZmn2Tel.MinValue = Nothing
        Me.txtZmn2Tel.MoveWithEnter = False
        Me.txtZmn2Tel.Name = "txtZmn2Tel"
        Me.txtZmn2Tel.Size = New System.Drawing.Size(96, 21)
        Me.txtZmn2Tel.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(118, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "تلفن:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn2CodeMli
        '
        Me.txtZmn2CodeMli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn2CodeMli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn2CodeMli.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn2CodeMli.Location = New System.Drawing.Point(190, 20)
        Me.txtZmn2CodeMli.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn2CodeMli.MaxFixLength = 0
        Me.txtZmn2CodeMli.MaxFloatLength = 0
        Me.txtZmn2CodeMli.MaxLength = 15
        Me.txtZmn2CodeMli.MaxValue = Nothing
        Me.txtZmn2CodeMli.MinValue = Nothing
        Me.txtZmn2CodeMli.MoveWithEnter = False
        Me.txtZmn2CodeMli.Name = "txtZmn2CodeMli"
        Me.txtZmn2CodeMli.Size = New System.Drawing.Size(151, 21)
        Me.txtZmn2CodeMli.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(345, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 13)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "کد ملی:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn2
        '
        Me.txtZmn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn2.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn2.Location = New System.Drawing.Point(435, 20)
        Me.txtZmn2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn2.MaxFixLength = 0
        Me.txtZmn2.MaxFloatLength = 0
        Me.txtZmn2.MaxLength = 15
        Me.txtZmn2.MaxValue = Nothing
        Me.txtZmn2.MinValue = Nothing
        Me.txtZmn2.MoveWithEnter = False
        Me.txtZmn2.Name = "txtZmn2"
        Me.txtZmn2.Size = New System.Drawing.Size(194, 21)
        Me.txtZmn2.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(634, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(53, 13)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "نام ضامن:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rb1Zemanat)
        Me.GroupBox3.Controls.Add(Me.rb1Hesab)
        Me.GroupBox3.Controls.Add(Me.rb1Mlk)
        Me.GroupBox3.Controls.Add(Me.rb1Sfte)
        Me.GroupBox3.Controls.Add(Me.rb1Check)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txtZmn1Address)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.txtZmn1Tel)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.txtZmn1CodeMli)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.txtZmn1)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(8, 195)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(747, 116)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "اطلاعات ضامن 1"
        '
        'rb1Zemanat
        '
        Me.rb1Zemanat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1Zemanat.AutoSize = True
        Me.rb1Zemanat.ForeColor = System.Drawing.Color.Black
        Me.rb1Zemanat.Location = New System.Drawing.Point(251, 82)
        Me.rb1Zemanat.Name = "rb1Zemanat"
        Me.rb1Zemanat.Size = New System.Drawing.Size(78, 17)
        Me.rb1Zemanat.TabIndex = 8
        Me.rb1Zemanat.Text = "ضمانت نامه"
        Me.rb1Zemanat.UseVisualStyleBackColor = True
        '
        'rb1Hesab
        '
        Me.rb1Hesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1Hesab.AutoSize = True
        Me.rb1Hesab.ForeColor = System.Drawing.Color.Black
        Me.rb1Hesab.Location = New System.Drawing.Point(354, 82)
        Me.rb1Hesab.Name = "rb1Hesab"
        Me.rb1Hesab.Size = New System.Drawing.Size(56, 17)
        Me.rb1Hesab.TabIndex = 7
        Me.rb1Hesab.Text = "حساب"
        Me.rb1Hesab.UseVisualStyleBackColor = True
        '
        'rb1Mlk
        '
        Me.rb1Mlk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1Mlk.AutoSize = True
        Me.rb1Mlk.ForeColor = System.Drawing.Color.Black
        Me.rb1Mlk.Location = New System.Drawing.Point(435, 82)
        Me.rb1Mlk.Name = "rb1Mlk"
        Me.rb1Mlk.Size = New System.Drawing.Size(46, 17)
        Me.rb1Mlk.TabIndex = 6
        Me.rb1Mlk.Text = "ملک"
        Me.rb1Mlk.UseVisualStyleBackColor = True
        '
        'rb1Sfte
        '
        Me.rb1Sfte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1Sfte.AutoSize = True
        Me.rb1Sfte.ForeColor = System.Drawing.Color.Black
        Me.rb1Sfte.Location = New System.Drawing.Point(506, 82)
        Me.rb1Sfte.Name = "rb1Sfte"
        Me.rb1Sfte.Size = New System.Drawing.Size(52, 17)
        Me.rb1Sfte.TabIndex = 5
        Me.rb1Sfte.Text = "سفته"
        Me.rb1Sfte.UseVisualStyleBackColor = True
        '
        'rb1Check
        '
        Me.rb1Check.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1Check.AutoSize = True
        Me.rb1Check.Checked = True
        Me.rb1Check.ForeColor = System.Drawing.Color.Black
        Me.rb1Check.Location = New System.Drawing.Point(583, 82)
        Me.rb1Check.Name = "rb1Check"
        Me.rb1Check.Size = New System.Drawing.Size(43, 17)
        Me.rb1Check.TabIndex = 4
        Me.rb1Check.TabStop = True
        Me.rb1Check.Text = "چک"
        Me.rb1Check.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(634, 82)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 95
        Me.Label34.Text = "نوع وثیقه:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn1Address
        '
        Me.txtZmn1Address.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn1Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn1Address.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn1Address.Location = New System.Drawing.Point(19, 49)
        Me.txtZmn1Address.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn1Address.MaxFixLength = 0
        Me.txtZmn1Address.MaxFloatLength = 0
        Me.txtZmn1Address.MaxLength = 100
        Me.txtZmn1Address.MaxValue = Nothing
        Me.txtZmn1Address.MinValue = Nothing
        Me.txtZmn1Address.MoveWithEnter = False
        Me.txtZmn1Address.Name = "txtZmn1Address"
        Me.txtZmn1Address.Size = New System.Drawing.Size(610, 21)
        Me.txtZmn1Address.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(634, 53)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 13)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "آدرس:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn1Tel
        '
        Me.txtZmn1Tel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn1Tel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn1Tel.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn1Tel.Location = New System.Drawing.Point(19, 20)
        Me.txtZmn1Tel.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn1Tel.MaxFixLength = 0
        Me.txtZmn1Tel.MaxFloatLength = 0
        Me.txtZmn1Tel.MaxLength = 15
        Me.txtZmn1Tel.MaxValue = Nothing
        Me.txtZmn1Tel.MinValue = Nothing
        Me.txtZmn1Tel.MoveWithEnter = False
        Me.txtZmn1Tel.Name = "txtZmn1Tel"
        Me.txtZmn1Tel.Size = New System.Drawing.Size(96, 21)
        Me.txtZmn1Tel.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(118, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = "تلفن:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn1CodeMli
        '
        Me.txtZmn1CodeMli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn1CodeMli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn1CodeMli.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn1CodeMli.Location = New System.Drawing.Point(190, 20)
        Me.txtZmn1CodeMli.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn1CodeMli.MaxFixLength = 0
        Me.txtZmn1CodeMli.MaxFloatLength = 0
        Me.txtZmn1CodeMli.MaxLength = 15
        Me.txtZmn1CodeMli.MaxValue = Nothing
        Me.txtZmn1CodeMli.MinValue = Nothing
        Me.txtZmn1CodeMli.MoveWithEnter = False
        Me.txtZmn1CodeMli.Name = "txtZmn1CodeMli"
        Me.txtZmn1CodeMli.Size = New System.Drawing.Size(151, 21)
        Me.txtZmn1CodeMli.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(345, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 13)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "کد ملی:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZmn1
        '
        Me.txtZmn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZmn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZmn1.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtZmn1.Location = New System.Drawing.Point(435, 20)
        Me.txtZmn1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZmn1.MaxFixLength = 0
        Me.txtZmn1.MaxFloatLength = 0
        Me.txtZmn1.MaxLength = 15
        Me.txtZmn1.MaxValue = Nothing
        Me.txtZmn1.MinValue = Nothing
        Me.txtZmn1.MoveWithEnter = False
        Me.txtZmn1.Name = "txtZmn1"
        Me.txtZmn1.Size = New System.Drawing.Size(194, 21)
        Me.txtZmn1.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(634, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 13)
        Me.Label30.TabIndex = 47
        Me.Label30.Text = "نام ضامن:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateEnd)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.txtDateFirst)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.rbZemanat)
        Me.GroupBox2.Controls.Add(Me.rbHesab)
        Me.GroupBox2.Controls.Add(Me.rbMlk)
        Me.GroupBox2.Controls.Add(Me.rbSfte)
        Me.GroupBox2.Controls.Add(Me.rbCheck)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtAddressKar)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.txtAddressMnzl)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.txtSadere)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.txtTavalod)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtShnasnameh)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.txtFather)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(747, 182)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "اطلاعات تکمیلی مشتری"
        '
        'txtDateEnd
        '
        Me.txtDateEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateEnd.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtDateEnd.Location = New System.Drawing.Point(56, 59)
        Me.txtDateEnd.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateEnd.MaxLength = 6
        Me.txtDateEnd.MoveWithEnter = False
        Me.txtDateEnd.Name = "txtDateEnd"
        Me.txtDateEnd.ReadOnly = False
        Me.txtDateEnd.Size = New System.Drawing.Size(105, 23)
        Me.txtDateEnd.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(166, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 13)
        Me.Label37.TabIndex = 109
        Me.Label37.Text = "خاتمه وام:"
        '
        'txtDateFirst
        '
        Me.txtDateFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFirst.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtDateFirst.Location = New System.Drawing.Point(287, 59)
        Me.txtDateFirst.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFirst.MaxLength = 6
        Me.txtDateFirst.MoveWithEnter = False
        Me.txtDateFirst.Name = "txtDateFirst"
        Me.txtDateFirst.ReadOnly = False
        Me.txtDateFirst.Size = New System.Drawing.Size(123, 23)
        Me.txtDateFirst.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(415, 64)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 13)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "شروع وام:"
        '
        'rbZemanat
        '
        Me.rbZemanat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbZemanat.AutoSize = True
        Me.rbZemanat.ForeColor = System.Drawing.Color.Black
        Me.rbZemanat.Location = New System.Drawing.Point(251, 148)
        Me.rbZemanat.Name = "rbZemanat"
        Me.rbZemanat.Size = New System.Drawing.Size(78, 17)
        Me.rbZemanat.TabIndex = 12
        Me.rbZemanat.Text = "ضمانت نامه"
        Me.rbZemanat.UseVisualStyleBackColor = True
        '
        'rbHesab
        '
        Me.rbHesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbHesab.AutoSize = True
        Me.rbHesab.ForeColor = System.Drawing.Color.Black
        Me.rbHesab.Location = New System.Drawing.Point(354, 148)
        Me.rbHesab.Name = "rbHesab"
        Me.rbHesab.Size = New System.Drawing.Size(56, 17)
        Me.rbHesab.TabIndex = 11
        Me.rbHesab.Text = "حساب"
        Me.rbHesab.UseVisualStyleBackColor = True
        '
        'rbMlk
        '
        Me.rbMlk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbMlk.AutoSize = True
        Me.rbMlk.ForeColor = System.Drawing.Color.Black
        Me.rbMlk.Location = New System.Drawing.Point(435, 148)
        Me.rbMlk.Name = "rbMlk"
        Me.rbMlk.Size = New System.Drawing.Size(46, 17)
        Me.rbMlk.TabIndex = 10
        Me.rbMlk.Text = "ملک"
        Me.rbMlk.UseVisualStyleBackColor = True
        '
        'rbSfte
        '
        Me.rbSfte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbSfte.AutoSize = True
        Me.rbSfte.ForeColor = System.Drawing.Color.Black
        Me.rbSfte.Location = New System.Drawing.Point(506, 148)
        Me.rbSfte.Name = "rbSfte"
        Me.rbSfte.Size = New System.Drawing.Size(52, 17)
        Me.rbSfte.TabIndex = 9
        Me.rbSfte.Text = "سفته"
        Me.rbSfte.UseVisualStyleBackColor = True
        '
        'rbCheck
        '
        Me.rbCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbCheck.AutoSize = True
        Me.rbCheck.Checked = True
        Me.rbCheck.ForeColor = System.Drawing.Color.Black
        Me.rbCheck.Location = New System.Drawing.Point(583, 148)
        Me.rbCheck.Name = "rbCheck"
        Me.rbCheck.Size = New System.Drawing.Size(43, 17)
        Me.rbCheck.TabIndex = 8
        Me.rbCheck.TabStop = True
        Me.rbCheck.Text = "چک"
        Me.rbCheck.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(634, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 13)
        Me.Label35.TabIndex = 101
        Me.Label35.Text = "نوع وثیقه:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAddressKar
        '
        Me.txtAddressKar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddressKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddressKar.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtAddressKar.Location = New System.Drawing.Point(19, 119)
        Me.txtAddressKar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAddressKar.MaxFixLength = 0
        Me.txtAddressKar.MaxFloatLength = 0
        Me.txtAddressKar.MaxLength = 100
        Me.txtAddressKar.MaxValue = Nothing
        Me.txtAddressKar.MinValue = Nothing
        Me.txtAddressKar.MoveWithEnter = False
        Me.txtAddressKar.Name = "txtAddressKar"
        Me.txtAddressKar.Size = New System.Drawing.Size(611, 21)
        Me.txtAddressKar.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(634, 123)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 13)
        Me.Label29.TabIndex = 92
        Me.Label29.Text = "آدرس محل کار:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAddressMnzl
        '
        Me.txtAddressMnzl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddressMnzl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddressMnzl.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtAddressMnzl.Location = New System.Drawing.Point(19, 90)
        Me.txtAddressMnzl.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAddressMnzl.MaxFixLength = 0
        Me.txtAddressMnzl.MaxFloatLength = 0
        Me.txtAddressMnzl.MaxLength = 100
        Me.txtAddressMnzl.MaxValue = Nothing
        Me.txtAddressMnzl.MinValue = Nothing
        Me.txtAddressMnzl.MoveWithEnter = False
        Me.txtAddressMnzl.Name = "txtAddressMnzl"
        Me.txtAddressMnzl.Size = New System.Drawing.Size(611, 21)
        Me.txtAddressMnzl.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(634, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 13)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "آدرس منزل:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSadere
        '
        Me.txtSadere.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSadere.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSadere.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtSadere.Location = New System.Drawing.Point(269, 27)
        Me.txtSadere.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSadere.MaxFixLength = 0
        Me.txtSadere.MaxFloatLength = 0
        Me.txtSadere.MaxLength = 15
        Me.txtSadere.MaxValue = Nothing
        Me.txtSadere.MinValue = Nothing
        Me.txtSadere.MoveWithEnter = False
        Me.txtSadere.Name = "txtSadere"
        Me.txtSadere.Size = New System.Drawing.Size(141, 21)
        Me.txtSadere.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(414, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 13)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "صادره از:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTavalod
        '
        Me.txtTavalod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTavalod.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtTavalod.Location = New System.Drawing.Point(523, 59)
        Me.txtTavalod.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtTavalod.MaxLength = 6
        Me.txtTavalod.MoveWithEnter = False
        Me.txtTavalod.Name = "txtTavalod"
        Me.txtTavalod.ReadOnly = False
        Me.txtTavalod.Size = New System.Drawing.Size(106, 23)
        Me.txtTavalod.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(634, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 13)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "تاریخ تولد:"
        '
        'txtShnasnameh
        '
        Me.txtShnasnameh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShnasnameh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShnasnameh.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtShnasnameh.Location = New System.Drawing.Point(506, 27)
        Me.txtShnasnameh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShnasnameh.MaxFixLength = 0
        Me.txtShnasnameh.MaxFloatLength = 0
        Me.txtShnasnameh.MaxLength = 15
        Me.txtShnasnameh.MaxValue = Nothing
        Me.txtShnasnameh.MinValue = Nothing
        Me.txtShnasnameh.MoveWithEnter = False
        Me.txtShnasnameh.Name = "txtShnasnameh"
        Me.txtShnasnameh.Size = New System.Drawing.Size(123, 21)
        Me.txtShnasnameh.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(634, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 13)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "ش شناسنامه:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFather
        '
        Me.txtFather.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFather.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtFather.Location = New System.Drawing.Point(19, 27)
        Me.txtFather.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFather.MaxFixLength = 0
        Me.txtFather.MaxFloatLength = 0
        Me.txtFather.MaxLength = 15
        Me.txtFather.MaxValue = Nothing
        Me.txtFather.MinValue = Nothing
        Me.txtFather.MoveWithEnter = False
        Me.txtFather.Name = "txtFather"
        Me.txtFather.Size = New System.Drawing.Size(142, 21)
        Me.txtFather.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(165, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "نام پدر:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tpMoshtariTree
        '
        Me.tpMoshtariTree.Controls.Add(Me.TreeView1)
        Me.tpMoshtariTree.Location = New System.Drawing.Point(4, 22)
        Me.tpMoshtariTree.Name = "tpMoshtariTree"
        Me.tpMoshtariTree.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMoshtariTree.Size = New System.Drawing.Size(763, 510)
        Me.tpMoshtariTree.TabIndex = 3
        Me.tpMoshtariTree.Text = "نمودار درختی اشخاص"
        Me.tpMoshtariTree.UseVisualStyleBackColor = True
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
        Me.TreeView1.Location = New System.Drawing.Point(17, 18)
        Me.TreeView1.Mirrored = True
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.ReadOnly = True
        Me.TreeView1.RightToLeftLayout = True
        Me.TreeView1.Size = New System.Drawing.Size(728, 411)
        Me.TreeView1.TabIndex = 2
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(663, 552)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnNew.Size = New System.Drawing.Size(114, 24)
        Me.btnNew.TabIndex = 11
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
        Me.btnEdit.Location = New System.Drawing.Point(498, 552)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnEdit.Size = New System.Drawing.Size(159, 24)
        Me.btnEdit.TabIndex = 12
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
        Me.btnDelete.Location = New System.Drawing.Point(365, 552)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnDelete.Size = New System.Drawing.Size(127, 24)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "حذف: Ctrl+Del"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(553, 552)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Full
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnCancel.Size = New System.Drawing.Size(104, 24)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(673, 552)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Full
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'cmdIns2Moshtari
        '
        Me.cmdIns2Moshtari.CommandText = "[str_Ins2Moshtari]"
        Me.cmdIns2Moshtari.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdIns2Moshtari.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 6), New System.Data.SqlClient.SqlParameter("@GrpHsb", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 300), New System.Data.SqlClient.SqlParameter("@Acc", System.Data.SqlDbType.VarChar, 8), New System.Data.SqlClient.SqlParameter("@Grp", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 300), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.VarChar, 4), New System.Data.SqlClient.SqlParameter("@Atbar", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Tel1", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Tel2", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Mob", System.Data.SqlDbType.VarChar, 11), New System.Data.SqlClient.SqlParameter("@Tel3", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Tel4", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Mob2", System.Data.SqlDbType.VarChar, 11), New System.Data.SqlClient.SqlParameter("@Meli", System.Data.SqlDbType.VarChar, 30), New System.Data.SqlClient.SqlParameter("@Log", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Loghsb", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Hamkar", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Adress", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@Sharh", System.Data.SqlDbType.NVarChar, 2147483647), New System.Data.SqlClient.SqlParameter("@picture", System.Data.SqlDbType.VarBinary, 2147483647), New System.Data.SqlClient.SqlParameter("@Lan", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@NameL", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@Onvan", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@TitleTaf", System.Data.SqlDbType.NVarChar, 300, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CodeTaf", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SMS", System.Data.SqlDbType.TinyInt)})
        '
        'cmdEditMoshtari
        '
        Me.cmdEditMoshtari.CommandText = "[str_EditMoshtari]"
        Me.cmdEditMoshtari.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdEditMoshtari.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 6), New System.Data.SqlClient.SqlParameter("@GrpHsb", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 300), New System.Data.SqlClient.SqlParameter("@Acc", System.Data.SqlDbType.VarChar, 8), New System.Data.SqlClient.SqlParameter("@Grp", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 300), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.VarChar, 4), New System.Data.SqlClient.SqlParameter("@Atbar", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Tel1", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Tel2", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Mob", System.Data.SqlDbType.VarChar, 11), New System.Data.SqlClient.SqlParameter("@Tel3", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Tel4", System.Data.SqlDbType.VarChar, 15), New System.Data.SqlClient.SqlParameter("@Mob2", System.Data.SqlDbType.VarChar, 11), New System.Data.SqlClient.SqlParameter("@Meli", System.Data.SqlDbType.VarChar, 24), New System.Data.SqlClient.SqlParameter("@Economy", System.Data.SqlDbType.NVarChar, 50), New System.Data.SqlClient.SqlParameter("@Log", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Loghsb", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Hamkar", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Adress", System.Data.SqlDbType.NVarChar, 100), New System.Data.SqlClient.SqlParameter("@Sharh", System.Data.SqlDbType.NVarChar, 2147483647), New System.Data.SqlClient.SqlParameter("@picture", System.Data.SqlDbType.VarBinary, 2147483647), New System.Data.SqlClient.SqlParameter("@Lan", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@NameL", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@Onvan", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@TitleTaf", System.Data.SqlDbType.NVarChar, 300, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CodeTaf", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@SMS", System.Data.SqlDbType.TinyInt, 1), New System.Data.SqlClient.SqlParameter("@Sabt", System.Data.SqlDbType.NVarChar, 20)})
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnExcel.Location = New System.Drawing.Point(12, 551)
        Me.btnExcel.MaskType = Component_Library.MaskButton.Type.Excel
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnExcel.SchemeColor = Component_Library.MaskButton.Scheme.Admin
        Me.btnExcel.Size = New System.Drawing.Size(126, 25)
        Me.btnExcel.TabIndex = 16
        Me.btnExcel.Text = "خروجی اکسل"
        Me.btnExcel.UseVisualStyleBackColor = False
        '
        'strMoshtaris
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(787, 588)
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
        Me.MinimumSize = New System.Drawing.Size(752, 560)
        Me.Name = "strMoshtaris"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "معرفي اشخاص"
        Me.tabpage.ResumeLayout(False)
        Me.tpMoshtariList.ResumeLayout(False)
        Me.tpMoshtariList.PerformLayout()
        CType(Me.grdMoshtari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvMoshtari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMoshtariInfo.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpPic.ResumeLayout(False)
        CType(Me.txtPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInf.ResumeLayout(False)
        Me.grpInf.PerformLayout()
        Me.grpKindHsb.ResumeLayout(False)
        Me.grpKindHsb.PerformLayout()
        Me.GBPrsn.ResumeLayout(False)
        Me.GBPrsn.PerformLayout()
        Me.tpMoshtariTakmili.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tpMoshtariTree.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
