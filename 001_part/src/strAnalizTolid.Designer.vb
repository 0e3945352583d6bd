<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strAnalizTolid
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
        Me.tpMon = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMojodi = New System.Windows.Forms.Label
        Me.txtLastKharid = New System.Windows.Forms.Label
        Me.txtMojodi = New System.Windows.Forms.Label
        Me.lblLastKharid = New System.Windows.Forms.Label
        Me.grpKala = New System.Windows.Forms.GroupBox
        Me.txtForosh = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtVahed = New System.Windows.Forms.Label
        Me.txtTTolid = New Component_Library.MaskTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtKalaName = New System.Windows.Forms.Label
        Me.txtKala = New Component_Library.PopupComboBox
        Me.lblSum = New System.Windows.Forms.Label
        Me.grpHazine = New System.Windows.Forms.GroupBox
        Me.lblGhaymat = New System.Windows.Forms.Label
        Me.txtSarbar = New Component_Library.MaskTextBox
        Me.txtHTolid = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grdITM = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRecordNumber = New Component_Library.DataGridTextBoxColumnControl
        Me.colKala = New Component_Library.DataGridTextBoxColumnControl
        Me.colName = New Component_Library.DataGridTextBoxColumnControl
        Me.colVahed = New Component_Library.DataGridTextBoxColumnControl
        Me.colNum = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab = New Component_Library.DataGridTextBoxColumnControl
        Me.colSum = New Component_Library.DataGridTextBoxColumnControl
        Me.grdHdr = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.colKala1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKalaName1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl3 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl6 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl4 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colHTolid = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl5 = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpKol = New Component_Library.RTLTabPage
        Me.TabPage = New Component_Library.RTLTabControl
        Me.btnNew = New Component_Library.MaskButton
        Me.lblSpace = New System.Windows.Forms.Label
        Me.btnRowDel = New Component_Library.MaskButton
        Me.btnRowNew = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnSave = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.tpMon.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpKala.SuspendLayout()
        Me.grpHazine.SuspendLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKol.SuspendLayout()
        Me.TabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Raised01
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 74
        Me.lblTitle.Text = "آنالیز کالاهای تولیدی"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'tpMon
        '
        Me.tpMon.Controls.Add(Me.GroupBox1)
        Me.tpMon.Controls.Add(Me.grpKala)
        Me.tpMon.Controls.Add(Me.lblSum)
        Me.tpMon.Controls.Add(Me.grpHazine)
        Me.tpMon.Controls.Add(Me.Label2)
        Me.tpMon.Controls.Add(Me.grdITM)
        Me.tpMon.Location = New System.Drawing.Point(4, 22)
        Me.tpMon.Name = "tpMon"
        Me.tpMon.Size = New System.Drawing.Size(761, 396)
        Me.tpMon.TabIndex = 1
        Me.tpMon.Text = "آنالیز کالا"
        Me.tpMon.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblMojodi)
        Me.GroupBox1.Controls.Add(Me.txtLastKharid)
        Me.GroupBox1.Controls.Add(Me.txtMojodi)
        Me.GroupBox1.Controls.Add(Me.lblLastKharid)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(350, 334)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(397, 50)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "اطلاعات کالا"
        '
        'lblMojodi
        '
        Me.lblMojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMojodi.AutoSize = True
        Me.lblMojodi.ForeColor = System.Drawing.Color.Black
        Me.lblMojodi.Location = New System.Drawing.Point(324, 23)
        Me.lblMojodi.Name = "lblMojodi"
        Me.lblMojodi.Size = New System.Drawing.Size(49, 13)
        Me.lblMojodi.TabIndex = 75
        Me.lblMojodi.Text = "موجودي:"
        '
        'txtLastKharid
        '
        Me.txtLastKharid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLastKharid.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtLastKharid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLastKharid.ForeColor = System.Drawing.Color.Black
        Me.txtLastKharid.Location = New System.Drawing.Point(8, 21)
        Me.txtLastKharid.Name = "txtLastKharid"
        Me.txtLastKharid.Size = New System.Drawing.Size(107, 20)
        Me.txtLastKharid.TabIndex = 73
        Me.txtLastKharid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMojodi
        '
        Me.txtMojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojodi.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMojodi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMojodi.ForeColor = System.Drawing.Color.Black
        Me.txtMojodi.Location = New System.Drawing.Point(233, 21)
        Me.txtMojodi.Name = "txtMojodi"
        Me.txtMojodi.Size = New System.Drawing.Size(89, 21)
        Me.txtMojodi.TabIndex = 74
        Me.txtMojodi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastKharid
        '
        Me.lblLastKharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastKharid.AutoSize = True
        Me.lblLastKharid.ForeColor = System.Drawing.Color.Black
        Me.lblLastKharid.Location = New System.Drawing.Point(119, 23)
        Me.lblLastKharid.Name = "lblLastKharid"
        Me.lblLastKharid.Size = New System.Drawing.Size(90, 13)
        Me.lblLastKharid.TabIndex = 76
        Me.lblLastKharid.Text = "قيمت آخرين خريد:"
        Me.lblLastKharid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpKala
        '
        Me.grpKala.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKala.Controls.Add(Me.txtForosh)
        Me.grpKala.Controls.Add(Me.Label3)
        Me.grpKala.Controls.Add(Me.txtVahed)
        Me.grpKala.Controls.Add(Me.txtTTolid)
        Me.grpKala.Controls.Add(Me.Label9)
        Me.grpKala.Controls.Add(Me.Label16)
        Me.grpKala.Controls.Add(Me.txtKalaName)
        Me.grpKala.Controls.Add(Me.txtKala)
        Me.grpKala.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpKala.Location = New System.Drawing.Point(8, 3)
        Me.grpKala.Name = "grpKala"
        Me.grpKala.Size = New System.Drawing.Size(742, 81)
        Me.grpKala.TabIndex = 0
        Me.grpKala.TabStop = False
        Me.grpKala.Text = "جمع سند"
        '
        'txtForosh
        '
        Me.txtForosh.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtForosh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtForosh.ForeColor = System.Drawing.Color.Black
        Me.txtForosh.Location = New System.Drawing.Point(6, 53)
        Me.txtForosh.Name = "txtForosh"
        Me.txtForosh.Size = New System.Drawing.Size(121, 20)
        Me.txtForosh.TabIndex = 77
        Me.txtForosh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(137, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "قیمت فروش : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVahed
        '
        Me.txtVahed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVahed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVahed.Enabled = False
        Me.txtVahed.Location = New System.Drawing.Point(7, 22)
        Me.txtVahed.Name = "txtVahed"
        Me.txtVahed.Size = New System.Drawing.Size(122, 21)
        Me.txtVahed.TabIndex = 66
        '
        'txtTTolid
        '
        Me.txtTTolid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTTolid.FlatComboStyle = Component_Library.MaskTextBox.styles.VS2005
        Me.txtTTolid.Location = New System.Drawing.Point(131, 22)
        Me.txtTTolid.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtTTolid.MaxFixLength = 0
        Me.txtTTolid.MaxFloatLength = 0
        Me.txtTTolid.MaxLength = 6
        Me.txtTTolid.MaxValue = Nothing
        Me.txtTTolid.MinValue = Nothing
        Me.txtTTolid.MoveWithEnter = False
        Me.txtTTolid.Name = "txtTTolid"
        Me.txtTTolid.Size = New System.Drawing.Size(77, 21)
        Me.txtTTolid.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(656, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "کد کالا تولیدی : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(211, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 13)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "جهت مقدار تولید:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKalaName
        '
        Me.txtKalaName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName.Enabled = False
        Me.txtKalaName.Location = New System.Drawing.Point(311, 22)
        Me.txtKalaName.Name = "txtKalaName"
        Me.txtKalaName.Size = New System.Drawing.Size(262, 21)
        Me.txtKalaName.TabIndex = 65
        '
        'txtKala
        '
        Me.txtKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala.FlatComboStyle = Component_Library.PopupComboBox.styles.VS2005
        Me.txtKala.Location = New System.Drawing.Point(575, 22)
        Me.txtKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtKala.MaxLength = 6
        Me.txtKala.MoveWithEnter = True
        Me.txtKala.Name = "txtKala"
        Me.txtKala.ReadOnly = False
        Me.txtKala.Size = New System.Drawing.Size(79, 23)
        Me.txtKala.TabIndex = 0
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSum.Location = New System.Drawing.Point(9, 257)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(128, 25)
        Me.lblSum.TabIndex = 36
        Me.lblSum.Text = "0"
        Me.lblSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpHazine
        '
        Me.grpHazine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpHazine.Controls.Add(Me.lblGhaymat)
        Me.grpHazine.Controls.Add(Me.txtSarbar)
        Me.grpHazine.Controls.Add(Me.txtHTolid)
        Me.grpHazine.Controls.Add(Me.Label7)
        Me.grpHazine.Controls.Add(Me.Label6)
        Me.grpHazine.Controls.Add(Me.Label5)
        Me.grpHazine.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpHazine.Location = New System.Drawing.Point(8, 281)
        Me.grpHazine.Name = "grpHazine"
        Me.grpHazine.Size = New System.Drawing.Size(336, 103)
        Me.grpHazine.TabIndex = 72
        Me.grpHazine.TabStop = False
        Me.grpHazine.Text = "جمع سند (F6)"
        '
        'lblGhaymat
        '
        Me.lblGhaymat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGhaymat.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblGhaymat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGhaymat.ForeColor = System.Drawing.Color.Black
        Me.lblGhaymat.Location = New System.Drawing.Point(7, 73)
        Me.lblGhaymat.Name = "lblGhaymat"
        Me.lblGhaymat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGhaymat.Size = New System.Drawing.Size(188, 22)
        Me.lblGhaymat.TabIndex = 77
        Me.lblGhaymat.Text = "0"
        Me.lblGhaymat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSarbar
        '
        Me.txtSarbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSarbar.FlatComboStyle = Component_Library.MaskTextBox.styles.VS2005
        Me.txtSarbar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSarbar.Location = New System.Drawing.Point(7, 44)
        Me.txtSarbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtSarbar.MaxFixLength = 0
        Me.txtSarbar.MaxFloatLength = 0
        Me.txtSarbar.MaxLength = 15
        Me.txtSarbar.MaxValue = Nothing
        Me.txtSarbar.MinValue = Nothing
        Me.txtSarbar.MoveWithEnter = False
        Me.txtSarbar.Name = "txtSarbar"
        Me.txtSarbar.Size = New System.Drawing.Size(188, 21)
        Me.txtSarbar.TabIndex = 1
        Me.txtSarbar.Text = "0"
        '
        'txtHTolid
        '
        Me.txtHTolid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHTolid.FlatComboStyle = Component_Library.MaskTextBox.styles.VS2005
        Me.txtHTolid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtHTolid.Location = New System.Drawing.Point(7, 17)
        Me.txtHTolid.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtHTolid.MaxFixLength = 0
        Me.txtHTolid.MaxFloatLength = 0
        Me.txtHTolid.MaxLength = 15
        Me.txtHTolid.MaxValue = Nothing
        Me.txtHTolid.MinValue = Nothing
        Me.txtHTolid.MoveWithEnter = False
        Me.txtHTolid.Name = "txtHTolid"
        Me.txtHTolid.Size = New System.Drawing.Size(188, 21)
        Me.txtHTolid.TabIndex = 0
        Me.txtHTolid.Text = "0"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(198, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "هزینه سربار:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(198, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "هزینه مستقیم تولید:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(198, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "قیمت تمام شده:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(140, 261)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "جمع کل مواد اولیه:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdITM
        '
        Me.grdITM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdITM.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdITM.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdITM.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdITM.CaptionText = "ردیف های کالا (F2)"
        Me.grdITM.ColumnResize = -1
        Me.grdITM.DataMember = ""
        Me.grdITM.FlatMode = True
        Me.grdITM.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdITM.Location = New System.Drawing.Point(8, 90)
        Me.grdITM.MoveWithEnter = False
        Me.grdITM.Name = "grdITM"
        Me.grdITM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdITM.RowHeaderWidth = 16
        Me.grdITM.SchemeColor = Component_Library.DataGridControl.Scheme.SummerLight
        Me.grdITM.SetColumnSize = 0
        Me.grdITM.Size = New System.Drawing.Size(743, 164)
        Me.grdITM.TabIndex = 1
        Me.grdITM.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdITM.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdITM
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRecordNumber, Me.colKala, Me.colName, Me.colVahed, Me.colNum, Me.colMab, Me.colSum})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.VS2005
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRecordNumber
        '
        Me.colRecordNumber.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colRecordNumber.DefaultValue = ""
        Me.colRecordNumber.Format = ""
        Me.colRecordNumber.FormatInfo = Nothing
        Me.colRecordNumber.HeaderText = "رديف"
        Me.colRecordNumber.MappingName = "RecordNumber"
        Me.colRecordNumber.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Txt
        Me.colRecordNumber.MaxFixLength = 0
        Me.colRecordNumber.MaxFloatLength = 0
        Me.colRecordNumber.MaxLength = 32767
        Me.colRecordNumber.ReadOnly = True
        Me.colRecordNumber.txt = ""
        Me.colRecordNumber.Width = 40
        '
        'colKala
        '
        Me.colKala.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colKala.DefaultValue = ""
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "FK_Kala"
        Me.colKala.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colKala.MaxFixLength = 0
        Me.colKala.MaxFloatLength = 0
        Me.colKala.MaxLength = 6
        Me.colKala.NullText = ""
        Me.colKala.txt = ""
        Me.colKala.Width = 70
        '
        'colName
        '
        Me.colName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colName.DefaultValue = ""
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "FK_Name"
        Me.colName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Txt
        Me.colName.MaxFixLength = 0
        Me.colName.MaxFloatLength = 0
        Me.colName.MaxLength = 30
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.txt = ""
        Me.colName.Width = 200
        '
        'colVahed
        '
        Me.colVahed.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colVahed.DefaultValue = ""
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "FK_Vahed"
        Me.colVahed.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Txt
        Me.colVahed.MaxFixLength = 0
        Me.colVahed.MaxFloatLength = 0
        Me.colVahed.MaxLength = 32767
        Me.colVahed.NullText = ""
        Me.colVahed.ReadOnly = True
        Me.colVahed.txt = ""
        Me.colVahed.Width = 47
        '
        'colNum
        '
        Me.colNum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colNum.DefaultValue = "0"
        Me.colNum.Format = ""
        Me.colNum.FormatInfo = Nothing
        Me.colNum.HeaderText = "مقدار مصرفی"
        Me.colNum.MappingName = "FK_Num"
        Me.colNum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float
        Me.colNum.MaxFixLength = 0
        Me.colNum.MaxFloatLength = 0
        Me.colNum.MaxLength = 10
        Me.colNum.NullText = "0"
        Me.colNum.txt = ""
        Me.colNum.Width = 95
        '
        'colMab
        '
        Me.colMab.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colMab.DefaultValue = "0"
        Me.colMab.Format = ""
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "في"
        Me.colMab.MappingName = "FK_Mab"
        Me.colMab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Real
        Me.colMab.MaxFixLength = 0
        Me.colMab.MaxFloatLength = 0
        Me.colMab.MaxLength = 15
        Me.colMab.NullText = "0"
        Me.colMab.txt = "0"
        Me.colMab.Width = 105
        '
        'colSum
        '
        Me.colSum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Txt
        Me.colSum.DefaultValue = "0"
        Me.colSum.Format = ""
        Me.colSum.FormatInfo = Nothing
        Me.colSum.HeaderText = "جمع کل"
        Me.colSum.MappingName = "FK_Sum"
        Me.colSum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Real
        Me.colSum.MaxFixLength = 0
        Me.colSum.MaxFloatLength = 0
        Me.colSum.MaxLength = 32767
        Me.colSum.NullText = "0"
        Me.colSum.ReadOnly = True
        Me.colSum.txt = ""
        Me.colSum.Width = 149
        '
        'grdHdr
        '
        Me.grdHdr.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdHdr.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdHdr.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdHdr.CaptionText = "کالاهای آنالیز شده"
        Me.grdHdr.ColumnResize = -1
        Me.grdHdr.DataMember = ""
        Me.grdHdr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdHdr.FlatMode = True
        Me.grdHdr.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdHdr.Location = New System.Drawing.Point(0, 0)
        Me.grdHdr.MoveWithEnter = False
        Me.grdHdr.Name = "grdHdr"
        Me.grdHdr.ReadOnly = True
        Me.grdHdr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdHdr.RowHeaderWidth = 16
        Me.grdHdr.SchemeColor = Component_Library.DataGridControl.Scheme.SummerLight
        Me.grdHdr.SetColumnSize = 0
        Me.grdHdr.Size = New System.Drawing.Size(761, 396)
        Me.grdHdr.TabIndex = 0
        Me.grdHdr.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        Me.grdHdr.Tip = False
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl2.DataGrid = Me.grdHdr
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colKala1, Me.colKalaName1, Me.DataGridRowSelectedColumnControl3, Me.DataGridRowSelectedColumnControl6, Me.DataGridRowSelectedColumnControl4, Me.colHTolid, Me.DataGridRowSelectedColumnControl2, Me.DataGridRowSelectedColumnControl5})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl2.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl2.ReadOnly = True
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.VS2005
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colKala1
        '
        Me.colKala1.Format = ""
        Me.colKala1.FormatInfo = Nothing
        Me.colKala1.HeaderText = "کد کالا"
        Me.colKala1.MappingName = "K_Code"
        Me.colKala1.Width = 60
        '
        'colKalaName1
        '
        Me.colKalaName1.Format = ""
        Me.colKalaName1.FormatInfo = Nothing
        Me.colKalaName1.HeaderText = "نام کالا"
        Me.colKalaName1.MappingName = "K_Name"
        Me.colKalaName1.NullText = ""
        Me.colKalaName1.Width = 170
        '
        'DataGridRowSelectedColumnControl3
        '
        Me.DataGridRowSelectedColumnControl3.Format = ""
        Me.DataGridRowSelectedColumnControl3.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl3.HeaderText = "واحد"
        Me.DataGridRowSelectedColumnControl3.MappingName = "K_Vahed"
        Me.DataGridRowSelectedColumnControl3.NullText = ""
        Me.DataGridRowSelectedColumnControl3.Width = 50
        '
        'DataGridRowSelectedColumnControl6
        '
        Me.DataGridRowSelectedColumnControl6.Format = ""
        Me.DataGridRowSelectedColumnControl6.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl6.HeaderText = "مقدار تولید"
        Me.DataGridRowSelectedColumnControl6.MappingName = "K_Tolid"
        Me.DataGridRowSelectedColumnControl6.NullText = ""
        Me.DataGridRowSelectedColumnControl6.Width = 85
        '
        'DataGridRowSelectedColumnControl4
        '
        Me.DataGridRowSelectedColumnControl4.Format = "###,###"
        Me.DataGridRowSelectedColumnControl4.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl4.HeaderText = "مواد اولیه"
        Me.DataGridRowSelectedColumnControl4.MappingName = "SumAvale"
        Me.DataGridRowSelectedColumnControl4.NullText = ""
        Me.DataGridRowSelectedColumnControl4.Width = 75
        '
        'colHTolid
        '
        Me.colHTolid.Format = "###,###.###"
        Me.colHTolid.FormatInfo = Nothing
        Me.colHTolid.HeaderText = "هزینه مستقیم تولید"
        Me.colHTolid.MappingName = "K_HTolid"
        Me.colHTolid.NullText = ""
        Me.colHTolid.Width = 84
        '
        'DataGridRowSelectedColumnControl2
        '
        Me.DataGridRowSelectedColumnControl2.Format = "###,###.###"
        Me.DataGridRowSelectedColumnControl2.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl2.HeaderText = "هزینه سربار"
        Me.DataGridRowSelectedColumnControl2.MappingName = "K_Sarbar"
        Me.DataGridRowSelectedColumnControl2.NullText = ""
        Me.DataGridRowSelectedColumnControl2.Width = 95
        '
        'DataGridRowSelectedColumnControl5
        '
        Me.DataGridRowSelectedColumnControl5.Format = "###,###.###"
        Me.DataGridRowSelectedColumnControl5.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl5.HeaderText = "قیمت تمام شده"
        Me.DataGridRowSelectedColumnControl5.MappingName = "K_Ghaymat"
        Me.DataGridRowSelectedColumnControl5.NullText = ""
        Me.DataGridRowSelectedColumnControl5.Width = 105
        '
        'tpKol
        '
        Me.tpKol.Controls.Add(Me.grdHdr)
        Me.tpKol.Location = New System.Drawing.Point(4, 22)
        Me.tpKol.Mirrored = False
        Me.tpKol.Name = "tpKol"
        Me.tpKol.Size = New System.Drawing.Size(761, 396)
        Me.tpKol.TabIndex = 2
        Me.tpKol.Text = "لیست کالا"
        '
        'TabPage
        '
        Me.TabPage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPage.Controls.Add(Me.tpKol)
        Me.TabPage.Controls.Add(Me.tpMon)
        Me.TabPage.Location = New System.Drawing.Point(14, 48)
        Me.TabPage.Mirrored = False
        Me.TabPage.Name = "TabPage"
        Me.TabPage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage.SelectedIndex = 0
        Me.TabPage.Size = New System.Drawing.Size(769, 422)
        Me.TabPage.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabPage.TabIndex = 0
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(657, 478)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnNew.Size = New System.Drawing.Size(122, 25)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "جدید : Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'lblSpace
        '
        Me.lblSpace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSpace.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpace.Location = New System.Drawing.Point(510, 478)
        Me.lblSpace.Name = "lblSpace"
        Me.lblSpace.Size = New System.Drawing.Size(2, 28)
        Me.lblSpace.TabIndex = 82
        '
        'btnRowDel
        '
        Me.btnRowDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowDel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowDel.Location = New System.Drawing.Point(521, 478)
        Me.btnRowDel.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowDel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnRowDel.Size = New System.Drawing.Size(131, 25)
        Me.btnRowDel.TabIndex = 2
        Me.btnRowDel.Text = "حذف رديف"
        Me.btnRowDel.UseVisualStyleBackColor = False
        '
        'btnRowNew
        '
        Me.btnRowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowNew.Location = New System.Drawing.Point(656, 478)
        Me.btnRowNew.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnRowNew.Name = "btnRowNew"
        Me.btnRowNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowNew.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnRowNew.Size = New System.Drawing.Size(122, 25)
        Me.btnRowNew.TabIndex = 1
        Me.btnRowNew.Text = "رديف جديد"
        Me.btnRowNew.UseVisualStyleBackColor = False
        Me.btnRowNew.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(377, 478)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnDelete.Size = New System.Drawing.Size(122, 25)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(521, 478)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnEdit.Size = New System.Drawing.Size(131, 25)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "ویرایش: Ctrl+Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSave.Location = New System.Drawing.Point(377, 478)
        Me.btnSave.MaskType = Component_Library.MaskButton.Type.Save
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnSave.Size = New System.Drawing.Size(122, 25)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "تایید"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(248, 478)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(124, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'strAnalizTolid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(797, 517)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.lblSpace)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TabPage)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnRowNew)
        Me.Controls.Add(Me.btnRowDel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.MinimizeBox = False
        Me.Name = "strAnalizTolid"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "آنالیز کالاهای تولیدی"
        Me.tpMon.ResumeLayout(False)
        Me.tpMon.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKala.ResumeLayout(False)
        Me.grpKala.PerformLayout()
        Me.grpHazine.ResumeLayout(False)
        Me.grpHazine.PerformLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKol.ResumeLayout(False)
        Me.TabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents tpMon As System.Windows.Forms.TabPage
    Friend WithEvents tpKol As Component_Library.RTLTabPage
    Friend WithEvents grdHdr As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents TabPage As Component_Library.RTLTabControl
    Friend WithEvents grdITM As Component_Library.DataGridControl
    Friend WithEvents txtVahed As System.Windows.Forms.Label
    Friend WithEvents txtKala As Component_Library.PopupComboBox
    Friend WithEvents txtKalaName As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents grpHazine As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTTolid As Component_Library.MaskTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents grpKala As System.Windows.Forms.GroupBox
    Friend WithEvents colRecordNumber As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colKala As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colNum As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colSum As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colVahed As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colKala1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKalaName1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl3 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colHTolid As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl5 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents lblGhaymat As System.Windows.Forms.Label
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents lblSpace As System.Windows.Forms.Label
    Friend WithEvents btnRowDel As Component_Library.MaskButton
    Friend WithEvents btnRowNew As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnSave As Component_Library.MaskButton
    Friend WithEvents txtSarbar As Component_Library.MaskTextBox
    Friend WithEvents txtHTolid As Component_Library.MaskTextBox
    Friend WithEvents DataGridRowSelectedColumnControl6 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents DataGridRowSelectedColumnControl4 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMojodi As System.Windows.Forms.Label
    Friend WithEvents txtLastKharid As System.Windows.Forms.Label
    Friend WithEvents lblLastKharid As System.Windows.Forms.Label
    Friend WithEvents lblMojodi As System.Windows.Forms.Label
    Friend WithEvents txtForosh As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
