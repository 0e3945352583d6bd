<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysUserAction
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
        Me.colUserName = New Component_Library.DataGridRowSelectedColumnControl
        Me.btnSearch = New Component_Library.MaskButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.grpAccess = New System.Windows.Forms.GroupBox
        Me.cmbNo = New Component_Library.CustomComboBox
        Me.txtNo = New Component_Library.MaskTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.Label
        Me.txtUserCode = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbKind = New Component_Library.CustomComboBox
        Me.colUserCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.DGTbStyle = New Component_Library.DataGridTableStyleControl
        Me.grdSearch = New Component_Library.DataGridControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKind = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMarkz = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateU = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTimeU = New Component_Library.DataGridRowSelectedColumnControl
        Me.grpAccess.SuspendLayout()
        CType(Me.grdSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.FullShadow
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 85
        Me.lblTitle.Text = "بررسي عملكرد كاربران"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'colUserName
        '
        Me.colUserName.Format = ""
        Me.colUserName.FormatInfo = Nothing
        Me.colUserName.HeaderText = "نام کاربر"
        Me.colUserName.MappingName = "UserName"
        Me.colUserName.NullText = ""
        Me.colUserName.Width = 58
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.Moccasin
        Me.btnSearch.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnSearch.Location = New System.Drawing.Point(539, 376)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Search
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Mellow_Yellow
        Me.btnSearch.Size = New System.Drawing.Size(123, 24)
        Me.btnSearch.TabIndex = 87
        Me.btnSearch.Text = "نمایش اطلاعات"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 408)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(674, 22)
        Me.StatusStrip1.TabIndex = 90
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'grpAccess
        '
        Me.grpAccess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAccess.Controls.Add(Me.cmbNo)
        Me.grpAccess.Controls.Add(Me.txtNo)
        Me.grpAccess.Controls.Add(Me.Label5)
        Me.grpAccess.Controls.Add(Me.txtUserName)
        Me.grpAccess.Controls.Add(Me.txtUserCode)
        Me.grpAccess.Controls.Add(Me.Label4)
        Me.grpAccess.Controls.Add(Me.txtDateTo)
        Me.grpAccess.Controls.Add(Me.txtDateFrom)
        Me.grpAccess.Controls.Add(Me.Label3)
        Me.grpAccess.Controls.Add(Me.Label6)
        Me.grpAccess.Controls.Add(Me.Label1)
        Me.grpAccess.Controls.Add(Me.cmbKind)
        Me.grpAccess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpAccess.Location = New System.Drawing.Point(10, 38)
        Me.grpAccess.Name = "grpAccess"
        Me.grpAccess.Size = New System.Drawing.Size(656, 124)
        Me.grpAccess.TabIndex = 86
        Me.grpAccess.TabStop = False
        '
        'cmbNo
        '
        Me.cmbNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNo.FlatComboStyle = Component_Library.CustomComboBox.styles.Office2k3
        Me.cmbNo.FormattingEnabled = True
        Me.cmbNo.Items.AddRange(New Object() {"تمام موارد", "برابر با", "کمتر از", "بیشتر از", "کمتر و مساوی با", "بیشتر و مساوی با"})
        Me.cmbNo.Location = New System.Drawing.Point(424, 88)
        Me.cmbNo.Name = "cmbNo"
        Me.cmbNo.Size = New System.Drawing.Size(139, 21)
        Me.cmbNo.TabIndex = 2
        '
        'txtNo
        '
        Me.txtNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.Office2003
        Me.txtNo.Location = New System.Drawing.Point(267, 88)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 15
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = False
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(151, 21)
        Me.txtNo.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(566, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "شماره سند:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.BackColor = System.Drawing.Color.FloralWhite
        Me.txtUserName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(228, 56)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(259, 21)
        Me.txtUserName.TabIndex = 95
        Me.txtUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserCode
        '
        Me.txtUserCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserCode.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtUserCode.Location = New System.Drawing.Point(491, 55)
        Me.txtUserCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtUserCode.MaxLength = 2
        Me.txtUserCode.MoveWithEnter = False
        Me.txtUserCode.Name = "txtUserCode"
        Me.txtUserCode.ReadOnly = False
        Me.txtUserCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUserCode.Size = New System.Drawing.Size(72, 23)
        Me.txtUserCode.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(566, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "كد كاربر:"
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateTo.Location = New System.Drawing.Point(6, 46)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(113, 23)
        Me.txtDateTo.TabIndex = 5
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateFrom.Location = New System.Drawing.Point(6, 19)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(113, 23)
        Me.txtDateFrom.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "تا:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(121, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "محدوده تاريخ سند از:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(566, 25)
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
        Me.cmbKind.FlatComboStyle = Component_Library.CustomComboBox.styles.Office2k3
        Me.cmbKind.FormattingEnabled = True
        Me.cmbKind.Items.AddRange(New Object() {"كليه اسناد و برگه ها", "اسناد حسابداري", "اسناد انبار", "برگه هاي دريافت / پرداخت"})
        Me.cmbKind.Location = New System.Drawing.Point(365, 22)
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.Size = New System.Drawing.Size(198, 21)
        Me.cmbKind.TabIndex = 0
        '
        'colUserCode
        '
        Me.colUserCode.Format = ""
        Me.colUserCode.FormatInfo = Nothing
        Me.colUserCode.HeaderText = "کد کاربر"
        Me.colUserCode.MappingName = "UserCode"
        Me.colUserCode.NullText = ""
        Me.colUserCode.Width = 23
        '
        'DGTbStyle
        '
        Me.DGTbStyle.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DGTbStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.DGTbStyle.DataGrid = Me.grdSearch
        Me.DGTbStyle.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DGTbStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colKind, Me.colNo, Me.colDate, Me.colUserCode, Me.colUserName, Me.colMarkz, Me.colDateU, Me.colTimeU})
        Me.DGTbStyle.GridLineColor = System.Drawing.Color.Khaki
        Me.DGTbStyle.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DGTbStyle.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DGTbStyle.LinkColor = System.Drawing.Color.Teal
        Me.DGTbStyle.MappingName = "SearchInSanads"
        Me.DGTbStyle.ReadOnly = True
        Me.DGTbStyle.RowHeaderWidth = 16
        Me.DGTbStyle.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Mellow_Yellow
        Me.DGTbStyle.SelectionBackColor = System.Drawing.Color.Orange
        Me.DGTbStyle.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'grdSearch
        '
        Me.grdSearch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSearch.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdSearch.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdSearch.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdSearch.ColumnResize = -1
        Me.grdSearch.DataMember = ""
        Me.grdSearch.FlatMode = True
        Me.grdSearch.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdSearch.Location = New System.Drawing.Point(8, 168)
        Me.grdSearch.MoveWithEnter = False
        Me.grdSearch.Name = "grdSearch"
        Me.grdSearch.ReadOnly = True
        Me.grdSearch.RowHeaderWidth = 16
        Me.grdSearch.SchemeColor = Component_Library.DataGridControl.Scheme.NestedArrows
        Me.grdSearch.SetColumnSize = 0
        Me.grdSearch.Size = New System.Drawing.Size(658, 199)
        Me.grdSearch.TabIndex = 89
        Me.grdSearch.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGTbStyle})
        Me.grdSearch.Tip = False
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.Width = 58
        '
        'colKind
        '
        Me.colKind.Format = ""
        Me.colKind.FormatInfo = Nothing
        Me.colKind.HeaderText = "نوع برگه"
        Me.colKind.MappingName = "Kind"
        Me.colKind.NullText = ""
        Me.colKind.Width = 103
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره برگه"
        Me.colNo.MappingName = "No"
        Me.colNo.NullText = ""
        Me.colNo.Width = 58
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ برگه"
        Me.colDate.MappingName = "Date"
        Me.colDate.NullText = ""
        Me.colDate.Width = 63
        '
        'colMarkz
        '
        Me.colMarkz.Format = ""
        Me.colMarkz.FormatInfo = Nothing
        Me.colMarkz.HeaderText = "نام مرکز"
        Me.colMarkz.MappingName = "Markz"
        Me.colMarkz.Width = 58
        '
        'colDateU
        '
        Me.colDateU.Format = ""
        Me.colDateU.FormatInfo = Nothing
        Me.colDateU.HeaderText = "تاریخ ثبت/ویرایش"
        Me.colDateU.MappingName = "DateU"
        Me.colDateU.Width = 58
        '
        'colTimeU
        '
        Me.colTimeU.Format = ""
        Me.colTimeU.FormatInfo = Nothing
        Me.colTimeU.HeaderText = "ساعت ثبت/ویرایش"
        Me.colTimeU.MappingName = "TimeU"
        Me.colTimeU.Width = 142
        '
        'sysUserAction
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(674, 430)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.grpAccess)
        Me.Controls.Add(Me.grdSearch)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "sysUserAction"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بررسي عملكرد كاربران"
        Me.grpAccess.ResumeLayout(False)
        Me.grpAccess.PerformLayout()
        CType(Me.grdSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents colUserName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents grpAccess As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbKind As Component_Library.CustomComboBox
    Friend WithEvents colUserCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DGTbStyle As Component_Library.DataGridTableStyleControl
    Friend WithEvents grdSearch As Component_Library.DataGridControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKind As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserCode As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colDateU As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTimeU As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMarkz As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents cmbNo As Component_Library.CustomComboBox
    Friend WithEvents txtNo As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
