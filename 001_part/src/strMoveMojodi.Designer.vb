Option Explicit On 

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strMoveMojodi
    Inherits clsForm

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
        Me.grpTitle = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbMoj = New System.Windows.Forms.RadioButton()
        Me.rbEnd = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAnbar = New Component_Library.PopupComboBox()
        Me.txtAnbarName = New System.Windows.Forms.Label()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblDaftar = New System.Windows.Forms.Label()
        Me.grpHazine = New System.Windows.Forms.GroupBox()
        Me.txtYear = New Component_Library.CustomComboBox()
        Me.cmbDaftar = New Component_Library.CustomComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTitle = New Component_Library.CustomLabel()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.btnOK = New Component_Library.MaskButton()
        Me.grdCbtAnbar = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl3 = New Component_Library.DataGridTableStyleControl()
        Me.colRadif = New Component_Library.FormattableTextBoxColumn()
        Me.colAnbar = New Component_Library.FormattableTextBoxColumn()
        Me.colKala = New Component_Library.FormattableTextBoxColumn()
        Me.colKalaName = New Component_Library.FormattableTextBoxColumn()
        Me.colEndMoj = New Component_Library.FormattableTextBoxColumn()
        Me.colEnd = New Component_Library.FormattableTextBoxColumn()
        Me.colArzeshKol = New Component_Library.FormattableTextBoxColumn()
        Me.grpTitle.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpHazine.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.Panel1)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(9, 36)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(689, 64)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbMoj)
        Me.Panel1.Controls.Add(Me.rbEnd)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtAnbar)
        Me.Panel1.Controls.Add(Me.txtAnbarName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 44)
        Me.Panel1.TabIndex = 0
        '
        'rbMoj
        '
        Me.rbMoj.AutoSize = True
        Me.rbMoj.Checked = True
        Me.rbMoj.Location = New System.Drawing.Point(48, 11)
        Me.rbMoj.Name = "rbMoj"
        Me.rbMoj.Size = New System.Drawing.Size(107, 17)
        Me.rbMoj.TabIndex = 1
        Me.rbMoj.TabStop = True
        Me.rbMoj.Text = "آخرین قیمت  خرید"
        '
        'rbEnd
        '
        Me.rbEnd.AutoSize = True
        Me.rbEnd.Location = New System.Drawing.Point(178, 12)
        Me.rbEnd.Name = "rbEnd"
        Me.rbEnd.Size = New System.Drawing.Size(89, 17)
        Me.rbEnd.TabIndex = 0
        Me.rbEnd.Text = "میانگین موزون"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(642, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Style3
        Me.txtAnbar.Location = New System.Drawing.Point(576, 10)
        Me.txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar.MaxLength = 3
        Me.txtAnbar.MoveWithEnter = True
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.ReadOnly = False
        Me.txtAnbar.Size = New System.Drawing.Size(64, 23)
        Me.txtAnbar.TabIndex = 0
        '
        'txtAnbarName
        '
        Me.txtAnbarName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName.Enabled = False
        Me.txtAnbarName.Location = New System.Drawing.Point(358, 10)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.Size = New System.Drawing.Size(215, 21)
        Me.txtAnbarName.TabIndex = 1
        Me.txtAnbarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblYear
        '
        Me.lblYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYear.AutoSize = True
        Me.lblYear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYear.Location = New System.Drawing.Point(83, 30)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(99, 13)
        Me.lblYear.TabIndex = 76
        Me.lblYear.Text = "انتقال به سال مالي:"
        '
        'lblDaftar
        '
        Me.lblDaftar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDaftar.AutoSize = True
        Me.lblDaftar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaftar.Location = New System.Drawing.Point(432, 30)
        Me.lblDaftar.Name = "lblDaftar"
        Me.lblDaftar.Size = New System.Drawing.Size(46, 13)
        Me.lblDaftar.TabIndex = 77
        Me.lblDaftar.Text = "نام دفتر:"
        '
        'grpHazine
        '
        Me.grpHazine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpHazine.Controls.Add(Me.txtYear)
        Me.grpHazine.Controls.Add(Me.cmbDaftar)
        Me.grpHazine.Controls.Add(Me.lblYear)
        Me.grpHazine.Controls.Add(Me.lblDaftar)
        Me.grpHazine.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpHazine.Location = New System.Drawing.Point(9, 293)
        Me.grpHazine.Name = "grpHazine"
        Me.grpHazine.Size = New System.Drawing.Size(486, 60)
        Me.grpHazine.TabIndex = 2
        Me.grpHazine.TabStop = False
        Me.grpHazine.Text = "انتخاب دفتر و سال مالی"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtYear.FlatComboStyle = Component_Library.CustomComboBox.styles.Style5
        Me.txtYear.Location = New System.Drawing.Point(6, 26)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(75, 21)
        Me.txtYear.TabIndex = 1
        '
        'cmbDaftar
        '
        Me.cmbDaftar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaftar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaftar.FlatComboStyle = Component_Library.CustomComboBox.styles.Style5
        Me.cmbDaftar.Location = New System.Drawing.Point(192, 26)
        Me.cmbDaftar.Name = "cmbDaftar"
        Me.cmbDaftar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDaftar.Size = New System.Drawing.Size(234, 21)
        Me.cmbDaftar.TabIndex = 0
        Me.cmbDaftar.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 365)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(705, 22)
        Me.StatusStrip1.TabIndex = 74
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel1.Text = "تعداد اقلام:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = "0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(147, 17)
        Me.ToolStripStatusLabel3.Text = "تعداد کالاها با موجودی منفی:"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel4.Text = "0"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(89, 17)
        Me.ToolStripStatusLabel5.Text = "مجموع ارزش کل:"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel6.Text = "0"
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Draw3D
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "انتقال موجودی انبار"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(501, 328)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(602, 328)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Save
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "انتقال"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grdCbtAnbar
        '
        Me.grdCbtAnbar.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.grdCbtAnbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtAnbar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtAnbar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdCbtAnbar.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdCbtAnbar.CaptionText = "ردیف های کالا (F2)"
        Me.grdCbtAnbar.ColumnResize = -1
        Me.grdCbtAnbar.DataMember = ""
        Me.grdCbtAnbar.FlatMode = True
        Me.grdCbtAnbar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grdCbtAnbar.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdCbtAnbar.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.grdCbtAnbar.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.LinkColor = System.Drawing.Color.Navy
        Me.grdCbtAnbar.Location = New System.Drawing.Point(8, 109)
        Me.grdCbtAnbar.MoveWithEnter = True
        Me.grdCbtAnbar.Name = "grdCbtAnbar"
        Me.grdCbtAnbar.ReadOnly = True
        Me.grdCbtAnbar.RowHeaderWidth = 16
        Me.grdCbtAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Green
        Me.grdCbtAnbar.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdCbtAnbar.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.SetColumnSize = Convert.ToByte(0)
        Me.grdCbtAnbar.Size = New System.Drawing.Size(690, 176)
        Me.grdCbtAnbar.TabIndex = 1
        Me.grdCbtAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl3})
        Me.grdCbtAnbar.Tip = False
        '
        'DataGridTableStyleControl3
        '
        Me.DataGridTableStyleControl3.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl3.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl3.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl3.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colAnbar, Me.colKala, Me.colKalaName, Me.colEndMoj, Me.colEnd, Me.colArzeshKol})
        Me.DataGridTableStyleControl3.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl3.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl3.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl3.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl3.RowHeaderWidth = 16
        Me.DataGridTableStyleControl3.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.Width = 43
        '
        'colAnbar
        '
        Me.colAnbar.Format = ""
        Me.colAnbar.FormatInfo = Nothing
        Me.colAnbar.HeaderText = "نام انبار"
        Me.colAnbar.MappingName = "A_Name"
        Me.colAnbar.NullText = ""
        Me.colAnbar.Width = 78
        '
        'colKala
        '
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "K_Code"
        Me.colKala.NullText = ""
        Me.colKala.Width = 73
        '
        'colKalaName
        '
        Me.colKalaName.Format = ""
        Me.colKalaName.FormatInfo = Nothing
        Me.colKalaName.HeaderText = "نام کالا"
        Me.colKalaName.MappingName = "K_Name"
        Me.colKalaName.NullText = ""
        Me.colKalaName.Width = 223
        '
        'colEndMoj
        '
        Me.colEndMoj.Format = ""
        Me.colEndMoj.FormatInfo = Nothing
        Me.colEndMoj.HeaderText = "موجودی"
        Me.colEndMoj.MappingName = "KM_EndMoj"
        Me.colEndMoj.NullText = ""
        Me.colEndMoj.Width = 63
        '
        'colEnd
        '
        Me.colEnd.Format = "###,###.###"
        Me.colEnd.FormatInfo = Nothing
        Me.colEnd.HeaderText = "قیمت"
        Me.colEnd.MappingName = "KM_EndArzesh"
        Me.colEnd.NullText = ""
        Me.colEnd.Width = 78
        '
        'colArzeshKol
        '
        Me.colArzeshKol.Format = ""
        Me.colArzeshKol.FormatInfo = Nothing
        Me.colArzeshKol.HeaderText = "ارزش کل"
        Me.colArzeshKol.MappingName = "KM_EndArzeshKol"
        Me.colArzeshKol.NullText = ""
        Me.colArzeshKol.Width = 95
        '
        'strMoveMojodi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(705, 387)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.grpHazine)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdCbtAnbar)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(426, 408)
        Me.MinimumSize = New System.Drawing.Size(713, 421)
        Me.Name = "strMoveMojodi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "انتقال موجودی انبار"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpHazine.ResumeLayout(False)
        Me.grpHazine.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpHazine As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DataGridTableStyleControl3 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colAnbar As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colRadif As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colKala As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colKalaName As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colEndMoj As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colEnd As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colArzeshKol As Component_Library.FormattableTextBoxColumn
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents txtYear As Component_Library.CustomComboBox
    Friend WithEvents lblDaftar As System.Windows.Forms.Label
    Friend WithEvents cmbDaftar As Component_Library.CustomComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grdCbtAnbar As Component_Library.DataGridControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As Component_Library.PopupComboBox
    Friend WithEvents txtAnbarName As System.Windows.Forms.Label
    Friend WithEvents rbEnd As System.Windows.Forms.RadioButton
    Friend WithEvents rbMoj As System.Windows.Forms.RadioButton
End Class
