<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misKalaTsh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtKala = New System.Windows.Forms.Label
        Me.cmbKala = New Component_Library.PopupComboBox
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTshName = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbTsh = New Component_Library.PopupComboBox
        Me.grdCbtAnbar = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTsh = New Component_Library.DataGridRowSelectedColumnControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAnbar = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVahed = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMog = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAvg = New Component_Library.DataGridRowSelectedColumnControl
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel
        Me.lblTitle = New Component_Library.CustomLabel
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl
        Me.btnOK = New Component_Library.MaskButton
        Me.grpTitle.SuspendLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.Label3)
        Me.grpTitle.Controls.Add(Me.txtKala)
        Me.grpTitle.Controls.Add(Me.cmbKala)
        Me.grpTitle.Controls.Add(Me.cmbAnbar)
        Me.grpTitle.Controls.Add(Me.txtAnbar)
        Me.grpTitle.Controls.Add(Me.Label2)
        Me.grpTitle.Controls.Add(Me.txtTshName)
        Me.grpTitle.Controls.Add(Me.Label12)
        Me.grpTitle.Controls.Add(Me.cmbTsh)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 39)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(679, 82)
        Me.grpTitle.TabIndex = 1
        Me.grpTitle.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(267, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "كالا:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKala
        '
        Me.txtKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKala.Location = New System.Drawing.Point(15, 17)
        Me.txtKala.Name = "txtKala"
        Me.txtKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala.Size = New System.Drawing.Size(174, 20)
        Me.txtKala.TabIndex = 67
        '
        'cmbKala
        '
        Me.cmbKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbKala.Location = New System.Drawing.Point(191, 16)
        Me.cmbKala.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbKala.MaxLength = 32767
        Me.cmbKala.MoveWithEnter = False
        Me.cmbKala.Name = "cmbKala"
        Me.cmbKala.ReadOnly = False
        Me.cmbKala.Size = New System.Drawing.Size(74, 23)
        Me.cmbKala.TabIndex = 66
        Me.cmbKala.Tag = "0"
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAnbar.Location = New System.Drawing.Point(517, 17)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 6
        Me.cmbAnbar.MoveWithEnter = True
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(91, 23)
        Me.cmbAnbar.TabIndex = 0
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(321, 18)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(193, 21)
        Me.txtAnbar.TabIndex = 65
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(612, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "کد انبار:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTshName
        '
        Me.txtTshName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTshName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTshName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTshName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTshName.ForeColor = System.Drawing.Color.Black
        Me.txtTshName.Location = New System.Drawing.Point(321, 48)
        Me.txtTshName.Name = "txtTshName"
        Me.txtTshName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTshName.Size = New System.Drawing.Size(193, 21)
        Me.txtTshName.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(612, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = " کد تشابه:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbTsh
        '
        Me.cmbTsh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTsh.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbTsh.Location = New System.Drawing.Point(517, 46)
        Me.cmbTsh.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbTsh.MaxLength = 6
        Me.cmbTsh.MoveWithEnter = True
        Me.cmbTsh.Name = "cmbTsh"
        Me.cmbTsh.ReadOnly = False
        Me.cmbTsh.Size = New System.Drawing.Size(91, 23)
        Me.cmbTsh.TabIndex = 1
        '
        'grdCbtAnbar
        '
        Me.grdCbtAnbar.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdCbtAnbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.grdCbtAnbar.LinkColor = System.Drawing.Color.Teal
        Me.grdCbtAnbar.Location = New System.Drawing.Point(7, 127)
        Me.grdCbtAnbar.MoveWithEnter = True
        Me.grdCbtAnbar.Name = "grdCbtAnbar"
        Me.grdCbtAnbar.RowHeaderWidth = 16
        Me.grdCbtAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Object
        Me.grdCbtAnbar.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdCbtAnbar.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdCbtAnbar.SetColumnSize = 0
        Me.grdCbtAnbar.Size = New System.Drawing.Size(680, 200)
        Me.grdCbtAnbar.TabIndex = 2
        Me.grdCbtAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colTsh, Me.colCode, Me.colName, Me.colAnbar, Me.colVahed, Me.colMog, Me.colAvg})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Object
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.Width = 30
        '
        'colTsh
        '
        Me.colTsh.Format = ""
        Me.colTsh.FormatInfo = Nothing
        Me.colTsh.HeaderText = "نام تشابه"
        Me.colTsh.MappingName = "T_Name"
        Me.colTsh.NullText = ""
        Me.colTsh.Width = 75
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد کالا"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.Width = 35
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.Width = 75
        '
        'colAnbar
        '
        Me.colAnbar.Format = ""
        Me.colAnbar.FormatInfo = Nothing
        Me.colAnbar.HeaderText = "کد انبار"
        Me.colAnbar.MappingName = "Anbar"
        Me.colAnbar.NullText = ""
        Me.colAnbar.ReadOnly = True
        Me.colAnbar.Width = 65
        '
        'colVahed
        '
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "Vahed"
        Me.colVahed.NullText = ""
        Me.colVahed.ReadOnly = True
        Me.colVahed.Width = 90
        '
        'colMog
        '
        Me.colMog.Format = "###,###"
        Me.colMog.FormatInfo = Nothing
        Me.colMog.HeaderText = "موجودی"
        Me.colMog.MappingName = "Moj"
        Me.colMog.NullText = ""
        Me.colMog.ReadOnly = True
        Me.colMog.Width = 90
        '
        'colAvg
        '
        Me.colAvg.Format = "###,###"
        Me.colAvg.FormatInfo = Nothing
        Me.colAvg.HeaderText = "میانگین وزنی"
        Me.colAvg.MappingName = "Avg"
        Me.colAvg.NullText = ""
        Me.colAvg.ReadOnly = True
        Me.colAvg.Width = 75
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 365)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(695, 22)
        Me.StatusBar.TabIndex = 4
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 228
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
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shadow_RightBottom
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "گزارش موجودی تشابهات کالا"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.General
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.General
        Me.DataGridTextBoxColumnControl7.MaxFixLength = 0
        Me.DataGridTextBoxColumnControl7.MaxFloatLength = 0
        Me.DataGridTextBoxColumnControl7.MaxLength = 32767
        Me.DataGridTextBoxColumnControl7.txt = ""
        Me.DataGridTextBoxColumnControl7.Width = 75
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(465, 333)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Silver
        Me.btnOK.Size = New System.Drawing.Size(222, 26)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "  Ctrl-Enter : نمایش اطلاعات"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'misKalaTsh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(695, 387)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.grdCbtAnbar)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(426, 408)
        Me.Name = "misKalaTsh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "گزارش موجودی تشابهات کالا"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stbFlag As System.Windows.Forms.StatusBarPanel
    Friend WithEvents grdCbtAnbar As Component_Library.DataGridControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents DataGridTextBoxColumnControl7 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbTsh As Component_Library.PopupComboBox
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAnbar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colVahed As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMog As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAvg As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtTshName As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents colTsh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtKala As System.Windows.Forms.Label
    Friend WithEvents cmbKala As Component_Library.PopupComboBox
    Friend WithEvents btnOK As Component_Library.MaskButton
End Class
