Partial Class empPersonly
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(empPersonly))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpShow = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSearch = New Component_Library.MaskButton
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtValue = New Component_Library.MaskTextBox
        Me.rdbName = New System.Windows.Forms.RadioButton
        Me.rdbCode = New System.Windows.Forms.RadioButton
        Me.grdPersonly = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFullName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKindE = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMarkz = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVahed = New Component_Library.DataGridRowSelectedColumnControl
        Me.colPost = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKart = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpPersonl1 = New System.Windows.Forms.TabPage
        Me.txtMli = New Component_Library.MaskTextBox
        Me.btnDelPic = New System.Windows.Forms.Button
        Me.btnOpenPic = New System.Windows.Forms.Button
        Me.grpPic = New System.Windows.Forms.GroupBox
        Me.imgPic = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkTahol = New System.Windows.Forms.CheckBox
        Me.rdbGensF = New System.Windows.Forms.RadioButton
        Me.rdbGensM = New System.Windows.Forms.RadioButton
        Me.txtShobehName = New System.Windows.Forms.Label
        Me.txtShobeh = New Component_Library.PopupComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtPostName = New System.Windows.Forms.Label
        Me.txtPost = New Component_Library.PopupComboBox
        Me.txtVahedName = New System.Windows.Forms.Label
        Me.txtVahed = New Component_Library.PopupComboBox
        Me.txtMarkzName = New System.Windows.Forms.Label
        Me.txtMarkz = New Component_Library.PopupComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtTkhsossName = New System.Windows.Forms.Label
        Me.txtTkhsoss = New Component_Library.PopupComboBox
        Me.txtMdrakName = New System.Windows.Forms.Label
        Me.txtMdrak = New Component_Library.PopupComboBox
        Me.txtMhartName = New System.Windows.Forms.Label
        Me.txtMhart = New Component_Library.PopupComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBank = New Component_Library.MaskTextBox
        Me.txtBimeh = New Component_Library.MaskTextBox
        Me.txtNo = New Component_Library.MaskTextBox
        Me.txtPdar = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDP = New System.Windows.Forms.Label
        Me.txtKindE = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateT = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtShnas = New Component_Library.MaskTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtKindEName = New System.Windows.Forms.Label
        Me.txtMhal = New Component_Library.MaskTextBox
        Me.txtName = New Component_Library.MaskTextBox
        Me.txtFamily = New Component_Library.MaskTextBox
        Me.tpPersonl2 = New System.Windows.Forms.TabPage
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtKart = New Component_Library.MaskTextBox
        Me.txtTitleK = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtCodeT = New Component_Library.PopupComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtTitleT = New System.Windows.Forms.Label
        Me.txtTitleM = New System.Windows.Forms.Label
        Me.txtCodeM = New Component_Library.PopupComboBox
        Me.txtCodeK = New Component_Library.PopupComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.chkKhdmat = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtDein = New Component_Library.MaskTextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtSharh = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDateE = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDateEGh = New Component_Library.PopupComboBox
        Me.txtMobile = New Component_Library.MaskTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTel = New Component_Library.MaskTextBox
        Me.txtAddress = New Component_Library.MaskTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtDateH = New Component_Library.PopupComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtSRoz = New Component_Library.MaskTextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtSMah = New Component_Library.MaskTextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtSSal = New Component_Library.MaskTextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.tpTakfol = New System.Windows.Forms.TabPage
        Me.btnOKTakfol = New Component_Library.MaskButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdbT_Gens1 = New System.Windows.Forms.RadioButton
        Me.rdbT_Gens0 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdbT_Nsbat2 = New System.Windows.Forms.RadioButton
        Me.rdbT_Nsbat0 = New System.Windows.Forms.RadioButton
        Me.rdbT_Nsbat1 = New System.Windows.Forms.RadioButton
        Me.rdbT_Nsbat3 = New System.Windows.Forms.RadioButton
        Me.txtT_MdrakName = New System.Windows.Forms.Label
        Me.txtT_Mdrak = New Component_Library.PopupComboBox
        Me.grdTakfol = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.colTRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateT = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNsbat = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGens = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKar = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMdrak = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtT_Kar = New Component_Library.MaskTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtT_DateT = New Component_Library.PopupComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtT_NameT = New Component_Library.MaskTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.tpMorkhsi = New System.Windows.Forms.TabPage
        Me.Label72 = New System.Windows.Forms.Label
        Me.btnOKMorkhsi = New Component_Library.MaskButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtMo_Roz = New System.Windows.Forms.Label
        Me.txtMo_Sharh = New Component_Library.MaskTextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtMo_DateE = New Component_Library.PopupComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtMo_DateS = New Component_Library.PopupComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtMo_KindName = New System.Windows.Forms.Label
        Me.txtMo_Kind = New Component_Library.PopupComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.grdMorkhsi = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl3 = New Component_Library.DataGridTableStyleControl
        Me.colMoRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKindName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateS = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateE = New Component_Library.DataGridRowSelectedColumnControl
        Me.colRoz = New Component_Library.DataGridRowSelectedColumnControl
        Me.colSharh = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpMamoriat = New System.Windows.Forms.TabPage
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtMa_Mab = New System.Windows.Forms.Label
        Me.btnOKMamoriat = New Component_Library.MaskButton
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtMa_Year = New Component_Library.MaskTextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtMa_Mon = New Component_Library.MaskTextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtMa_Kol = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtMa_Mamoriyt = New Component_Library.MaskTextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtMa_Hzenh = New Component_Library.MaskTextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtMa_Modat = New System.Windows.Forms.Label
        Me.txtMa_Sharh = New Component_Library.MaskTextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtMa_DateE = New Component_Library.PopupComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtMa_DateS = New Component_Library.PopupComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtMa_KindName = New System.Windows.Forms.Label
        Me.txtMa_Kind = New Component_Library.PopupComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.grdMamoriat = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl4 = New Component_Library.DataGridTableStyleControl
        Me.colMaRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaKindName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaDateS = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaDateE = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaModat = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaMamoriyt = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaHzenh = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaKol = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMaFlag = New Component_Library.DataGridRowSelectedBoolColumn
        Me.tpTahsil = New System.Windows.Forms.TabPage
        Me.btnOKTahsil = New Component_Library.MaskButton
        Me.chkTa_Khdmat = New System.Windows.Forms.CheckBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtTa_Year = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtTa_Sharh = New Component_Library.MaskTextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtTa_Mahal = New Component_Library.MaskTextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtTa_Moadel = New Component_Library.MaskTextBox
        Me.txtTa_DateE = New Component_Library.PopupComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtTa_KindName = New System.Windows.Forms.Label
        Me.txtTa_Kind = New Component_Library.PopupComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.grdTahsil = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl5 = New Component_Library.DataGridTableStyleControl
        Me.colTaRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaKindName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaYear = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaMoadel = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaDateE = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaMohal = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTaKhdmat = New Component_Library.DataGridRowSelectedBoolColumn
        Me.colTaSharh = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpAmozesh = New System.Windows.Forms.TabPage
        Me.btnOKAmozesh = New Component_Library.MaskButton
        Me.txtAm_DateS = New Component_Library.PopupComboBox
        Me.txtAm_Moasese = New Component_Library.MaskTextBox
        Me.txtAm_Mhal = New Component_Library.MaskTextBox
        Me.txtAm_Name = New Component_Library.MaskTextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtAm_No = New Component_Library.MaskTextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtAM_Hours = New Component_Library.MaskTextBox
        Me.chkAm_Final = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.rdbAm_ArtbatN = New System.Windows.Forms.RadioButton
        Me.rdbAm_ArtbatY = New System.Windows.Forms.RadioButton
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtAm_DateE = New Component_Library.PopupComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtAm_Sharh = New Component_Library.MaskTextBox
        Me.grdAmozesh = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl6 = New Component_Library.DataGridTableStyleControl
        Me.colAmRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmDateS = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmDateE = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmRoz = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmArtbat = New Component_Library.DataGridRowSelectedBoolColumn
        Me.colAmNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAmFinal = New Component_Library.DataGridRowSelectedBoolColumn
        Me.tpLbaskar = New System.Windows.Forms.TabPage
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtL_Name = New System.Windows.Forms.Label
        Me.btnOKLbaskar = New Component_Library.MaskButton
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtL_Shrh = New Component_Library.MaskTextBox
        Me.txtL_DateP = New Component_Library.PopupComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtL_DateD = New Component_Library.PopupComboBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtLVahed = New System.Windows.Forms.Label
        Me.grdLbaskar = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl8 = New Component_Library.DataGridTableStyleControl
        Me.colLRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colLKName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colLDateD = New Component_Library.DataGridRowSelectedColumnControl
        Me.colLDateP = New Component_Library.DataGridRowSelectedColumnControl
        Me.colLShrh = New Component_Library.DataGridRowSelectedColumnControl
        Me.txtL_No = New Component_Library.PopupComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmdSetAcc4Person = New System.Data.SqlClient.SqlCommand
        Me.btnNext = New Component_Library.MaskButton
        Me.btnPreview = New Component_Library.MaskButton
        Me.txtFullName = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtPCode = New Component_Library.MaskTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnAdd = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnDelRow = New Component_Library.MaskButton
        Me.btnAddRow = New Component_Library.MaskButton
        Me.MaskTextBox2 = New Component_Library.MaskTextBox
        Me.PopupComboBox2 = New Component_Library.PopupComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1.SuspendLayout()
        Me.tpShow.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grdPersonly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPersonl1.SuspendLayout()
        Me.grpPic.SuspendLayout()
        CType(Me.imgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.tpPersonl2.SuspendLayout()
        Me.tpTakfol.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdTakfol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMorkhsi.SuspendLayout()
        CType(Me.grdMorkhsi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMamoriat.SuspendLayout()
        CType(Me.grdMamoriat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpTahsil.SuspendLayout()
        CType(Me.grdTahsil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAmozesh.SuspendLayout()
        CType(Me.grdAmozesh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpLbaskar.SuspendLayout()
        CType(Me.grdLbaskar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.tpShow)
        Me.TabControl1.Controls.Add(Me.tpPersonl1)
        Me.TabControl1.Controls.Add(Me.tpPersonl2)
        Me.TabControl1.Controls.Add(Me.tpTakfol)
        Me.TabControl1.Controls.Add(Me.tpMorkhsi)
        Me.TabControl1.Controls.Add(Me.tpMamoriat)
        Me.TabControl1.Controls.Add(Me.tpTahsil)
        Me.TabControl1.Controls.Add(Me.tpAmozesh)
        Me.TabControl1.Controls.Add(Me.tpLbaskar)
        Me.TabControl1.Location = New System.Drawing.Point(8, 62)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(726, 486)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'tpShow
        '
        Me.tpShow.Controls.Add(Me.GroupBox2)
        Me.tpShow.Controls.Add(Me.grdPersonly)
        Me.tpShow.Location = New System.Drawing.Point(4, 26)
        Me.tpShow.Name = "tpShow"
        Me.tpShow.Padding = New System.Windows.Forms.Padding(3)
        Me.tpShow.Size = New System.Drawing.Size(718, 456)
        Me.tpShow.TabIndex = 7
        Me.tpShow.Text = "انتخاب پرسنل"
        Me.tpShow.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnSearch)
        Me.GroupBox2.Controls.Add(Me.chkInText)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.txtValue)
        Me.GroupBox2.Controls.Add(Me.rdbName)
        Me.GroupBox2.Controls.Add(Me.rdbCode)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(4, 392)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(709, 58)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "گزینه های جستجو (F2)"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(13, 23)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.ImageSearch
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.CommandBar
        Me.btnSearch.Size = New System.Drawing.Size(113, 27)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "جستجو (F3)"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'chkInText
        '
        Me.chkInText.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkInText.AutoSize = True
        Me.chkInText.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkInText.ForeColor = System.Drawing.Color.Black
        Me.chkInText.Location = New System.Drawing.Point(144, 29)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(137, 19)
        Me.chkInText.TabIndex = 3
        Me.chkInText.Text = "جستجو در داخل متن"
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(530, 30)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 14)
        Me.Label71.TabIndex = 31
        Me.Label71.Text = "عبارت:"
        '
        'txtValue
        '
        Me.txtValue.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValue.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtValue.Location = New System.Drawing.Point(302, 26)
        Me.txtValue.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtValue.MaxFixLength = 0
        Me.txtValue.MaxFloatLength = 0
        Me.txtValue.MaxLength = 50
        Me.txtValue.MaxValue = Nothing
        Me.txtValue.MinValue = Nothing
        Me.txtValue.MoveWithEnter = True
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtValue.Size = New System.Drawing.Size(223, 22)
        Me.txtValue.TabIndex = 2
        '
        'rdbName
        '
        Me.rdbName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.rdbName.AutoSize = True
        Me.rdbName.Checked = True
        Me.rdbName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbName.Location = New System.Drawing.Point(591, 29)
        Me.rdbName.Name = "rdbName"
        Me.rdbName.Size = New System.Drawing.Size(39, 18)
        Me.rdbName.TabIndex = 1
        Me.rdbName.TabStop = True
        Me.rdbName.Text = "نام"
        Me.rdbName.UseVisualStyleBackColor = True
        '
        'rdbCode
        '
        Me.rdbCode.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.rdbCode.AutoSize = True
        Me.rdbCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbCode.Location = New System.Drawing.Point(646, 29)
        Me.rdbCode.Name = "rdbCode"
        Me.rdbCode.Size = New System.Drawing.Size(38, 18)
        Me.rdbCode.TabIndex = 0
        Me.rdbCode.Text = "کد"
        Me.rdbCode.UseVisualStyleBackColor = True
        '
        'grdPersonly
        '
        Me.grdPersonly.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdPersonly.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPersonly.BackColor = System.Drawing.Color.OldLace
        Me.grdPersonly.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdPersonly.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdPersonly.CaptionForeColor = System.Drawing.Color.White
        Me.grdPersonly.CaptionText = "مشخصات پرسنلی"
        Me.grdPersonly.ColumnResize = -1
        Me.grdPersonly.DataMember = ""
        Me.grdPersonly.FlatMode = True
        Me.grdPersonly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdPersonly.GridLineColor = System.Drawing.Color.Tan
        Me.grdPersonly.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdPersonly.HeaderForeColor = System.Drawing.Color.White
        Me.grdPersonly.LinkColor = System.Drawing.Color.Navy
        Me.grdPersonly.Location = New System.Drawing.Point(3, 3)
        Me.grdPersonly.MoveWithEnter = False
        Me.grdPersonly.Name = "grdPersonly"
        Me.grdPersonly.ReadOnly = True
        Me.grdPersonly.RowHeaderWidth = 16
        Me.grdPersonly.SchemeColor = Component_Library.DataGridControl.Scheme.Standard
        Me.grdPersonly.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdPersonly.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdPersonly.SetColumnSize = 0
        Me.grdPersonly.Size = New System.Drawing.Size(712, 383)
        Me.grdPersonly.TabIndex = 0
        Me.grdPersonly.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdPersonly.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl1.DataGrid = Me.grdPersonly
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colFullName, Me.colKindE, Me.colMarkz, Me.colVahed, Me.colPost, Me.colKart})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Navy
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Forest
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد پرسنل"
        Me.colCode.MappingName = "P_Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 75
        '
        'colFullName
        '
        Me.colFullName.Format = ""
        Me.colFullName.FormatInfo = Nothing
        Me.colFullName.HeaderText = "نام خانوادگی و نام"
        Me.colFullName.MappingName = "P_FullName"
        Me.colFullName.NullText = ""
        Me.colFullName.Width = 200
        '
        'colKindE
        '
        Me.colKindE.Format = ""
        Me.colKindE.FormatInfo = Nothing
        Me.colKindE.HeaderText = "نوع استخدام"
        Me.colKindE.MappingName = "ES_Name"
        Me.colKindE.NullText = ""
        Me.colKindE.Width = 75
        '
        'colMarkz
        '
        Me.colMarkz.Format = ""
        Me.colMarkz.FormatInfo = Nothing
        Me.colMarkz.HeaderText = "مرکز"
        Me.colMarkz.MappingName = "Mar_Name"
        Me.colMarkz.NullText = ""
        Me.colMarkz.Width = 75
        '
        'colVahed
        '
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "Vah_Name"
        Me.colVahed.NullText = ""
        Me.colVahed.Width = 75
        '
        'colPost
        '
        Me.colPost.Format = ""
        Me.colPost.FormatInfo = Nothing
        Me.colPost.HeaderText = "پست سازمانی"
        Me.colPost.MappingName = "Pos_Name"
        Me.colPost.NullText = ""
        Me.colPost.Width = 140
        '
        'colKart
        '
        Me.colKart.Format = ""
        Me.colKart.FormatInfo = Nothing
        Me.colKart.HeaderText = "شماره کارت"
        Me.colKart.MappingName = "P_Kart"
        Me.colKart.NullText = ""
        Me.colKart.Width = 110
        '
        'tpPersonl1
        '
        Me.tpPersonl1.BackColor = System.Drawing.SystemColors.Control
        Me.tpPersonl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpPersonl1.Controls.Add(Me.txtMli)
        Me.tpPersonl1.Controls.Add(Me.btnDelPic)
        Me.tpPersonl1.Controls.Add(Me.btnOpenPic)
        Me.tpPersonl1.Controls.Add(Me.grpPic)
        Me.tpPersonl1.Controls.Add(Me.Panel3)
        Me.tpPersonl1.Controls.Add(Me.txtShobehName)
        Me.tpPersonl1.Controls.Add(Me.txtShobeh)
        Me.tpPersonl1.Controls.Add(Me.Label37)
        Me.tpPersonl1.Controls.Add(Me.Label34)
        Me.tpPersonl1.Controls.Add(Me.Label35)
        Me.tpPersonl1.Controls.Add(Me.Label36)
        Me.tpPersonl1.Controls.Add(Me.txtPostName)
        Me.tpPersonl1.Controls.Add(Me.txtPost)
        Me.tpPersonl1.Controls.Add(Me.txtVahedName)
        Me.tpPersonl1.Controls.Add(Me.txtVahed)
        Me.tpPersonl1.Controls.Add(Me.txtMarkzName)
        Me.tpPersonl1.Controls.Add(Me.txtMarkz)
        Me.tpPersonl1.Controls.Add(Me.Label11)
        Me.tpPersonl1.Controls.Add(Me.Label32)
        Me.tpPersonl1.Controls.Add(Me.Label33)
        Me.tpPersonl1.Controls.Add(Me.txtTkhsossName)
        Me.tpPersonl1.Controls.Add(Me.txtTkhsoss)
        Me.tpPersonl1.Controls.Add(Me.txtMdrakName)
        Me.tpPersonl1.Controls.Add(Me.txtMdrak)
        Me.tpPersonl1.Controls.Add(Me.txtMhartName)
        Me.tpPersonl1.Controls.Add(Me.txtMhart)
        Me.tpPersonl1.Controls.Add(Me.Label18)
        Me.tpPersonl1.Controls.Add(Me.Label17)
        Me.tpPersonl1.Controls.Add(Me.Label16)
        Me.tpPersonl1.Controls.Add(Me.txtBank)
        Me.tpPersonl1.Controls.Add(Me.txtBimeh)
        Me.tpPersonl1.Controls.Add(Me.txtNo)
        Me.tpPersonl1.Controls.Add(Me.txtPdar)
        Me.tpPersonl1.Controls.Add(Me.Label2)
        Me.tpPersonl1.Controls.Add(Me.Label3)
        Me.tpPersonl1.Controls.Add(Me.lblDP)
        Me.tpPersonl1.Controls.Add(Me.txtKindE)
        Me.tpPersonl1.Controls.Add(Me.Label4)
        Me.tpPersonl1.Controls.Add(Me.txtDateT)
        Me.tpPersonl1.Controls.Add(Me.Label6)
        Me.tpPersonl1.Controls.Add(Me.Label8)
        Me.tpPersonl1.Controls.Add(Me.Label9)
        Me.tpPersonl1.Controls.Add(Me.txtShnas)
        Me.tpPersonl1.Controls.Add(Me.Label10)
        Me.tpPersonl1.Controls.Add(Me.Label12)
        Me.tpPersonl1.Controls.Add(Me.txtKindEName)
        Me.tpPersonl1.Controls.Add(Me.txtMhal)
        Me.tpPersonl1.Controls.Add(Me.txtName)
        Me.tpPersonl1.Controls.Add(Me.txtFamily)
        Me.tpPersonl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpPersonl1.Location = New System.Drawing.Point(4, 26)
        Me.tpPersonl1.Name = "tpPersonl1"
        Me.tpPersonl1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPersonl1.Size = New System.Drawing.Size(718, 456)
        Me.tpPersonl1.TabIndex = 6
        Me.tpPersonl1.Text = "مشخصات پرسنلی"
        Me.tpPersonl1.UseVisualStyleBackColor = True
        '
        'txtMli
        '
        Me.txtMli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMli.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtMli.Location = New System.Drawing.Point(337, 96)
        Me.txtMli.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMli.MaxFixLength = 0
        Me.txtMli.MaxFloatLength = 0
        Me.txtMli.MaxLength = 10
        Me.txtMli.MaxValue = Nothing
        Me.txtMli.MinValue = Nothing
        Me.txtMli.MoveWithEnter = True
        Me.txtMli.Name = "txtMli"
        Me.txtMli.Size = New System.Drawing.Size(153, 22)
        Me.txtMli.TabIndex = 4
        '
        'btnDelPic
        '
        Me.btnDelPic.BackColor = System.Drawing.Color.Beige
        Me.btnDelPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPic.ForeColor = System.Drawing.Color.Olive
        Me.btnDelPic.Image = CType(resources.GetObject("btnDelPic.Image"), System.Drawing.Image)
        Me.btnDelPic.Location = New System.Drawing.Point(48, 410)
        Me.btnDelPic.Name = "btnDelPic"
        Me.btnDelPic.Size = New System.Drawing.Size(30, 25)
        Me.btnDelPic.TabIndex = 20
        Me.btnDelPic.UseVisualStyleBackColor = False
        '
        'btnOpenPic
        '
        Me.btnOpenPic.BackColor = System.Drawing.Color.Beige
        Me.btnOpenPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenPic.ForeColor = System.Drawing.Color.Olive
        Me.btnOpenPic.Image = CType(resources.GetObject("btnOpenPic.Image"), System.Drawing.Image)
        Me.btnOpenPic.Location = New System.Drawing.Point(16, 410)
        Me.btnOpenPic.Name = "btnOpenPic"
        Me.btnOpenPic.Size = New System.Drawing.Size(30, 25)
        Me.btnOpenPic.TabIndex = 21
        Me.btnOpenPic.UseVisualStyleBackColor = False
        '
        'grpPic
        '
        Me.grpPic.Controls.Add(Me.imgPic)
        Me.grpPic.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpPic.Location = New System.Drawing.Point(10, 139)
        Me.grpPic.Name = "grpPic"
        Me.grpPic.Size = New System.Drawing.Size(319, 264)
        Me.grpPic.TabIndex = 19
        Me.grpPic.TabStop = False
        Me.grpPic.Text = "تصوير شخص"
        '
        'imgPic
        '
        Me.imgPic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgPic.BackColor = System.Drawing.Color.White
        Me.imgPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgPic.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.imgPic.Location = New System.Drawing.Point(11, 30)
        Me.imgPic.Name = "imgPic"
        Me.imgPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.imgPic.Size = New System.Drawing.Size(295, 223)
        Me.imgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPic.TabIndex = 39
        Me.imgPic.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkTahol)
        Me.Panel3.Controls.Add(Me.rdbGensF)
        Me.Panel3.Controls.Add(Me.rdbGensM)
        Me.Panel3.Location = New System.Drawing.Point(10, 72)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(131, 65)
        Me.Panel3.TabIndex = 18
        '
        'chkTahol
        '
        Me.chkTahol.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkTahol.AutoSize = True
        Me.chkTahol.Checked = True
        Me.chkTahol.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTahol.Location = New System.Drawing.Point(69, 33)
        Me.chkTahol.Name = "chkTahol"
        Me.chkTahol.Size = New System.Drawing.Size(57, 18)
        Me.chkTahol.TabIndex = 2
        Me.chkTahol.Text = "متاهل"
        Me.chkTahol.UseVisualStyleBackColor = True
        '
        'rdbGensF
        '
        Me.rdbGensF.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.rdbGensF.AutoSize = True
        Me.rdbGensF.Location = New System.Drawing.Point(40, 4)
        Me.rdbGensF.Name = "rdbGensF"
        Me.rdbGensF.Size = New System.Drawing.Size(37, 18)
        Me.rdbGensF.TabIndex = 1
        Me.rdbGensF.Text = "زن"
        Me.rdbGensF.UseVisualStyleBackColor = True
        '
        'rdbGensM
        '
        Me.rdbGensM.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.rdbGensM.AutoSize = True
        Me.rdbGensM.Checked = True
        Me.rdbGensM.Location = New System.Drawing.Point(85, 4)
        Me.rdbGensM.Name = "rdbGensM"
        Me.rdbGensM.Size = New System.Drawing.Size(42, 18)
        Me.rdbGensM.TabIndex = 0
        Me.rdbGensM.TabStop = True
        Me.rdbGensM.Text = "مرد"
        Me.rdbGensM.UseVisualStyleBackColor = True
        '
        'txtShobehName
        '
        Me.txtShobehName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShobehName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtShobehName.Location = New System.Drawing.Point(338, 406)
        Me.txtShobehName.Name = "txtShobehName"
        Me.txtShobehName.Size = New System.Drawing.Size(155, 22)
        Me.txtShobehName.TabIndex = 180
        Me.txtShobehName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShobeh
        '
        Me.txtShobeh.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtShobeh.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtShobeh.Location = New System.Drawing.Point(495, 406)
        Me.txtShobeh.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtShobeh.MaxLength = 3
        Me.txtShobeh.MoveWithEnter = False
        Me.txtShobeh.Name = "txtShobeh"
        Me.txtShobeh.ReadOnly = False
        Me.txtShobeh.Size = New System.Drawing.Size(68, 24)
        Me.txtShobeh.TabIndex = 15
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(570, 410)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 14)
        Me.Label37.TabIndex = 178
        Me.Label37.Text = "کد بانک:"
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(570, 385)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 14)
        Me.Label34.TabIndex = 171
        Me.Label34.Text = "شماره حساب بانکی:"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(570, 334)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 14)
        Me.Label35.TabIndex = 170
        Me.Label35.Text = "شماره شناسنامه کار:"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(570, 361)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(69, 14)
        Me.Label36.TabIndex = 169
        Me.Label36.Text = "شماره بیمه:"
        '
        'txtPostName
        '
        Me.txtPostName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPostName.Location = New System.Drawing.Point(338, 298)
        Me.txtPostName.Name = "txtPostName"
        Me.txtPostName.Size = New System.Drawing.Size(155, 22)
        Me.txtPostName.TabIndex = 168
        Me.txtPostName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPost
        '
        Me.txtPost.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPost.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtPost.Location = New System.Drawing.Point(495, 296)
        Me.txtPost.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtPost.MaxLength = 3
        Me.txtPost.MoveWithEnter = False
        Me.txtPost.Name = "txtPost"
        Me.txtPost.ReadOnly = False
        Me.txtPost.Size = New System.Drawing.Size(68, 24)
        Me.txtPost.TabIndex = 11
        '
        'txtVahedName
        '
        Me.txtVahedName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVahedName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVahedName.Location = New System.Drawing.Point(338, 271)
        Me.txtVahedName.Name = "txtVahedName"
        Me.txtVahedName.Size = New System.Drawing.Size(155, 22)
        Me.txtVahedName.TabIndex = 166
        Me.txtVahedName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVahed
        '
        Me.txtVahed.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtVahed.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtVahed.Location = New System.Drawing.Point(495, 270)
        Me.txtVahed.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtVahed.MaxLength = 3
        Me.txtVahed.MoveWithEnter = False
        Me.txtVahed.Name = "txtVahed"
        Me.txtVahed.ReadOnly = False
        Me.txtVahed.Size = New System.Drawing.Size(68, 24)
        Me.txtVahed.TabIndex = 10
        '
        'txtMarkzName
        '
        Me.txtMarkzName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkzName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMarkzName.Location = New System.Drawing.Point(338, 244)
        Me.txtMarkzName.Name = "txtMarkzName"
        Me.txtMarkzName.Size = New System.Drawing.Size(155, 22)
        Me.txtMarkzName.TabIndex = 164
        Me.txtMarkzName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarkz
        '
        Me.txtMarkz.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMarkz.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtMarkz.Location = New System.Drawing.Point(495, 244)
        Me.txtMarkz.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMarkz.MaxLength = 3
        Me.txtMarkz.MoveWithEnter = False
        Me.txtMarkz.Name = "txtMarkz"
        Me.txtMarkz.ReadOnly = False
        Me.txtMarkz.Size = New System.Drawing.Size(68, 24)
        Me.txtMarkz.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(570, 301)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 14)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "کد پست سازمانی:"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(570, 249)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 14)
        Me.Label32.TabIndex = 161
        Me.Label32.Text = " کد مرکز:"
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(570, 277)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 14)
        Me.Label33.TabIndex = 160
        Me.Label33.Text = "کد واحد:"
        '
        'txtTkhsossName
        '
        Me.txtTkhsossName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTkhsossName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTkhsossName.Location = New System.Drawing.Point(338, 208)
        Me.txtTkhsossName.Name = "txtTkhsossName"
        Me.txtTkhsossName.Size = New System.Drawing.Size(155, 22)
        Me.txtTkhsossName.TabIndex = 157
        Me.txtTkhsossName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTkhsoss
        '
        Me.txtTkhsoss.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtTkhsoss.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtTkhsoss.Location = New System.Drawing.Point(495, 208)
        Me.txtTkhsoss.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtTkhsoss.MaxLength = 3
        Me.txtTkhsoss.MoveWithEnter = False
        Me.txtTkhsoss.Name = "txtTkhsoss"
        Me.txtTkhsoss.ReadOnly = False
        Me.txtTkhsoss.Size = New System.Drawing.Size(68, 24)
        Me.txtTkhsoss.TabIndex = 8
        '
        'txtMdrakName
        '
        Me.txtMdrakName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMdrakName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMdrakName.Location = New System.Drawing.Point(338, 182)
        Me.txtMdrakName.Name = "txtMdrakName"
        Me.txtMdrakName.Size = New System.Drawing.Size(155, 22)
        Me.txtMdrakName.TabIndex = 154
        Me.txtMdrakName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMdrak
        '
        Me.txtMdrak.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMdrak.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtMdrak.Location = New System.Drawing.Point(495, 182)
        Me.txtMdrak.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMdrak.MaxLength = 2
        Me.txtMdrak.MoveWithEnter = False
        Me.txtMdrak.Name = "txtMdrak"
        Me.txtMdrak.ReadOnly = False
        Me.txtMdrak.Size = New System.Drawing.Size(68, 24)
        Me.txtMdrak.TabIndex = 7
        '
        'txtMhartName
        '
        Me.txtMhartName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
