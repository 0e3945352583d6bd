<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmAccSQR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Me.grdCbtPrsn = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl()
        Me.colCode = New Component_Library.FormattableTextBoxColumn()
        Me.colName = New Component_Library.FormattableTextBoxColumn()
        Me.colMojodi = New Component_Library.FormattableTextBoxColumn()
        Me.colMabForosh = New Component_Library.FormattableTextBoxColumn()
        Me.colLastkharid = New Component_Library.FormattableTextBoxColumn()
        Me.colCheck = New Component_Library.FormattableBooleanColumn()
        Me.btnOK = New Component_Library.MaskButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.grpBox = New System.Windows.Forms.GroupBox()
        Me.chlFilter = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtValue = New Component_Library.MaskTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkInText = New System.Windows.Forms.CheckBox()
        Me.btnSearch = New Component_Library.MaskButton()
        Me.rdbTitle = New System.Windows.Forms.RadioButton()
        Me.rdbCode = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtAnbar = New System.Windows.Forms.Label()
        Me.cmbAnbar = New Component_Library.PopupComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ch_forosh = New System.Windows.Forms.CheckBox()
        Me.ch_mojodi = New System.Windows.Forms.CheckBox()
        Me.ch_kharid = New System.Windows.Forms.CheckBox()
        CType(Me.grdCbtPrsn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdCbtPrsn
        '
        Me.grdCbtPrsn.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.grdCbtPrsn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtPrsn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtPrsn.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtPrsn.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.grdCbtPrsn.CaptionForeColor = System.Drawing.Color.White
        Me.grdCbtPrsn.CaptionText = " "
        Me.grdCbtPrsn.ColumnResize = 1
        Me.grdCbtPrsn.DataMember = ""
        Me.grdCbtPrsn.FlatMode = True
        Me.grdCbtPrsn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grdCbtPrsn.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdCbtPrsn.HeaderBackColor = System.Drawing.Color.DarkSlateBlue
        Me.grdCbtPrsn.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtPrsn.LinkColor = System.Drawing.Color.Navy
        Me.grdCbtPrsn.Location = New System.Drawing.Point(8, 51)
        Me.grdCbtPrsn.MoveWithEnter = True
        Me.grdCbtPrsn.Name = "grdCbtPrsn"
        Me.grdCbtPrsn.RowHeaderWidth = 16
        Me.grdCbtPrsn.SchemeColor = Component_Library.DataGridControl.Scheme.Yellow
        Me.grdCbtPrsn.SelectionBackColor = System.Drawing.Color.SteelBlue
        Me.grdCbtPrsn.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtPrsn.SetColumnSize = 0
        Me.grdCbtPrsn.Size = New System.Drawing.Size(634, 201)
        Me.grdCbtPrsn.TabIndex = 1
        Me.grdCbtPrsn.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdCbtPrsn.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtPrsn
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colMojodi, Me.colMabForosh, Me.colLastkharid, Me.colCheck})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Navy
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Yellow
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.SteelBlue
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد کالا"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 70
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 300
        '
        'colMojodi
        '
        Me.colMojodi.Format = ""
        Me.colMojodi.FormatInfo = Nothing
        Me.colMojodi.HeaderText = "موجودی"
        Me.colMojodi.MappingName = "Mojodi"
        Me.colMojodi.NullText = ""
        Me.colMojodi.Width = 50
        '
        'colMabForosh
        '
        Me.colMabForosh.Format = "###,###.###"
        Me.colMabForosh.FormatInfo = Nothing
        Me.colMabForosh.HeaderText = "قیمت فروش"
        Me.colMabForosh.MappingName = "MabForosh"
        Me.colMabForosh.NullText = ""
        Me.colMabForosh.Width = 70
        '
        'colLastkharid
        '
        Me.colLastkharid.Format = "###,###.###"
        Me.colLastkharid.FormatInfo = Nothing
        Me.colLastkharid.HeaderText = "آخرین خرید"
        Me.colLastkharid.MappingName = "Lastkharid"
        Me.colLastkharid.NullText = ""
        Me.colLastkharid.Width = 70
        '
        'colCheck
        '
        Me.colCheck.FalseValue = "0"
        Me.colCheck.MappingName = "Check"
        Me.colCheck.NullText = ""
        Me.colCheck.NullValue = "0"
        Me.colCheck.TrueValue = "1"
        Me.colCheck.Width = 30
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.Navy
        Me.btnOK.Location = New System.Drawing.Point(545, 363)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Scottish
        Me.btnOK.Size = New System.Drawing.Size(91, 22)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "گزارش"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(455, 363)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Scottish
        Me.btnCancel.Size = New System.Drawing.Size(86, 22)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpBox
        '
        Me.grpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBox.Controls.Add(Me.chlFilter)
        Me.grpBox.Controls.Add(Me.GroupBox1)
        Me.grpBox.Controls.Add(Me.txtValue)
        Me.grpBox.Controls.Add(Me.Label2)
        Me.grpBox.Controls.Add(Me.chkInText)
        Me.grpBox.Controls.Add(Me.btnSearch)
        Me.grpBox.Controls.Add(Me.rdbTitle)
        Me.grpBox.Controls.Add(Me.rdbCode)
        Me.grpBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBox.Location = New System.Drawing.Point(6, 283)
        Me.grpBox.Name = "grpBox"
        Me.grpBox.Size = New System.Drawing.Size(633, 76)
        Me.grpBox.TabIndex = 2
        Me.grpBox.TabStop = False
        Me.grpBox.Text = "گزینه های جستجو (F2)"
        '
        'chlFilter
        '
        Me.chlFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chlFilter.AutoSize = True
        Me.chlFilter.ForeColor = System.Drawing.Color.Black
        Me.chlFilter.Location = New System.Drawing.Point(118, 49)
        Me.chlFilter.Name = "chlFilter"
        Me.chlFilter.Size = New System.Drawing.Size(114, 17)
        Me.chlFilter.TabIndex = 17
        Me.chlFilter.Text = "فیلتر کردن اطلاعات"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(553, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(3, 43)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValue.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtValue.Location = New System.Drawing.Point(8, 19)
        Me.txtValue.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtValue.MaxFixLength = 0
        Me.txtValue.MaxFloatLength = 0
        Me.txtValue.MaxLength = 0
        Me.txtValue.MaxValue = Nothing
        Me.txtValue.MinValue = Nothing
        Me.txtValue.MoveWithEnter = False
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(491, 20)
        Me.txtValue.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(500, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "مقدار:"
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkInText.ForeColor = System.Drawing.Color.Black
        Me.chkInText.Location = New System.Drawing.Point(320, 47)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(215, 18)
        Me.chkInText.TabIndex = 3
        Me.chkInText.Text = "جستجو در داخل متن( ترکیب جستجو با +)"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(8, 44)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Find
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Scottish
        Me.btnSearch.Size = New System.Drawing.Size(94, 22)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "جستجو (F3)"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'rdbTitle
        '
        Me.rdbTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbTitle.AutoEllipsis = True
        Me.rdbTitle.AutoSize = True
        Me.rdbTitle.Checked = True
        Me.rdbTitle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbTitle.ForeColor = System.Drawing.Color.Black
        Me.rdbTitle.Location = New System.Drawing.Point(565, 25)
        Me.rdbTitle.Name = "rdbTitle"
        Me.rdbTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbTitle.Size = New System.Drawing.Size(58, 18)
        Me.rdbTitle.TabIndex = 1
        Me.rdbTitle.TabStop = True
        Me.rdbTitle.Text = "عنوان"
        '
        'rdbCode
        '
        Me.rdbCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbCode.AutoSize = True
        Me.rdbCode.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbCode.ForeColor = System.Drawing.Color.Black
        Me.rdbCode.Location = New System.Drawing.Point(580, 46)
        Me.rdbCode.Name = "rdbCode"
        Me.rdbCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbCode.Size = New System.Drawing.Size(43, 18)
        Me.rdbCode.TabIndex = 2
        Me.rdbCode.Text = "کد"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtAnbar)
        Me.GroupBox2.Controls.Add(Me.cmbAnbar)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(633, 44)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(412, 17)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(124, 19)
        Me.txtAnbar.TabIndex = 63
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAnbar.Location = New System.Drawing.Point(538, 16)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(53, 22)
        Me.cmbAnbar.TabIndex = 62
        Me.cmbAnbar.Tag = "0"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(595, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "انبار:"
        '
        'ch_forosh
        '
        Me.ch_forosh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ch_forosh.AutoSize = True
        Me.ch_forosh.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ch_forosh.ForeColor = System.Drawing.Color.Black
        Me.ch_forosh.Location = New System.Drawing.Point(211, 363)
        Me.ch_forosh.Name = "ch_forosh"
        Me.ch_forosh.Size = New System.Drawing.Size(113, 18)
        Me.ch_forosh.TabIndex = 5
        Me.ch_forosh.Text = "نمایش قیمت فروش"
        '
        'ch_mojodi
        '
        Me.ch_mojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ch_mojodi.AutoSize = True
        Me.ch_mojodi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ch_mojodi.ForeColor = System.Drawing.Color.Black
        Me.ch_mojodi.Location = New System.Drawing.Point(325, 363)
        Me.ch_mojodi.Name = "ch_mojodi"
        Me.ch_mojodi.Size = New System.Drawing.Size(100, 18)
        Me.ch_mojodi.TabIndex = 6
        Me.ch_mojodi.Text = "نمایش موجودی"
        '
        'ch_kharid
        '
        Me.ch_kharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ch_kharid.AutoSize = True
        Me.ch_kharid.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ch_kharid.ForeColor = System.Drawing.Color.Black
        Me.ch_kharid.Location = New System.Drawing.Point(98, 363)
        Me.ch_kharid.Name = "ch_kharid"
        Me.ch_kharid.Size = New System.Drawing.Size(112, 18)
        Me.ch_kharid.TabIndex = 7
        Me.ch_kharid.Text = "نمایش آخرین خرید"
        '
        'rptfrmAccSQR
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(648, 395)
        Me.Controls.Add(Me.ch_kharid)
        Me.Controls.Add(Me.ch_forosh)
        Me.Controls.Add(Me.ch_mojodi)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpBox)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdCbtPrsn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmAccSQR"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " سفارش کالا"
        CType(Me.grdCbtPrsn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBox.ResumeLayout(False)
        Me.grpBox.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdCbtPrsn As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents colCode As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colName As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colCheck As Component_Library.FormattableBooleanColumn
    Friend WithEvents grpBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtValue As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkInText As System.Windows.Forms.CheckBox
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents rdbTitle As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCode As System.Windows.Forms.RadioButton
    Friend WithEvents colLastkharid As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colMabForosh As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colMojodi As Component_Library.FormattableTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents ch_forosh As System.Windows.Forms.CheckBox
    Friend WithEvents ch_mojodi As System.Windows.Forms.CheckBox
    Friend WithEvents ch_kharid As System.Windows.Forms.CheckBox
    Friend WithEvents chlFilter As System.Windows.Forms.CheckBox
End Class
