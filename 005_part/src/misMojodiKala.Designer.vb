<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misMojodiKala
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents cmbKala As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMoj As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAvg As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colEnd As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDateEnd As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colForosh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colHamkar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtKalaName As System.Windows.Forms.Label
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents colMabKol As Component_Library.DataGridRowSelectedColumnControl

    'Required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpTitle = New System.Windows.Forms.GroupBox()
        Me.txtKalaName = New System.Windows.Forms.Label()
        Me.txtDateTo = New Component_Library.PopupComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbKala = New Component_Library.PopupComboBox()
        Me.grdCbtAnbar = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl()
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colForosh = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colHamkar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colMoj = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colAvg = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colEnd = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colDateEnd = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colMabKol = New Component_Library.DataGridRowSelectedColumnControl()
        Me.StatusBar = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel()
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel()
        Me.lblTitle = New Component_Library.CustomLabel()
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl()
        Me.btnOK = New Component_Library.MaskButton()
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
        Me.grpTitle.Controls.Add(Me.txtKalaName)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.Label12)
        Me.grpTitle.Controls.Add(Me.cmbKala)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 39)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(679, 62)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'txtKalaName
        '
        Me.txtKalaName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName.Location = New System.Drawing.Point(329, 23)
        Me.txtKalaName.Name = "txtKalaName"
        Me.txtKalaName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName.Size = New System.Drawing.Size(214, 21)
        Me.txtKalaName.TabIndex = 65
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(8, 21)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(90, 23)
        Me.txtDateTo.TabIndex = 63
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(108, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "تا تاریخ:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(640, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "کالا:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKala
        '
        Me.cmbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbKala.Location = New System.Drawing.Point(546, 21)
        Me.cmbKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbKala.MaxLength = 6
        Me.cmbKala.MoveWithEnter = True
        Me.cmbKala.Name = "cmbKala"
        Me.cmbKala.ReadOnly = False
        Me.cmbKala.Size = New System.Drawing.Size(91, 23)
        Me.cmbKala.TabIndex = 0
        '
        'grdCbtAnbar
        '
        Me.grdCbtAnbar.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grdCbtAnbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdCbtAnbar.BackColor = System.Drawing.Color.Honeydew
        Me.grdCbtAnbar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtAnbar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdCbtAnbar.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdCbtAnbar.CaptionText = "ردیف های انبار (F2)"
        Me.grdCbtAnbar.ColumnResize = CType(-1, Short)
        Me.grdCbtAnbar.DataMember = ""
        Me.grdCbtAnbar.FlatMode = True
        Me.grdCbtAnbar.ForeColor = System.Drawing.Color.DarkGreen
        Me.grdCbtAnbar.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdCbtAnbar.HeaderBackColor = System.Drawing.Color.Green
        Me.grdCbtAnbar.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.LinkColor = System.Drawing.Color.Teal
        Me.grdCbtAnbar.Location = New System.Drawing.Point(7, 109)
        Me.grdCbtAnbar.MoveWithEnter = True
        Me.grdCbtAnbar.Name = "grdCbtAnbar"
        Me.grdCbtAnbar.RowHeaderWidth = 16
        Me.grdCbtAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Green
        Me.grdCbtAnbar.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grdCbtAnbar.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdCbtAnbar.SetColumnSize = 0
        Me.grdCbtAnbar.Size = New System.Drawing.Size(680, 277)
        Me.grdCbtAnbar.TabIndex = 1
        Me.grdCbtAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdCbtAnbar.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colCode, Me.colName, Me.colForosh, Me.colHamkar, Me.colMoj, Me.colAvg, Me.colEnd, Me.colDateEnd, Me.colMabKol})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Green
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
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد انبار"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.Width = 30
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام انبار"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.Width = 75
        '
        'colForosh
        '
        Me.colForosh.Format = "###,###.###"
        Me.colForosh.FormatInfo = Nothing
        Me.colForosh.HeaderText = "قیمت فروش"
        Me.colForosh.MappingName = "Forosh"
        Me.colForosh.NullText = ""
        Me.colForosh.ReadOnly = True
        Me.colForosh.Width = 75
        '
        'colHamkar
        '
        Me.colHamkar.Format = "###,###.###"
        Me.colHamkar.FormatInfo = Nothing
        Me.colHamkar.HeaderText = "قیمت همکار"
        Me.colHamkar.MappingName = "Hamkar"
        Me.colHamkar.NullText = ""
        Me.colHamkar.ReadOnly = True
        Me.colHamkar.Width = 108
        '
        'colMoj
        '
        Me.colMoj.Format = ""
        Me.colMoj.FormatInfo = Nothing
        Me.colMoj.HeaderText = "موجودی"
        Me.colMoj.MappingName = "Moj"
        Me.colMoj.NullText = ""
        Me.colMoj.ReadOnly = True
        Me.colMoj.Width = 60
        '
        'colAvg
        '
        Me.colAvg.Format = "###,###.###"
        Me.colAvg.FormatInfo = Nothing
        Me.colAvg.HeaderText = "میانگین وزنی"
        Me.colAvg.MappingName = "Avg"
        Me.colAvg.NullText = ""
        Me.colAvg.ReadOnly = True
        Me.colAvg.Width = 90
        '
        'colEnd
        '
        Me.colEnd.Format = "###,###.###"
        Me.colEnd.FormatInfo = Nothing
        Me.colEnd.HeaderText = "آخرین خرید"
        Me.colEnd.MappingName = "End"
        Me.colEnd.NullText = ""
        Me.colEnd.ReadOnly = True
        Me.colEnd.Width = 75
        '
        'colDateEnd
        '
        Me.colDateEnd.Format = ""
        Me.colDateEnd.FormatInfo = Nothing
        Me.colDateEnd.HeaderText = "تاریخ آخرین خرید"
        Me.colDateEnd.MappingName = "DateEnd"
        Me.colDateEnd.NullText = ""
        Me.colDateEnd.ReadOnly = True
        Me.colDateEnd.Width = 65
        '
        'colMabKol
        '
        Me.colMabKol.Format = "###,###.###"
        Me.colMabKol.FormatInfo = Nothing
        Me.colMabKol.HeaderText = "قیمت کل"
        Me.colMabKol.MappingName = "Mab"
        Me.colMabKol.NullText = ""
        Me.colMabKol.ReadOnly = True
        Me.colMabKol.Width = 75
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 424)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(695, 22)
        Me.StatusBar.TabIndex = 6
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
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shadow_Dark
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "گزارش موجودی کالا در انبارها"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.UperCase
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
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
        Me.btnOK.Location = New System.Drawing.Point(489, 392)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Silver
        Me.btnOK.Size = New System.Drawing.Size(198, 26)
        Me.btnOK.TabIndex = 74
        Me.btnOK.Text = "Ctrl-Enter :نمایش اطلاعات"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'misMojodiKala
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(695, 446)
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
        Me.Name = "misMojodiKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "گزارش موجودی کالا در انبارها"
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

End Class
