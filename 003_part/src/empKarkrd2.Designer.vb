Imports Component_Library
Partial Class empKarkrd2
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpDetail = New System.Windows.Forms.GroupBox
        Me.txtTitlePrson = New System.Windows.Forms.Label
        Me.cmbPrson = New Component_Library.PopupComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbMonth = New Component_Library.CustomComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnEdit = New Component_Library.MaskButton
        Me.grd1 = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colDate1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colStart1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colEnd1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colModat1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colStart2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colEnd2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colModat2 = New Component_Library.DataGridTextBoxColumnControl
        Me.grd2 = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.lblTitle = New Component_Library.CustomLabel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.grpField = New System.Windows.Forms.GroupBox
        Me.txtNobatDay2 = New Component_Library.MaskTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtNobatDay3 = New Component_Library.MaskTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtNobatDay1 = New Component_Library.MaskTextBox
        Me.txtEzafKar = New Component_Library.MaskTextBox
        Me.txtDay = New Component_Library.MaskTextBox
        Me.txtShabDay = New Component_Library.MaskTextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtDate4 = New Component_Library.PopupComboBox
        Me.txtMab4 = New Component_Library.MaskTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDate1 = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtKolMsd = New System.Windows.Forms.Label
        Me.txtDate3 = New Component_Library.PopupComboBox
        Me.txtDate2 = New Component_Library.PopupComboBox
        Me.txtMab3 = New Component_Library.MaskTextBox
        Me.txtMab2 = New Component_Library.MaskTextBox
        Me.txtMab1 = New Component_Library.MaskTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnRunKarkard = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtEnd1 = New Component_Library.MaskTextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtStart1 = New Component_Library.MaskTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtEnd2 = New Component_Library.MaskTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtStart2 = New Component_Library.MaskTextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.grpDetail.SuspendLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.grpField.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDetail
        '
        Me.grpDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetail.Controls.Add(Me.txtTitlePrson)
        Me.grpDetail.Controls.Add(Me.cmbPrson)
        Me.grpDetail.Controls.Add(Me.Label25)
        Me.grpDetail.Controls.Add(Me.cmbMonth)
        Me.grpDetail.Controls.Add(Me.Label2)
        Me.grpDetail.Controls.Add(Me.txtYear)
        Me.grpDetail.Controls.Add(Me.Label1)
        Me.grpDetail.Location = New System.Drawing.Point(10, 37)
        Me.grpDetail.Name = "grpDetail"
        Me.grpDetail.Size = New System.Drawing.Size(692, 52)
        Me.grpDetail.TabIndex = 0
        Me.grpDetail.TabStop = False
        '
        'txtTitlePrson
        '
        Me.txtTitlePrson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitlePrson.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitlePrson.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitlePrson.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitlePrson.Location = New System.Drawing.Point(10, 22)
        Me.txtTitlePrson.Name = "txtTitlePrson"
        Me.txtTitlePrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitlePrson.Size = New System.Drawing.Size(197, 22)
        Me.txtTitlePrson.TabIndex = 132
        Me.txtTitlePrson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbPrson
        '
        Me.cmbPrson.AccessibleDescription = ""
        Me.cmbPrson.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrson.FlatComboStyle = Component_Library.PopupComboBox.styles.PopupUpDown
        Me.cmbPrson.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbPrson.Location = New System.Drawing.Point(210, 21)
        Me.cmbPrson.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbPrson.MaxLength = 5
        Me.cmbPrson.MoveWithEnter = False
        Me.cmbPrson.Name = "cmbPrson"
        Me.cmbPrson.ReadOnly = False
        Me.cmbPrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPrson.Size = New System.Drawing.Size(87, 24)
        Me.cmbPrson.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(301, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 14)
        Me.Label25.TabIndex = 127
        Me.Label25.Text = "شماره پرسنلی:"
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.FlatComboStyle = Component_Library.CustomComboBox.styles.OfficeXP
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر ", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(418, 21)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(115, 22)
        Me.cmbMonth.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(641, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "سال:"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.Location = New System.Drawing.Point(581, 21)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(58, 22)
        Me.txtYear.TabIndex = 0
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(537, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ماه:"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.MistyRose
        Me.btnEdit.ForeColor = System.Drawing.Color.Maroon
        Me.btnEdit.Location = New System.Drawing.Point(597, 480)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.xBrown
        Me.btnEdit.Size = New System.Drawing.Size(104, 24)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'grd1
        '
        Me.grd1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd1.BackColor = System.Drawing.Color.OldLace
        Me.grd1.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd1.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grd1.CaptionForeColor = System.Drawing.Color.White
        Me.grd1.CaptionText = "روزکاری"
        Me.grd1.ColumnResize = -1
        Me.grd1.DataMember = ""
        Me.grd1.FlatMode = True
        Me.grd1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd1.GridLineColor = System.Drawing.Color.Tan
        Me.grd1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd1.HeaderForeColor = System.Drawing.Color.White
        Me.grd1.LinkColor = System.Drawing.Color.Teal
        Me.grd1.Location = New System.Drawing.Point(313, 3)
        Me.grd1.MoveWithEnter = False
        Me.grd1.Name = "grd1"
        Me.grd1.RowHeaderWidth = 16
        Me.grd1.SchemeColor = Component_Library.DataGridControl.Scheme.xWhite
        Me.grd1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd1.SetColumnSize = 0
        Me.grd1.Size = New System.Drawing.Size(376, 154)
        Me.grd1.TabIndex = 0
        Me.grd1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd1.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl1.DataGrid = Me.grd1
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif1, Me.colDate1, Me.colStart1, Me.colEnd1, Me.colModat1})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Navy
        Me.DataGridTableStyleControl1.MappingName = "Karkrd2"
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.xWhite
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif1
        '
        Me.colRadif1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colRadif1.DefaultValue = ""
        Me.colRadif1.Format = ""
        Me.colRadif1.FormatInfo = Nothing
        Me.colRadif1.HeaderText = "ردیف "
        Me.colRadif1.MappingName = "Radif1"
        Me.colRadif1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Number
        Me.colRadif1.MaxFixLength = 0
        Me.colRadif1.MaxFloatLength = 0
        Me.colRadif1.MaxLength = 32767
        Me.colRadif1.NullText = ""
        Me.colRadif1.txt = ""
        Me.colRadif1.Width = 29
        '
        'colDate1
        '
        Me.colDate1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xDate
        Me.colDate1.DefaultValue = ""
        Me.colDate1.Format = ""
        Me.colDate1.FormatInfo = Nothing
        Me.colDate1.HeaderText = "تاریخ"
        Me.colDate1.MappingName = "Date1"
        Me.colDate1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Date
        Me.colDate1.MaxFixLength = 0
        Me.colDate1.MaxFloatLength = 0
        Me.colDate1.MaxLength = 32767
        Me.colDate1.NullText = "__/__/__"
        Me.colDate1.ReadOnly = True
        Me.colDate1.txt = "__/__/__"
        Me.colDate1.Width = 94
        '
        'colStart1
        '
        Me.colStart1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colStart1.DefaultValue = ""
        Me.colStart1.Format = ""
        Me.colStart1.FormatInfo = Nothing
        Me.colStart1.HeaderText = "شروع"
        Me.colStart1.MappingName = "Start1"
        Me.colStart1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colStart1.MaxFixLength = 0
        Me.colStart1.MaxFloatLength = 0
        Me.colStart1.MaxLength = 32767
        Me.colStart1.NullText = "__:__"
        Me.colStart1.txt = "__:__"
        Me.colStart1.Width = 74
        '
        'colEnd1
        '
        Me.colEnd1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colEnd1.DefaultValue = ""
        Me.colEnd1.Format = ""
        Me.colEnd1.FormatInfo = Nothing
        Me.colEnd1.HeaderText = "خاتمه"
        Me.colEnd1.MappingName = "End1"
        Me.colEnd1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colEnd1.MaxFixLength = 0
        Me.colEnd1.MaxFloatLength = 0
        Me.colEnd1.MaxLength = 32767
        Me.colEnd1.NullText = "__:__"
        Me.colEnd1.txt = "__:__"
        Me.colEnd1.Width = 74
        '
        'colModat1
        '
        Me.colModat1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colModat1.DefaultValue = ""
        Me.colModat1.Format = ""
        Me.colModat1.FormatInfo = Nothing
        Me.colModat1.HeaderText = "مدت"
        Me.colModat1.MappingName = "Modat1"
        Me.colModat1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colModat1.MaxFixLength = 0
        Me.colModat1.MaxFloatLength = 0
        Me.colModat1.MaxLength = 32767
        Me.colModat1.NullText = "__:__"
        Me.colModat1.ReadOnly = True
        Me.colModat1.txt = "__:__"
        Me.colModat1.Width = 68
        '
        'colStart2
        '
        Me.colStart2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colStart2.DefaultValue = ""
        Me.colStart2.Format = ""
        Me.colStart2.FormatInfo = Nothing
        Me.colStart2.HeaderText = "شروع"
        Me.colStart2.MappingName = "Start2"
        Me.colStart2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colStart2.MaxFixLength = 0
        Me.colStart2.MaxFloatLength = 0
        Me.colStart2.MaxLength = 32767
        Me.colStart2.NullText = "__:__"
        Me.colStart2.txt = "__:__"
        Me.colStart2.Width = 82
        '
        'colEnd2
        '
        Me.colEnd2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colEnd2.DefaultValue = ""
        Me.colEnd2.Format = ""
        Me.colEnd2.FormatInfo = Nothing
        Me.colEnd2.HeaderText = "خاتمه"
        Me.colEnd2.MappingName = "End2"
        Me.colEnd2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colEnd2.MaxFixLength = 0
        Me.colEnd2.MaxFloatLength = 0
        Me.colEnd2.MaxLength = 32767
        Me.colEnd2.NullText = "__:__"
        Me.colEnd2.txt = "__:__"
        Me.colEnd2.Width = 82
        '
        'colModat2
        '
        Me.colModat2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.xText
        Me.colModat2.DefaultValue = ""
        Me.colModat2.Format = ""
        Me.colModat2.FormatInfo = Nothing
        Me.colModat2.HeaderText = "مدت"
        Me.colModat2.MappingName = "Modat2"
        Me.colModat2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Time
        Me.colModat2.MaxFixLength = 0
        Me.colModat2.MaxFloatLength = 0
        Me.colModat2.MaxLength = 32767
        Me.colModat2.NullText = "__:__"
        Me.colModat2.ReadOnly = True
        Me.colModat2.txt = "__:__"
        Me.colModat2.Width = 103
        '
        'grd2
        '
        Me.grd2.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd2.BackColor = System.Drawing.Color.OldLace
        Me.grd2.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd2.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grd2.CaptionForeColor = System.Drawing.Color.White
        Me.grd2.CaptionText = "اضافه کار"
        Me.grd2.ColumnResize = -1
        Me.grd2.DataMember = ""
        Me.grd2.FlatMode = True
        Me.grd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd2.GridLineColor = System.Drawing.Color.Tan
        Me.grd2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd2.HeaderForeColor = System.Drawing.Color.White
        Me.grd2.LinkColor = System.Drawing.Color.Teal
        Me.grd2.Location = New System.Drawing.Point(3, 3)
        Me.grd2.MoveWithEnter = False
        Me.grd2.Name = "grd2"
        Me.grd2.RowHeaderWidth = 16
        Me.grd2.SchemeColor = Component_Library.DataGridControl.Scheme.xWhite
        Me.grd2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd2.SetColumnSize = 0
        Me.grd2.Size = New System.Drawing.Size(304, 154)
        Me.grd2.TabIndex = 1
        Me.grd2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        Me.grd2.Tip = False
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AllowSorting = False
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl2.DataGrid = Me.grd2
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colStart2, Me.colEnd2, Me.colModat2})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.xWhite
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.lblTitle.Color2 = System.Drawing.Color.Olive
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Raised01
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.OldLace
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.Black
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 74
        Me.lblTitle.Text = "برگه شماره 1"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.23874!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.76127!))
        Me.TableLayoutPanel1.Controls.Add(Me.grd2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.grd1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 141)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(692, 160)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'grpField
        '
        Me.grpField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpField.Controls.Add(Me.txtNobatDay2)
        Me.grpField.Controls.Add(Me.Label19)
        Me.grpField.Controls.Add(Me.Label20)
        Me.grpField.Controls.Add(Me.txtNobatDay3)
        Me.grpField.Controls.Add(Me.Label17)
        Me.grpField.Controls.Add(Me.Label18)
        Me.grpField.Controls.Add(Me.txtNobatDay1)
        Me.grpField.Controls.Add(Me.txtEzafKar)
        Me.grpField.Controls.Add(Me.txtDay)
        Me.grpField.Controls.Add(Me.txtShabDay)
        Me.grpField.Controls.Add(Me.Label21)
        Me.grpField.Controls.Add(Me.txtDate4)
        Me.grpField.Controls.Add(Me.txtMab4)
        Me.grpField.Controls.Add(Me.Label15)
        Me.grpField.Controls.Add(Me.Label14)
        Me.grpField.Controls.Add(Me.txtDate1)
        Me.grpField.Controls.Add(Me.Label3)
        Me.grpField.Controls.Add(Me.Label23)
        Me.grpField.Controls.Add(Me.Label22)
        Me.grpField.Controls.Add(Me.Label11)
        Me.grpField.Controls.Add(Me.txtKolMsd)
        Me.grpField.Controls.Add(Me.txtDate3)
        Me.grpField.Controls.Add(Me.txtDate2)
        Me.grpField.Controls.Add(Me.txtMab3)
        Me.grpField.Controls.Add(Me.txtMab2)
        Me.grpField.Controls.Add(Me.txtMab1)
        Me.grpField.Controls.Add(Me.Label8)
        Me.grpField.Controls.Add(Me.Label9)
        Me.grpField.Controls.Add(Me.Label7)
        Me.grpField.Controls.Add(Me.Label13)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.Controls.Add(Me.Label10)
        Me.grpField.Controls.Add(Me.Label12)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.Controls.Add(Me.Label16)
        Me.grpField.ForeColor = System.Drawing.Color.Olive
        Me.grpField.Location = New System.Drawing.Point(10, 307)
        Me.grpField.Name = "grpField"
        Me.grpField.Size = New System.Drawing.Size(692, 166)
        Me.grpField.TabIndex = 2
        Me.grpField.TabStop = False
        Me.grpField.Text = "کارکرد پرسنل:"
        '
        'txtNobatDay2
        '
        Me.txtNobatDay2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay2.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtNobatDay2.Location = New System.Drawing.Point(400, 102)
        Me.txtNobatDay2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay2.MaxFixLength = 0
        Me.txtNobatDay2.MaxFloatLength = 0
        Me.txtNobatDay2.MaxLength = 2
        Me.txtNobatDay2.MaxValue = Nothing
        Me.txtNobatDay2.MinValue = Nothing
        Me.txtNobatDay2.MoveWithEnter = False
        Me.txtNobatDay2.Name = "txtNobatDay2"
        Me.txtNobatDay2.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay2.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(375, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 14)
        Me.Label19.TabIndex = 70
        Me.Label19.Text = "روز"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(453, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 14)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = "نوبت کاری2:"
        '
        'txtNobatDay3
        '
        Me.txtNobatDay3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay3.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtNobatDay3.Location = New System.Drawing.Point(552, 128)
        Me.txtNobatDay3.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay3.MaxFixLength = 0
        Me.txtNobatDay3.MaxFloatLength = 0
        Me.txtNobatDay3.MaxLength = 2
        Me.txtNobatDay3.MaxValue = Nothing
        Me.txtNobatDay3.MinValue = Nothing
        Me.txtNobatDay3.MoveWithEnter = False
        Me.txtNobatDay3.Name = "txtNobatDay3"
        Me.txtNobatDay3.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay3.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(527, 132)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "روز"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(605, 132)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 14)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "نوبت کاری3:"
        '
        'txtNobatDay1
        '
        Me.txtNobatDay1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay1.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtNobatDay1.Location = New System.Drawing.Point(552, 100)
        Me.txtNobatDay1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay1.MaxFixLength = 0
        Me.txtNobatDay1.MaxFloatLength = 0
        Me.txtNobatDay1.MaxLength = 2
        Me.txtNobatDay1.MaxValue = Nothing
        Me.txtNobatDay1.MinValue = Nothing
        Me.txtNobatDay1.MoveWithEnter = False
        Me.txtNobatDay1.Name = "txtNobatDay1"
        Me.txtNobatDay1.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay1.TabIndex = 4
        '
        'txtEzafKar
        '
        Me.txtEzafKar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEzafKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEzafKar.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtEzafKar.Location = New System.Drawing.Point(552, 48)
        Me.txtEzafKar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtEzafKar.MaxFixLength = 0
        Me.txtEzafKar.MaxFloatLength = 0
        Me.txtEzafKar.MaxLength = 3
        Me.txtEzafKar.MaxValue = Nothing
        Me.txtEzafKar.MinValue = Nothing
        Me.txtEzafKar.MoveWithEnter = False
        Me.txtEzafKar.Name = "txtEzafKar"
        Me.txtEzafKar.Size = New System.Drawing.Size(49, 22)
        Me.txtEzafKar.TabIndex = 1
        '
        'txtDay
        '
        Me.txtDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtDay.Location = New System.Drawing.Point(552, 22)
        Me.txtDay.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDay.MaxFixLength = 0
        Me.txtDay.MaxFloatLength = 0
        Me.txtDay.MaxLength = 2
        Me.txtDay.MaxValue = "31"
        Me.txtDay.MinValue = "0"
        Me.txtDay.MoveWithEnter = False
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(49, 22)
        Me.txtDay.TabIndex = 0
        '
        'txtShabDay
        '
        Me.txtShabDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShabDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShabDay.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtShabDay.Location = New System.Drawing.Point(552, 74)
        Me.txtShabDay.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtShabDay.MaxFixLength = 0
        Me.txtShabDay.MaxFloatLength = 0
        Me.txtShabDay.MaxLength = 2
        Me.txtShabDay.MaxValue = Nothing
        Me.txtShabDay.MinValue = Nothing
        Me.txtShabDay.MoveWithEnter = False
        Me.txtShabDay.Name = "txtShabDay"
        Me.txtShabDay.Size = New System.Drawing.Size(49, 22)
        Me.txtShabDay.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(527, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 14)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "روز"
        '
        'txtDate4
        '
        Me.txtDate4.FlatComboStyle = Component_Library.PopupComboBox.styles.PopupUpDown
        Me.txtDate4.Location = New System.Drawing.Point(5, 100)
        Me.txtDate4.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate4.MaxLength = 32767
        Me.txtDate4.MoveWithEnter = False
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.ReadOnly = False
        Me.txtDate4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate4.Size = New System.Drawing.Size(100, 24)
        Me.txtDate4.TabIndex = 15
        '
        'txtMab4
        '
        Me.txtMab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab4.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtMab4.Location = New System.Drawing.Point(156, 100)
        Me.txtMab4.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMab4.MaxFixLength = 0
        Me.txtMab4.MaxFloatLength = 0
        Me.txtMab4.MaxLength = 12
        Me.txtMab4.MaxValue = Nothing
        Me.txtMab4.MinValue = Nothing
        Me.txtMab4.MoveWithEnter = False
        Me.txtMab4.Name = "txtMab4"
        Me.txtMab4.Size = New System.Drawing.Size(97, 22)
        Me.txtMab4.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(111, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 14)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "تاریخ:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(257, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 14)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "مبلغ مساعده 4:"
        '
        'txtDate1
        '
        Me.txtDate1.FlatComboStyle = Component_Library.PopupComboBox.styles.PopupUpDown
        Me.txtDate1.Location = New System.Drawing.Point(5, 22)
        Me.txtDate1.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate1.MaxLength = 32767
        Me.txtDate1.MoveWithEnter = False
        Me.txtDate1.Name = "txtDate1"
        Me.txtDate1.ReadOnly = False
        Me.txtDate1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate1.Size = New System.Drawing.Size(100, 24)
        Me.txtDate1.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(349, 19)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "__________________________________"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(506, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 14)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "ساعت"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(527, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "روز"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(605, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "روز کارکرد:"
        '
        'txtKolMsd
        '
        Me.txtKolMsd.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtKolMsd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKolMsd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKolMsd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKolMsd.Location = New System.Drawing.Point(156, 140)
        Me.txtKolMsd.Name = "txtKolMsd"
        Me.txtKolMsd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKolMsd.Size = New System.Drawing.Size(97, 20)
        Me.txtKolMsd.TabIndex = 20
        '
        'txtDate3
        '
        Me.txtDate3.FlatComboStyle = Component_Library.PopupComboBox.styles.PopupUpDown
        Me.txtDate3.Location = New System.Drawing.Point(5, 74)
        Me.txtDate3.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate3.MaxLength = 32767
        Me.txtDate3.MoveWithEnter = False
        Me.txtDate3.Name = "txtDate3"
        Me.txtDate3.ReadOnly = False
        Me.txtDate3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate3.Size = New System.Drawing.Size(100, 24)
        Me.txtDate3.TabIndex = 13
        '
        'txtDate2
        '
        Me.txtDate2.FlatComboStyle = Component_Library.PopupComboBox.styles.PopupUpDown
        Me.txtDate2.Location = New System.Drawing.Point(5, 48)
        Me.txtDate2.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate2.MaxLength = 32767
        Me.txtDate2.MoveWithEnter = False
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.ReadOnly = False
        Me.txtDate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate2.Size = New System.Drawing.Size(100, 24)
        Me.txtDate2.TabIndex = 11
        '
        'txtMab3
        '
        Me.txtMab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab3.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtMab3.Location = New System.Drawing.Point(156, 74)
        Me.txtMab3.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMab3.MaxFixLength = 0
        Me.txtMab3.MaxFloatLength = 0
        Me.txtMab3.MaxLength = 12
        Me.txtMab3.MaxValue = Nothing
        Me.txtMab3.MinValue = Nothing
        Me.txtMab3.MoveWithEnter = False
        Me.txtMab3.Name = "txtMab3"
        Me.txtMab3.Size = New System.Drawing.Size(97, 22)
        Me.txtMab3.TabIndex = 12
        '
        'txtMab2
        '
        Me.txtMab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab2.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtMab2.Location = New System.Drawing.Point(156, 48)
        Me.txtMab2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMab2.MaxFixLength = 0
        Me.txtMab2.MaxFloatLength = 0
        Me.txtMab2.MaxLength = 12
        Me.txtMab2.MaxValue = Nothing
        Me.txtMab2.MinValue = Nothing
        Me.txtMab2.MoveWithEnter = False
        Me.txtMab2.Name = "txtMab2"
        Me.txtMab2.Size = New System.Drawing.Size(97, 22)
        Me.txtMab2.TabIndex = 10
        '
        'txtMab1
        '
        Me.txtMab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab1.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtMab1.Location = New System.Drawing.Point(156, 22)
        Me.txtMab1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMab1.MaxFixLength = 0
        Me.txtMab1.MaxFloatLength = 0
        Me.txtMab1.MaxLength = 12
        Me.txtMab1.MaxValue = Nothing
        Me.txtMab1.MinValue = Nothing
        Me.txtMab1.MoveWithEnter = False
        Me.txtMab1.Name = "txtMab1"
        Me.txtMab1.Size = New System.Drawing.Size(97, 22)
        Me.txtMab1.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(257, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 14)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "جمع مساعده:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(111, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 14)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "تاریخ:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(111, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "تاریخ:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(257, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 14)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "مبلغ مساعده 3:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(111, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 14)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "تاریخ:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(257, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 14)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "مبلغ مساعده 1:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(257, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 14)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "مبلغ مساعده 2:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(605, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "نوبت کاری1:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(605, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 14)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "اضافه کاری:"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(605, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 14)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "شبکاری:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(489, 480)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.xBrown
        Me.btnCancel.Size = New System.Drawing.Size(104, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(597, 480)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.xBrown
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'btnRunKarkard
        '
        Me.btnRunKarkard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRunKarkard.AutoSize = True
        Me.btnRunKarkard.BackColor = System.Drawing.Color.MistyRose
        Me.btnRunKarkard.ForeColor = System.Drawing.Color.Maroon
        Me.btnRunKarkard.Location = New System.Drawing.Point(446, 480)
        Me.btnRunKarkard.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnRunKarkard.Name = "btnRunKarkard"
        Me.btnRunKarkard.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRunKarkard.SchemeColor = Component_Library.MaskButton.Scheme.xBrown
        Me.btnRunKarkard.Size = New System.Drawing.Size(147, 24)
        Me.btnRunKarkard.TabIndex = 75
        Me.btnRunKarkard.Text = "اجرای کارکرد"
        Me.btnRunKarkard.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtEnd1)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtStart1)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox1.Location = New System.Drawing.Point(315, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(378, 44)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "روزکاری:"
        '
        'txtEnd1
        '
        Me.txtEnd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEnd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnd1.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtEnd1.Location = New System.Drawing.Point(71, 15)
        Me.txtEnd1.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtEnd1.MaxFixLength = 0
        Me.txtEnd1.MaxFloatLength = 0
        Me.txtEnd1.MaxLength = 2
        Me.txtEnd1.MaxValue = "31"
        Me.txtEnd1.MinValue = "0"
        Me.txtEnd1.MoveWithEnter = False
        Me.txtEnd1.Name = "txtEnd1"
        Me.txtEnd1.Size = New System.Drawing.Size(49, 22)
        Me.txtEnd1.TabIndex = 3
        Me.txtEnd1.Text = "__:__"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(124, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 14)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "پایان:"
        '
        'txtStart1
        '
        Me.txtStart1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStart1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStart1.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtStart1.Location = New System.Drawing.Point(196, 15)
        Me.txtStart1.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtStart1.MaxFixLength = 0
        Me.txtStart1.MaxFloatLength = 0
        Me.txtStart1.MaxLength = 2
        Me.txtStart1.MaxValue = "31"
        Me.txtStart1.MinValue = "0"
        Me.txtStart1.MoveWithEnter = False
        Me.txtStart1.Name = "txtStart1"
        Me.txtStart1.Size = New System.Drawing.Size(49, 22)
        Me.txtStart1.TabIndex = 1
        Me.txtStart1.Text = "__:__"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(251, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 14)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "شروع:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtEnd2)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtStart2)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(306, 44)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        '
        'txtEnd2
        '
        Me.txtEnd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEnd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnd2.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtEnd2.Location = New System.Drawing.Point(45, 15)
        Me.txtEnd2.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtEnd2.MaxFixLength = 0
        Me.txtEnd2.MaxFloatLength = 0
        Me.txtEnd2.MaxLength = 2
        Me.txtEnd2.MaxValue = "31"
        Me.txtEnd2.MinValue = "0"
        Me.txtEnd2.MoveWithEnter = False
        Me.txtEnd2.Name = "txtEnd2"
        Me.txtEnd2.Size = New System.Drawing.Size(49, 22)
        Me.txtEnd2.TabIndex = 7
        Me.txtEnd2.Text = "__:__"
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(98, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 14)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "پایان:"
        '
        'txtStart2
        '
        Me.txtStart2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStart2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStart2.FlatComboStyle = Component_Library.MaskTextBox.styles.PopupUpDown
        Me.txtStart2.Location = New System.Drawing.Point(170, 15)
        Me.txtStart2.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtStart2.MaxFixLength = 0
        Me.txtStart2.MaxFloatLength = 0
        Me.txtStart2.MaxLength = 2
        Me.txtStart2.MaxValue = "31"
        Me.txtStart2.MinValue = "0"
        Me.txtStart2.MoveWithEnter = False
        Me.txtStart2.Name = "txtStart2"
        Me.txtStart2.Size = New System.Drawing.Size(49, 22)
        Me.txtStart2.TabIndex = 5
        Me.txtStart2.Text = "__:__"
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(225, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 14)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "شروع:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.23874!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.76127!))
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 87)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(696, 50)
        Me.TableLayoutPanel2.TabIndex = 71
        '
        'empKarkrd2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(709, 513)
        Me.Controls.Add(Me.grpDetail)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpField)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnRunKarkard)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "empKarkrd2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت کارکرد پرسنل 2"
        Me.grpDetail.ResumeLayout(False)
        Me.grpDetail.PerformLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.grpField.ResumeLayout(False)
        Me.grpField.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
