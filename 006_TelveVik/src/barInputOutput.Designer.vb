Partial Class barInputOutput
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grdOutput = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.col2Radif = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Moshtari = New Component_Library.DataGridTextBoxColumnControl
        Me.col2MName = New Component_Library.DataGridTextBoxColumnControl
        Me.col2DateF = New Component_Library.DataGridTextBoxColumnControl
        Me.col2NumKoli = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Vahed = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Num = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Num2 = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Mab = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Discount = New Component_Library.DataGridTextBoxColumnControl
        Me.col2Sum = New Component_Library.DataGridTextBoxColumnControl
        Me.colSum = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab = New Component_Library.DataGridTextBoxColumnControl
        Me.colNum2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colNum = New Component_Library.DataGridTextBoxColumnControl
        Me.colVahed = New Component_Library.DataGridTextBoxColumnControl
        Me.colName = New Component_Library.DataGridTextBoxColumnControl
        Me.colKala = New Component_Library.DataGridTextBoxColumnControl
        Me.colRadif = New Component_Library.DataGridTextBoxColumnControl
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grpInput = New System.Windows.Forms.GroupBox
        Me.grdInput = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colNumKoli = New Component_Library.DataGridTextBoxColumnControl
        Me.lblInputSafi = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblInputBarGry = New Component_Library.MaskTextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblInputBar = New Component_Library.MaskTextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtVznZrf = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblMab = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSanad = New System.Windows.Forms.Label
        Me.txtShrh = New Component_Library.MaskTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDateB = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNameN = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBarnameh = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMashin = New Component_Library.MaskTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblAcc2 = New System.Windows.Forms.Label
        Me.txtAnbar = New Component_Library.PopupComboBox
        Me.txtAnbarName = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPrsn = New Component_Library.PopupComboBox
        Me.txtPrsnName = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtZVahed = New System.Windows.Forms.Label
        Me.txtZNum2 = New Component_Library.MaskTextBox
        Me.txtZNum = New Component_Library.MaskTextBox
        Me.txtZNumKoli = New Component_Library.MaskTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtShrh2 = New Component_Library.MaskTextBox
        Me.btnRowDel = New Component_Library.MaskButton
        Me.btnRowNew = New Component_Library.MaskButton
        Me.grpRadif = New System.Windows.Forms.GroupBox
        Me.lblSumNum = New System.Windows.Forms.Label
        Me.lblSumNum2 = New System.Windows.Forms.Label
        Me.txtSumZ = New System.Windows.Forms.Label
        Me.lblSumNumKoli = New System.Windows.Forms.Label
        Me.txtKomiceon = New Component_Library.MaskTextBox
        Me.lblSafi = New System.Windows.Forms.Label
        Me.lblSumMab = New System.Windows.Forms.Label
        Me.txtEzfBar = New Component_Library.MaskTextBox
        Me.txtHazine = New Component_Library.MaskTextBox
        Me.txtKsrBar = New Component_Library.MaskTextBox
        Me.txtBarGry = New Component_Library.MaskTextBox
        Me.txtBar = New Component_Library.MaskTextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblKomiceon = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnSave = New Component_Library.MaskButton
        Me.btnNew = New Component_Library.MaskButton
        Me.btnSanad = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnNext = New Component_Library.MaskButton
        Me.btnPreview = New Component_Library.MaskButton
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNo = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdExportSanad = New System.Data.SqlClient.SqlCommand
        Me.cmdDelBar = New System.Data.SqlClient.SqlCommand
        Me.btnSanadSafi = New Component_Library.MaskButton
        CType(Me.grdOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpInput.SuspendLayout()
        CType(Me.grdInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpRadif.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdOutput
        '
        Me.grdOutput.AllowSorting = False
        Me.grdOutput.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdOutput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdOutput.BackColor = System.Drawing.Color.OldLace
        Me.grdOutput.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdOutput.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdOutput.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdOutput.CaptionText = "خروجی بار"
        Me.grdOutput.ColumnResize = 2
        Me.grdOutput.DataMember = ""
        Me.grdOutput.FlatMode = True
        Me.grdOutput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdOutput.GridLineColor = System.Drawing.Color.Tan
        Me.grdOutput.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdOutput.HeaderForeColor = System.Drawing.Color.White
        Me.grdOutput.Location = New System.Drawing.Point(8, 18)
        Me.grdOutput.MoveWithEnter = False
        Me.grdOutput.Name = "grdOutput"
        Me.grdOutput.RowHeaderWidth = 16
        Me.grdOutput.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdOutput.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdOutput.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdOutput.SetColumnSize = 0
        Me.grdOutput.Size = New System.Drawing.Size(749, 125)
        Me.grdOutput.TabIndex = 0
        Me.grdOutput.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        Me.grdOutput.Tip = False
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl2.DataGrid = Me.grdOutput
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.col2Radif, Me.col2Moshtari, Me.col2MName, Me.col2DateF, Me.col2NumKoli, Me.col2Vahed, Me.col2Num, Me.col2Num2, Me.col2Mab, Me.col2Discount, Me.col2Sum})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl2.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl2.PreferredRowHeight = 20
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Blue
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'col2Radif
        '
        Me.col2Radif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Radif.DefaultValue = ""
        Me.col2Radif.Format = ""
        Me.col2Radif.FormatInfo = Nothing
        Me.col2Radif.HeaderText = "ردیف"
        Me.col2Radif.MappingName = "Radif"
        Me.col2Radif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.col2Radif.MaxFixLength = 0
        Me.col2Radif.MaxFloatLength = 0
        Me.col2Radif.MaxLength = 32767
        Me.col2Radif.NullText = ""
        Me.col2Radif.ReadOnly = True
        Me.col2Radif.txt = ""
        Me.col2Radif.Width = 38
        '
        'col2Moshtari
        '
        Me.col2Moshtari.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.NumNext
        Me.col2Moshtari.DefaultValue = ""
        Me.col2Moshtari.Format = ""
        Me.col2Moshtari.FormatInfo = Nothing
        Me.col2Moshtari.HeaderText = "کد مشتری"
        Me.col2Moshtari.MappingName = "Moshtari"
        Me.col2Moshtari.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Num
        Me.col2Moshtari.MaxFixLength = 0
        Me.col2Moshtari.MaxFloatLength = 0
        Me.col2Moshtari.MaxLength = 6
        Me.col2Moshtari.NullText = ""
        Me.col2Moshtari.txt = ""
        Me.col2Moshtari.Width = 70
        '
        'col2MName
        '
        Me.col2MName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2MName.DefaultValue = ""
        Me.col2MName.Format = ""
        Me.col2MName.FormatInfo = Nothing
        Me.col2MName.HeaderText = "نام مشتری"
        Me.col2MName.MappingName = "MName"
        Me.col2MName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.col2MName.MaxFixLength = 0
        Me.col2MName.MaxFloatLength = 0
        Me.col2MName.MaxLength = 32767
        Me.col2MName.NullText = ""
        Me.col2MName.ReadOnly = True
        Me.col2MName.txt = ""
        Me.col2MName.Width = -13
        '
        'col2DateF
        '
        Me.col2DateF.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Date
        Me.col2DateF.DefaultValue = ""
        Me.col2DateF.Format = ""
        Me.col2DateF.FormatInfo = Nothing
        Me.col2DateF.HeaderText = "تاریخ فروش"
        Me.col2DateF.MappingName = "DateF"
        Me.col2DateF.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.col2DateF.MaxFixLength = 0
        Me.col2DateF.MaxFloatLength = 0
        Me.col2DateF.MaxLength = 32767
        Me.col2DateF.NullText = "____/__/__"
        Me.col2DateF.txt = ""
        Me.col2DateF.Width = 90
        '
        'col2NumKoli
        '
        Me.col2NumKoli.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2NumKoli.DefaultValue = ""
        Me.col2NumKoli.Format = ""
        Me.col2NumKoli.FormatInfo = Nothing
        Me.col2NumKoli.HeaderText = "تعداد"
        Me.col2NumKoli.MappingName = "NumKoli"
        Me.col2NumKoli.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Num
        Me.col2NumKoli.MaxFixLength = 0
        Me.col2NumKoli.MaxFloatLength = 0
        Me.col2NumKoli.MaxLength = 6
        Me.col2NumKoli.NullText = ""
        Me.col2NumKoli.txt = ""
        Me.col2NumKoli.Width = 50
        '
        'col2Vahed
        '
        Me.col2Vahed.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Vahed.DefaultValue = ""
        Me.col2Vahed.Format = ""
        Me.col2Vahed.FormatInfo = Nothing
        Me.col2Vahed.HeaderText = "واحد"
        Me.col2Vahed.MappingName = "Vahed"
        Me.col2Vahed.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.col2Vahed.MaxFixLength = 0
        Me.col2Vahed.MaxFloatLength = 0
        Me.col2Vahed.MaxLength = 32767
        Me.col2Vahed.NullText = ""
        Me.col2Vahed.ReadOnly = True
        Me.col2Vahed.txt = ""
        Me.col2Vahed.Width = 50
        '
        'col2Num
        '
        Me.col2Num.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Num.DefaultValue = ""
        Me.col2Num.Format = ""
        Me.col2Num.FormatInfo = Nothing
        Me.col2Num.HeaderText = "ناخالص"
        Me.col2Num.MappingName = "Num"
        Me.col2Num.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.col2Num.MaxFixLength = 0
        Me.col2Num.MaxFloatLength = 2
        Me.col2Num.MaxLength = 10
        Me.col2Num.NullText = ""
        Me.col2Num.txt = ""
        Me.col2Num.Width = 80
        '
        'col2Num2
        '
        Me.col2Num2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Num2.DefaultValue = ""
        Me.col2Num2.Format = ""
        Me.col2Num2.FormatInfo = Nothing
        Me.col2Num2.HeaderText = "خالص"
        Me.col2Num2.MappingName = "Num2"
        Me.col2Num2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.col2Num2.MaxFixLength = 0
        Me.col2Num2.MaxFloatLength = 2
        Me.col2Num2.MaxLength = 10
        Me.col2Num2.NullText = ""
        Me.col2Num2.txt = ""
        Me.col2Num2.Width = 80
        '
        'col2Mab
        '
        Me.col2Mab.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Mab.DefaultValue = ""
        Me.col2Mab.Format = ""
        Me.col2Mab.FormatInfo = Nothing
        Me.col2Mab.HeaderText = "فی فروش"
        Me.col2Mab.MappingName = "Mab"
        Me.col2Mab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.col2Mab.MaxFixLength = 0
        Me.col2Mab.MaxFloatLength = 0
        Me.col2Mab.MaxLength = 15
        Me.col2Mab.NullText = ""
        Me.col2Mab.txt = ""
        Me.col2Mab.Width = 75
        '
        'col2Discount
        '
        Me.col2Discount.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Discount.DefaultValue = ""
        Me.col2Discount.Format = ""
        Me.col2Discount.FormatInfo = Nothing
        Me.col2Discount.HeaderText = "تخفیف"
        Me.col2Discount.MappingName = "Discount"
        Me.col2Discount.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.col2Discount.MaxFixLength = 0
        Me.col2Discount.MaxFloatLength = 0
        Me.col2Discount.MaxLength = 15
        Me.col2Discount.NullText = ""
        Me.col2Discount.txt = ""
        Me.col2Discount.Width = 75
        '
        'col2Sum
        '
        Me.col2Sum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.col2Sum.DefaultValue = ""
        Me.col2Sum.Format = ""
        Me.col2Sum.FormatInfo = Nothing
        Me.col2Sum.HeaderText = "جمع فروش"
        Me.col2Sum.MappingName = "Sum"
        Me.col2Sum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.col2Sum.MaxFixLength = 0
        Me.col2Sum.MaxFloatLength = 0
        Me.col2Sum.MaxLength = 16
        Me.col2Sum.NullText = ""
        Me.col2Sum.ReadOnly = True
        Me.col2Sum.txt = ""
        Me.col2Sum.Width = 80
        '
        'colSum
        '
        Me.colSum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colSum.DefaultValue = ""
        Me.colSum.Format = ""
        Me.colSum.FormatInfo = Nothing
        Me.colSum.HeaderText = "جمع کل"
        Me.colSum.MappingName = "Sum"
        Me.colSum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.LastSum
        Me.colSum.MaxFixLength = 0
        Me.colSum.MaxFloatLength = 0
        Me.colSum.MaxLength = 32767
        Me.colSum.NullText = "0"
        Me.colSum.ReadOnly = True
        Me.colSum.txt = ""
        Me.colSum.Width = 85
        '
        'colMab
        '
        Me.colMab.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colMab.DefaultValue = ""
        Me.colMab.Format = ""
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ"
        Me.colMab.MappingName = "Mab"
        Me.colMab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.colMab.MaxFixLength = 0
        Me.colMab.MaxFloatLength = 0
        Me.colMab.MaxLength = 15
        Me.colMab.NullText = ""
        Me.colMab.txt = ""
        Me.colMab.Width = 75
        '
        'colNum2
        '
        Me.colNum2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colNum2.DefaultValue = ""
        Me.colNum2.Format = ""
        Me.colNum2.FormatInfo = Nothing
        Me.colNum2.HeaderText = "خالص"
        Me.colNum2.MappingName = "Num2"
        Me.colNum2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.colNum2.MaxFixLength = 0
        Me.colNum2.MaxFloatLength = 2
        Me.colNum2.MaxLength = 10
        Me.colNum2.NullText = ""
        Me.colNum2.txt = ""
        Me.colNum2.Width = 90
        '
        'colNum
        '
        Me.colNum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colNum.DefaultValue = ""
        Me.colNum.Format = ""
        Me.colNum.FormatInfo = Nothing
        Me.colNum.HeaderText = "ناخالص"
        Me.colNum.MappingName = "Num"
        Me.colNum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.colNum.MaxFixLength = 0
        Me.colNum.MaxFloatLength = 2
        Me.colNum.MaxLength = 10
        Me.colNum.NullText = ""
        Me.colNum.txt = ""
        Me.colNum.Width = 90
        '
        'colVahed
        '
        Me.colVahed.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colVahed.DefaultValue = ""
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "Vahed"
        Me.colVahed.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colVahed.MaxFixLength = 0
        Me.colVahed.MaxFloatLength = 0
        Me.colVahed.MaxLength = 32767
        Me.colVahed.NullText = ""
        Me.colVahed.ReadOnly = True
        Me.colVahed.txt = ""
        Me.colVahed.Width = 70
        '
        'colName
        '
        Me.colName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colName.DefaultValue = ""
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "KalaName"
        Me.colName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colName.MaxFixLength = 0
        Me.colName.MaxFloatLength = 0
        Me.colName.MaxLength = 32767
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.txt = ""
        Me.colName.Width = 170
        '
        'colKala
        '
        Me.colKala.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.NumNext
        Me.colKala.DefaultValue = ""
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "Kala"
        Me.colKala.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colKala.MaxFixLength = 0
        Me.colKala.MaxFloatLength = 0
        Me.colKala.MaxLength = 30
        Me.colKala.NullText = ""
        Me.colKala.txt = ""
        Me.colKala.Width = 80
        '
        'colRadif
        '
        Me.colRadif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colRadif.DefaultValue = ""
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colRadif.MaxFixLength = 0
        Me.colRadif.MaxFloatLength = 0
        Me.colRadif.MaxLength = 32767
        Me.colRadif.ReadOnly = True
        Me.colRadif.txt = ""
        Me.colRadif.Width = 42
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 53)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 344)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpInput)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(778, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ورودی بار"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'grpInput
        '
        Me.grpInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInput.Controls.Add(Me.grdInput)
        Me.grpInput.Controls.Add(Me.lblInputSafi)
        Me.grpInput.Controls.Add(Me.Label30)
        Me.grpInput.Controls.Add(Me.lblInputBarGry)
        Me.grpInput.Controls.Add(Me.Label28)
        Me.grpInput.Controls.Add(Me.lblInputBar)
        Me.grpInput.Controls.Add(Me.Label21)
        Me.grpInput.Controls.Add(Me.txtVznZrf)
        Me.grpInput.Controls.Add(Me.Label2)
        Me.grpInput.Controls.Add(Me.lblMab)
        Me.grpInput.Controls.Add(Me.Label27)
        Me.grpInput.Controls.Add(Me.Label5)
        Me.grpInput.Controls.Add(Me.txtSanad)
        Me.grpInput.Controls.Add(Me.txtShrh)
        Me.grpInput.Controls.Add(Me.Label10)
        Me.grpInput.Controls.Add(Me.txtDateB)
        Me.grpInput.Controls.Add(Me.Label4)
        Me.grpInput.Controls.Add(Me.txtNameN)
        Me.grpInput.Controls.Add(Me.Label3)
        Me.grpInput.Controls.Add(Me.txtBarnameh)
        Me.grpInput.Controls.Add(Me.Label1)
        Me.grpInput.Controls.Add(Me.txtMashin)
        Me.grpInput.Controls.Add(Me.Label16)
        Me.grpInput.Controls.Add(Me.lblAcc2)
        Me.grpInput.Controls.Add(Me.txtAnbar)
        Me.grpInput.Controls.Add(Me.txtAnbarName)
        Me.grpInput.Controls.Add(Me.Label12)
        Me.grpInput.Controls.Add(Me.txtPrsn)
        Me.grpInput.Controls.Add(Me.txtPrsnName)
        Me.grpInput.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpInput.Location = New System.Drawing.Point(6, 5)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(766, 313)
        Me.grpInput.TabIndex = 0
        Me.grpInput.TabStop = False
        '
        'grdInput
        '
        Me.grdInput.AllowSorting = False
        Me.grdInput.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdInput.BackColor = System.Drawing.Color.OldLace
        Me.grdInput.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdInput.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdInput.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdInput.ColumnResize = 1
        Me.grdInput.DataMember = ""
        Me.grdInput.FlatMode = True
        Me.grdInput.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdInput.GridLineColor = System.Drawing.Color.Tan
        Me.grdInput.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdInput.HeaderForeColor = System.Drawing.Color.White
        Me.grdInput.Location = New System.Drawing.Point(8, 160)
        Me.grdInput.MoveWithEnter = False
        Me.grdInput.Name = "grdInput"
        Me.grdInput.RowHeaderWidth = 16
        Me.grdInput.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdInput.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdInput.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdInput.SetColumnSize = 0
        Me.grdInput.Size = New System.Drawing.Size(749, 94)
        Me.grdInput.TabIndex = 6
        Me.grdInput.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdInput.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdInput
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colKala, Me.colName, Me.colNumKoli, Me.colVahed, Me.colNum, Me.colNum2, Me.colMab, Me.colSum})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Blue
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colNumKoli
        '
        Me.colNumKoli.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colNumKoli.DefaultValue = ""
        Me.colNumKoli.Format = ""
        Me.colNumKoli.FormatInfo = Nothing
        Me.colNumKoli.HeaderText = "تعداد کلی"
        Me.colNumKoli.MappingName = "NumKoli"
        Me.colNumKoli.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Num
        Me.colNumKoli.MaxFixLength = 0
        Me.colNumKoli.MaxFloatLength = 0
        Me.colNumKoli.MaxLength = 32767
        Me.colNumKoli.NullText = ""
        Me.colNumKoli.txt = ""
        Me.colNumKoli.Width = 52
        '
        'lblInputSafi
        '
        Me.lblInputSafi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInputSafi.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblInputSafi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInputSafi.Location = New System.Drawing.Point(12, 292)
        Me.lblInputSafi.Name = "lblInputSafi"
        Me.lblInputSafi.Size = New System.Drawing.Size(131, 21)
        Me.lblInputSafi.TabIndex = 162
        Me.lblInputSafi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label30.Location = New System.Drawing.Point(148, 297)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 13)
        Me.Label30.TabIndex = 161
        Me.Label30.Text = "صافی خرید:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInputBarGry
        '
        Me.lblInputBarGry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInputBarGry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputBarGry.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.lblInputBarGry.Location = New System.Drawing.Point(284, 292)
        Me.lblInputBarGry.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.lblInputBarGry.MaxFixLength = 0
        Me.lblInputBarGry.MaxFloatLength = 0
        Me.lblInputBarGry.MaxLength = 15
        Me.lblInputBarGry.MaxValue = Nothing
        Me.lblInputBarGry.MinValue = Nothing
        Me.lblInputBarGry.MoveWithEnter = True
        Me.lblInputBarGry.Name = "lblInputBarGry"
        Me.lblInputBarGry.Size = New System.Drawing.Size(130, 21)
        Me.lblInputBarGry.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label28.Location = New System.Drawing.Point(416, 297)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 13)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "هزینه تخلیه بار:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInputBar
        '
        Me.lblInputBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInputBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputBar.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.lblInputBar.Location = New System.Drawing.Point(523, 292)
        Me.lblInputBar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.lblInputBar.MaxFixLength = 0
        Me.lblInputBar.MaxFloatLength = 0
        Me.lblInputBar.MaxLength = 15
        Me.lblInputBar.MaxValue = Nothing
        Me.lblInputBar.MinValue = Nothing
        Me.lblInputBar.MoveWithEnter = True
        Me.lblInputBar.Name = "lblInputBar"
        Me.lblInputBar.Size = New System.Drawing.Size(130, 21)
        Me.lblInputBar.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label21.Location = New System.Drawing.Point(655, 297)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 13)
        Me.Label21.TabIndex = 158
        Me.Label21.Text = "هزینه کرایه:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVznZrf
        '
        Me.txtVznZrf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVznZrf.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtVznZrf.Location = New System.Drawing.Point(12, 126)
        Me.txtVznZrf.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVznZrf.MaxFixLength = 0
        Me.txtVznZrf.MaxFloatLength = 0
        Me.txtVznZrf.MaxLength = 50
        Me.txtVznZrf.MaxValue = Nothing
        Me.txtVznZrf.MinValue = Nothing
        Me.txtVznZrf.MoveWithEnter = False
        Me.txtVznZrf.Name = "txtVznZrf"
        Me.txtVznZrf.Size = New System.Drawing.Size(84, 21)
        Me.txtVznZrf.TabIndex = 155
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(100, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "وزن ظرف:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMab
        '
        Me.lblMab.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblMab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMab.Location = New System.Drawing.Point(8, 260)
        Me.lblMab.Name = "lblMab"
        Me.lblMab.Size = New System.Drawing.Size(125, 21)
        Me.lblMab.TabIndex = 154
        Me.lblMab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label27.Location = New System.Drawing.Point(137, 264)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 13)
        Me.Label27.TabIndex = 153
        Me.Label27.Text = "فی محاسبه شده:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(100, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 142
        Me.Label5.Text = "سند حسابداری:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSanad
        '
        Me.txtSanad.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtSanad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSanad.Location = New System.Drawing.Point(12, 29)
        Me.txtSanad.Name = "txtSanad"
        Me.txtSanad.Size = New System.Drawing.Size(84, 21)
        Me.txtSanad.TabIndex = 141
        Me.txtSanad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShrh
        '
        Me.txtShrh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtShrh.Location = New System.Drawing.Point(284, 260)
        Me.txtShrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh.MaxFixLength = 0
        Me.txtShrh.MaxFloatLength = 0
        Me.txtShrh.MaxLength = 100
        Me.txtShrh.MaxValue = Nothing
        Me.txtShrh.MinValue = Nothing
        Me.txtShrh.MoveWithEnter = True
        Me.txtShrh.Name = "txtShrh"
        Me.txtShrh.Size = New System.Drawing.Size(369, 21)
        Me.txtShrh.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(656, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "شرح:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDateB
        '
        Me.txtDateB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateB.FlatComboStyle = Component_Library.PopupComboBox.styles.flat
        Me.txtDateB.Location = New System.Drawing.Point(277, 126)
        Me.txtDateB.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateB.MaxLength = 32767
        Me.txtDateB.MoveWithEnter = True
        Me.txtDateB.Name = "txtDateB"
        Me.txtDateB.ReadOnly = False
        Me.txtDateB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateB.Size = New System.Drawing.Size(100, 23)
        Me.txtDateB.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(382, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "تاریخ بارنامه:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNameN
        '
        Me.txtNameN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameN.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtNameN.Location = New System.Drawing.Point(201, 95)
        Me.txtNameN.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameN.MaxFixLength = 0
        Me.txtNameN.MaxFloatLength = 0
        Me.txtNameN.MaxLength = 50
        Me.txtNameN.MaxValue = Nothing
        Me.txtNameN.MinValue = Nothing
        Me.txtNameN.MoveWithEnter = False
        Me.txtNameN.Name = "txtNameN"
        Me.txtNameN.Size = New System.Drawing.Size(176, 21)
        Me.txtNameN.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(382, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "نام راننده:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBarnameh
        '
        Me.txtBarnameh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarnameh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarnameh.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtBarnameh.Location = New System.Drawing.Point(494, 126)
        Me.txtBarnameh.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtBarnameh.MaxFixLength = 0
        Me.txtBarnameh.MaxFloatLength = 0
        Me.txtBarnameh.MaxLength = 30
        Me.txtBarnameh.MaxValue = Nothing
        Me.txtBarnameh.MinValue = Nothing
        Me.txtBarnameh.MoveWithEnter = False
        Me.txtBarnameh.Name = "txtBarnameh"
        Me.txtBarnameh.Size = New System.Drawing.Size(159, 21)
        Me.txtBarnameh.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(656, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "شماره بارنامه:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMashin
        '
        Me.txtMashin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMashin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMashin.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtMashin.Location = New System.Drawing.Point(494, 95)
        Me.txtMashin.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMashin.MaxFixLength = 0
        Me.txtMashin.MaxFloatLength = 0
        Me.txtMashin.MaxLength = 20
        Me.txtMashin.MaxValue = Nothing
        Me.txtMashin.MinValue = Nothing
        Me.txtMashin.MoveWithEnter = False
        Me.txtMashin.Name = "txtMashin"
        Me.txtMashin.Size = New System.Drawing.Size(159, 21)
        Me.txtMashin.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(656, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 136
        Me.Label16.Text = "شماره ماشین:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAcc2
        '
        Me.lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.ForeColor = System.Drawing.Color.Black
        Me.lblAcc2.Location = New System.Drawing.Point(656, 65)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(52, 13)
        Me.lblAcc2.TabIndex = 134
        Me.lblAcc2.Text = "فروشنده:"
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.flat
        Me.txtAnbar.Location = New System.Drawing.Point(578, 29)
        Me.txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar.MaxLength = 2
        Me.txtAnbar.MoveWithEnter = False
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.ReadOnly = False
        Me.txtAnbar.Size = New System.Drawing.Size(75, 23)
        Me.txtAnbar.TabIndex = 0
        '
        'txtAnbarName
        '
        Me.txtAnbarName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName.Location = New System.Drawing.Point(297, 29)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.Size = New System.Drawing.Size(277, 21)
        Me.txtAnbarName.TabIndex = 132
        Me.txtAnbarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(656, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPrsn
        '
        Me.txtPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.flat
        Me.txtPrsn.Location = New System.Drawing.Point(578, 62)
        Me.txtPrsn.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPrsn.MaxLength = 6
        Me.txtPrsn.MoveWithEnter = False
        Me.txtPrsn.Name = "txtPrsn"
        Me.txtPrsn.ReadOnly = False
        Me.txtPrsn.Size = New System.Drawing.Size(75, 23)
        Me.txtPrsn.TabIndex = 1
        '
        'txtPrsnName
        '
        Me.txtPrsnName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsnName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPrsnName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrsnName.Location = New System.Drawing.Point(297, 63)
        Me.txtPrsnName.Name = "txtPrsnName"
        Me.txtPrsnName.Size = New System.Drawing.Size(277, 21)
        Me.txtPrsnName.TabIndex = 135
        Me.txtPrsnName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.btnRowDel)
        Me.TabPage2.Controls.Add(Me.btnRowNew)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(778, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "خروجی بار"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.txtZVahed)
        Me.GroupBox3.Controls.Add(Me.txtZNum2)
        Me.GroupBox3.Controls.Add(Me.txtZNum)
        Me.GroupBox3.Controls.Add(Me.txtZNumKoli)
        Me.GroupBox3.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox3.Location = New System.Drawing.Point(6, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(766, 59)
        Me.GroupBox3.TabIndex = 146
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ضایعات"
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(260, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(43, 13)
        Me.Label26.TabIndex = 131
        Me.Label26.Text = "ناخالص:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(438, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "خالص:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(678, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "تعداد:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZVahed
        '
        Me.txtZVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZVahed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtZVahed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtZVahed.Location = New System.Drawing.Point(496, 22)
        Me.txtZVahed.Name = "txtZVahed"
        Me.txtZVahed.Size = New System.Drawing.Size(94, 21)
        Me.txtZVahed.TabIndex = 8
        Me.txtZVahed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtZNum2
        '
        Me.txtZNum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZNum2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZNum2.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtZNum2.Location = New System.Drawing.Point(150, 22)
        Me.txtZNum2.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZNum2.MaxFixLength = 0
        Me.txtZNum2.MaxFloatLength = 0
        Me.txtZNum2.MaxLength = 15
        Me.txtZNum2.MaxValue = Nothing
        Me.txtZNum2.MinValue = Nothing
        Me.txtZNum2.MoveWithEnter = False
        Me.txtZNum2.Name = "txtZNum2"
        Me.txtZNum2.Size = New System.Drawing.Size(109, 21)
        Me.txtZNum2.TabIndex = 2
        '
        'txtZNum
        '
        Me.txtZNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZNum.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtZNum.Location = New System.Drawing.Point(325, 22)
        Me.txtZNum.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZNum.MaxFixLength = 0
        Me.txtZNum.MaxFloatLength = 0
        Me.txtZNum.MaxLength = 15
        Me.txtZNum.MaxValue = Nothing
        Me.txtZNum.MinValue = Nothing
        Me.txtZNum.MoveWithEnter = False
        Me.txtZNum.Name = "txtZNum"
        Me.txtZNum.Size = New System.Drawing.Size(109, 21)
        Me.txtZNum.TabIndex = 1
        '
        'txtZNumKoli
        '
        Me.txtZNumKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZNumKoli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZNumKoli.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtZNumKoli.Location = New System.Drawing.Point(597, 22)
        Me.txtZNumKoli.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZNumKoli.MaxFixLength = 0
        Me.txtZNumKoli.MaxFloatLength = 0
        Me.txtZNumKoli.MaxLength = 15
        Me.txtZNumKoli.MaxValue = Nothing
        Me.txtZNumKoli.MinValue = Nothing
        Me.txtZNumKoli.MoveWithEnter = False
        Me.txtZNumKoli.Name = "txtZNumKoli"
        Me.txtZNumKoli.Size = New System.Drawing.Size(76, 21)
        Me.txtZNumKoli.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.grdOutput)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtShrh2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 181)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(678, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "شرح ردیف:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtShrh2
        '
        Me.txtShrh2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh2.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtShrh2.Location = New System.Drawing.Point(221, 149)
        Me.txtShrh2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh2.MaxFixLength = 0
        Me.txtShrh2.MaxFloatLength = 0
        Me.txtShrh2.MaxLength = 80
        Me.txtShrh2.MaxValue = Nothing
        Me.txtShrh2.MinValue = Nothing
        Me.txtShrh2.MoveWithEnter = True
        Me.txtShrh2.Name = "txtShrh2"
        Me.txtShrh2.Size = New System.Drawing.Size(452, 21)
        Me.txtShrh2.TabIndex = 1
        '
        'btnRowDel
        '
        Me.btnRowDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowDel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowDel.Location = New System.Drawing.Point(545, 257)
        Me.btnRowDel.MaskType = Component_Library.MaskButton.Type.None
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowDel.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnRowDel.Size = New System.Drawing.Size(108, 25)
        Me.btnRowDel.TabIndex = 144
        Me.btnRowDel.Text = "حذف ردیف"
        Me.btnRowDel.UseVisualStyleBackColor = False
        '
        'btnRowNew
        '
        Me.btnRowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowNew.Location = New System.Drawing.Point(659, 257)
        Me.btnRowNew.MaskType = Component_Library.MaskButton.Type.None
        Me.btnRowNew.Name = "btnRowNew"
        Me.btnRowNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowNew.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnRowNew.Size = New System.Drawing.Size(108, 25)
        Me.btnRowNew.TabIndex = 143
        Me.btnRowNew.Text = "ردیف جدید"
        Me.btnRowNew.UseVisualStyleBackColor = False
        '
        'grpRadif
        '
        Me.grpRadif.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpRadif.BackColor = System.Drawing.Color.White
        Me.grpRadif.Controls.Add(Me.lblSumNum)
        Me.grpRadif.Controls.Add(Me.lblSumNum2)
        Me.grpRadif.Controls.Add(Me.txtSumZ)
        Me.grpRadif.Controls.Add(Me.lblSumNumKoli)
        Me.grpRadif.Controls.Add(Me.txtKomiceon)
        Me.grpRadif.Controls.Add(Me.lblSafi)
        Me.grpRadif.Controls.Add(Me.lblSumMab)
        Me.grpRadif.Controls.Add(Me.txtEzfBar)
        Me.grpRadif.Controls.Add(Me.txtHazine)
        Me.grpRadif.Controls.Add(Me.txtKsrBar)
        Me.grpRadif.Controls.Add(Me.txtBarGry)
        Me.grpRadif.Controls.Add(Me.txtBar)
        Me.grpRadif.Controls.Add(Me.Label20)
        Me.grpRadif.Controls.Add(Me.lblKomiceon)
        Me.grpRadif.Controls.Add(Me.Label22)
        Me.grpRadif.Controls.Add(Me.Label23)
        Me.grpRadif.Controls.Add(Me.Label15)
        Me.grpRadif.Controls.Add(Me.Label17)
        Me.grpRadif.Controls.Add(Me.Label18)
        Me.grpRadif.Controls.Add(Me.Label19)
        Me.grpRadif.Controls.Add(Me.Label14)
        Me.grpRadif.Controls.Add(Me.Label13)
        Me.grpRadif.Controls.Add(Me.Label11)
        Me.grpRadif.Controls.Add(Me.Label8)
        Me.grpRadif.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpRadif.Location = New System.Drawing.Point(12, 403)
        Me.grpRadif.Name = "grpRadif"
        Me.grpRadif.Size = New System.Drawing.Size(786, 116)
        Me.grpRadif.TabIndex = 1
        Me.grpRadif.TabStop = False
        Me.grpRadif.Text = "جمع"
        '
        'lblSumNum
        '
        Me.lblSumNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSumNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSumNum.Location = New System.Drawing.Point(510, 62)
        Me.lblSumNum.Name = "lblSumNum"
        Me.lblSumNum.Size = New System.Drawing.Size(115, 21)
        Me.lblSumNum.TabIndex = 2
        Me.lblSumNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSumNum2
        '
        Me.lblSumNum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumNum2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSumNum2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSumNum2.Location = New System.Drawing.Point(510, 86)
        Me.lblSumNum2.Name = "lblSumNum2"
        Me.lblSumNum2.Size = New System.Drawing.Size(115, 21)
        Me.lblSumNum2.TabIndex = 3
        Me.lblSumNum2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumZ
        '
        Me.txtSumZ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSumZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtSumZ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSumZ.Location = New System.Drawing.Point(510, 38)
        Me.txtSumZ.Name = "txtSumZ"
        Me.txtSumZ.Size = New System.Drawing.Size(115, 21)
        Me.txtSumZ.TabIndex = 1
        Me.txtSumZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSumNumKoli
        '
        Me.lblSumNumKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumNumKoli.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSumNumKoli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSumNumKoli.Location = New System.Drawing.Point(510, 14)
        Me.lblSumNumKoli.Name = "lblSumNumKoli"
        Me.lblSumNumKoli.Size = New System.Drawing.Size(115, 21)
        Me.lblSumNumKoli.TabIndex = 0
        Me.lblSumNumKoli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKomiceon
        '
        Me.txtKomiceon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKomiceon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKomiceon.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtKomiceon.Location = New System.Drawing.Point(28, 62)
        Me.txtKomiceon.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtKomiceon.MaxFixLength = 0
        Me.txtKomiceon.MaxFloatLength = 0
        Me.txtKomiceon.MaxLength = 15
        Me.txtKomiceon.MaxValue = Nothing
        Me.txtKomiceon.MinValue = Nothing
        Me.txtKomiceon.MoveWithEnter = False
        Me.txtKomiceon.Name = "txtKomiceon"
        Me.txtKomiceon.Size = New System.Drawing.Size(131, 21)
        Me.txtKomiceon.TabIndex = 10
        '
        'lblSafi
        '
        Me.lblSafi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSafi.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSafi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSafi.Location = New System.Drawing.Point(28, 86)
        Me.lblSafi.Name = "lblSafi"
        Me.lblSafi.Size = New System.Drawing.Size(131, 21)
        Me.lblSafi.TabIndex = 152
        Me.lblSafi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSumMab
        '
        Me.lblSumMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumMab.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSumMab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSumMab.Location = New System.Drawing.Point(28, 38)
        Me.lblSumMab.Name = "lblSumMab"
        Me.lblSumMab.Size = New System.Drawing.Size(131, 21)
        Me.lblSumMab.TabIndex = 9
        Me.lblSumMab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEzfBar
        '
        Me.txtEzfBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEzfBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEzfBar.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtEzfBar.Location = New System.Drawing.Point(28, 14)
        Me.txtEzfBar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtEzfBar.MaxFixLength = 0
        Me.txtEzfBar.MaxFloatLength = 0
        Me.txtEzfBar.MaxLength = 15
        Me.txtEzfBar.MaxValue = Nothing
        Me.txtEzfBar.MinValue = Nothing
        Me.txtEzfBar.MoveWithEnter = False
        Me.txtEzfBar.Name = "txtEzfBar"
        Me.txtEzfBar.Size = New System.Drawing.Size(131, 21)
        Me.txtEzfBar.TabIndex = 8
        '
        'txtHazine
        '
        Me.txtHazine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHazine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHazine.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtHazine.Location = New System.Drawing.Point(276, 62)
        Me.txtHazine.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtHazine.MaxFixLength = 0
        Me.txtHazine.MaxFloatLength = 0
        Me.txtHazine.MaxLength = 15
        Me.txtHazine.MaxValue = Nothing
        Me.txtHazine.MinValue = Nothing
        Me.txtHazine.MoveWithEnter = False
        Me.txtHazine.Name = "txtHazine"
        Me.txtHazine.Size = New System.Drawing.Size(130, 21)
        Me.txtHazine.TabIndex = 6
        '
        'txtKsrBar
        '
        Me.txtKsrBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKsrBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKsrBar.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtKsrBar.Location = New System.Drawing.Point(276, 86)
        Me.txtKsrBar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtKsrBar.MaxFixLength = 0
        Me.txtKsrBar.MaxFloatLength = 0
        Me.txtKsrBar.MaxLength = 15
        Me.txtKsrBar.MaxValue = Nothing
        Me.txtKsrBar.MinValue = Nothing
        Me.txtKsrBar.MoveWithEnter = False
        Me.txtKsrBar.Name = "txtKsrBar"
        Me.txtKsrBar.Size = New System.Drawing.Size(130, 21)
        Me.txtKsrBar.TabIndex = 7
        '
        'txtBarGry
        '
        Me.txtBarGry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarGry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarGry.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtBarGry.Location = New System.Drawing.Point(276, 38)
        Me.txtBarGry.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtBarGry.MaxFixLength = 0
        Me.txtBarGry.MaxFloatLength = 0
        Me.txtBarGry.MaxLength = 15
        Me.txtBarGry.MaxValue = Nothing
        Me.txtBarGry.MinValue = Nothing
        Me.txtBarGry.MoveWithEnter = False
        Me.txtBarGry.Name = "txtBarGry"
        Me.txtBarGry.Size = New System.Drawing.Size(130, 21)
        Me.txtBarGry.TabIndex = 5
        '
        'txtBar
        '
        Me.txtBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBar.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtBar.Location = New System.Drawing.Point(276, 14)
        Me.txtBar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtBar.MaxFixLength = 0
        Me.txtBar.MaxFloatLength = 0
        Me.txtBar.MaxLength = 15
        Me.txtBar.MaxValue = Nothing
        Me.txtBar.MinValue = Nothing
        Me.txtBar.MoveWithEnter = False
        Me.txtBar.Name = "txtBar"
        Me.txtBar.Size = New System.Drawing.Size(130, 21)
        Me.txtBar.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label20.Location = New System.Drawing.Point(164, 91)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 145
        Me.Label20.Text = "صافی:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKomiceon
        '
        Me.lblKomiceon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKomiceon.AutoSize = True
        Me.lblKomiceon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKomiceon.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblKomiceon.Location = New System.Drawing.Point(164, 67)
        Me.lblKomiceon.Name = "lblKomiceon"
        Me.lblKomiceon.Size = New System.Drawing.Size(59, 13)
        Me.lblKomiceon.TabIndex = 144
        Me.lblKomiceon.Text = "کمیسیون:"
        Me.lblKomiceon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label22.Location = New System.Drawing.Point(164, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 13)
        Me.Label22.TabIndex = 143
        Me.Label22.Text = "جمع کل فروش:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label23.Location = New System.Drawing.Point(164, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 13)
        Me.Label23.TabIndex = 142
        Me.Label23.Text = "فروش اضافه بار:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(408, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 13)
        Me.Label15.TabIndex = 141
        Me.Label15.Text = "هزینه کسر بار:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label17.Location = New System.Drawing.Point(408, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "سایر هزینه ها:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label18.Location = New System.Drawing.Point(408, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 139
        Me.Label18.Text = "هزینه تخلیه بار:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label19.Location = New System.Drawing.Point(408, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 138
        Me.Label19.Text = "هزینه کرایه:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label14.Location = New System.Drawing.Point(629, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 13)
        Me.Label14.TabIndex = 137
        Me.Label14.Text = "جمع وزن فروش خالص:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Location = New System.Drawing.Point(629, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 13)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "جمع وزن فروش ناخالص:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label11.Location = New System.Drawing.Point(629, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = "تعداد کل ضایعات:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(629, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 134
        Me.Label8.Text = "تعداد کل فروش:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSave.Location = New System.Drawing.Point(674, 529)
        Me.btnSave.MaskType = Component_Library.MaskButton.Type.None
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnSave.Size = New System.Drawing.Size(110, 25)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "ذخیره بارنامه"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.Visible = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(452, 529)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.None
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnNew.Size = New System.Drawing.Size(110, 25)
        Me.btnNew.TabIndex = 5
        Me.btnNew.Text = "بارنامه جدید"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        '
        'btnSanad
        '
        Me.btnSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSanad.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSanad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSanad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSanad.Location = New System.Drawing.Point(12, 529)
        Me.btnSanad.MaskType = Component_Library.MaskButton.Type.None
        Me.btnSanad.Name = "btnSanad"
        Me.btnSanad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSanad.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnSanad.Size = New System.Drawing.Size(203, 25)
        Me.btnSanad.TabIndex = 7
        Me.btnSanad.Text = "صدور سند حسابداری"
        Me.btnSanad.UseVisualStyleBackColor = False
        Me.btnSanad.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(564, 529)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.None
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnDelete.Size = New System.Drawing.Size(108, 25)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "حذف بارنامه"
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.Visible = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(674, 529)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.None
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnEdit.Size = New System.Drawing.Size(110, 25)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "ویرایش بارنامه"
        Me.btnEdit.UseVisualStyleBackColor = False
        Me.btnEdit.Visible = False
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Location = New System.Drawing.Point(559, 16)
        Me.btnNext.MaskType = Component_Library.MaskButton.Type.None
        Me.btnNext.Name = "btnNext"
        Me.btnNext.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnNext.Size = New System.Drawing.Size(30, 22)
        Me.btnNext.TabIndex = 127
        Me.btnNext.Text = "<"
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPreview.Location = New System.Drawing.Point(661, 16)
        Me.btnPreview.MaskType = Component_Library.MaskButton.Type.None
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnPreview.Size = New System.Drawing.Size(30, 22)
        Me.btnPreview.TabIndex = 126
        Me.btnPreview.Text = ">"
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.flat
        Me.txtDate.Location = New System.Drawing.Point(392, 16)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDate.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(715, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "شماره بار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNo
        '
        Me.txtNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.flat
        Me.txtNo.Location = New System.Drawing.Point(592, 17)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 6
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = True
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(66, 21)
        Me.txtNo.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(497, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "تاریخ:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtNo)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtDate)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.btnNext)
        Me.GroupBox2.Controls.Add(Me.btnPreview)
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(786, 45)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'cmdExportSanad
        '
        Me.cmdExportSanad.CommandText = "dbo.[bar_ExportSanadBar]"
        Me.cmdExportSanad.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdExportSanad.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@RETURN_VALUE1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@B_Bar", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@B_Anbar", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@B_Date", System.Data.SqlDbType.VarChar, 10), New System.Data.SqlClient.SqlParameter("@B_Markz", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@B_User", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@SanadForMarkz", System.Data.SqlDbType.Bit)})
        '
        'cmdDelBar
        '
        Me.cmdDelBar.CommandText = "[bar_DelBar]"
        Me.cmdDelBar.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdDelBar.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@B_Bar", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@B_User", System.Data.SqlDbType.Int, 4)})
        '
        'btnSanadSafi
        '
        Me.btnSanadSafi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSanadSafi.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSanadSafi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSanadSafi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSanadSafi.Location = New System.Drawing.Point(12, 529)
        Me.btnSanadSafi.MaskType = Component_Library.MaskButton.Type.None
        Me.btnSanadSafi.Name = "btnSanadSafi"
        Me.btnSanadSafi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSanadSafi.SchemeColor = Component_Library.MaskButton.Scheme.GreenWhite
        Me.btnSanadSafi.Size = New System.Drawing.Size(220, 25)
        Me.btnSanadSafi.TabIndex = 8
        Me.btnSanadSafi.Text = "صدور سند حسابداری صافی"
        Me.btnSanadSafi.UseVisualStyleBackColor = False
        Me.btnSanadSafi.Visible = False
        '
        'barInputOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(808, 571)
        Me.Controls.Add(Me.grpRadif)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSanadSafi)
        Me.Controls.Add(Me.btnSanad)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "barInputOutput"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "بارنامه"
        CType(Me.grdOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        CType(Me.grdInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpRadif.ResumeLayout(False)
        Me.grpRadif.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
