<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysSearchInSanads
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
        Me.grdSearch = New Component_Library.DataGridControl
        Me.DGTbStyle = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKind = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colShrh = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtShrh = New Component_Library.MaskTextBox
        Me.grpAccess = New System.Windows.Forms.GroupBox
        Me.cmbMab = New Component_Library.CustomComboBox
        Me.txtMab = New Component_Library.MaskTextBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbKind = New Component_Library.CustomComboBox
        Me.lblTitle = New Component_Library.CustomLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnSearch = New Component_Library.MaskButton
        Me.btnView = New Component_Library.MaskButton
        CType(Me.grdSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAccess.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdSearch
        '
        Me.grdSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdSearch.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdSearch.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdSearch.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdSearch.ColumnResize = -1
        Me.grdSearch.DataMember = ""
        Me.grdSearch.FlatMode = True
        Me.grdSearch.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdSearch.Location = New System.Drawing.Point(10, 149)
        Me.grdSearch.MoveWithEnter = False
        Me.grdSearch.Name = "grdSearch"
        Me.grdSearch.ReadOnly = True
        Me.grdSearch.RowHeaderWidth = 16
        Me.grdSearch.SchemeColor = Component_Library.DataGridControl.Scheme.None
        Me.grdSearch.SetColumnSize = 0
        Me.grdSearch.Size = New System.Drawing.Size(737, 373)
        Me.grdSearch.TabIndex = 5
        Me.grdSearch.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGTbStyle})
        Me.grdSearch.Tip = False
        '
        'DGTbStyle
        '
        Me.DGTbStyle.AllowSorting = False
        Me.DGTbStyle.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DGTbStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.DGTbStyle.DataGrid = Me.grdSearch
        Me.DGTbStyle.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DGTbStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colKind, Me.colNo, Me.colDate, Me.colShrh, Me.colMab})
        Me.DGTbStyle.GridLineColor = System.Drawing.Color.Khaki
        Me.DGTbStyle.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DGTbStyle.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DGTbStyle.LinkColor = System.Drawing.Color.Teal
        Me.DGTbStyle.MappingName = "SearchInSanads"
        Me.DGTbStyle.RowHeaderWidth = 16
        Me.DGTbStyle.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.BurlyWood
        Me.DGTbStyle.SelectionBackColor = System.Drawing.Color.Orange
        Me.DGTbStyle.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.Width = 74
        '
        'colKind
        '
        Me.colKind.Format = ""
        Me.colKind.FormatInfo = Nothing
        Me.colKind.HeaderText = "نوع برگه"
        Me.colKind.MappingName = "Kind"
        Me.colKind.NullText = ""
        Me.colKind.Width = 119
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره برگه"
        Me.colNo.MappingName = "No"
        Me.colNo.NullText = ""
        Me.colNo.Width = 74
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ برگه"
        Me.colDate.MappingName = "Date"
        Me.colDate.NullText = ""
        Me.colDate.Width = 79
        '
        'colShrh
        '
        Me.colShrh.Format = ""
        Me.colShrh.FormatInfo = Nothing
        Me.colShrh.HeaderText = "شرح/ملاحظات"
        Me.colShrh.MappingName = "Shrh"
        Me.colShrh.NullText = ""
        Me.colShrh.Width = 249
        '
        'colMab
        '
        Me.colMab.Format = "###,###.###"
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ"
        Me.colMab.MappingName = "Mab"
        Me.colMab.NullText = ""
        Me.colMab.Width = 158
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(656, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "مبلغ:"
        '
        'txtShrh
        '
        Me.txtShrh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh.FlatComboStyle = Component_Library.MaskTextBox.styles.XP
        Me.txtShrh.Location = New System.Drawing.Point(251, 74)
        Me.txtShrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh.MaxFixLength = 0
        Me.txtShrh.MaxFloatLength = 0
        Me.txtShrh.MaxLength = 80
        Me.txtShrh.MaxValue = Nothing
        Me.txtShrh.MinValue = Nothing
        Me.txtShrh.MoveWithEnter = False
        Me.txtShrh.Name = "txtShrh"
        Me.txtShrh.Size = New System.Drawing.Size(399, 21)
        Me.txtShrh.TabIndex = 3
        '
        'grpAccess
        '
        Me.grpAccess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAccess.Controls.Add(Me.cmbMab)
        Me.grpAccess.Controls.Add(Me.txtMab)
        Me.grpAccess.Controls.Add(Me.txtDateTo)
        Me.grpAccess.Controls.Add(Me.txtDateFrom)
        Me.grpAccess.Controls.Add(Me.Label3)
        Me.grpAccess.Controls.Add(Me.Label6)
        Me.grpAccess.Controls.Add(Me.Label5)
        Me.grpAccess.Controls.Add(Me.Label1)
        Me.grpAccess.Controls.Add(Me.cmbKind)
        Me.grpAccess.Controls.Add(Me.txtShrh)
        Me.grpAccess.Controls.Add(Me.Label4)
        Me.grpAccess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAccess.Location = New System.Drawing.Point(12, 34)
        Me.grpAccess.Name = "grpAccess"
        Me.grpAccess.Size = New System.Drawing.Size(735, 106)
        Me.grpAccess.TabIndex = 0
        Me.grpAccess.TabStop = False
        '
        'cmbMab
        '
        Me.cmbMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMab.FlatComboStyle = Component_Library.CustomComboBox.styles.VS2005
        Me.cmbMab.FormattingEnabled = True
        Me.cmbMab.Items.AddRange(New Object() {"برابر با", "کمتر از", "بیشتر از", "کمتر و مساوی با", "بیشتر و مساوی با"})
        Me.cmbMab.Location = New System.Drawing.Point(472, 46)
        Me.cmbMab.Name = "cmbMab"
        Me.cmbMab.Size = New System.Drawing.Size(178, 21)
        Me.cmbMab.TabIndex = 1
        '
        'txtMab
        '
        Me.txtMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab.FlatComboStyle = Component_Library.MaskTextBox.styles.XP
        Me.txtMab.Location = New System.Drawing.Point(251, 46)
        Me.txtMab.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab.MaxFixLength = 0
        Me.txtMab.MaxFloatLength = 0
        Me.txtMab.MaxLength = 18
        Me.txtMab.MaxValue = Nothing
        Me.txtMab.MinValue = Nothing
        Me.txtMab.MoveWithEnter = False
        Me.txtMab.Name = "txtMab"
        Me.txtMab.Size = New System.Drawing.Size(215, 21)
        Me.txtMab.TabIndex = 2
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtDateTo.Location = New System.Drawing.Point(6, 46)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 5
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.XP
        Me.txtDateFrom.Location = New System.Drawing.Point(6, 19)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(114, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "تا:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(114, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "محدوده تاريخ سند از:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(656, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "متن/شرح:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(656, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "جستجو در:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKind
        '
        Me.cmbKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.FlatComboStyle = Component_Library.CustomComboBox.styles.VS2005
        Me.cmbKind.FormattingEnabled = True
        Me.cmbKind.Items.AddRange(New Object() {"كليه اسناد و برگه ها", "اسناد حسابداري", "اسناد انبار", "برگه هاي دريافت / پرداخت", "اسناد میدان بار", "اسناد نگهداری انبار"})
        Me.cmbKind.Location = New System.Drawing.Point(472, 19)
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.Size = New System.Drawing.Size(178, 21)
        Me.cmbKind.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shade
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 83
        Me.lblTitle.Text = "جستجو در اسناد"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 566)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(755, 22)
        Me.StatusStrip1.TabIndex = 84
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.Moccasin
        Me.btnSearch.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnSearch.Location = New System.Drawing.Point(620, 532)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.All
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.MoccasinLemonChiffon
        Me.btnSearch.Size = New System.Drawing.Size(123, 24)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnView.BackColor = System.Drawing.Color.Moccasin
        Me.btnView.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnView.Location = New System.Drawing.Point(10, 532)
        Me.btnView.MaskType = Component_Library.MaskButton.Type.All
        Me.btnView.Name = "btnView"
        Me.btnView.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnView.SchemeColor = Component_Library.MaskButton.Scheme.MoccasinLemonChiffon
        Me.btnView.Size = New System.Drawing.Size(123, 24)
        Me.btnView.TabIndex = 85
        Me.btnView.Text = "مشاهده سند"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'sysSearchInSanads
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(755, 588)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grpAccess)
        Me.Controls.Add(Me.grdSearch)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "sysSearchInSanads"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جستجو در اسناد"
        CType(Me.grdSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAccess.ResumeLayout(False)
        Me.grpAccess.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents grpAccess As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKind As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colShrh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbKind As Component_Library.CustomComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtMab As Component_Library.MaskTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grdSearch As Component_Library.DataGridControl
    Friend WithEvents DGTbStyle As Component_Library.DataGridTableStyleControl
    Friend WithEvents txtShrh As Component_Library.MaskTextBox
    Friend WithEvents btnView As Component_Library.MaskButton
    Friend WithEvents cmbMab As Component_Library.CustomComboBox
End Class
