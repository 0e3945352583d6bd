<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strTshKala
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
        Me.dvTsh = New System.Data.DataView
        Me.dvTshKala = New System.Data.DataView
        Me.grdKalaTsh = New Component_Library.DataGridControl
        Me.DGrdTshKala = New Component_Library.DataGridTableStyleControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFani = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVhd = New Component_Library.DataGridRowSelectedColumnControl
        Me.grdTsh = New Component_Library.DataGridControl
        Me.DGrdTsh = New Component_Library.DataGridTableStyleControl
        Me.DataGridRowSelectedColumnControl1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnDelTshK = New Component_Library.MaskButton
        Me.btnInsTshK = New Component_Library.MaskButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnDelTsh = New Component_Library.MaskButton
        Me.btnInsTsh = New Component_Library.MaskButton
        Me.btnUpdTsh = New Component_Library.MaskButton
        Me.lblTitle = New Component_Library.CustomLabel
        CType(Me.dvTsh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvTshKala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKalaTsh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTsh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdKalaTsh
        '
        Me.grdKalaTsh.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grdKalaTsh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdKalaTsh.BackColor = System.Drawing.Color.Honeydew
        Me.grdKalaTsh.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdKalaTsh.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdKalaTsh.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdKalaTsh.ColumnResize = -1
        Me.grdKalaTsh.DataMember = ""
        Me.grdKalaTsh.DataSource = Me.dvTshKala
        Me.grdKalaTsh.FlatMode = True
        Me.grdKalaTsh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grdKalaTsh.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdKalaTsh.HeaderBackColor = System.Drawing.Color.Green
        Me.grdKalaTsh.HeaderFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdKalaTsh.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdKalaTsh.LinkColor = System.Drawing.Color.Teal
        Me.grdKalaTsh.Location = New System.Drawing.Point(3, 3)
        Me.grdKalaTsh.MoveWithEnter = False
        Me.grdKalaTsh.Name = "grdKalaTsh"
        Me.grdKalaTsh.ReadOnly = True
        Me.grdKalaTsh.RowHeaderWidth = 16
        Me.grdKalaTsh.SchemeColor = Component_Library.DataGridControl.Scheme.Red
        Me.grdKalaTsh.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdKalaTsh.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdKalaTsh.SetColumnSize = 0
        Me.grdKalaTsh.Size = New System.Drawing.Size(381, 277)
        Me.grdKalaTsh.TabIndex = 1
        Me.grdKalaTsh.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTshKala})
        '
        'DGrdTshKala
        '
        Me.DGrdTshKala.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTshKala.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTshKala.DataGrid = Me.grdKalaTsh
        Me.DGrdTshKala.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTshKala.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colFani, Me.colVhd})
        Me.DGrdTshKala.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTshKala.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTshKala.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTshKala.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTshKala.RowHeaderWidth = 16
        Me.DGrdTshKala.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DGrdTshKala.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTshKala.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد کالا"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 64
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 94
        '
        'colFani
        '
        Me.colFani.Format = ""
        Me.colFani.FormatInfo = Nothing
        Me.colFani.HeaderText = "شماره فنی"
        Me.colFani.MappingName = "Fani"
        Me.colFani.NullText = ""
        Me.colFani.Width = 74
        '
        'colVhd
        '
        Me.colVhd.Format = ""
        Me.colVhd.FormatInfo = Nothing
        Me.colVhd.HeaderText = "واحد"
        Me.colVhd.MappingName = "Vahed"
        Me.colVhd.NullText = ""
        Me.colVhd.Width = 112
        '
        'grdTsh
        '
        Me.grdTsh.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grdTsh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTsh.BackColor = System.Drawing.Color.Honeydew
        Me.grdTsh.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdTsh.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdTsh.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdTsh.ColumnResize = -1
        Me.grdTsh.DataMember = ""
        Me.grdTsh.DataSource = Me.dvTsh
        Me.grdTsh.FlatMode = True
        Me.grdTsh.ForeColor = System.Drawing.Color.ForestGreen
        Me.grdTsh.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdTsh.HeaderBackColor = System.Drawing.Color.ForestGreen
        Me.grdTsh.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdTsh.LinkColor = System.Drawing.Color.Teal
        Me.grdTsh.Location = New System.Drawing.Point(390, 3)
        Me.grdTsh.MoveWithEnter = False
        Me.grdTsh.Name = "grdTsh"
        Me.grdTsh.ReadOnly = True
        Me.grdTsh.RowHeaderWidth = 16
        Me.grdTsh.SchemeColor = Component_Library.DataGridControl.Scheme.Red
        Me.grdTsh.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdTsh.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdTsh.SetColumnSize = 0
        Me.grdTsh.Size = New System.Drawing.Size(360, 277)
        Me.grdTsh.TabIndex = 0
        Me.grdTsh.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTsh})
        '
        'DGrdTsh
        '
        Me.DGrdTsh.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTsh.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTsh.DataGrid = Me.grdTsh
        Me.DGrdTsh.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTsh.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridRowSelectedColumnControl1, Me.DataGridRowSelectedColumnControl2})
        Me.DGrdTsh.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTsh.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTsh.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTsh.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTsh.MappingName = "GorohT"
        Me.DGrdTsh.RowHeaderWidth = 16
        Me.DGrdTsh.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
        Me.DGrdTsh.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTsh.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'DataGridRowSelectedColumnControl1
        '
        Me.DataGridRowSelectedColumnControl1.Format = ""
        Me.DataGridRowSelectedColumnControl1.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl1.HeaderText = "کد تشابه"
        Me.DataGridRowSelectedColumnControl1.MappingName = "T_Code"
        Me.DataGridRowSelectedColumnControl1.NullText = ""
        Me.DataGridRowSelectedColumnControl1.Width = 44
        '
        'DataGridRowSelectedColumnControl2
        '
        Me.DataGridRowSelectedColumnControl2.Format = ""
        Me.DataGridRowSelectedColumnControl2.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl2.HeaderText = "نام تشابه"
        Me.DataGridRowSelectedColumnControl2.MappingName = "T_Name"
        Me.DataGridRowSelectedColumnControl2.NullText = ""
        Me.DataGridRowSelectedColumnControl2.Width = 279
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "نام تشابه"
        Me.DataGridTextBoxColumn4.MappingName = "T_Name"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 498
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "کد تشابه"
        Me.DataGridTextBoxColumn3.MappingName = "T_Code"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 140
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.73418!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.26582!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.grdTsh, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.grdKalaTsh, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 37)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(753, 315)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnDelTshK)
        Me.Panel2.Controls.Add(Me.btnInsTshK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 286)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(381, 26)
        Me.Panel2.TabIndex = 3
        '
        'btnDelTshK
        '
        Me.btnDelTshK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelTshK.AutoSize = True
        Me.btnDelTshK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelTshK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelTshK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelTshK.Location = New System.Drawing.Point(124, 0)
        Me.btnDelTshK.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelTshK.Name = "btnDelTshK"
        Me.btnDelTshK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelTshK.SchemeColor = Component_Library.MaskButton.Scheme.Green3
        Me.btnDelTshK.Size = New System.Drawing.Size(129, 24)
        Me.btnDelTshK.TabIndex = 2
        Me.btnDelTshK.Text = "حذف: Alt_Delete"
        Me.btnDelTshK.UseVisualStyleBackColor = False
        '
        'btnInsTshK
        '
        Me.btnInsTshK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsTshK.AutoSize = True
        Me.btnInsTshK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnInsTshK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsTshK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnInsTshK.Location = New System.Drawing.Point(256, 0)
        Me.btnInsTshK.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnInsTshK.Name = "btnInsTshK"
        Me.btnInsTshK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnInsTshK.SchemeColor = Component_Library.MaskButton.Scheme.Green3
        Me.btnInsTshK.Size = New System.Drawing.Size(122, 24)
        Me.btnInsTshK.TabIndex = 0
        Me.btnInsTshK.Text = "اضافه: Alt_Insert"
        Me.btnInsTshK.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnDelTsh)
        Me.Panel1.Controls.Add(Me.btnInsTsh)
        Me.Panel1.Controls.Add(Me.btnUpdTsh)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(390, 286)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 26)
        Me.Panel1.TabIndex = 2
        '
        'btnDelTsh
        '
        Me.btnDelTsh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelTsh.AutoSize = True
        Me.btnDelTsh.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelTsh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelTsh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelTsh.Location = New System.Drawing.Point(-4, 0)
        Me.btnDelTsh.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelTsh.Name = "btnDelTsh"
        Me.btnDelTsh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelTsh.SchemeColor = Component_Library.MaskButton.Scheme.Green3
        Me.btnDelTsh.Size = New System.Drawing.Size(129, 24)
        Me.btnDelTsh.TabIndex = 2
        Me.btnDelTsh.Text = "حذف: Ctrl_Delete"
        Me.btnDelTsh.UseVisualStyleBackColor = False
        '
        'btnInsTsh
        '
        Me.btnInsTsh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsTsh.AutoSize = True
        Me.btnInsTsh.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnInsTsh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsTsh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnInsTsh.Location = New System.Drawing.Point(261, 0)
        Me.btnInsTsh.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnInsTsh.Name = "btnInsTsh"
        Me.btnInsTsh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnInsTsh.SchemeColor = Component_Library.MaskButton.Scheme.Green3
        Me.btnInsTsh.Size = New System.Drawing.Size(96, 24)
        Me.btnInsTsh.TabIndex = 0
        Me.btnInsTsh.Text = " جديد: Insert"
        Me.btnInsTsh.UseVisualStyleBackColor = False
        '
        'btnUpdTsh
        '
        Me.btnUpdTsh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdTsh.AutoSize = True
        Me.btnUpdTsh.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnUpdTsh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdTsh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnUpdTsh.Location = New System.Drawing.Point(128, 0)
        Me.btnUpdTsh.MaskType = Component_Library.MaskButton.Type.Update
        Me.btnUpdTsh.Name = "btnUpdTsh"
        Me.btnUpdTsh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnUpdTsh.SchemeColor = Component_Library.MaskButton.Scheme.Green3
        Me.btnUpdTsh.Size = New System.Drawing.Size(131, 24)
        Me.btnUpdTsh.TabIndex = 1
        Me.btnUpdTsh.Text = "ويرايش: Ctrl_Enter"
        Me.btnUpdTsh.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.None
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 74
        Me.lblTitle.Text = "معرفی تشابهات کالا"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'strTshKala
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(753, 352)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "strTshKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "معرفي تشابهات كالا"
        CType(Me.dvTsh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvTshKala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKalaTsh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTsh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdKalaTsh As Component_Library.DataGridControl
    Friend WithEvents DGrdTshKala As Component_Library.DataGridTableStyleControl
    Friend WithEvents colVhd As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colFani As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents grdTsh As Component_Library.DataGridControl
    Friend WithEvents DGrdTsh As Component_Library.DataGridTableStyleControl
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridRowSelectedColumnControl1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelTshK As Component_Library.MaskButton
    Friend WithEvents btnInsTshK As Component_Library.MaskButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDelTsh As Component_Library.MaskButton
    Friend WithEvents btnInsTsh As Component_Library.MaskButton
    Friend WithEvents btnUpdTsh As Component_Library.MaskButton
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents dvTshKala As System.Data.DataView
    Friend WithEvents dvTsh As System.Data.DataView
End Class
