<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strSabtSefaresh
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
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New Component_Library.CustomLabel
        Me.grdITM = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVahed = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKala = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKalaName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMojodi = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNum = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKind = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateR = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateE = New Component_Library.DataGridRowSelectedColumnControl
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbKharid = New System.Windows.Forms.RadioButton
        Me.rdbEstlam = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbKind3 = New System.Windows.Forms.RadioButton
        Me.rdbKind1 = New System.Windows.Forms.RadioButton
        Me.rdbKind2 = New System.Windows.Forms.RadioButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnSabt = New Component_Library.MaskButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtKalaName = New System.Windows.Forms.Label
        Me.txtKala = New Component_Library.PopupComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkDateE = New System.Windows.Forms.CheckBox
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTitle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Drop
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.ForwardDiagonal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 85
        Me.lblTitle.Text = "ثبت سفارشات"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'grdITM
        '
        Me.grdITM.AllowSorting = False
        Me.grdITM.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdITM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdITM.BackColor = System.Drawing.Color.OldLace
        Me.grdITM.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdITM.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdITM.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdITM.CaptionText = "اقلام کالا"
        Me.grdITM.ColumnResize = Component_Library.Resize.All
        Me.grdITM.DataMember = ""
        Me.grdITM.FlatMode = True
        Me.grdITM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdITM.GridLineColor = System.Drawing.Color.Tan
        Me.grdITM.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdITM.HeaderForeColor = System.Drawing.Color.White
        Me.grdITM.Location = New System.Drawing.Point(4, 158)
        Me.grdITM.MoveWithEnter = False
        Me.grdITM.Name = "grdITM"
        Me.grdITM.RowHeaderWidth = 16
        Me.grdITM.SchemeColor = Component_Library.DataGridControl.Scheme.Blue
        Me.grdITM.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdITM.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdITM.SetColumnSize = 0
        Me.grdITM.Size = New System.Drawing.Size(777, 184)
        Me.grdITM.TabIndex = 4
        Me.grdITM.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdITM.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdITM
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colDate, Me.colNo, Me.colVahed, Me.colKala, Me.colKalaName, Me.colMojodi, Me.colNum, Me.colKind, Me.colDateR, Me.colDateE})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "S1_Date"
        Me.colDate.Width = 90
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره"
        Me.colNo.MappingName = "S1_No"
        Me.colNo.Width = 40
        '
        'colVahed
        '
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد درخواست کننده"
        Me.colVahed.MappingName = "S1_Vahed"
        Me.colVahed.Width = 50
        '
        'colKala
        '
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "K_Code"
        Me.colKala.Width = 60
        '
        'colKalaName
        '
        Me.colKalaName.Format = ""
        Me.colKalaName.FormatInfo = Nothing
        Me.colKalaName.HeaderText = "نام کالا"
        Me.colKalaName.MappingName = "K_Name"
        Me.colKalaName.Width = 200
        '
        'colMojodi
        '
        Me.colMojodi.Format = ""
        Me.colMojodi.FormatInfo = Nothing
        Me.colMojodi.HeaderText = "موجودی"
        Me.colMojodi.MappingName = "Mojodi"
        Me.colMojodi.Width = 60
        '
        'colNum
        '
        Me.colNum.Format = ""
        Me.colNum.FormatInfo = Nothing
        Me.colNum.HeaderText = "مقدار سفارش"
        Me.colNum.MappingName = "S2_Num"
        Me.colNum.Width = 80
        '
        'colKind
        '
        Me.colKind.Format = ""
        Me.colKind.FormatInfo = Nothing
        Me.colKind.HeaderText = "نوع عملیات"
        Me.colKind.MappingName = "KindName"
        Me.colKind.Width = 85
        '
        'colDateR
        '
        Me.colDateR.Format = ""
        Me.colDateR.FormatInfo = Nothing
        Me.colDateR.HeaderText = "تاریخ رسید"
        Me.colDateR.MappingName = "S2_DateR"
        Me.colDateR.Width = 85
        '
        'colDateE
        '
        Me.colDateE.Format = ""
        Me.colDateE.FormatInfo = Nothing
        Me.colDateE.HeaderText = "تحویل"
        Me.colDateE.MappingName = "S2_DateE"
        Me.colDateE.Width = 90
        '
        'grpTitle
        '
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label1)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.Label7)
        Me.grpTitle.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpTitle.Location = New System.Drawing.Point(166, 41)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(189, 109)
        Me.grpTitle.TabIndex = 2
        Me.grpTitle.TabStop = False
        Me.grpTitle.Text = "محدوده تاریخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Encart
        Me.txtDateTo.Location = New System.Drawing.Point(18, 66)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateTo.Size = New System.Drawing.Size(102, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(125, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "تا تاریخ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Encart
        Me.txtDateFrom.Location = New System.Drawing.Point(18, 32)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateFrom.Size = New System.Drawing.Size(102, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(125, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "از تاريخ:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rdbKharid)
        Me.GroupBox1.Controls.Add(Me.rdbEstlam)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(499, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 49)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع درخواست:"
        '
        'rdbKharid
        '
        Me.rdbKharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKharid.AutoSize = True
        Me.rdbKharid.Checked = True
        Me.rdbKharid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKharid.Location = New System.Drawing.Point(164, 21)
        Me.rdbKharid.Name = "rdbKharid"
        Me.rdbKharid.Size = New System.Drawing.Size(94, 17)
        Me.rdbKharid.TabIndex = 0
        Me.rdbKharid.TabStop = True
        Me.rdbKharid.Text = "درخواست خرید"
        Me.rdbKharid.UseVisualStyleBackColor = True
        '
        'rdbEstlam
        '
        Me.rdbEstlam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbEstlam.AutoSize = True
        Me.rdbEstlam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbEstlam.Location = New System.Drawing.Point(46, 21)
        Me.rdbEstlam.Name = "rdbEstlam"
        Me.rdbEstlam.Size = New System.Drawing.Size(88, 17)
        Me.rdbEstlam.TabIndex = 1
        Me.rdbEstlam.Text = "استعلام خرید"
        Me.rdbEstlam.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbKind3)
        Me.GroupBox2.Controls.Add(Me.rdbKind1)
        Me.GroupBox2.Controls.Add(Me.rdbKind2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(4, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(156, 109)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "نوع:"
        '
        'rdbKind3
        '
        Me.rdbKind3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKind3.AutoSize = True
        Me.rdbKind3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKind3.Location = New System.Drawing.Point(50, 74)
        Me.rdbKind3.Name = "rdbKind3"
        Me.rdbKind3.Size = New System.Drawing.Size(73, 17)
        Me.rdbKind3.TabIndex = 2
        Me.rdbKind3.Text = "انجام شده"
        Me.rdbKind3.UseVisualStyleBackColor = True
        '
        'rdbKind1
        '
        Me.rdbKind1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKind1.AutoSize = True
        Me.rdbKind1.Checked = True
        Me.rdbKind1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKind1.Location = New System.Drawing.Point(46, 28)
        Me.rdbKind1.Name = "rdbKind1"
        Me.rdbKind1.Size = New System.Drawing.Size(77, 17)
        Me.rdbKind1.TabIndex = 0
        Me.rdbKind1.TabStop = True
        Me.rdbKind1.Text = "انجام نشده"
        Me.rdbKind1.UseVisualStyleBackColor = True
        '
        'rdbKind2
        '
        Me.rdbKind2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKind2.AutoSize = True
        Me.rdbKind2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKind2.Location = New System.Drawing.Point(41, 51)
        Me.rdbKind2.Name = "rdbKind2"
        Me.rdbKind2.Size = New System.Drawing.Size(82, 17)
        Me.rdbKind2.TabIndex = 1
        Me.rdbKind2.Text = "در حین انجام"
        Me.rdbKind2.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 389)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(786, 22)
        Me.StatusStrip1.TabIndex = 89
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnSabt
        '
        Me.btnSabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSabt.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSabt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSabt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSabt.Location = New System.Drawing.Point(656, 352)
        Me.btnSabt.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnSabt.Name = "btnSabt"
        Me.btnSabt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSabt.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnSabt.Size = New System.Drawing.Size(123, 25)
        Me.btnSabt.TabIndex = 88
        Me.btnSabt.Text = "ثبت سفارش"
        Me.btnSabt.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtKalaName)
        Me.GroupBox3.Controls.Add(Me.txtKala)
        Me.GroupBox3.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox3.Location = New System.Drawing.Point(361, 41)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 59)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "کالای خاص:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(364, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "کدکالا:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKalaName
        '
        Me.txtKalaName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName.Enabled = False
        Me.txtKalaName.Location = New System.Drawing.Point(11, 25)
        Me.txtKalaName.Name = "txtKalaName"
        Me.txtKalaName.Size = New System.Drawing.Size(261, 21)
        Me.txtKalaName.TabIndex = 68
        '
        'txtKala
        '
        Me.txtKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Encart
        Me.txtKala.Location = New System.Drawing.Point(275, 25)
        Me.txtKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtKala.MaxLength = 6
        Me.txtKala.MoveWithEnter = True
        Me.txtKala.Name = "txtKala"
        Me.txtKala.ReadOnly = False
        Me.txtKala.Size = New System.Drawing.Size(86, 23)
        Me.txtKala.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkDateE)
        Me.GroupBox4.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox4.Location = New System.Drawing.Point(361, 101)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(132, 49)
        Me.GroupBox4.TabIndex = 90
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "انقضاء:"
        '
        'chkDateE
        '
        Me.chkDateE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDateE.AutoSize = True
        Me.chkDateE.Checked = True
        Me.chkDateE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDateE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDateE.Location = New System.Drawing.Point(38, 21)
        Me.chkDateE.Name = "chkDateE"
        Me.chkDateE.Size = New System.Drawing.Size(72, 17)
        Me.chkDateE.TabIndex = 91
        Me.chkDateE.Text = "تمام موارد"
        Me.chkDateE.ThreeState = True
        Me.chkDateE.UseVisualStyleBackColor = True
        '
        'strSabtSefaresh
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(786, 411)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.grpTitle)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSabt)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grdITM)
        Me.Controls.Add(Me.GroupBox2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "strSabtSefaresh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت سفارشات"
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents grdITM As Component_Library.DataGridControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKharid As System.Windows.Forms.RadioButton
    Friend WithEvents rdbEstlam As System.Windows.Forms.RadioButton
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKind3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKind1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKind2 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colVahed As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKala As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKalaName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMojodi As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNum As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKind As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDateR As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnSabt As Component_Library.MaskButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKalaName As System.Windows.Forms.Label
    Friend WithEvents txtKala As Component_Library.PopupComboBox
    Friend WithEvents colDateE As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDateE As System.Windows.Forms.CheckBox
End Class
