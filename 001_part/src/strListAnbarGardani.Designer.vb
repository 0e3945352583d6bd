<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strListAnbarGardani
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlGrp = New System.Windows.Forms.Panel
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.rbMoj = New System.Windows.Forms.RadioButton
        Me.rbEnd = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAnbar = New Component_Library.PopupComboBox
        Me.txtAnbarName = New System.Windows.Forms.Label
        Me.grdCbtAnbar = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRecordNumber = New Component_Library.DataGridTextBoxColumnControl
        Me.colCode = New Component_Library.DataGridTextBoxColumnControl
        Me.colCodeName = New Component_Library.DataGridTextBoxColumnControl
        Me.colVahed = New Component_Library.DataGridTextBoxColumnControl
        Me.colNumEnd = New Component_Library.DataGridTextBoxColumnControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.colNumKoli = New Component_Library.DataGridTextBoxColumnControl
        Me.colT2Baste = New Component_Library.DataGridTextBoxColumnControl
        Me.DataGridTableStyleControl3 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKala = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKalaName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colForoshM = New Component_Library.DataGridTextBoxColumnControl
        Me.colForoshH = New Component_Library.DataGridTextBoxColumnControl
        Me.DataGridTableStyleControl4 = New Component_Library.DataGridTableStyleControl
        Me.colFani = New Component_Library.DataGridTextBoxColumnControl
        Me.colEndMoj = New Component_Library.DataGridTextBoxColumnControl
        Me.colEnd = New Component_Library.DataGridTextBoxColumnControl
        Me.colAdress = New Component_Library.DataGridRowSelectedColumnControl
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.lblTitle = New Component_Library.CustomLabel
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl
        Me.pnlMojodi = New System.Windows.Forms.Panel
        Me.txtMAvg = New Component_Library.MaskTextBox
        Me.txtNAvg = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnSearch = New Component_Library.MaskButton
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbSearch = New Component_Library.CustomComboBox
        Me.txtSearch = New Component_Library.MaskTextBox
        Me.btnBrws = New Component_Library.MaskButton
        Me.btnExcel = New Component_Library.MaskButton
        Me.grpTitle.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlGrp.SuspendLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMojodi.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.Panel1)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 36)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(827, 98)
        Me.grpTitle.TabIndex = 1
        Me.grpTitle.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlGrp)
        Me.Panel1.Controls.Add(Me.rbMoj)
        Me.Panel1.Controls.Add(Me.rbEnd)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtAnbar)
        Me.Panel1.Controls.Add(Me.txtAnbarName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(821, 78)
        Me.Panel1.TabIndex = 0
        '
        'pnlGrp
        '
        Me.pnlGrp.Controls.Add(Me.txtTitleFromGrp)
        Me.pnlGrp.Controls.Add(Me.txtFromGrp)
        Me.pnlGrp.Controls.Add(Me.txtToGrp)
        Me.pnlGrp.Controls.Add(Me.txtTitleToGrp)
        Me.pnlGrp.Controls.Add(Me.Label3)
        Me.pnlGrp.Controls.Add(Me.Label7)
        Me.pnlGrp.Location = New System.Drawing.Point(3, 8)
        Me.pnlGrp.Name = "pnlGrp"
        Me.pnlGrp.Size = New System.Drawing.Size(294, 66)
        Me.pnlGrp.TabIndex = 1
        Me.pnlGrp.Visible = False
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(5, 5)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(173, 20)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(184, 3)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(184, 30)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(5, 32)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(173, 20)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(237, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "از گروه:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(238, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "تا گروه:"
        '
        'rbMoj
        '
        Me.rbMoj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbMoj.AutoSize = True
        Me.rbMoj.Location = New System.Drawing.Point(533, 38)
        Me.rbMoj.Name = "rbMoj"
        Me.rbMoj.Size = New System.Drawing.Size(139, 17)
        Me.rbMoj.TabIndex = 2
        Me.rbMoj.Text = "موجودي انبار(محاسباتي)"
        '
        'rbEnd
        '
        Me.rbEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbEnd.AutoSize = True
        Me.rbEnd.Checked = True
        Me.rbEnd.Location = New System.Drawing.Point(714, 39)
        Me.rbEnd.Name = "rbEnd"
        Me.rbEnd.Size = New System.Drawing.Size(92, 17)
        Me.rbEnd.TabIndex = 1
        Me.rbEnd.TabStop = True
        Me.rbEnd.Text = "شمارش عيني"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(780, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtAnbar.Location = New System.Drawing.Point(714, 7)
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
        Me.txtAnbarName.Location = New System.Drawing.Point(521, 7)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.Size = New System.Drawing.Size(191, 21)
        Me.txtAnbarName.TabIndex = 0
        '
        'grdCbtAnbar
        '
        Me.grdCbtAnbar.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdCbtAnbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtAnbar.BackColor = System.Drawing.Color.OldLace
        Me.grdCbtAnbar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtAnbar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdCbtAnbar.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdCbtAnbar.CaptionText = "ردیف های کالا (F2)"
        Me.grdCbtAnbar.ColumnResize = -1
        Me.grdCbtAnbar.DataMember = ""
        Me.grdCbtAnbar.FlatMode = True
        Me.grdCbtAnbar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdCbtAnbar.GridLineColor = System.Drawing.Color.Tan
        Me.grdCbtAnbar.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdCbtAnbar.HeaderForeColor = System.Drawing.Color.White
        Me.grdCbtAnbar.LinkColor = System.Drawing.Color.Navy
        Me.grdCbtAnbar.Location = New System.Drawing.Point(7, 140)
        Me.grdCbtAnbar.MoveWithEnter = True
        Me.grdCbtAnbar.Name = "grdCbtAnbar"
        Me.grdCbtAnbar.RowHeaderWidth = 16
        Me.grdCbtAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdCbtAnbar.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdCbtAnbar.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdCbtAnbar.SetColumnSize = 0
        Me.grdCbtAnbar.Size = New System.Drawing.Size(828, 239)
        Me.grdCbtAnbar.TabIndex = 2
        Me.grdCbtAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1, Me.DataGridTableStyleControl2, Me.DataGridTableStyleControl3, Me.DataGridTableStyleControl4})
        Me.grdCbtAnbar.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRecordNumber, Me.colCode, Me.colCodeName, Me.colVahed, Me.colNumEnd})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRecordNumber
        '
        Me.colRecordNumber.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colRecordNumber.DefaultValue = ""
        Me.colRecordNumber.Format = ""
        Me.colRecordNumber.FormatInfo = Nothing
        Me.colRecordNumber.HeaderText = "رديف"
        Me.colRecordNumber.MappingName = "Radif"
        Me.colRecordNumber.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colRecordNumber.MaxFixLength = 0
        Me.colRecordNumber.MaxFloatLength = 0
        Me.colRecordNumber.MaxLength = 32767
        Me.colRecordNumber.ReadOnly = True
        Me.colRecordNumber.txt = ""
        Me.colRecordNumber.Width = 42
        '
        'colCode
        '
        Me.colCode.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.num
        Me.colCode.DefaultValue = ""
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "كد كالا"
        Me.colCode.MappingName = "CodeKala"
        Me.colCode.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colCode.MaxFixLength = 0
        Me.colCode.MaxFloatLength = 0
        Me.colCode.MaxLength = 32767
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.txt = ""
        Me.colCode.Width = 104
        '
        'colCodeName
        '
        Me.colCodeName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colCodeName.DefaultValue = ""
        Me.colCodeName.Format = ""
        Me.colCodeName.FormatInfo = Nothing
        Me.colCodeName.HeaderText = "نام کالا"
        Me.colCodeName.MappingName = "NameKala"
        Me.colCodeName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colCodeName.MaxFixLength = 0
        Me.colCodeName.MaxFloatLength = 0
        Me.colCodeName.MaxLength = 32767
        Me.colCodeName.NullText = ""
        Me.colCodeName.ReadOnly = True
        Me.colCodeName.txt = ""
        Me.colCodeName.Width = 233
        '
        'colVahed
        '
        Me.colVahed.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colVahed.DefaultValue = ""
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "Vahed"
        Me.colVahed.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colVahed.MaxFixLength = 0
        Me.colVahed.MaxFloatLength = 0
        Me.colVahed.MaxLength = 32767
        Me.colVahed.NullText = ""
        Me.colVahed.ReadOnly = True
        Me.colVahed.txt = ""
        Me.colVahed.Width = 108
        '
        'colNumEnd
        '
        Me.colNumEnd.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colNumEnd.DefaultValue = "0"
        Me.colNumEnd.Format = ""
        Me.colNumEnd.FormatInfo = Nothing
        Me.colNumEnd.HeaderText = "شمارش نهایی"
        Me.colNumEnd.MappingName = "EndNum"
        Me.colNumEnd.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.colNumEnd.MaxFixLength = 0
        Me.colNumEnd.MaxFloatLength = 0
        Me.colNumEnd.MaxLength = 10
        Me.colNumEnd.NullText = "0"
        Me.colNumEnd.txt = ""
        Me.colNumEnd.Width = 304
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl2.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRecordNumber, Me.colCode, Me.colCodeName, Me.colNumKoli, Me.colT2Baste, Me.colVahed, Me.colNumEnd})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl2.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colNumKoli
        '
        Me.colNumKoli.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colNumKoli.DefaultValue = ""
        Me.colNumKoli.Format = ""
        Me.colNumKoli.FormatInfo = Nothing
        Me.colNumKoli.HeaderText = "تعداد کلی"
        Me.colNumKoli.MappingName = "NumKoli"
        Me.colNumKoli.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colNumKoli.MaxFixLength = 0
        Me.colNumKoli.MaxFloatLength = 0
        Me.colNumKoli.MaxLength = 32767
        Me.colNumKoli.NullText = ""
        Me.colNumKoli.ReadOnly = True
        Me.colNumKoli.txt = ""
        Me.colNumKoli.Width = 90
        '
        'colT2Baste
        '
        Me.colT2Baste.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colT2Baste.DefaultValue = ""
        Me.colT2Baste.Format = ""
        Me.colT2Baste.FormatInfo = Nothing
        Me.colT2Baste.HeaderText = "تعداد در بسته"
        Me.colT2Baste.MappingName = "T2Baste"
        Me.colT2Baste.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colT2Baste.MaxFixLength = 0
        Me.colT2Baste.MaxFloatLength = 0
        Me.colT2Baste.MaxLength = 32767
        Me.colT2Baste.NullText = ""
        Me.colT2Baste.ReadOnly = True
        Me.colT2Baste.txt = ""
        Me.colT2Baste.Width = 80
        '
        'DataGridTableStyleControl3
        '
        Me.DataGridTableStyleControl3.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl3.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl3.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl3.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colKala, Me.colKalaName, Me.colForoshM, Me.colForoshH})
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
        Me.colRadif.Width = 50
        '
        'colKala
        '
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "K_Code"
        Me.colKala.NullText = ""
        Me.colKala.Width = 60
        '
        'colKalaName
        '
        Me.colKalaName.Format = ""
        Me.colKalaName.FormatInfo = Nothing
        Me.colKalaName.HeaderText = "نام کالا"
        Me.colKalaName.MappingName = "K_Name"
        Me.colKalaName.NullText = ""
        Me.colKalaName.Width = 200
        '
        'colForoshM
        '
        Me.colForoshM.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colForoshM.DefaultValue = "0"
        Me.colForoshM.Format = "###,###.###"
        Me.colForoshM.FormatInfo = Nothing
        Me.colForoshM.HeaderText = " قیمت فروش"
        Me.colForoshM.MappingName = "K_ForoshM"
        Me.colForoshM.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.colForoshM.MaxFixLength = 0
        Me.colForoshM.MaxFloatLength = 0
        Me.colForoshM.MaxLength = 32767
        Me.colForoshM.NullText = ""
        Me.colForoshM.txt = ""
        Me.colForoshM.Width = 85
        '
        'colForoshH
        '
        Me.colForoshH.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colForoshH.DefaultValue = "0"
        Me.colForoshH.Format = "###,###.###"
        Me.colForoshH.FormatInfo = Nothing
        Me.colForoshH.HeaderText = " قیمت همکار"
        Me.colForoshH.MappingName = "K_ForoshH"
        Me.colForoshH.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.colForoshH.MaxFixLength = 0
        Me.colForoshH.MaxFloatLength = 0
        Me.colForoshH.MaxLength = 32767
        Me.colForoshH.NullText = ""
        Me.colForoshH.txt = ""
        Me.colForoshH.Width = 85
        '
        'DataGridTableStyleControl4
        '
        Me.DataGridTableStyleControl4.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl4.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl4.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl4.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colKala, Me.colKalaName, Me.colFani, Me.colForoshM, Me.colForoshH, Me.colEndMoj, Me.colEnd, Me.colAdress})
        Me.DataGridTableStyleControl4.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl4.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl4.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl4.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl4.RowHeaderWidth = 16
        Me.DataGridTableStyleControl4.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colFani
        '
        Me.colFani.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colFani.DefaultValue = ""
        Me.colFani.Format = ""
        Me.colFani.FormatInfo = Nothing
        Me.colFani.HeaderText = "شماره فنی"
        Me.colFani.MappingName = "K_Fani"
        Me.colFani.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colFani.MaxFixLength = 0
        Me.colFani.MaxFloatLength = 0
        Me.colFani.MaxLength = 32767
        Me.colFani.NullText = ""
        Me.colFani.txt = ""
        Me.colFani.Width = 60
        '
        'colEndMoj
        '
        Me.colEndMoj.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colEndMoj.DefaultValue = "0"
        Me.colEndMoj.Format = ""
        Me.colEndMoj.FormatInfo = Nothing
        Me.colEndMoj.HeaderText = "موجودی"
        Me.colEndMoj.MappingName = "KM_EndMoj"
        Me.colEndMoj.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.colEndMoj.MaxFixLength = 0
        Me.colEndMoj.MaxFloatLength = 0
        Me.colEndMoj.MaxLength = 32767
        Me.colEndMoj.NullText = "0"
        Me.colEndMoj.txt = "0"
        Me.colEndMoj.Width = 60
        '
        'colEnd
        '
        Me.colEnd.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colEnd.DefaultValue = "0"
        Me.colEnd.Format = "###,###.###"
        Me.colEnd.FormatInfo = Nothing
        Me.colEnd.HeaderText = "قیمت"
        Me.colEnd.MappingName = "KM_EndArzesh"
        Me.colEnd.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.colEnd.MaxFixLength = 0
        Me.colEnd.MaxFloatLength = 0
        Me.colEnd.MaxLength = 32767
        Me.colEnd.NullText = "0"
        Me.colEnd.txt = ""
        Me.colEnd.Width = 60
        '
        'colAdress
        '
        Me.colAdress.Format = ""
        Me.colAdress.FormatInfo = Nothing
        Me.colAdress.HeaderText = "آدرس در انبار"
        Me.colAdress.MappingName = "KM_Radif"
        Me.colAdress.NullText = ""
        Me.colAdress.Width = 75
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 485)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(843, 22)
        Me.StatusBar.TabIndex = 7
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 376
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.MinWidth = 150
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 150
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel3.MinWidth = 150
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 150
        '
        'stbFlag
        '
        Me.stbFlag.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stbFlag.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.stbFlag.MinWidth = 150
        Me.stbFlag.Name = "stbFlag"
        Me.stbFlag.Width = 150
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(631, 454)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnCancel.Size = New System.Drawing.Size(98, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(734, 454)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnOK.Size = New System.Drawing.Size(98, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Raised01
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "ثبت انبار گرداني"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoMask
        Me.DataGridTextBoxColumnControl7.MaxFixLength = 0
        Me.DataGridTextBoxColumnControl7.MaxFloatLength = 0
        Me.DataGridTextBoxColumnControl7.MaxLength = 32767
        Me.DataGridTextBoxColumnControl7.txt = ""
        Me.DataGridTextBoxColumnControl7.Width = 75
        '
        'pnlMojodi
        '
        Me.pnlMojodi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMojodi.Controls.Add(Me.txtMAvg)
        Me.pnlMojodi.Controls.Add(Me.txtNAvg)
        Me.pnlMojodi.Controls.Add(Me.Label2)
        Me.pnlMojodi.Controls.Add(Me.Label4)
        Me.pnlMojodi.Controls.Add(Me.btnSearch)
        Me.pnlMojodi.Controls.Add(Me.chkInText)
        Me.pnlMojodi.Controls.Add(Me.Label1)
        Me.pnlMojodi.Controls.Add(Me.cmbSearch)
        Me.pnlMojodi.Controls.Add(Me.txtSearch)
        Me.pnlMojodi.Location = New System.Drawing.Point(6, 382)
        Me.pnlMojodi.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlMojodi.Name = "pnlMojodi"
        Me.pnlMojodi.Size = New System.Drawing.Size(829, 63)
        Me.pnlMojodi.TabIndex = 3
        Me.pnlMojodi.Visible = False
        '
        'txtMAvg
        '
        Me.txtMAvg.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtMAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMAvg.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtMAvg.ForeColor = System.Drawing.Color.SaddleBrown
        Me.txtMAvg.Location = New System.Drawing.Point(3, 6)
        Me.txtMAvg.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMAvg.MaxFixLength = 0
        Me.txtMAvg.MaxFloatLength = 0
        Me.txtMAvg.MaxValue = Nothing
        Me.txtMAvg.MinValue = Nothing
        Me.txtMAvg.MoveWithEnter = False
        Me.txtMAvg.Name = "txtMAvg"
        Me.txtMAvg.Size = New System.Drawing.Size(166, 21)
        Me.txtMAvg.TabIndex = 82
        Me.txtMAvg.TabStop = False
        Me.txtMAvg.Text = "0"
        '
        'txtNAvg
        '
        Me.txtNAvg.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtNAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNAvg.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtNAvg.ForeColor = System.Drawing.Color.SaddleBrown
        Me.txtNAvg.Location = New System.Drawing.Point(244, 6)
        Me.txtNAvg.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNAvg.MaxFixLength = 0
        Me.txtNAvg.MaxFloatLength = 0
        Me.txtNAvg.MaxValue = Nothing
        Me.txtNAvg.MinValue = Nothing
        Me.txtNAvg.MoveWithEnter = False
        Me.txtNAvg.Name = "txtNAvg"
        Me.txtNAvg.Size = New System.Drawing.Size(104, 21)
        Me.txtNAvg.TabIndex = 81
        Me.txtNAvg.TabStop = False
        Me.txtNAvg.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(347, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "موجودی:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(172, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "قیمت:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSearch.Location = New System.Drawing.Point(418, 33)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.NoMask
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnSearch.Size = New System.Drawing.Size(91, 22)
        Me.btnSearch.TabIndex = 64
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.BackColor = System.Drawing.SystemColors.Control
        Me.chkInText.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkInText.ForeColor = System.Drawing.Color.Green
        Me.chkInText.Location = New System.Drawing.Point(300, 34)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(114, 18)
        Me.chkInText.TabIndex = 65
        Me.chkInText.Text = "جستجو داخل متن"
        Me.chkInText.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(759, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "جستجو:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FlatComboStyle = Component_Library.CustomComboBox.styles.FlatBlue
        Me.cmbSearch.FormattingEnabled = True
        Me.cmbSearch.Items.AddRange(New Object() {"نام کالا", "شماره فنی"})
        Me.cmbSearch.Location = New System.Drawing.Point(666, 33)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(90, 21)
        Me.cmbSearch.TabIndex = 0
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.txtSearch.Location = New System.Drawing.Point(514, 33)
        Me.txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSearch.MaxFixLength = 0
        Me.txtSearch.MaxFloatLength = 0
        Me.txtSearch.MaxValue = Nothing
        Me.txtSearch.MinValue = Nothing
        Me.txtSearch.MoveWithEnter = False
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(148, 21)
        Me.txtSearch.TabIndex = 1
        '
        'btnBrws
        '
        Me.btnBrws.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrws.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnBrws.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrws.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnBrws.Location = New System.Drawing.Point(142, 454)
        Me.btnBrws.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnBrws.Name = "btnBrws"
        Me.btnBrws.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnBrws.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnBrws.Size = New System.Drawing.Size(150, 25)
        Me.btnBrws.TabIndex = 6
        Me.btnBrws.Text = "نمایش اطلاعات"
        Me.btnBrws.UseVisualStyleBackColor = False
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnExcel.Location = New System.Drawing.Point(8, 454)
        Me.btnExcel.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnExcel.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnExcel.Size = New System.Drawing.Size(126, 25)
        Me.btnExcel.TabIndex = 8
        Me.btnExcel.Text = "خروجی اکسل"
        Me.btnExcel.UseVisualStyleBackColor = False
        Me.btnExcel.Visible = False
        '
        'strListAnbarGardani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(843, 507)
        Me.Controls.Add(Me.btnExcel)
        Me.Controls.Add(Me.pnlMojodi)
        Me.Controls.Add(Me.btnBrws)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdCbtAnbar)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Location = New System.Drawing.Point(426, 408)
        Me.Name = "strListAnbarGardani"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "ثبت انبار گرداني"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlGrp.ResumeLayout(False)
        Me.pnlGrp.PerformLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMojodi.ResumeLayout(False)
        Me.pnlMojodi.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridTableStyleControl3 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKala As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKalaName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colForoshM As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colForoshH As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents pnlMojodi As System.Windows.Forms.Panel
    Friend WithEvents txtSearch As Component_Library.MaskTextBox
    Friend WithEvents cmbSearch As Component_Library.CustomComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents chkInText As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridTableStyleControl4 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colEnd As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colEndMoj As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colFani As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents pnlGrp As System.Windows.Forms.Panel
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnBrws As Component_Library.MaskButton
    Friend WithEvents txtMAvg As Component_Library.MaskTextBox
    Friend WithEvents txtNAvg As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colAdress As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stbFlag As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grdCbtAnbar As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colRecordNumber As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents colCode As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colCodeName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colVahed As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colNumKoli As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colT2Baste As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colNumEnd As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents DataGridTextBoxColumnControl7 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As Component_Library.PopupComboBox
    Friend WithEvents txtAnbarName As System.Windows.Forms.Label
    Friend WithEvents rbEnd As System.Windows.Forms.RadioButton
    Friend WithEvents rbMoj As System.Windows.Forms.RadioButton
    Friend WithEvents btnExcel As Component_Library.MaskButton
End Class
