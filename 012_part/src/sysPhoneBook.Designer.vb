<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysPhoneBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sysPhoneBook))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.btnSearch = New Component_Library.MaskButton
        Me.grdPhone = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTel1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colTel2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMobile = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAddress = New Component_Library.DataGridRowSelectedColumnControl
        Me.colPost = New Component_Library.DataGridRowSelectedColumnControl
        Me.colEmail = New Component_Library.DataGridRowSelectedColumnControl
        Me.cmbSearch = New Component_Library.CustomComboBox
        Me.txtValue = New Component_Library.MaskTextBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.TreeView = New Component_Library.TreeViewControl
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.btnNew = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnEditGrp = New Component_Library.MaskButton
        Me.btnDeleteGrp = New Component_Library.MaskButton
        Me.btnNewGrp = New Component_Library.MaskButton
        Me.btnExcel = New Component_Library.MaskButton
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grdPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Splitter1)
        Me.Panel1.Controls.Add(Me.TreeView)
        Me.Panel1.Location = New System.Drawing.Point(0, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 387)
        Me.Panel1.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkInText)
        Me.Panel3.Controls.Add(Me.btnSearch)
        Me.Panel3.Controls.Add(Me.grdPhone)
        Me.Panel3.Controls.Add(Me.cmbSearch)
        Me.Panel3.Controls.Add(Me.txtValue)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(588, 387)
        Me.Panel3.TabIndex = 11
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.Checked = True
        Me.chkInText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInText.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkInText.ForeColor = System.Drawing.Color.Black
        Me.chkInText.Location = New System.Drawing.Point(2, 359)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(126, 18)
        Me.chkInText.TabIndex = 17
        Me.chkInText.Text = "جستجو در داخل متن"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.Moccasin
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnSearch.Location = New System.Drawing.Point(173, 358)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnSearch.Size = New System.Drawing.Size(80, 22)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.Text = "جستجو"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'grdPhone
        '
        Me.grdPhone.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdPhone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPhone.BackColor = System.Drawing.Color.OldLace
        Me.grdPhone.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPhone.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdPhone.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdPhone.CaptionText = "لیست تلفن ها"
        Me.grdPhone.ColumnResize = 4
        Me.grdPhone.DataMember = ""
        Me.grdPhone.FlatMode = True
        Me.grdPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdPhone.GridLineColor = System.Drawing.Color.Tan
        Me.grdPhone.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdPhone.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdPhone.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grdPhone.HeaderForeColor = System.Drawing.Color.White
        Me.grdPhone.LinkColor = System.Drawing.Color.Teal
        Me.grdPhone.Location = New System.Drawing.Point(7, 5)
        Me.grdPhone.MoveWithEnter = False
        Me.grdPhone.Name = "grdPhone"
        Me.grdPhone.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grdPhone.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grdPhone.ReadOnly = True
        Me.grdPhone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdPhone.RowHeaderWidth = 16
        Me.grdPhone.SchemeColor = Component_Library.DataGridControl.Scheme.Classic
        Me.grdPhone.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdPhone.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdPhone.SetColumnSize = 0
        Me.grdPhone.Size = New System.Drawing.Size(577, 348)
        Me.grdPhone.TabIndex = 10
        Me.grdPhone.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdPhone.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdPhone
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colName, Me.colTel1, Me.colTel2, Me.colMobile, Me.colAddress, Me.colPost, Me.colEmail})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Armada
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "          نام"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 155
        '
        'colTel1
        '
        Me.colTel1.Format = ""
        Me.colTel1.FormatInfo = Nothing
        Me.colTel1.HeaderText = "تلفن 1"
        Me.colTel1.MappingName = "Tel1"
        Me.colTel1.NullText = ""
        Me.colTel1.Width = 102
        '
        'colTel2
        '
        Me.colTel2.Format = ""
        Me.colTel2.FormatInfo = Nothing
        Me.colTel2.HeaderText = "تلفن 2"
        Me.colTel2.MappingName = "Tel2"
        Me.colTel2.NullText = ""
        Me.colTel2.Width = 102
        '
        'colMobile
        '
        Me.colMobile.Format = ""
        Me.colMobile.FormatInfo = Nothing
        Me.colMobile.HeaderText = "تلفن همراه"
        Me.colMobile.MappingName = "Mobile"
        Me.colMobile.NullText = ""
        Me.colMobile.Width = 102
        '
        'colAddress
        '
        Me.colAddress.Format = ""
        Me.colAddress.FormatInfo = Nothing
        Me.colAddress.HeaderText = "آدرس"
        Me.colAddress.MappingName = "Address"
        Me.colAddress.NullText = ""
        Me.colAddress.Width = 60
        '
        'colPost
        '
        Me.colPost.Format = ""
        Me.colPost.FormatInfo = Nothing
        Me.colPost.HeaderText = "کد پستی"
        Me.colPost.MappingName = "Post"
        Me.colPost.NullText = ""
        Me.colPost.Width = 75
        '
        'colEmail
        '
        Me.colEmail.Format = ""
        Me.colEmail.FormatInfo = Nothing
        Me.colEmail.HeaderText = "ایمیل"
        Me.colEmail.MappingName = "Email"
        Me.colEmail.NullText = ""
        Me.colEmail.Width = 75
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbSearch.Items.AddRange(New Object() {"نام", "تلفن 1", "تلفن 2", "همراه"})
        Me.cmbSearch.Location = New System.Drawing.Point(432, 359)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(123, 21)
        Me.cmbSearch.TabIndex = 8
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValue.FlatComboStyle = Component_Library.MaskTextBox.styles.Novel
        Me.txtValue.Location = New System.Drawing.Point(257, 359)
        Me.txtValue.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtValue.MaxFixLength = 0
        Me.txtValue.MaxFloatLength = 0
        Me.txtValue.MaxValue = Nothing
        Me.txtValue.MinValue = Nothing
        Me.txtValue.MoveWithEnter = False
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(172, 21)
        Me.txtValue.TabIndex = 9
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(588, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 387)
        Me.Splitter1.TabIndex = 3
        Me.Splitter1.TabStop = False
        '
        'TreeView
        '
        Me.TreeView.AllowDrop = True
        Me.TreeView.CheckedParentsChild = False
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Right
        Me.TreeView.ImageIndex = 2
        Me.TreeView.ImageList = Me.ImageList
        Me.TreeView.Location = New System.Drawing.Point(591, 0)
        Me.TreeView.Mirrored = True
        Me.TreeView.Name = "TreeView"
        Me.TreeView.ReadOnly = False
        Me.TreeView.SelectedImageIndex = 2
        Me.TreeView.Size = New System.Drawing.Size(135, 387)
        Me.TreeView.TabIndex = 2
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "")
        Me.ImageList.Images.SetKeyName(1, "")
        Me.ImageList.Images.SetKeyName(2, "")
        '
        'ToolBar1
        '
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(726, 42)
        Me.ToolBar1.TabIndex = 0
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.Moccasin
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnNew.Location = New System.Drawing.Point(624, 449)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnNew.Size = New System.Drawing.Size(92, 24)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = "تماس جدید"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelete.Location = New System.Drawing.Point(423, 449)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnDelete.Size = New System.Drawing.Size(94, 24)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "حذف تماس"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.Moccasin
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnEdit.Location = New System.Drawing.Point(519, 449)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnEdit.Size = New System.Drawing.Size(103, 24)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.Text = "ویرایش تماس"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnEditGrp
        '
        Me.btnEditGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditGrp.BackColor = System.Drawing.Color.Moccasin
        Me.btnEditGrp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnEditGrp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnEditGrp.Location = New System.Drawing.Point(212, 449)
        Me.btnEditGrp.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnEditGrp.Name = "btnEditGrp"
        Me.btnEditGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEditGrp.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnEditGrp.Size = New System.Drawing.Size(101, 24)
        Me.btnEditGrp.TabIndex = 16
        Me.btnEditGrp.Text = "ویرایش گروه"
        Me.btnEditGrp.UseVisualStyleBackColor = False
        '
        'btnDeleteGrp
        '
        Me.btnDeleteGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteGrp.BackColor = System.Drawing.Color.Moccasin
        Me.btnDeleteGrp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDeleteGrp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDeleteGrp.Location = New System.Drawing.Point(118, 449)
        Me.btnDeleteGrp.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnDeleteGrp.Name = "btnDeleteGrp"
        Me.btnDeleteGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDeleteGrp.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnDeleteGrp.Size = New System.Drawing.Size(92, 24)
        Me.btnDeleteGrp.TabIndex = 15
        Me.btnDeleteGrp.Text = "حذف گروه"
        Me.btnDeleteGrp.UseVisualStyleBackColor = False
        '
        'btnNewGrp
        '
        Me.btnNewGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewGrp.BackColor = System.Drawing.Color.Moccasin
        Me.btnNewGrp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNewGrp.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnNewGrp.Location = New System.Drawing.Point(315, 449)
        Me.btnNewGrp.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnNewGrp.Name = "btnNewGrp"
        Me.btnNewGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNewGrp.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnNewGrp.Size = New System.Drawing.Size(95, 24)
        Me.btnNewGrp.TabIndex = 14
        Me.btnNewGrp.Text = "گروه جدید"
        Me.btnNewGrp.UseVisualStyleBackColor = False
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.BackColor = System.Drawing.Color.Moccasin
        Me.btnExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnExcel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnExcel.Location = New System.Drawing.Point(12, 449)
        Me.btnExcel.MaskType = Component_Library.MaskButton.Type.Write
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnExcel.SchemeColor = Component_Library.MaskButton.Scheme.Colorful
        Me.btnExcel.Size = New System.Drawing.Size(92, 24)
        Me.btnExcel.TabIndex = 17
        Me.btnExcel.Text = "اکسل"
        Me.btnExcel.UseVisualStyleBackColor = False
        '
        'sysPhoneBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(726, 489)
        Me.Controls.Add(Me.btnExcel)
        Me.Controls.Add(Me.btnEditGrp)
        Me.Controls.Add(Me.btnDeleteGrp)
        Me.Controls.Add(Me.btnNewGrp)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolBar1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(734, 523)
        Me.Name = "sysPhoneBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "دفترچه تلفن"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grdPhone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents cmbSearch As Component_Library.CustomComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grdPhone As Component_Library.DataGridControl
    Public WithEvents TreeView As Component_Library.TreeViewControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTel1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTel2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMobile As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAddress As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnEditGrp As Component_Library.MaskButton
    Friend WithEvents btnDeleteGrp As Component_Library.MaskButton
    Friend WithEvents btnNewGrp As Component_Library.MaskButton
    Friend WithEvents txtValue As Component_Library.MaskTextBox
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents chkInText As System.Windows.Forms.CheckBox
    Friend WithEvents btnExcel As Component_Library.MaskButton
    Friend WithEvents colPost As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colEmail As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnPrint As Component_Library.MaskButton
End Class
