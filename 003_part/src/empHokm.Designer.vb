Partial Class empHokm
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New Component_Library.CustomLabel
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnNew = New Component_Library.MaskButton
        Me.TabPage = New Component_Library.RTLTabControl
        Me.tpTitle = New Component_Library.RTLTabPage
        Me.grdHdr = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFullName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpDetails = New System.Windows.Forms.TabPage
        Me.lblSum = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtYear3 = New Component_Library.MaskTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMon3 = New Component_Library.MaskTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtShrh = New Component_Library.MaskTextBox
        Me.lbl = New System.Windows.Forms.Label
        Me.txtPCode = New Component_Library.PopupComboBox
        Me.txtPName = New System.Windows.Forms.Label
        Me.txtYear2 = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMon2 = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtYear1 = New Component_Library.MaskTextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtMon1 = New Component_Library.MaskTextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDate = New Component_Library.PopupComboBox
        Me.txtNo = New Component_Library.MaskTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.grpKala = New System.Windows.Forms.GroupBox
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
        Me.lblDP = New System.Windows.Forms.Label
        Me.txtKindE = New Component_Library.PopupComboBox
        Me.txtKindEName = New System.Windows.Forms.Label
        Me.grdITM = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridTextBoxColumnControl
        Me.colDel = New Component_Library.DataGridBoolColumnControl
        Me.colFilCode = New Component_Library.DataGridTextBoxColumnControl
        Me.colFilName = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colShrh = New Component_Library.DataGridTextBoxColumnControl
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnAddRow = New Component_Library.MaskButton
        Me.btnDelRow = New Component_Library.MaskButton
        Me.TabPage.SuspendLayout()
        Me.tpTitle.SuspendLayout()
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpDetails.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpKala.SuspendLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.Black
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "حکم کارگزینی"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.Salmon
        Me.btnEdit.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnEdit.Location = New System.Drawing.Point(479, 465)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 75
        Me.btnEdit.Text = "ويرايش: Ctrl_Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.Salmon
        Me.btnDelete.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnDelete.Location = New System.Drawing.Point(344, 465)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnDelete.Size = New System.Drawing.Size(124, 24)
        Me.btnDelete.TabIndex = 76
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.Salmon
        Me.btnNew.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnNew.Location = New System.Drawing.Point(619, 465)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnNew.Size = New System.Drawing.Size(111, 24)
        Me.btnNew.TabIndex = 74
        Me.btnNew.Text = "اضافه: Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'TabPage
        '
        Me.TabPage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPage.Controls.Add(Me.tpTitle)
        Me.TabPage.Controls.Add(Me.tpDetails)
        Me.TabPage.Location = New System.Drawing.Point(5, 48)
        Me.TabPage.Mirrored = False
        Me.TabPage.Name = "TabPage"
        Me.TabPage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage.SelectedIndex = 0
        Me.TabPage.Size = New System.Drawing.Size(732, 411)
        Me.TabPage.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabPage.TabIndex = 77
        '
        'tpTitle
        '
        Me.tpTitle.Controls.Add(Me.grdHdr)
        Me.tpTitle.Location = New System.Drawing.Point(4, 23)
        Me.tpTitle.Mirrored = False
        Me.tpTitle.Name = "tpTitle"
        Me.tpTitle.Size = New System.Drawing.Size(724, 384)
        Me.tpTitle.TabIndex = 2
        Me.tpTitle.Text = "لیست احکام"
        Me.tpTitle.UseVisualStyleBackColor = True
        '
        'grdHdr
        '
        Me.grdHdr.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdHdr.BackColor = System.Drawing.Color.OldLace
        Me.grdHdr.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdHdr.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdHdr.CaptionForeColor = System.Drawing.Color.White
        Me.grdHdr.CaptionText = "لیست احکام صادر شده"
        Me.grdHdr.ColumnResize = 3
        Me.grdHdr.DataMember = ""
        Me.grdHdr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdHdr.FlatMode = True
        Me.grdHdr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdHdr.GridLineColor = System.Drawing.Color.Tan
        Me.grdHdr.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdHdr.HeaderForeColor = System.Drawing.Color.White
        Me.grdHdr.Location = New System.Drawing.Point(0, 0)
        Me.grdHdr.MoveWithEnter = False
        Me.grdHdr.Name = "grdHdr"
        Me.grdHdr.ReadOnly = True
        Me.grdHdr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdHdr.RowHeaderWidth = 16
        Me.grdHdr.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdHdr.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdHdr.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdHdr.SetColumnSize = 0
        Me.grdHdr.Size = New System.Drawing.Size(724, 384)
        Me.grdHdr.TabIndex = 0
        Me.grdHdr.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdHdr.TabStop = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl1.DataGrid = Me.grdHdr
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colNo, Me.colDate, Me.colCode, Me.colFullName, Me.colDate1, Me.colDate2})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره حکم"
        Me.colNo.MappingName = "H1_No"
        Me.colNo.Width = 97
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "H1_Date"
        Me.colDate.Width = 97
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد پرسنل"
        Me.colCode.MappingName = "H1_Code"
        Me.colCode.Width = 97
        '
        'colFullName
        '
        Me.colFullName.Format = ""
        Me.colFullName.FormatInfo = Nothing
        Me.colFullName.HeaderText = "نام خانوادگی و نام"
        Me.colFullName.MappingName = "P_FullName"
        Me.colFullName.Width = 150
        '
        'colDate1
        '
        Me.colDate1.Format = ""
        Me.colDate1.FormatInfo = Nothing
        Me.colDate1.HeaderText = "صدور حکم"
        Me.colDate1.MappingName = "Date1"
        Me.colDate1.NullText = ""
        Me.colDate1.Width = 80
        '
        'colDate2
        '
        Me.colDate2.Format = ""
        Me.colDate2.FormatInfo = Nothing
        Me.colDate2.HeaderText = "اجرای حکم"
        Me.colDate2.MappingName = "Date2"
        Me.colDate2.NullText = ""
        Me.colDate2.Width = 80
        '
        'tpDetails
        '
        Me.tpDetails.BackColor = System.Drawing.SystemColors.Control
        Me.tpDetails.Controls.Add(Me.lblSum)
        Me.tpDetails.Controls.Add(Me.Label6)
        Me.tpDetails.Controls.Add(Me.GroupBox1)
        Me.tpDetails.Controls.Add(Me.grpKala)
        Me.tpDetails.Controls.Add(Me.grdITM)
        Me.tpDetails.Location = New System.Drawing.Point(4, 23)
        Me.tpDetails.Name = "tpDetails"
        Me.tpDetails.Size = New System.Drawing.Size(724, 384)
        Me.tpDetails.TabIndex = 1
        Me.tpDetails.Text = "جزئیات حکم"
        Me.tpDetails.Visible = False
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.lblSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSum.Location = New System.Drawing.Point(335, 357)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(128, 20)
        Me.lblSum.TabIndex = 38
        Me.lblSum.Text = "0"
        Me.lblSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(466, 361)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 14)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "جمع مبلغ جدید:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.txtYear3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtMon3)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtShrh)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.txtPCode)
        Me.GroupBox1.Controls.Add(Me.txtPName)
        Me.GroupBox1.Controls.Add(Me.txtYear2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtMon2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtYear1)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtMon1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.txtNo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 109)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "اطلاعات حکم:"
        '
        'txtYear3
        '
        Me.txtYear3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYear3.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtYear3.Location = New System.Drawing.Point(87, 81)
        Me.txtYear3.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtYear3.MaxFixLength = 0
        Me.txtYear3.MaxFloatLength = 0
        Me.txtYear3.MaxLength = 2
        Me.txtYear3.MaxValue = Nothing
        Me.txtYear3.MinValue = Nothing
        Me.txtYear3.MoveWithEnter = True
        Me.txtYear3.Name = "txtYear3"
        Me.txtYear3.Size = New System.Drawing.Size(40, 22)
        Me.txtYear3.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(130, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "سال"
        '
        'txtMon3
        '
        Me.txtMon3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMon3.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtMon3.Location = New System.Drawing.Point(17, 81)
        Me.txtMon3.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMon3.MaxFixLength = 0
        Me.txtMon3.MaxFloatLength = 0
        Me.txtMon3.MaxLength = 2
        Me.txtMon3.MaxValue = Nothing
        Me.txtMon3.MinValue = Nothing
        Me.txtMon3.MoveWithEnter = True
        Me.txtMon3.Name = "txtMon3"
        Me.txtMon3.Size = New System.Drawing.Size(40, 22)
        Me.txtMon3.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(60, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 14)
        Me.Label9.TabIndex = 169
        Me.Label9.Text = "ماه"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(169, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 14)
        Me.Label12.TabIndex = 168
        Me.Label12.Text = "تاریخ اتمام حکم:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(595, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 14)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "نوع حکم:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtShrh
        '
        Me.txtShrh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtShrh.Location = New System.Drawing.Point(324, 81)
        Me.txtShrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh.MaxFixLength = 0
        Me.txtShrh.MaxFloatLength = 0
        Me.txtShrh.MaxLength = 200
        Me.txtShrh.MaxValue = Nothing
        Me.txtShrh.MinValue = Nothing
        Me.txtShrh.MoveWithEnter = True
        Me.txtShrh.Name = "txtShrh"
        Me.txtShrh.Size = New System.Drawing.Size(269, 22)
        Me.txtShrh.TabIndex = 3
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.Color.Black
        Me.lbl.Location = New System.Drawing.Point(595, 55)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(61, 14)
        Me.lbl.TabIndex = 161
        Me.lbl.Text = "کد پرسنل:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPCode
        '
        Me.txtPCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCode.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtPCode.Location = New System.Drawing.Point(524, 51)
        Me.txtPCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPCode.MaxLength = 6
        Me.txtPCode.MoveWithEnter = True
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.ReadOnly = False
        Me.txtPCode.Size = New System.Drawing.Size(68, 24)
        Me.txtPCode.TabIndex = 2
        '
        'txtPName
        '
        Me.txtPName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPName.Location = New System.Drawing.Point(324, 52)
        Me.txtPName.Name = "txtPName"
        Me.txtPName.Size = New System.Drawing.Size(198, 22)
        Me.txtPName.TabIndex = 162
        Me.txtPName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYear2
        '
        Me.txtYear2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYear2.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtYear2.Location = New System.Drawing.Point(87, 52)
        Me.txtYear2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtYear2.MaxFixLength = 0
        Me.txtYear2.MaxFloatLength = 0
        Me.txtYear2.MaxLength = 2
        Me.txtYear2.MaxValue = Nothing
        Me.txtYear2.MinValue = Nothing
        Me.txtYear2.MoveWithEnter = True
        Me.txtYear2.Name = "txtYear2"
        Me.txtYear2.Size = New System.Drawing.Size(40, 22)
        Me.txtYear2.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(130, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "سال"
        '
        'txtMon2
        '
        Me.txtMon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMon2.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtMon2.Location = New System.Drawing.Point(17, 52)
        Me.txtMon2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMon2.MaxFixLength = 0
        Me.txtMon2.MaxFloatLength = 0
        Me.txtMon2.MaxLength = 2
        Me.txtMon2.MaxValue = Nothing
        Me.txtMon2.MinValue = Nothing
        Me.txtMon2.MoveWithEnter = True
        Me.txtMon2.Name = "txtMon2"
        Me.txtMon2.Size = New System.Drawing.Size(40, 22)
        Me.txtMon2.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(60, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 14)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "ماه"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(169, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 14)
        Me.Label5.TabIndex = 127
        Me.Label5.Text = "تاریخ اجراء حکم:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtYear1
        '
        Me.txtYear1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYear1.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtYear1.Location = New System.Drawing.Point(87, 22)
        Me.txtYear1.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtYear1.MaxFixLength = 0
        Me.txtYear1.MaxFloatLength = 0
        Me.txtYear1.MaxLength = 2
        Me.txtYear1.MaxValue = Nothing
        Me.txtYear1.MinValue = Nothing
        Me.txtYear1.MoveWithEnter = True
        Me.txtYear1.Name = "txtYear1"
        Me.txtYear1.Size = New System.Drawing.Size(40, 22)
        Me.txtYear1.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(130, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 14)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "سال"
        '
        'txtMon1
        '
        Me.txtMon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMon1.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtMon1.Location = New System.Drawing.Point(17, 22)
        Me.txtMon1.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMon1.MaxFixLength = 0
        Me.txtMon1.MaxFloatLength = 0
        Me.txtMon1.MaxLength = 2
        Me.txtMon1.MaxValue = Nothing
        Me.txtMon1.MinValue = Nothing
        Me.txtMon1.MoveWithEnter = True
        Me.txtMon1.Name = "txtMon1"
        Me.txtMon1.Size = New System.Drawing.Size(40, 22)
        Me.txtMon1.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(60, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 14)
        Me.Label22.TabIndex = 126
        Me.Label22.Text = "ماه"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(169, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 14)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "تاریخ صدور حکم:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(444, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 14)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "تاریخ:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDate
        '
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtDate.Location = New System.Drawing.Point(324, 22)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(116, 24)
        Me.txtDate.TabIndex = 1
        '
        'txtNo
        '
        Me.txtNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.dec_int_2
        Me.txtNo.Location = New System.Drawing.Point(523, 24)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 15
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = True
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(69, 22)
        Me.txtNo.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(595, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 14)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "شماره حکم:"
        '
        'grpKala
        '
        Me.grpKala.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKala.BackColor = System.Drawing.SystemColors.Control
        Me.grpKala.Controls.Add(Me.txtPostName)
        Me.grpKala.Controls.Add(Me.txtPost)
        Me.grpKala.Controls.Add(Me.txtVahedName)
        Me.grpKala.Controls.Add(Me.txtVahed)
        Me.grpKala.Controls.Add(Me.txtMarkzName)
        Me.grpKala.Controls.Add(Me.txtMarkz)
        Me.grpKala.Controls.Add(Me.Label11)
        Me.grpKala.Controls.Add(Me.Label32)
        Me.grpKala.Controls.Add(Me.Label33)
        Me.grpKala.Controls.Add(Me.txtTkhsossName)
        Me.grpKala.Controls.Add(Me.txtTkhsoss)
        Me.grpKala.Controls.Add(Me.txtMdrakName)
        Me.grpKala.Controls.Add(Me.txtMdrak)
        Me.grpKala.Controls.Add(Me.txtMhartName)
        Me.grpKala.Controls.Add(Me.txtMhart)
        Me.grpKala.Controls.Add(Me.Label18)
        Me.grpKala.Controls.Add(Me.Label17)
        Me.grpKala.Controls.Add(Me.Label16)
        Me.grpKala.Controls.Add(Me.lblDP)
        Me.grpKala.Controls.Add(Me.txtKindE)
        Me.grpKala.Controls.Add(Me.txtKindEName)
        Me.grpKala.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpKala.Location = New System.Drawing.Point(8, 117)
        Me.grpKala.Name = "grpKala"
        Me.grpKala.Size = New System.Drawing.Size(705, 136)
        Me.grpKala.TabIndex = 1
        Me.grpKala.TabStop = False
        Me.grpKala.Text = "تغییر پرسنلی:"
        '
        'txtPostName
        '
        Me.txtPostName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPostName.Location = New System.Drawing.Point(6, 77)
        Me.txtPostName.Name = "txtPostName"
        Me.txtPostName.Size = New System.Drawing.Size(180, 22)
        Me.txtPostName.TabIndex = 189
        Me.txtPostName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPost
        '
        Me.txtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPost.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtPost.Location = New System.Drawing.Point(189, 77)
        Me.txtPost.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPost.MaxLength = 3
        Me.txtPost.MoveWithEnter = True
        Me.txtPost.Name = "txtPost"
        Me.txtPost.ReadOnly = False
        Me.txtPost.Size = New System.Drawing.Size(66, 24)
        Me.txtPost.TabIndex = 6
        '
        'txtVahedName
        '
        Me.txtVahedName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVahedName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVahedName.Location = New System.Drawing.Point(6, 50)
        Me.txtVahedName.Name = "txtVahedName"
        Me.txtVahedName.Size = New System.Drawing.Size(180, 22)
        Me.txtVahedName.TabIndex = 188
        Me.txtVahedName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVahed
        '
        Me.txtVahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVahed.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtVahed.Location = New System.Drawing.Point(189, 50)
        Me.txtVahed.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVahed.MaxLength = 3
        Me.txtVahed.MoveWithEnter = True
        Me.txtVahed.Name = "txtVahed"
        Me.txtVahed.ReadOnly = False
        Me.txtVahed.Size = New System.Drawing.Size(66, 24)
        Me.txtVahed.TabIndex = 5
        '
        'txtMarkzName
        '
        Me.txtMarkzName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkzName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMarkzName.Location = New System.Drawing.Point(6, 23)
        Me.txtMarkzName.Name = "txtMarkzName"
        Me.txtMarkzName.Size = New System.Drawing.Size(180, 22)
        Me.txtMarkzName.TabIndex = 187
        Me.txtMarkzName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarkz
        '
        Me.txtMarkz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkz.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtMarkz.Location = New System.Drawing.Point(189, 23)
        Me.txtMarkz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMarkz.MaxLength = 3
        Me.txtMarkz.MoveWithEnter = True
        Me.txtMarkz.Name = "txtMarkz"
        Me.txtMarkz.ReadOnly = False
        Me.txtMarkz.Size = New System.Drawing.Size(66, 24)
        Me.txtMarkz.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(259, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 14)
        Me.Label11.TabIndex = 186
        Me.Label11.Text = "پست سازمانی:"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(259, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 14)
        Me.Label32.TabIndex = 185
        Me.Label32.Text = " کد مرکز:"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(259, 54)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 14)
        Me.Label33.TabIndex = 184
        Me.Label33.Text = "کد واحد:"
        '
        'txtTkhsossName
        '
        Me.txtTkhsossName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTkhsossName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTkhsossName.Location = New System.Drawing.Point(365, 104)
        Me.txtTkhsossName.Name = "txtTkhsossName"
        Me.txtTkhsossName.Size = New System.Drawing.Size(157, 22)
        Me.txtTkhsossName.TabIndex = 183
        Me.txtTkhsossName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTkhsoss
        '
        Me.txtTkhsoss.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTkhsoss.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtTkhsoss.Location = New System.Drawing.Point(524, 104)
        Me.txtTkhsoss.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTkhsoss.MaxLength = 3
        Me.txtTkhsoss.MoveWithEnter = True
        Me.txtTkhsoss.Name = "txtTkhsoss"
        Me.txtTkhsoss.ReadOnly = False
        Me.txtTkhsoss.Size = New System.Drawing.Size(68, 24)
        Me.txtTkhsoss.TabIndex = 3
        '
        'txtMdrakName
        '
        Me.txtMdrakName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMdrakName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMdrakName.Location = New System.Drawing.Point(365, 77)
        Me.txtMdrakName.Name = "txtMdrakName"
        Me.txtMdrakName.Size = New System.Drawing.Size(157, 22)
        Me.txtMdrakName.TabIndex = 182
        Me.txtMdrakName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMdrak
        '
        Me.txtMdrak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMdrak.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtMdrak.Location = New System.Drawing.Point(524, 77)
        Me.txtMdrak.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMdrak.MaxLength = 2
        Me.txtMdrak.MoveWithEnter = True
        Me.txtMdrak.Name = "txtMdrak"
        Me.txtMdrak.ReadOnly = False
        Me.txtMdrak.Size = New System.Drawing.Size(68, 24)
        Me.txtMdrak.TabIndex = 2
        '
        'txtMhartName
        '
        Me.txtMhartName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMhartName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMhartName.Location = New System.Drawing.Point(365, 50)
        Me.txtMhartName.Name = "txtMhartName"
        Me.txtMhartName.Size = New System.Drawing.Size(157, 22)
        Me.txtMhartName.TabIndex = 181
        Me.txtMhartName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMhart
        '
        Me.txtMhart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMhart.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtMhart.Location = New System.Drawing.Point(524, 50)
        Me.txtMhart.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMhart.MaxLength = 3
        Me.txtMhart.MoveWithEnter = True
        Me.txtMhart.Name = "txtMhart"
        Me.txtMhart.ReadOnly = False
        Me.txtMhart.Size = New System.Drawing.Size(68, 24)
        Me.txtMhart.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(595, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 14)
        Me.Label18.TabIndex = 179
        Me.Label18.Text = "نوع تخصص:"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(595, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 14)
        Me.Label17.TabIndex = 178
        Me.Label17.Text = "نوع مهارت:"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(595, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 14)
        Me.Label16.TabIndex = 177
        Me.Label16.Text = "مدرک تحصیلی:"
        '
        'lblDP
        '
        Me.lblDP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDP.AutoSize = True
        Me.lblDP.ForeColor = System.Drawing.Color.Black
        Me.lblDP.Location = New System.Drawing.Point(595, 26)
        Me.lblDP.Name = "lblDP"
        Me.lblDP.Size = New System.Drawing.Size(74, 14)
        Me.lblDP.TabIndex = 176
        Me.lblDP.Text = "نوع استخدام:"
        Me.lblDP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKindE
        '
        Me.txtKindE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKindE.FlatComboStyle = Component_Library.PopupComboBox.styles.dec_int_2
        Me.txtKindE.Location = New System.Drawing.Point(524, 23)
        Me.txtKindE.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtKindE.MaxLength = 2
        Me.txtKindE.MoveWithEnter = True
        Me.txtKindE.Name = "txtKindE"
        Me.txtKindE.ReadOnly = False
        Me.txtKindE.Size = New System.Drawing.Size(68, 24)
        Me.txtKindE.TabIndex = 0
        '
        'txtKindEName
        '
        Me.txtKindEName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKindEName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtKindEName.Location = New System.Drawing.Point(365, 23)
        Me.txtKindEName.Name = "txtKindEName"
        Me.txtKindEName.Size = New System.Drawing.Size(157, 22)
        Me.txtKindEName.TabIndex = 180
        Me.txtKindEName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdITM
        '
        Me.grdITM.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdITM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdITM.BackColor = System.Drawing.Color.OldLace
        Me.grdITM.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdITM.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdITM.CaptionForeColor = System.Drawing.Color.White
        Me.grdITM.CaptionText = "تغییر حقوقی (F2)"
        Me.grdITM.ColumnResize = -1
        Me.grdITM.DataMember = ""
        Me.grdITM.FlatMode = True
        Me.grdITM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdITM.GridLineColor = System.Drawing.Color.Tan
        Me.grdITM.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdITM.HeaderForeColor = System.Drawing.Color.White
        Me.grdITM.Location = New System.Drawing.Point(9, 260)
        Me.grdITM.MoveWithEnter = False
        Me.grdITM.Name = "grdITM"
        Me.grdITM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdITM.RowHeaderWidth = 16
        Me.grdITM.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdITM.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdITM.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdITM.SetColumnSize = 0
        Me.grdITM.Size = New System.Drawing.Size(706, 94)
        Me.grdITM.TabIndex = 2
        Me.grdITM.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl2.DataGrid = Me.grdITM
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colDel, Me.colFilCode, Me.colFilName, Me.colMab1, Me.colMab2, Me.colShrh})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif
        '
        Me.colRadif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colRadif.DefaultValue = ""
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colRadif.MaxFixLength = 0
        Me.colRadif.MaxFloatLength = 0
        Me.colRadif.MaxLength = 32767
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.txt = ""
        Me.colRadif.Width = 40
        '
        'colDel
        '
        Me.colDel.FalseValue = "0"
        Me.colDel.HeaderText = "حذف"
        Me.colDel.MappingName = "H2_Del"
        Me.colDel.NullText = ""
        Me.colDel.TrueValue = "1"
        Me.colDel.Width = 75
        '
        'colFilCode
        '
        Me.colFilCode.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.mtxt
        Me.colFilCode.DefaultValue = ""
        Me.colFilCode.Format = ""
        Me.colFilCode.FormatInfo = Nothing
        Me.colFilCode.HeaderText = "کد فیلد حقوق"
        Me.colFilCode.MappingName = "Fil_Code"
        Me.colFilCode.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colFilCode.MaxFixLength = 0
        Me.colFilCode.MaxFloatLength = 0
        Me.colFilCode.MaxLength = 3
        Me.colFilCode.NullText = ""
        Me.colFilCode.txt = ""
        Me.colFilCode.Width = 85
        '
        'colFilName
        '
        Me.colFilName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colFilName.DefaultValue = ""
        Me.colFilName.Format = ""
        Me.colFilName.FormatInfo = Nothing
        Me.colFilName.HeaderText = "فیلد حقوق"
        Me.colFilName.MappingName = "Fil_Name"
        Me.colFilName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colFilName.MaxFixLength = 0
        Me.colFilName.MaxFloatLength = 0
        Me.colFilName.MaxLength = 32767
        Me.colFilName.NullText = ""
        Me.colFilName.ReadOnly = True
        Me.colFilName.txt = ""
        Me.colFilName.Width = 150
        '
        'colMab1
        '
        Me.colMab1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colMab1.DefaultValue = ""
        Me.colMab1.Format = "###,###.###"
        Me.colMab1.FormatInfo = Nothing
        Me.colMab1.HeaderText = "مبلغ قبلی"
        Me.colMab1.MappingName = "H2_Mab1"
        Me.colMab1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colMab1.MaxFixLength = 0
        Me.colMab1.MaxFloatLength = 0
        Me.colMab1.MaxLength = 15
        Me.colMab1.NullText = ""
        Me.colMab1.ReadOnly = True
        Me.colMab1.txt = ""
        Me.colMab1.Width = 90
        '
        'colMab2
        '
        Me.colMab2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colMab2.DefaultValue = ""
        Me.colMab2.Format = ""
        Me.colMab2.FormatInfo = Nothing
        Me.colMab2.HeaderText = "مبلغ جدید"
        Me.colMab2.MappingName = "H2_Mab2"
        Me.colMab2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Currency
        Me.colMab2.MaxFixLength = 0
        Me.colMab2.MaxFloatLength = 0
        Me.colMab2.MaxLength = 15
        Me.colMab2.NullText = ""
        Me.colMab2.txt = ""
        Me.colMab2.Width = 90
        '
        'colShrh
        '
        Me.colShrh.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colShrh.DefaultValue = ""
        Me.colShrh.Format = ""
        Me.colShrh.FormatInfo = Nothing
        Me.colShrh.HeaderText = "شرح"
        Me.colShrh.MappingName = "H2_Shrh"
        Me.colShrh.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colShrh.MaxFixLength = 0
        Me.colShrh.MaxFloatLength = 0
        Me.colShrh.MaxLength = 200
        Me.colShrh.NullText = ""
        Me.colShrh.txt = ""
        Me.colShrh.Width = 214
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(10, 466)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.NoAccess
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnCancel.Size = New System.Drawing.Size(106, 24)
        Me.btnCancel.TabIndex = 79
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(120, 466)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnOK.Size = New System.Drawing.Size(106, 24)
        Me.btnOK.TabIndex = 78
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnAddRow
        '
        Me.btnAddRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddRow.AutoSize = True
        Me.btnAddRow.BackColor = System.Drawing.Color.Salmon
        Me.btnAddRow.ForeColor = System.Drawing.Color.Maroon
        Me.btnAddRow.Location = New System.Drawing.Point(618, 465)
        Me.btnAddRow.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAddRow.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnAddRow.Size = New System.Drawing.Size(111, 24)
        Me.btnAddRow.TabIndex = 80
        Me.btnAddRow.Text = "ردیف جدید"
        Me.btnAddRow.UseVisualStyleBackColor = False
        '
        'btnDelRow
        '
        Me.btnDelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelRow.AutoSize = True
        Me.btnDelRow.BackColor = System.Drawing.Color.Salmon
        Me.btnDelRow.ForeColor = System.Drawing.Color.Maroon
        Me.btnDelRow.Location = New System.Drawing.Point(504, 466)
        Me.btnDelRow.MaskType = Component_Library.MaskButton.Type.NoAccess
        Me.btnDelRow.Name = "btnDelRow"
        Me.btnDelRow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelRow.SchemeColor = Component_Library.MaskButton.Scheme.Purple
        Me.btnDelRow.Size = New System.Drawing.Size(106, 24)
        Me.btnDelRow.TabIndex = 81
        Me.btnDelRow.Text = "حذف ردیف"
        Me.btnDelRow.UseVisualStyleBackColor = False
        '
        'empHokm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(742, 501)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.btnAddRow)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabPage)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(689, 535)
        Me.Name = "empHokm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "حکم کارگزینی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabPage.ResumeLayout(False)
        Me.tpTitle.ResumeLayout(False)
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDetails.ResumeLayout(False)
        Me.tpDetails.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKala.ResumeLayout(False)
        Me.grpKala.PerformLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
